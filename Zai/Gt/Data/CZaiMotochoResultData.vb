' Defines the typed DataTable C_ZaiMotochoResultDataTable inside the CZaiMotochoResultData
' DataSet: it fixes an 87-column schema of strings, integers, Decimal amounts, one Date and
' Booleans, and the plumbing that makes every row a C_ZaiMotochoResultRow. InitClass creates and
' adds the columns in a fixed order and turns on case-sensitive comparison, while InitVars only
' re-binds the column fields to columns already present, looking each up by name. The column
' fields stay Nothing until one of these two has run. NewRow goes through NewRowFromBuilder, and
' the four event overrides re-raise each base row event as a typed event.
Option Strict Off
Option Explicit On

Partial Public Class CZaiMotochoResultData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiMotochoResultDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiMotochoResultRow)

        ''' <summary>
        ''' Rebinds every column field by name to a column that already sits in the collection,
        ''' creating nothing. DataColumnCollection's string indexer returns Nothing for a name it
        ''' cannot find, so a column renamed in InitClass without the same change here leaves its
        ''' field Nothing. That fails only later, wherever the field is read. Friend scope lets
        ''' other code in this assembly call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Each name string must match the name given to the same column in InitClass, because
            ' this lookup is the only link between a field and its column.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnNaibuTorihikiKbn = MyBase.Columns("NaibuTorihikiKbn")
            Me.columnInputSortNumber = MyBase.Columns("InputSortNumber")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnInputStyleKbn = MyBase.Columns("InputStyleKbn")
            Me.columnModeKbn = MyBase.Columns("ModeKbn")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeinukiSeparation = MyBase.Columns("IsZeinukiSeparation")
            Me.columnJiKamokuNaibuID = MyBase.Columns("JiKamokuNaibuID")
            Me.columnJiKamokuCode = MyBase.Columns("JiKamokuCode")
            Me.columnJiHyojiName = MyBase.Columns("JiHyojiName")
            Me.columnJiHojoNaibuID = MyBase.Columns("JiHojoNaibuID")
            Me.columnJiHojoCode = MyBase.Columns("JiHojoCode")
            Me.columnJiHojoHyojiName = MyBase.Columns("JiHojoHyojiName")
            Me.columnJiBumonNaibuID = MyBase.Columns("JiBumonNaibuID")
            Me.columnJiBumonCode = MyBase.Columns("JiBumonCode")
            Me.columnJiBumonName = MyBase.Columns("JiBumonName")
            Me.columnJiInputKbn = MyBase.Columns("JiInputKbn")
            Me.columnJiInputKbnName = MyBase.Columns("JiInputKbnName")
            Me.columnJiZeiritsuKbn = MyBase.Columns("JiZeiritsuKbn")
            Me.columnJiZeiritsu = MyBase.Columns("JiZeiritsu")
            Me.columnJiZeiritsuKbnName = MyBase.Columns("JiZeiritsuKbnName")
            Me.columnJiKazeiKbn = MyBase.Columns("JiKazeiKbn")
            Me.columnJiKazeiKbnName = MyBase.Columns("JiKazeiKbnName")
            Me.columnJiSeikyuKbn = MyBase.Columns("JiSeikyuKbn")
            Me.columnJiSeikyuKbnCode = MyBase.Columns("JiSeikyuKbnCode")
            Me.columnJiSeikyuKbnName = MyBase.Columns("JiSeikyuKbnName")
            Me.columnJiKariKashiFlg = MyBase.Columns("JiKariKashiFlg")
            Me.columnJiHojoShiyoKbn = MyBase.Columns("JiHojoShiyoKbn")
            Me.columnJiJodanInputKazeiKbnName = MyBase.Columns("JiJodanInputKazeiKbnName")
            Me.columnJiGedanZeiritsuKbnName = MyBase.Columns("JiGedanZeiritsuKbnName")
            ' The Aite group does not mirror the Ji group one to one: it has no AiteZeiritsu or
            ' AiteKazeiKbnName, only AiteKazeiKbnName2, and it has no counterpart to
            ' JiKariKashiFlg, the Jodan/Gedan names or JiInvoceAddName. Code that copies Ji values
            ' into Aite columns must skip those.
            Me.columnAiteKamokuNaibuID = MyBase.Columns("AiteKamokuNaibuID")
            Me.columnAiteKamokuCode = MyBase.Columns("AiteKamokuCode")
            Me.columnAiteHyojiName = MyBase.Columns("AiteHyojiName")
            Me.columnAiteHojoNaibuID = MyBase.Columns("AiteHojoNaibuID")
            Me.columnAiteHojoCode = MyBase.Columns("AiteHojoCode")
            Me.columnAiteHojoHyojiName = MyBase.Columns("AiteHojoHyojiName")
            Me.columnAiteBumonNaibuID = MyBase.Columns("AiteBumonNaibuID")
            Me.columnAiteBumonCode = MyBase.Columns("AiteBumonCode")
            Me.columnAiteBumonName = MyBase.Columns("AiteBumonName")
            Me.columnAiteHojoShiyoKbn = MyBase.Columns("AiteHojoShiyoKbn")
            Me.columnMotoKariKingaku = MyBase.Columns("MotoKariKingaku")
            Me.columnMotoKashiKingaku = MyBase.Columns("MotoKashiKingaku")
            Me.columnMotoKariShohizeiKingaku = MyBase.Columns("MotoKariShohizeiKingaku")
            Me.columnMotoKashiShohizeiKingaku = MyBase.Columns("MotoKashiShohizeiKingaku")
            Me.columnKessanTsukiKbn = MyBase.Columns("KessanTsukiKbn")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnFusenColorKbnName = MyBase.Columns("FusenColorKbnName")
            Me.columnFusenTitle = MyBase.Columns("FusenTitle")
            Me.columnZandaka = MyBase.Columns("Zandaka")
            Me.columnSyubetsu = MyBase.Columns("Syubetsu")
            Me.columnTsukisuu = MyBase.Columns("Tsukisuu")
            Me.columnMotoYY = MyBase.Columns("MotoYY")
            Me.columnMotoMMDD = MyBase.Columns("MotoMMDD")
            Me.columnColorFlg = MyBase.Columns("ColorFlg")
            Me.columnAnMatchKbn = MyBase.Columns("AnMatchKbn")
            Me.columnPage = MyBase.Columns("Page")
            Me.columnMotochoSortKey = MyBase.Columns("MotochoSortKey")
            Me.columnTekiyoMotochoNo = MyBase.Columns("TekiyoMotochoNo")
            Me.columnJiKamokuCodeChar = MyBase.Columns("JiKamokuCodeChar")
            Me.columnAiteKamokuCodeChar = MyBase.Columns("AiteKamokuCodeChar")
            Me.columnIsMenzei = MyBase.Columns("IsMenzei")
            Me.columnJiInvoceAddName = MyBase.Columns("JiInvoceAddName")
            Me.columnJiKazeiKbnName2 = MyBase.Columns("JiKazeiKbnName2")
            Me.columnAiteInputKbn = MyBase.Columns("AiteInputKbn")
            Me.columnAiteInputKbnName = MyBase.Columns("AiteInputKbnName")
            Me.columnAiteZeiritsuKbn = MyBase.Columns("AiteZeiritsuKbn")
            Me.columnAiteZeiritsuKbnName = MyBase.Columns("AiteZeiritsuKbnName")
            Me.columnAiteKazeiKbn = MyBase.Columns("AiteKazeiKbn")
            Me.columnAiteKazeiKbnName2 = MyBase.Columns("AiteKazeiKbnName2")
            Me.columnAiteSeikyuKbn = MyBase.Columns("AiteSeikyuKbn")
            Me.columnAiteSeikyuKbnCode = MyBase.Columns("AiteSeikyuKbnCode")
            Me.columnAiteSeikyuKbnName = MyBase.Columns("AiteSeikyuKbnName")
            Me.columnJiBumonShiyoKbn = MyBase.Columns("JiBumonShiyoKbn")
            Me.columnJiProjectShiyoKbn = MyBase.Columns("JiProjectShiyoKbn")
            Me.columnAiteBumonShiyoKbn = MyBase.Columns("AiteBumonShiyoKbn")
            Me.columnAiteProjectShiyoKbn = MyBase.Columns("AiteProjectShiyoKbn")
            Me.columnKakuninMarkName = MyBase.Columns("KakuninMarkName")
            Me.columnIsOutsideData = MyBase.Columns("IsOutsideData")
            Me.columnIsFilterEdit = MyBase.Columns("IsFilterEdit")
            ' OutsideKingaku is the last column in both methods. A new column needs a line here
            ' and a matching create-and-add pair in InitClass, or its field is Nothing on one of
            ' the two paths.
            Me.columnOutsideKingaku = MyBase.Columns("OutsideKingaku")
        End Sub

        ''' <summary>
        ''' Builds the schema from scratch. Each column gets a name and a CLR type, no expression
        ''' (Nothing, so it is a plain stored column, not a computed one) and MappingType.Element
        ''' (written as a child element in DataSet XML). Each column is added as soon as it is made,
        ''' so this order fixes every ordinal that index-based access or ItemArray relies on. No
        ''' DefaultValue or AllowDBNull is set, so each column of a new row starts as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' JimushoID is a String while NaibuID and SerialNumber are Integer. Storing a value of
            ' another type makes the column try to convert it, and it throws ArgumentException if
            ' the conversion fails. Under Option Strict Off, such mismatches compile without
            ' warning.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            ' Though named like the other Kbn columns, NaibuTorihikiKbn is Boolean, unlike most
            ' Kbn columns here, which are String or Integer. Check the declared type before
            ' comparing a Kbn value with a literal.
            Me.columnNaibuTorihikiKbn = New Global.System.Data.DataColumn("NaibuTorihikiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuTorihikiKbn)
            Me.columnInputSortNumber = New Global.System.Data.DataColumn("InputSortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputSortNumber)
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            ' DenpyoDate is the only Date column. No DateTimeMode is set, so it keeps the
            ' DataColumn default.
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnKakuninMarkNaibuID = New Global.System.Data.DataColumn("KakuninMarkNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkNaibuID)
            Me.columnInputStyleKbn = New Global.System.Data.DataColumn("InputStyleKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputStyleKbn)
            Me.columnModeKbn = New Global.System.Data.DataColumn("ModeKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeKbn)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            Me.columnIsZeinukiSeparation = New Global.System.Data.DataColumn("IsZeinukiSeparation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeinukiSeparation)
            Me.columnJiKamokuNaibuID = New Global.System.Data.DataColumn("JiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKamokuNaibuID)
            ' JiKamokuCode is stored as an Integer, so it cannot keep leading zeros or other
            ' formatting. JiHojoCode and JiBumonCode, by contrast, are Strings that keep their
            ' text as given.
            Me.columnJiKamokuCode = New Global.System.Data.DataColumn("JiKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKamokuCode)
            Me.columnJiHyojiName = New Global.System.Data.DataColumn("JiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiHyojiName)
            Me.columnJiHojoNaibuID = New Global.System.Data.DataColumn("JiHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiHojoNaibuID)
            Me.columnJiHojoCode = New Global.System.Data.DataColumn("JiHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiHojoCode)
            Me.columnJiHojoHyojiName = New Global.System.Data.DataColumn("JiHojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiHojoHyojiName)
            Me.columnJiBumonNaibuID = New Global.System.Data.DataColumn("JiBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiBumonNaibuID)
            Me.columnJiBumonCode = New Global.System.Data.DataColumn("JiBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiBumonCode)
            Me.columnJiBumonName = New Global.System.Data.DataColumn("JiBumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiBumonName)
            Me.columnJiInputKbn = New Global.System.Data.DataColumn("JiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiInputKbn)
            Me.columnJiInputKbnName = New Global.System.Data.DataColumn("JiInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiInputKbnName)
            Me.columnJiZeiritsuKbn = New Global.System.Data.DataColumn("JiZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiZeiritsuKbn)
            ' JiZeiritsu is a Decimal next to the String JiZeiritsuKbn and JiZeiritsuKbnName. No
            ' expression ties the three together, so whatever fills a row has to keep them
            ' consistent.
            Me.columnJiZeiritsu = New Global.System.Data.DataColumn("JiZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiZeiritsu)
            Me.columnJiZeiritsuKbnName = New Global.System.Data.DataColumn("JiZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiZeiritsuKbnName)
            ' JiKazeiKbn is an Integer, while JiZeiritsuKbn and JiSeikyuKbn are Strings. A filter
            ' or comparison such as JiKazeiKbn = '1' relies on conversion rather than matching
            ' types.
            Me.columnJiKazeiKbn = New Global.System.Data.DataColumn("JiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKazeiKbn)
            Me.columnJiKazeiKbnName = New Global.System.Data.DataColumn("JiKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKazeiKbnName)
            Me.columnJiSeikyuKbn = New Global.System.Data.DataColumn("JiSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiSeikyuKbn)
            ' JiSeikyuKbn (String) and JiSeikyuKbnCode (Integer) are separate stored columns.
            ' Neither is derived from the other, so both must be set.
            Me.columnJiSeikyuKbnCode = New Global.System.Data.DataColumn("JiSeikyuKbnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiSeikyuKbnCode)
            Me.columnJiSeikyuKbnName = New Global.System.Data.DataColumn("JiSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiSeikyuKbnName)
            ' JiKariKashiFlg is a String, not a Boolean, despite its Flg suffix.
            Me.columnJiKariKashiFlg = New Global.System.Data.DataColumn("JiKariKashiFlg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKariKashiFlg)
            Me.columnJiHojoShiyoKbn = New Global.System.Data.DataColumn("JiHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiHojoShiyoKbn)
            Me.columnJiJodanInputKazeiKbnName = New Global.System.Data.DataColumn("JiJodanInputKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiJodanInputKazeiKbnName)
            Me.columnJiGedanZeiritsuKbnName = New Global.System.Data.DataColumn("JiGedanZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiGedanZeiritsuKbnName)
            Me.columnAiteKamokuNaibuID = New Global.System.Data.DataColumn("AiteKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKamokuNaibuID)
            Me.columnAiteKamokuCode = New Global.System.Data.DataColumn("AiteKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKamokuCode)
            Me.columnAiteHyojiName = New Global.System.Data.DataColumn("AiteHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHyojiName)
            Me.columnAiteHojoNaibuID = New Global.System.Data.DataColumn("AiteHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHojoNaibuID)
            Me.columnAiteHojoCode = New Global.System.Data.DataColumn("AiteHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHojoCode)
            Me.columnAiteHojoHyojiName = New Global.System.Data.DataColumn("AiteHojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHojoHyojiName)
            Me.columnAiteBumonNaibuID = New Global.System.Data.DataColumn("AiteBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteBumonNaibuID)
            Me.columnAiteBumonCode = New Global.System.Data.DataColumn("AiteBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteBumonCode)
            Me.columnAiteBumonName = New Global.System.Data.DataColumn("AiteBumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteBumonName)
            Me.columnAiteHojoShiyoKbn = New Global.System.Data.DataColumn("AiteHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHojoShiyoKbn)
            ' The four Moto amount columns are Decimal, so sums are exact in base 10. For example,
            ' 0.1 + 0.2 gives exactly 0.3 as Decimal, while Double gives 0.30000000000000004.
            Me.columnMotoKariKingaku = New Global.System.Data.DataColumn("MotoKariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoKariKingaku)
            Me.columnMotoKashiKingaku = New Global.System.Data.DataColumn("MotoKashiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoKashiKingaku)
            Me.columnMotoKariShohizeiKingaku = New Global.System.Data.DataColumn("MotoKariShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoKariShohizeiKingaku)
            Me.columnMotoKashiShohizeiKingaku = New Global.System.Data.DataColumn("MotoKashiShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoKashiShohizeiKingaku)
            Me.columnKessanTsukiKbn = New Global.System.Data.DataColumn("KessanTsukiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanTsukiKbn)
            Me.columnFusenColorKbn = New Global.System.Data.DataColumn("FusenColorKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbn)
            Me.columnFusenColorKbnName = New Global.System.Data.DataColumn("FusenColorKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbnName)
            Me.columnFusenTitle = New Global.System.Data.DataColumn("FusenTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenTitle)
            ' Zandaka is stored, not computed: with a Nothing expression, the table never works it
            ' out from the amount columns. Whatever fills the rows must set each row's value, and
            ' the value follows row order only if the filler keeps it that way.
            Me.columnZandaka = New Global.System.Data.DataColumn("Zandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka)
            Me.columnSyubetsu = New Global.System.Data.DataColumn("Syubetsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyubetsu)
            Me.columnTsukisuu = New Global.System.Data.DataColumn("Tsukisuu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisuu)
            ' MotoYY is an Integer while MotoMMDD is a String. Sorting on MotoMMDD therefore uses
            ' string order. If values differ in length, that order departs from numeric order; for
            ' example, "912" sorts after "1001".
            Me.columnMotoYY = New Global.System.Data.DataColumn("MotoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoYY)
            Me.columnMotoMMDD = New Global.System.Data.DataColumn("MotoMMDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoMMDD)
            ' ColorFlg is a Boolean, unlike JiKariKashiFlg, so the Flg suffix alone does not tell
            ' a column's type.
            Me.columnColorFlg = New Global.System.Data.DataColumn("ColorFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorFlg)
            Me.columnAnMatchKbn = New Global.System.Data.DataColumn("AnMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnMatchKbn)
            ' Page, MotochoSortKey and TekiyoMotochoNo are Integers, so sorts on them are numeric:
            ' 10 comes after 9, not before it.
            Me.columnPage = New Global.System.Data.DataColumn("Page", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPage)
            Me.columnMotochoSortKey = New Global.System.Data.DataColumn("MotochoSortKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotochoSortKey)
            Me.columnTekiyoMotochoNo = New Global.System.Data.DataColumn("TekiyoMotochoNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoMotochoNo)
            ' JiKamokuCodeChar and AiteKamokuCodeChar are String columns kept beside the Integer
            ' JiKamokuCode and AiteKamokuCode. Nothing here derives one from the other, so each
            ' pair must be filled separately.
            Me.columnJiKamokuCodeChar = New Global.System.Data.DataColumn("JiKamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKamokuCodeChar)
            Me.columnAiteKamokuCodeChar = New Global.System.Data.DataColumn("AiteKamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKamokuCodeChar)
            Me.columnIsMenzei = New Global.System.Data.DataColumn("IsMenzei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMenzei)
            ' JiInvoceAddName is used with this exact spelling, and InitVars looks it up by the
            ' same name.
            Me.columnJiInvoceAddName = New Global.System.Data.DataColumn("JiInvoceAddName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiInvoceAddName)
            Me.columnJiKazeiKbnName2 = New Global.System.Data.DataColumn("JiKazeiKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKazeiKbnName2)
            Me.columnAiteInputKbn = New Global.System.Data.DataColumn("AiteInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteInputKbn)
            Me.columnAiteInputKbnName = New Global.System.Data.DataColumn("AiteInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteInputKbnName)
            Me.columnAiteZeiritsuKbn = New Global.System.Data.DataColumn("AiteZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteZeiritsuKbn)
            Me.columnAiteZeiritsuKbnName = New Global.System.Data.DataColumn("AiteZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteZeiritsuKbnName)
            Me.columnAiteKazeiKbn = New Global.System.Data.DataColumn("AiteKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKazeiKbn)
            Me.columnAiteKazeiKbnName2 = New Global.System.Data.DataColumn("AiteKazeiKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKazeiKbnName2)
            Me.columnAiteSeikyuKbn = New Global.System.Data.DataColumn("AiteSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteSeikyuKbn)
            Me.columnAiteSeikyuKbnCode = New Global.System.Data.DataColumn("AiteSeikyuKbnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteSeikyuKbnCode)
            Me.columnAiteSeikyuKbnName = New Global.System.Data.DataColumn("AiteSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteSeikyuKbnName)
            ' The four ShiyoKbn columns added here, like JiHojoShiyoKbn and AiteHojoShiyoKbn
            ' earlier, are Booleans.
            Me.columnJiBumonShiyoKbn = New Global.System.Data.DataColumn("JiBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiBumonShiyoKbn)
            Me.columnJiProjectShiyoKbn = New Global.System.Data.DataColumn("JiProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiProjectShiyoKbn)
            Me.columnAiteBumonShiyoKbn = New Global.System.Data.DataColumn("AiteBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteBumonShiyoKbn)
            Me.columnAiteProjectShiyoKbn = New Global.System.Data.DataColumn("AiteProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteProjectShiyoKbn)
            Me.columnKakuninMarkName = New Global.System.Data.DataColumn("KakuninMarkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkName)
            ' IsOutsideData, IsFilterEdit and OutsideKingaku are the last three ordinals. Columns
            ' appended after them keep every earlier ordinal unchanged, but inserting a column in
            ' the middle shifts the ordinals of all columns after it.
            Me.columnIsOutsideData = New Global.System.Data.DataColumn("IsOutsideData", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOutsideData)
            Me.columnIsFilterEdit = New Global.System.Data.DataColumn("IsFilterEdit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFilterEdit)
            Me.columnOutsideKingaku = New Global.System.Data.DataColumn("OutsideKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutsideKingaku)
            ' CaseSensitive is set after all columns are added. String comparisons in Select,
            ' RowFilter, sorting and lookups on this table then tell upper from lower case, so
            ' JiHojoCode = 'a1' does not match a row holding 'A1'. The explicit setting overrides
            ' any value the table would otherwise take from its DataSet.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' Returns a detached row whose columns hold DBNull. It is not in Rows, and no row events
        ''' fire for it until it is passed to Rows.Add. The cast cannot fail, because NewRow builds
        ''' every row through NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewC_ZaiMotochoResultRow() As C_ZaiMotochoResultRow
            Return CType(Me.NewRow,C_ZaiMotochoResultRow)
        End Function

        ''' <summary>
        ''' Only place where this table constructs rows; the base DataTable supplies the builder.
        ''' Returning any other row type would make the casts in NewC_ZaiMotochoResultRow and in
        ''' every event override throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiMotochoResultRow(builder)
        End Function

        ''' <summary>
        ''' Reports the same type that NewRowFromBuilder creates, so the base class and callers deal
        ''' with one row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiMotochoResultRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so untyped RowChanged handlers run before the typed event.
        ''' C_ZaiMotochoResultRowChangedEvent is the hidden delegate field Visual Basic creates for
        ''' the event. Checking it for Nothing skips building the argument object when no handler is
        ''' attached. e.Action is passed on unchanged, so handlers can tell an add from a change or
        ''' a commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiMotochoResultRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoResultRowChanged(Me, New C_ZaiMotochoResultRowChangeEvent(CType(e.Row,C_ZaiMotochoResultRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires after the base RowChanging handling and before the proposed values are in place. A
        ''' typed handler therefore sees the same moment as an untyped one, with the row already
        ''' cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiMotochoResultRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoResultRowChanging(Me, New C_ZaiMotochoResultRowChangeEvent(CType(e.Row,C_ZaiMotochoResultRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' By the time this runs the row is in the Deleted state. A handler that reads its current
        ''' column values gets DeletedRowInaccessibleException and has to ask for
        ''' DataRowVersion.Original instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiMotochoResultRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoResultRowDeleted(Me, New C_ZaiMotochoResultRowChangeEvent(CType(e.Row,C_ZaiMotochoResultRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires while the row still holds its current values, so a handler that needs them must
        ''' read them here, not in the Deleted event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiMotochoResultRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoResultRowDeleting(Me, New C_ZaiMotochoResultRowChangeEvent(CType(e.Row,C_ZaiMotochoResultRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, which raises the Deleting
        ''' and Deleted events above. The row ends up Detached with no Deleted state left, so
        ''' GetChanges will not report it. Calling Delete on the row keeps the deletion as a pending
        ''' change instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveC_ZaiMotochoResultRow(ByVal row As C_ZaiMotochoResultRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

End Class
