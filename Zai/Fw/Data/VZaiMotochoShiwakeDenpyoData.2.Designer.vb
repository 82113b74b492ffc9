Option Strict Off
Option Explicit On

Partial Public Class VZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiMotochoShiwakeDenpyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiMotochoShiwakeDenpyoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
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
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnKariKamokuNaibuID = New Global.System.Data.DataColumn("KariKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuNaibuID)
            Me.columnKariHojoNaibuID = New Global.System.Data.DataColumn("KariHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoNaibuID)
            Me.columnKariBumonNaibuID = New Global.System.Data.DataColumn("KariBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonNaibuID)
            Me.columnKariKingaku = New Global.System.Data.DataColumn("KariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKingaku)
            Me.columnKariInputKbn = New Global.System.Data.DataColumn("KariInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbn)
            Me.columnKariZeiritsuKbn = New Global.System.Data.DataColumn("KariZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuKbn)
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
            Me.columnKashiInputKbn = New Global.System.Data.DataColumn("KashiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbn)
            Me.columnKashiZeiritsuKbn = New Global.System.Data.DataColumn("KashiZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuKbn)
            Me.columnKashiKazeiKbn = New Global.System.Data.DataColumn("KashiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbn)
            Me.columnKashiSeikyuKbn = New Global.System.Data.DataColumn("KashiSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbn)
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnKakuninMarkNaibuID = New Global.System.Data.DataColumn("KakuninMarkNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkNaibuID)
            Me.columnInputStyleKbn = New Global.System.Data.DataColumn("InputStyleKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputStyleKbn)
            Me.columnModeKbn = New Global.System.Data.DataColumn("ModeKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnJiKamokuNaibuID = New Global.System.Data.DataColumn("JiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKamokuNaibuID)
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
            Me.columnJiZeiritsu = New Global.System.Data.DataColumn("JiZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiZeiritsu)
            Me.columnJiZeiritsuKbnName = New Global.System.Data.DataColumn("JiZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiZeiritsuKbnName)
            Me.columnJiKazeiKbn = New Global.System.Data.DataColumn("JiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKazeiKbn)
            Me.columnJiKazeiKbnName = New Global.System.Data.DataColumn("JiKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKazeiKbnName)
            Me.columnJiSeikyuKbn = New Global.System.Data.DataColumn("JiSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiSeikyuKbn)
            Me.columnJiSeikyuKbnName = New Global.System.Data.DataColumn("JiSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiSeikyuKbnName)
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
            Me.columnMotoKariKingaku = New Global.System.Data.DataColumn("MotoKariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoKariKingaku)
            Me.columnMotoKashiKingaku = New Global.System.Data.DataColumn("MotoKashiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoKashiKingaku)
            Me.columnKessanTsukiKbn = New Global.System.Data.DataColumn("KessanTsukiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanTsukiKbn)
            Me.columnJiKamokuHojoCode = New Global.System.Data.DataColumn("JiKamokuHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKamokuHojoCode)
            Me.columnAiteKamokuHojoCode = New Global.System.Data.DataColumn("AiteKamokuHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKamokuHojoCode)
            Me.columnKariKamokuHojoCode = New Global.System.Data.DataColumn("KariKamokuHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuHojoCode)
            Me.columnKashiKamokuHojoCode = New Global.System.Data.DataColumn("KashiKamokuHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuHojoCode)
            Me.columnZeikomiKingaku = New Global.System.Data.DataColumn("ZeikomiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiKingaku)
            Me.columnFusenTitle = New Global.System.Data.DataColumn("FusenTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenTitle)
            Me.columnFusenText = New Global.System.Data.DataColumn("FusenText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenText)
            Me.columnFusenColorKbn = New Global.System.Data.DataColumn("FusenColorKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbn)
            Me.columnKariKamokuCode = New Global.System.Data.DataColumn("KariKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuCode)
            Me.columnKariHojoCode = New Global.System.Data.DataColumn("KariHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoCode)
            Me.columnKashiKamokuCode = New Global.System.Data.DataColumn("KashiKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuCode)
            Me.columnKashiHojoCode = New Global.System.Data.DataColumn("KashiHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoCode)
            Me.columnZandaka = New Global.System.Data.DataColumn("Zandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka)
            Me.columnSyubetsu = New Global.System.Data.DataColumn("Syubetsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyubetsu)
            Me.columnTukisuu = New Global.System.Data.DataColumn("Tukisuu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTukisuu)
            Me.columnMotoYY = New Global.System.Data.DataColumn("MotoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoYY)
            Me.columnMotoMMDD = New Global.System.Data.DataColumn("MotoMMDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoMMDD)
            Me.columnColorFlg = New Global.System.Data.DataColumn("ColorFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorFlg)
            Me.columnAnMatchKbn = New Global.System.Data.DataColumn("AnMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnMatchKbn)
            Me.columnPage = New Global.System.Data.DataColumn("Page", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPage)
            Me.columnMotochoSortKey = New Global.System.Data.DataColumn("MotochoSortKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotochoSortKey)
            Me.columnTekiyoMotochoNo = New Global.System.Data.DataColumn("TekiyoMotochoNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoMotochoNo)
            Me.columnJiKamokuCodeChar = New Global.System.Data.DataColumn("JiKamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKamokuCodeChar)
            Me.columnAiteKamokuCodeChar = New Global.System.Data.DataColumn("AiteKamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKamokuCodeChar)
            Me.columnJiHojoNULL = New Global.System.Data.DataColumn("JiHojoNULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiHojoNULL)
            Me.columnJiBumonNULL = New Global.System.Data.DataColumn("JiBumonNULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiBumonNULL)
            Me.columnAiteHojoNULL = New Global.System.Data.DataColumn("AiteHojoNULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHojoNULL)
            Me.columnAiteBumonNULL = New Global.System.Data.DataColumn("AiteBumonNULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteBumonNULL)
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnSerialNumber.AllowDBNull = false
            Me.columnJiKariKashiFlg.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_ZaiMotochoShiwakeDenpyoRow() As V_ZaiMotochoShiwakeDenpyoRow
            Return CType(Me.NewRow,V_ZaiMotochoShiwakeDenpyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ZaiMotochoShiwakeDenpyoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ZaiMotochoShiwakeDenpyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_ZaiMotochoShiwakeDenpyoRowChangedEvent) Is Nothing) Then
                RaiseEvent V_ZaiMotochoShiwakeDenpyoRowChanged(Me, New V_ZaiMotochoShiwakeDenpyoRowChangeEvent(CType(e.Row,V_ZaiMotochoShiwakeDenpyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_ZaiMotochoShiwakeDenpyoRowChangingEvent) Is Nothing) Then
                RaiseEvent V_ZaiMotochoShiwakeDenpyoRowChanging(Me, New V_ZaiMotochoShiwakeDenpyoRowChangeEvent(CType(e.Row,V_ZaiMotochoShiwakeDenpyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_ZaiMotochoShiwakeDenpyoRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_ZaiMotochoShiwakeDenpyoRowDeleted(Me, New V_ZaiMotochoShiwakeDenpyoRowChangeEvent(CType(e.Row,V_ZaiMotochoShiwakeDenpyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_ZaiMotochoShiwakeDenpyoRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_ZaiMotochoShiwakeDenpyoRowDeleting(Me, New V_ZaiMotochoShiwakeDenpyoRowChangeEvent(CType(e.Row,V_ZaiMotochoShiwakeDenpyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ZaiMotochoShiwakeDenpyoRow(ByVal row As V_ZaiMotochoShiwakeDenpyoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VZaiMotochoShiwakeDenpyoData = New VZaiMotochoShiwakeDenpyoData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "V_ZaiMotochoShiwakeDenpyoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_ZaiMotochoShiwakeDenpyo As V_ZaiMotochoShiwakeDenpyoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_ZaiMotochoShiwakeDenpyo = CType(Me.Table,V_ZaiMotochoShiwakeDenpyoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
