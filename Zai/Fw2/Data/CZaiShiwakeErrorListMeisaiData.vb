' Defines the schema and row handling for a typed DataTable nested inside a typed DataSet.
' InitClass builds 119 columns in a fixed order, none with an expression, and sets no key or
' constraint, then turns on case-sensitive string comparison. Every row the base table creates
' goes through NewRowFromBuilder, so every row is the typed row class and the typed casts
' elsewhere in the table always succeed. The four row-event overrides first let the base DataTable
' notify its plain handlers, then re-raise the same notification as a typed event.
' RemoveC_ZaiShiwakeErrorListMeisaiRow drops a row from the collection outright.
Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeErrorListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeErrorListMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShiwakeErrorListMeisaiRow)
        
        ''' <summary>
        ''' Builds the whole schema by adding columns to the base Columns collection one at a time,
        ''' so each column's ordinal is its position in this sequence. Every column gets Nothing as
        ''' its expression, so it stores whatever is assigned and never computes a value. Every
        ''' column is mapped as an XML element, so DataSet XML output writes each field as a child
        ''' element named after the column. The debugger attribute makes the debugger step over this
        ''' body.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' First column, ordinal 0; each later Add takes the next ordinal. For example, GyoKbn
            ' is 1, ShiwakeSerialNumber 2, Tsuki 3 and Hi 4. Code that reads a row by index
            ' depends on this order, and inserting a column here shifts every later ordinal by
            ' one.
            Me.columnSearchPatternSerialNumber = New Global.System.Data.DataColumn("SearchPatternSerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchPatternSerialNumber)
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnShiwakeSerialNumber = New Global.System.Data.DataColumn("ShiwakeSerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiwakeSerialNumber)
            ' Tsuki and Hi are plain Integer columns kept apart from the DenpyoDate Date column
            ' further down. Nothing in this table ties the three together, so whatever fills the
            ' row must keep them consistent.
            Me.columnTsuki = New Global.System.Data.DataColumn("Tsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki)
            Me.columnHi = New Global.System.Data.DataColumn("Hi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHi)
            ' These two display-name columns sit near the top, separate from the KariBumon and
            ' KashiBumon code and name columns added later in the mirrored blocks.
            Me.columnKariBumonHyojiName = New Global.System.Data.DataColumn("KariBumonHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonHyojiName)
            Me.columnKashiBumonHyojiName = New Global.System.Data.DataColumn("KashiBumonHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonHyojiName)
            ' SerialNumber sits alongside SearchPatternSerialNumber and ShiwakeSerialNumber, and
            ' none of the three is made a primary key or given a unique constraint. Duplicate or
            ' DBNull values in any of them are therefore accepted by the table.
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            ' DeleteKbn and NaibuTorihikiKbn are Boolean even though most other Kbn columns are
            ' String. They hold only True, False or DBNull, and a value that cannot convert to
            ' Boolean is rejected when assigned.
            Me.columnDeleteKbn = New Global.System.Data.DataColumn("DeleteKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbn)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.columnNaibuTorihikiKbn = New Global.System.Data.DataColumn("NaibuTorihikiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuTorihikiKbn)
            Me.columnInputSortNumber = New Global.System.Data.DataColumn("InputSortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputSortNumber)
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            ' DenpyoDate is one of only three Date columns, with LastUpdateTime and TimeStampDate;
            ' no DateTimeMode is set on any of them.
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            ' Starts the first mirrored block: KariKamokuNaibuID at ordinal 14 through
            ' KariSeikyuKbn at ordinal 24, which is 11 columns. The Kashi block that follows
            ' repeats the same names and types in the same order at ordinals 25 to 35. A Kashi
            ' column's ordinal is therefore its Kari counterpart's plus 11, for example
            ' KariKingaku 17 and KashiKingaku 28. Changing one side without the other breaks that
            ' offset.
            Me.columnKariKamokuNaibuID = New Global.System.Data.DataColumn("KariKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuNaibuID)
            Me.columnKariHojoNaibuID = New Global.System.Data.DataColumn("KariHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoNaibuID)
            Me.columnKariBumonNaibuID = New Global.System.Data.DataColumn("KariBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonNaibuID)
            ' Amount and tax columns on both sides are Decimal, so sums and comparisons on them
            ' carry no binary floating-point rounding.
            Me.columnKariKingaku = New Global.System.Data.DataColumn("KariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKingaku)
            Me.columnKariHasseigaku = New Global.System.Data.DataColumn("KariHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHasseigaku)
            Me.columnKariKariUkeShohizei = New Global.System.Data.DataColumn("KariKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariUkeShohizei)
            Me.columnKariKariBaraiShohizei = New Global.System.Data.DataColumn("KariKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariBaraiShohizei)
            Me.columnKariInputKbn = New Global.System.Data.DataColumn("KariInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbn)
            Me.columnKariZeiritsuKbn = New Global.System.Data.DataColumn("KariZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuKbn)
            ' KazeiKbn is Integer on both sides, while the neighbouring InputKbn, ZeiritsuKbn and
            ' SeikyuKbn are String. A value compared or copied between these columns needs a
            ' conversion.
            Me.columnKariKazeiKbn = New Global.System.Data.DataColumn("KariKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbn)
            Me.columnKariSeikyuKbn = New Global.System.Data.DataColumn("KariSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbn)
            Me.columnKashiKamokuNaibuID = New Global.System.Data.DataColumn("KashiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuNaibuID)
            Me.columnKashiHojoNaibuID = New Global.System.Data.DataColumn("KashiHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoNaibuID)
            Me.columnKashiBumonNaibuID = New Global.System.Data.DataColumn("KashiBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonNaibuID)
            Me.columnKashiKingaku = New Global.System.Data.DataColumn("KashiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKingaku)
            Me.columnKashiHasseigaku = New Global.System.Data.DataColumn("KashiHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHasseigaku)
            Me.columnKashiKariUkeShohizei = New Global.System.Data.DataColumn("KashiKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariUkeShohizei)
            Me.columnKashiKariBaraiShohizei = New Global.System.Data.DataColumn("KashiKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariBaraiShohizei)
            Me.columnKashiInputKbn = New Global.System.Data.DataColumn("KashiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbn)
            Me.columnKashiZeiritsuKbn = New Global.System.Data.DataColumn("KashiZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuKbn)
            Me.columnKashiKazeiKbn = New Global.System.Data.DataColumn("KashiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbn)
            Me.columnKashiSeikyuKbn = New Global.System.Data.DataColumn("KashiSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbn)
            ' Kingaku stands outside both mirrored blocks at ordinal 36. No expression links it to
            ' KariKingaku or KashiKingaku, so the table never derives one from the others.
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            ' KakuninMarkNaibuID is Integer here, and its paired KakuninMarkName String column is
            ' added much later at ordinal 104. The two are linked only by name.
            Me.columnKakuninMarkNaibuID = New Global.System.Data.DataColumn("KakuninMarkNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkNaibuID)
            Me.columnInputStyleKbn = New Global.System.Data.DataColumn("InputStyleKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputStyleKbn)
            Me.columnModeKbn = New Global.System.Data.DataColumn("ModeKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeKbn)
            ' RowVersion is the only column typed as a byte array; every other column uses a
            ' scalar type. It holds binary content rather than a number or text.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            ' LastUpdateUserID is a String and LastUpdateTime a Date. Like every column here, both
            ' start as DBNull on a new row because InitClass sets no default values.
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            ' These three Boolean flags, like every Boolean column in the table, allow DBNull by
            ' default. A reader has to treat DBNull as a third state distinct from False.
            Me.columnIsZeigakuOverWrite = New Global.System.Data.DataColumn("IsZeigakuOverWrite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuOverWrite)
            Me.columnIsZeigakuDenpyoOmit = New Global.System.Data.DataColumn("IsZeigakuDenpyoOmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuDenpyoOmit)
            Me.columnIsZeinukiSeparation = New Global.System.Data.DataColumn("IsZeinukiSeparation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeinukiSeparation)
            ' The column names are used exactly as spelled, here KariSerchCode and KashiSerchCode.
            ' Renaming one changes the key that Columns lookups and XML element names depend on.
            Me.columnKariSerchCode = New Global.System.Data.DataColumn("KariSerchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSerchCode)
            Me.columnKashiSerchCode = New Global.System.Data.DataColumn("KashiSerchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSerchCode)
            ' Starts the second mirrored block: KariKamokuCode at ordinal 50 through
            ' KariGedanZeiritsuKbnName at ordinal 74, which is 25 columns. The Kashi copy runs
            ' from ordinal 75 to 99 in the same order, so the offset between partners is 25, for
            ' example KariHojoCode 54 and KashiHojoCode 79. KamokuCode is Integer, while HojoCode
            ' and BumonCode in the same block are String.
            Me.columnKariKamokuCode = New Global.System.Data.DataColumn("KariKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuCode)
            Me.columnKariKamokuName = New Global.System.Data.DataColumn("KariKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuName)
            Me.columnKariHyojiName = New Global.System.Data.DataColumn("KariHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHyojiName)
            Me.columnKariHojoShiyoKbn = New Global.System.Data.DataColumn("KariHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoShiyoKbn)
            Me.columnKariHojoCode = New Global.System.Data.DataColumn("KariHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoCode)
            Me.columnKariHojoName = New Global.System.Data.DataColumn("KariHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoName)
            Me.columnKariHojoHyojiName = New Global.System.Data.DataColumn("KariHojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoHyojiName)
            Me.columnKariBumonCode = New Global.System.Data.DataColumn("KariBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonCode)
            Me.columnKariBumonName = New Global.System.Data.DataColumn("KariBumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonName)
            Me.columnKariInputKbnName1 = New Global.System.Data.DataColumn("KariInputKbnName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbnName1)
            Me.columnKariInputKbnName2 = New Global.System.Data.DataColumn("KariInputKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbnName2)
            Me.columnKariInputKbnName3 = New Global.System.Data.DataColumn("KariInputKbnName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbnName3)
            ' KariZeiritsu is Decimal, while its neighbours KariZeiritsuName and the earlier
            ' KariZeiritsuKbn are String. The three columns are independent, and none is computed
            ' from another.
            Me.columnKariZeiritsu = New Global.System.Data.DataColumn("KariZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsu)
            Me.columnKariZeiritsuName = New Global.System.Data.DataColumn("KariZeiritsuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuName)
            Me.columnKariKazeiKbnName1 = New Global.System.Data.DataColumn("KariKazeiKbnName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbnName1)
            Me.columnKariKazeiKbnName2 = New Global.System.Data.DataColumn("KariKazeiKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbnName2)
            Me.columnKariKazeiKbnName3 = New Global.System.Data.DataColumn("KariKazeiKbnName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbnName3)
            ' The Yuko flags are Boolean and can be DBNull, like the Shiyo flags elsewhere in the
            ' table.
            Me.columnKariKazeiYukoKbn = New Global.System.Data.DataColumn("KariKazeiYukoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiYukoKbn)
            Me.columnKariSeikyuYukoKbn = New Global.System.Data.DataColumn("KariSeikyuYukoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuYukoKbn)
            ' KariSeikyuKbnCode is Integer, but the earlier KariSeikyuKbn column at ordinal 24 is
            ' String. Matching them requires converting one side.
            Me.columnKariSeikyuKbnCode = New Global.System.Data.DataColumn("KariSeikyuKbnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnCode)
            Me.columnKariSeikyuKbnName = New Global.System.Data.DataColumn("KariSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnName)
            Me.columnKariSeikyuKbnName2 = New Global.System.Data.DataColumn("KariSeikyuKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnName2)
            Me.columnKariSeikyuKbnName3 = New Global.System.Data.DataColumn("KariSeikyuKbnName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnName3)
            Me.columnKariJodanInputKazeiKbnName = New Global.System.Data.DataColumn("KariJodanInputKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariJodanInputKazeiKbnName)
            Me.columnKariGedanZeiritsuKbnName = New Global.System.Data.DataColumn("KariGedanZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariGedanZeiritsuKbnName)
            ' Kashi half of the second block, one for one with the Kari columns from ordinal 50. A
            ' column added to one half without its partner shifts every ordinal after it and
            ' breaks the 25-column offset.
            Me.columnKashiKamokuCode = New Global.System.Data.DataColumn("KashiKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuCode)
            Me.columnKashiKamokuName = New Global.System.Data.DataColumn("KashiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuName)
            Me.columnKashiHyojiName = New Global.System.Data.DataColumn("KashiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHyojiName)
            Me.columnKashiHojoShiyoKbn = New Global.System.Data.DataColumn("KashiHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoShiyoKbn)
            Me.columnKashiHojoCode = New Global.System.Data.DataColumn("KashiHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoCode)
            Me.columnKashiHojoName = New Global.System.Data.DataColumn("KashiHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoName)
            Me.columnKashiHojoHyojiName = New Global.System.Data.DataColumn("KashiHojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoHyojiName)
            Me.columnKashiBumonCode = New Global.System.Data.DataColumn("KashiBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonCode)
            Me.columnKashiBumonName = New Global.System.Data.DataColumn("KashiBumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonName)
            Me.columnKashiInputKbnName1 = New Global.System.Data.DataColumn("KashiInputKbnName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbnName1)
            Me.columnKashiInputKbnName2 = New Global.System.Data.DataColumn("KashiInputKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbnName2)
            Me.columnKashiInputKbnName3 = New Global.System.Data.DataColumn("KashiInputKbnName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbnName3)
            Me.columnKashiZeiritsu = New Global.System.Data.DataColumn("KashiZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsu)
            Me.columnKashiZeiritsuName = New Global.System.Data.DataColumn("KashiZeiritsuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuName)
            Me.columnKashiKazeiKbnName1 = New Global.System.Data.DataColumn("KashiKazeiKbnName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbnName1)
            Me.columnKashiKazeiKbnName2 = New Global.System.Data.DataColumn("KashiKazeiKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbnName2)
            Me.columnKashiKazeiKbnName3 = New Global.System.Data.DataColumn("KashiKazeiKbnName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbnName3)
            Me.columnKashiKazeiYukoKbn = New Global.System.Data.DataColumn("KashiKazeiYukoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiYukoKbn)
            Me.columnKashiSeikyuYukoKbn = New Global.System.Data.DataColumn("KashiSeikyuYukoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuYukoKbn)
            Me.columnKashiSeikyuKbnCode = New Global.System.Data.DataColumn("KashiSeikyuKbnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnCode)
            Me.columnKashiSeikyuKbnName = New Global.System.Data.DataColumn("KashiSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnName)
            Me.columnKashiSeikyuKbnName2 = New Global.System.Data.DataColumn("KashiSeikyuKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnName2)
            Me.columnKashiSeikyuKbnName3 = New Global.System.Data.DataColumn("KashiSeikyuKbnName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnName3)
            Me.columnKashiJodanInputKazeiKbnName = New Global.System.Data.DataColumn("KashiJodanInputKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiJodanInputKazeiKbnName)
            Me.columnKashiGedanZeiritsuKbnName = New Global.System.Data.DataColumn("KashiGedanZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiGedanZeiritsuKbnName)
            ' The four Fusen columns are all String, including FusenColorKbn, so any ordering or
            ' comparison on them is textual.
            Me.columnFusenTitle = New Global.System.Data.DataColumn("FusenTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenTitle)
            Me.columnFusenText = New Global.System.Data.DataColumn("FusenText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenText)
            Me.columnFusenColorKbn = New Global.System.Data.DataColumn("FusenColorKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbn)
            Me.columnFusenColorKbnName = New Global.System.Data.DataColumn("FusenColorKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbnName)
            Me.columnKakuninMarkName = New Global.System.Data.DataColumn("KakuninMarkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkName)
            ' ShohizeiTorihikiKbn is String, while ShohizeiKingaku and ZeikomiKingaku are Decimal.
            ' No expression connects the two amounts, so the table keeps whatever values it is
            ' given, even if they disagree.
            Me.columnShohizeiTorihikiKbn = New Global.System.Data.DataColumn("ShohizeiTorihikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiTorihikiKbn)
            Me.columnShohizeiKingaku = New Global.System.Data.DataColumn("ShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiKingaku)
            Me.columnZeikomiKingaku = New Global.System.Data.DataColumn("ZeikomiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiKingaku)
            ' ActionKbn is String; nothing in this table restricts which values it may hold.
            Me.columnActionKbn = New Global.System.Data.DataColumn("ActionKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbn)
            ' TimeStampDate is Date, and it is independent of LastUpdateTime and DenpyoDate.
            Me.columnTimeStampDate = New Global.System.Data.DataColumn("TimeStampDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampDate)
            ' Tsukisu is Integer and KiKbn is String. Both are plain stored values with no range
            ' check in the schema.
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnKiKbn = New Global.System.Data.DataColumn("KiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKbn)
            ' BumonKey is a String column standing apart from the Kari and Kashi Bumon code, name
            ' and ID columns. The table does not keep it in step with them.
            Me.columnBumonKey = New Global.System.Data.DataColumn("BumonKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonKey)
            Me.columnIsMenzei = New Global.System.Data.DataColumn("IsMenzei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMenzei)
            ' InvoceAddName is kept as spelled; code and XML refer to the column by this exact
            ' name.
            Me.columnInvoceAddName = New Global.System.Data.DataColumn("InvoceAddName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoceAddName)
            ' The final four Boolean columns run Kari Bumon, Kari Project, Kashi Bumon and Kashi
            ' Project at ordinals 115 to 118. Ordinal 118 is the last, giving 119 columns in all.
            Me.columnKariBumonShiyoKbn = New Global.System.Data.DataColumn("KariBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonShiyoKbn)
            Me.columnKariProjectShiyoKbn = New Global.System.Data.DataColumn("KariProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariProjectShiyoKbn)
            Me.columnKashiBumonShiyoKbn = New Global.System.Data.DataColumn("KashiBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonShiyoKbn)
            Me.columnKashiProjectShiyoKbn = New Global.System.Data.DataColumn("KashiProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiProjectShiyoKbn)
            ' Setting CaseSensitive explicitly fixes it for this table regardless of the parent
            ' DataSet's setting. String comparisons in Select, DefaultView filtering and sorting,
            ' Compute and any unique constraint then respect case. For example, a filter on
            ' KashiBumonCode = 'a01' will not match a row holding 'A01'.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a new row built from the current schema with every field set to DBNull. The row
        ''' is detached until it is passed to Rows.Add, and row events for it fire only from that
        ''' point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShiwakeErrorListMeisaiRow() As C_ZaiShiwakeErrorListMeisaiRow
            ' The cast always succeeds because NewRow goes through the NewRowFromBuilder override
            ' below, which only creates the typed row class.
            Return CType(Me.NewRow,C_ZaiShiwakeErrorListMeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new row object, so every row in this
        ''' table is a C_ZaiShiwakeErrorListMeisaiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder argument carries the table's internal row setup and must be passed
            ' straight to the row constructor.
            Return New C_ZaiShiwakeErrorListMeisaiRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class it holds, so the base can create typed row
        ''' arrays instead of plain DataRow arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShiwakeErrorListMeisaiRow)
        End Function
        
        ''' <summary>
        ''' Fires after a row change has been applied, for example on Add, Change, Commit or
        ''' Rollback. The base call runs first, so plain RowChanged handlers see the change before
        ''' typed handlers do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' In Visual Basic an event's handler list is held in a field named after the event
            ' with Event appended. Checking it for Nothing skips building the event-args object
            ' when no one is listening.
            If (Not (Me.C_ZaiShiwakeErrorListMeisaiRowChangedEvent) Is Nothing) Then
                ' The row cast holds because NewRowFromBuilder only creates the typed row class.
                ' e.Action is forwarded unchanged, so typed handlers can tell an Add from a Change
                ' or Commit.
                RaiseEvent C_ZaiShiwakeErrorListMeisaiRowChanged(Me, New C_ZaiShiwakeErrorListMeisaiRowChangeEvent(CType(e.Row,C_ZaiShiwakeErrorListMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a row change is applied. An exception thrown by a handler here or in the
        ''' base call propagates to the code that made the change, and the change does not complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The Changing notification follows the same pattern as the Changed one: the base
            ' handlers run first, then the typed event is raised only when a handler is attached.
            If (Not (Me.C_ZaiShiwakeErrorListMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShiwakeErrorListMeisaiRowChanging(Me, New C_ZaiShiwakeErrorListMeisaiRowChangeEvent(CType(e.Row,C_ZaiShiwakeErrorListMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted. Handlers can no longer read the row's current
        ''' values without the row throwing, so they must use the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The deleted-row notification runs through the same null check before the typed event
            ' is raised.
            If (Not (Me.C_ZaiShiwakeErrorListMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShiwakeErrorListMeisaiRowDeleted(Me, New C_ZaiShiwakeErrorListMeisaiRowChangeEvent(CType(e.Row,C_ZaiShiwakeErrorListMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a row is marked deleted, while its values are still readable. An exception
        ''' thrown here propagates to the caller of the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The deleting notification also skips creating event args when no typed handler is
            ' attached.
            If (Not (Me.C_ZaiShiwakeErrorListMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShiwakeErrorListMeisaiRowDeleting(Me, New C_ZaiShiwakeErrorListMeisaiRowChangeEvent(CType(e.Row,C_ZaiShiwakeErrorListMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the given row from the table entirely rather than only marking it deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShiwakeErrorListMeisaiRow(ByVal row As C_ZaiShiwakeErrorListMeisaiRow)
            ' Rows.Remove behaves like deleting the row and then accepting that change. The
            ' deleting and deleted events still fire, but the row does not stay behind in a
            ' Deleted state for later change tracking to find.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
