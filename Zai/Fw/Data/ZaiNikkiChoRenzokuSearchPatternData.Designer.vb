Partial Public Class ZaiNikkiChoRenzokuSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiNikkiChoRenzokuSearchPatternDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiNikkiChoRenzokuSearchPatternRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnSearchPatternName As Global.System.Data.DataColumn
        
        Private columnSearchKbn As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKariRonriKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKessanShiwakeKbn As Global.System.Data.DataColumn
        
        Private columnDenpyoNumberFrom As Global.System.Data.DataColumn
        
        Private columnDenpyoNumberTo As Global.System.Data.DataColumn
        
        Private columnKingakuFrom As Global.System.Data.DataColumn
        
        Private columnKingakuTo As Global.System.Data.DataColumn
        
        Private columnTekiyo1 As Global.System.Data.DataColumn
        
        Private columnTekiyo2 As Global.System.Data.DataColumn
        
        Private columnTekiyo3 As Global.System.Data.DataColumn
        
        Private columnTekiyoRonriKbn As Global.System.Data.DataColumn
        
        Private columnBumonKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnBumonNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnBumonNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnInputKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnInputMatchKbn As Global.System.Data.DataColumn
        
        Private columnInputKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuMatchKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnKazeiMatchKbn As Global.System.Data.DataColumn
        
        Private columnKazeiKbnFrom As Global.System.Data.DataColumn
        
        Private columnKazeiKbnTo As Global.System.Data.DataColumn
        
        Private columnSeikyuKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnSeikyuMatchKbn As Global.System.Data.DataColumn
        
        Private columnSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnZeikomiSanmanKbn As Global.System.Data.DataColumn
        
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnSortNumberKbn As Global.System.Data.DataColumn
        
        Private columnDisdlayKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnReceiptDataImportKbn As Global.System.Data.DataColumn
        
        Private columnBankDataImportKbn As Global.System.Data.DataColumn
        
        Private columnColorInputKbn As Global.System.Data.DataColumn
        
        Private columnColorZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnColorKazeiKbnFrom As Global.System.Data.DataColumn
        
        Private columnColorKazeiKbnTo As Global.System.Data.DataColumn
        
        Private columnColorSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnColorBackColorRed As Global.System.Data.DataColumn
        
        Private columnColorBackColorGreen As Global.System.Data.DataColumn
        
        Private columnColorBackColorBlue As Global.System.Data.DataColumn
        
        Private columnKeigenZeiColorDisplayKbn As Global.System.Data.DataColumn
        
        Private columnKeigenZeiBackColorRed As Global.System.Data.DataColumn
        
        Private columnKeigenZeiBackColorGreen As Global.System.Data.DataColumn
        
        Private columnKeigenZeiBackColorBlue As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnImportShiwake As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbnFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbnTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuMatchKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuMatchKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiSanmanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiSanmanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenColorKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenColorKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeleteKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortNumberKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisdlayKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisdlayKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiptDataImportKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptDataImportKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankDataImportKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankDataImportKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorKazeiKbnFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorKazeiKbnFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorKazeiKbnToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorKazeiKbnTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorBackColorRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorBackColorRed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorBackColorGreenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorBackColorGreen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorBackColorBlueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorBackColorBlue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeigenZeiColorDisplayKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeigenZeiColorDisplayKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeigenZeiBackColorRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeigenZeiBackColorRed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeigenZeiBackColorGreenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeigenZeiBackColorGreen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeigenZeiBackColorBlueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeigenZeiBackColorBlue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportShiwakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportShiwake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiNikkiChoRenzokuSearchPatternRow
            Get
                Return CType(Me.Rows(index),M_ZaiNikkiChoRenzokuSearchPatternRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiNikkiChoRenzokuSearchPatternRowChanging As M_ZaiNikkiChoRenzokuSearchPatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiNikkiChoRenzokuSearchPatternRowChanged As M_ZaiNikkiChoRenzokuSearchPatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiNikkiChoRenzokuSearchPatternRowDeleting As M_ZaiNikkiChoRenzokuSearchPatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiNikkiChoRenzokuSearchPatternRowDeleted As M_ZaiNikkiChoRenzokuSearchPatternRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiNikkiChoRenzokuSearchPatternRow(ByVal row As M_ZaiNikkiChoRenzokuSearchPatternRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiNikkiChoRenzokuSearchPatternRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, ByVal SearchPatternName As String, ByVal SearchKbn As String, ByVal KariKamokuNaibuIDFrom As Integer, ByVal KariHojoNaibuIDFrom As Integer, ByVal KariKamokuNaibuIDTo As Integer, ByVal KariHojoNaibuIDTo As Integer, ByVal KariRonriKbn As String, ByVal KashiKamokuNaibuIDFrom As Integer, ByVal KashiHojoNaibuIDFrom As Integer, ByVal KashiKamokuNaibuIDTo As Integer, ByVal KashiHojoNaibuIDTo As Integer, ByVal KessanShiwakeKbn As String, ByVal DenpyoNumberFrom As Integer, ByVal DenpyoNumberTo As Integer, ByVal KingakuFrom As Decimal, ByVal KingakuTo As Decimal, ByVal Tekiyo1 As String, ByVal Tekiyo2 As String, ByVal Tekiyo3 As String, ByVal TekiyoRonriKbn As String, ByVal BumonKariKashiKbn As String, ByVal BumonNaibuIDFrom As Integer, ByVal BumonNaibuIDTo As Integer, ByVal InputKariKashiKbn As String, ByVal InputMatchKbn As String, ByVal InputKbn As String, ByVal ZeiritsuKariKashiKbn As String, ByVal ZeiritsuMatchKbn As String, ByVal ZeiritsuKbn As String, ByVal KazeiKariKashiKbn As String, ByVal KazeiMatchKbn As String, ByVal KazeiKbnFrom As Integer, ByVal KazeiKbnTo As Integer, ByVal SeikyuKariKashiKbn As String, ByVal SeikyuMatchKbn As String, ByVal SeikyuKbn As String, ByVal ZeikomiSanmanKbn As Integer, ByVal KakuninMarkNaibuID As Integer, ByVal FusenColorKbn As String, ByVal FusenText As String, ByVal NaibuTorihikiKbn As String, ByVal DeleteKbn As String, ByVal SortNumberKbn As String, ByVal DisdlayKamokuNaibuID As Integer, ByVal ReceiptDataImportKbn As String, ByVal BankDataImportKbn As String, ByVal ColorInputKbn As String, ByVal ColorZeiritsuKbn As String, ByVal ColorKazeiKbnFrom As Integer, ByVal ColorKazeiKbnTo As Integer, ByVal ColorSeikyuKbn As String, ByVal ColorBackColorRed As Integer, ByVal ColorBackColorGreen As Integer, ByVal ColorBackColorBlue As Integer, ByVal KeigenZeiColorDisplayKbn As Boolean, ByVal KeigenZeiBackColorRed As Integer, ByVal KeigenZeiBackColorGreen As Integer, ByVal KeigenZeiBackColorBlue As Integer, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date, ByVal TokureiName As String, ByVal ImportShiwake As Integer) As M_ZaiNikkiChoRenzokuSearchPatternRow
            Dim rowM_ZaiNikkiChoRenzokuSearchPatternRow As M_ZaiNikkiChoRenzokuSearchPatternRow = CType(Me.NewRow,M_ZaiNikkiChoRenzokuSearchPatternRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, SearchPatternName, SearchKbn, KariKamokuNaibuIDFrom, KariHojoNaibuIDFrom, KariKamokuNaibuIDTo, KariHojoNaibuIDTo, KariRonriKbn, KashiKamokuNaibuIDFrom, KashiHojoNaibuIDFrom, KashiKamokuNaibuIDTo, KashiHojoNaibuIDTo, KessanShiwakeKbn, DenpyoNumberFrom, DenpyoNumberTo, KingakuFrom, KingakuTo, Tekiyo1, Tekiyo2, Tekiyo3, TekiyoRonriKbn, BumonKariKashiKbn, BumonNaibuIDFrom, BumonNaibuIDTo, InputKariKashiKbn, InputMatchKbn, InputKbn, ZeiritsuKariKashiKbn, ZeiritsuMatchKbn, ZeiritsuKbn, KazeiKariKashiKbn, KazeiMatchKbn, KazeiKbnFrom, KazeiKbnTo, SeikyuKariKashiKbn, SeikyuMatchKbn, SeikyuKbn, ZeikomiSanmanKbn, KakuninMarkNaibuID, FusenColorKbn, FusenText, NaibuTorihikiKbn, DeleteKbn, SortNumberKbn, DisdlayKamokuNaibuID, ReceiptDataImportKbn, BankDataImportKbn, ColorInputKbn, ColorZeiritsuKbn, ColorKazeiKbnFrom, ColorKazeiKbnTo, ColorSeikyuKbn, ColorBackColorRed, ColorBackColorGreen, ColorBackColorBlue, KeigenZeiColorDisplayKbn, KeigenZeiBackColorRed, KeigenZeiBackColorGreen, KeigenZeiBackColorBlue, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, ImportShiwake}
            rowM_ZaiNikkiChoRenzokuSearchPatternRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiNikkiChoRenzokuSearchPatternRow)
            Return rowM_ZaiNikkiChoRenzokuSearchPatternRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDSerialNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer) As M_ZaiNikkiChoRenzokuSearchPatternRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, SerialNumber}),M_ZaiNikkiChoRenzokuSearchPatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiNikkiChoRenzokuSearchPatternDataTable = CType(MyBase.Clone,M_ZaiNikkiChoRenzokuSearchPatternDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiNikkiChoRenzokuSearchPatternDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnSearchPatternName = MyBase.Columns("SearchPatternName")
            Me.columnSearchKbn = MyBase.Columns("SearchKbn")
            Me.columnKariKamokuNaibuIDFrom = MyBase.Columns("KariKamokuNaibuIDFrom")
            Me.columnKariHojoNaibuIDFrom = MyBase.Columns("KariHojoNaibuIDFrom")
            Me.columnKariKamokuNaibuIDTo = MyBase.Columns("KariKamokuNaibuIDTo")
            Me.columnKariHojoNaibuIDTo = MyBase.Columns("KariHojoNaibuIDTo")
            Me.columnKariRonriKbn = MyBase.Columns("KariRonriKbn")
            Me.columnKashiKamokuNaibuIDFrom = MyBase.Columns("KashiKamokuNaibuIDFrom")
            Me.columnKashiHojoNaibuIDFrom = MyBase.Columns("KashiHojoNaibuIDFrom")
            Me.columnKashiKamokuNaibuIDTo = MyBase.Columns("KashiKamokuNaibuIDTo")
            Me.columnKashiHojoNaibuIDTo = MyBase.Columns("KashiHojoNaibuIDTo")
            Me.columnKessanShiwakeKbn = MyBase.Columns("KessanShiwakeKbn")
            Me.columnDenpyoNumberFrom = MyBase.Columns("DenpyoNumberFrom")
            Me.columnDenpyoNumberTo = MyBase.Columns("DenpyoNumberTo")
            Me.columnKingakuFrom = MyBase.Columns("KingakuFrom")
            Me.columnKingakuTo = MyBase.Columns("KingakuTo")
            Me.columnTekiyo1 = MyBase.Columns("Tekiyo1")
            Me.columnTekiyo2 = MyBase.Columns("Tekiyo2")
            Me.columnTekiyo3 = MyBase.Columns("Tekiyo3")
            Me.columnTekiyoRonriKbn = MyBase.Columns("TekiyoRonriKbn")
            Me.columnBumonKariKashiKbn = MyBase.Columns("BumonKariKashiKbn")
            Me.columnBumonNaibuIDFrom = MyBase.Columns("BumonNaibuIDFrom")
            Me.columnBumonNaibuIDTo = MyBase.Columns("BumonNaibuIDTo")
            Me.columnInputKariKashiKbn = MyBase.Columns("InputKariKashiKbn")
            Me.columnInputMatchKbn = MyBase.Columns("InputMatchKbn")
            Me.columnInputKbn = MyBase.Columns("InputKbn")
            Me.columnZeiritsuKariKashiKbn = MyBase.Columns("ZeiritsuKariKashiKbn")
            Me.columnZeiritsuMatchKbn = MyBase.Columns("ZeiritsuMatchKbn")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnKazeiKariKashiKbn = MyBase.Columns("KazeiKariKashiKbn")
            Me.columnKazeiMatchKbn = MyBase.Columns("KazeiMatchKbn")
            Me.columnKazeiKbnFrom = MyBase.Columns("KazeiKbnFrom")
            Me.columnKazeiKbnTo = MyBase.Columns("KazeiKbnTo")
            Me.columnSeikyuKariKashiKbn = MyBase.Columns("SeikyuKariKashiKbn")
            Me.columnSeikyuMatchKbn = MyBase.Columns("SeikyuMatchKbn")
            Me.columnSeikyuKbn = MyBase.Columns("SeikyuKbn")
            Me.columnZeikomiSanmanKbn = MyBase.Columns("ZeikomiSanmanKbn")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnNaibuTorihikiKbn = MyBase.Columns("NaibuTorihikiKbn")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnSortNumberKbn = MyBase.Columns("SortNumberKbn")
            Me.columnDisdlayKamokuNaibuID = MyBase.Columns("DisdlayKamokuNaibuID")
            Me.columnReceiptDataImportKbn = MyBase.Columns("ReceiptDataImportKbn")
            Me.columnBankDataImportKbn = MyBase.Columns("BankDataImportKbn")
            Me.columnColorInputKbn = MyBase.Columns("ColorInputKbn")
            Me.columnColorZeiritsuKbn = MyBase.Columns("ColorZeiritsuKbn")
            Me.columnColorKazeiKbnFrom = MyBase.Columns("ColorKazeiKbnFrom")
            Me.columnColorKazeiKbnTo = MyBase.Columns("ColorKazeiKbnTo")
            Me.columnColorSeikyuKbn = MyBase.Columns("ColorSeikyuKbn")
            Me.columnColorBackColorRed = MyBase.Columns("ColorBackColorRed")
            Me.columnColorBackColorGreen = MyBase.Columns("ColorBackColorGreen")
            Me.columnColorBackColorBlue = MyBase.Columns("ColorBackColorBlue")
            Me.columnKeigenZeiColorDisplayKbn = MyBase.Columns("KeigenZeiColorDisplayKbn")
            Me.columnKeigenZeiBackColorRed = MyBase.Columns("KeigenZeiBackColorRed")
            Me.columnKeigenZeiBackColorGreen = MyBase.Columns("KeigenZeiBackColorGreen")
            Me.columnKeigenZeiBackColorBlue = MyBase.Columns("KeigenZeiBackColorBlue")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnImportShiwake = MyBase.Columns("ImportShiwake")
        End Sub
        
    End Class
    
End Class
