Option Strict Off
Option Explicit On

Partial Public Class ZaiMotoChoSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiMotoChoSearchPatternDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiMotoChoSearchPatternRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnSearchPatternName As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKessanShiwakeKbn As Global.System.Data.DataColumn
        
        Private columnMotoChoKinoKbn As Global.System.Data.DataColumn
        
        Private columnMotoChoInputKbn As Global.System.Data.DataColumn
        
        Private columnMotoChoZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnMotoChoKazeiKbnFrom As Global.System.Data.DataColumn
        
        Private columnMotoChoKazeiKbnTo As Global.System.Data.DataColumn
        
        Private columnMotoChoSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnMotoChoBackColorRed As Global.System.Data.DataColumn
        
        Private columnMotoChoBackColorGreen As Global.System.Data.DataColumn
        
        Private columnMotoChoBackColorBlue As Global.System.Data.DataColumn
        
        Private columnMotoChoKeigenZeiColorDisplayKbn As Global.System.Data.DataColumn
        
        Private columnMotoChoKeigenZeiBackColorRed As Global.System.Data.DataColumn
        
        Private columnMotoChoKeigenZeiBackColorGreen As Global.System.Data.DataColumn
        
        Private columnMotoChoKeigenZeiBackColorBlue As Global.System.Data.DataColumn
        
        Private columnSearchMonthFrom As Global.System.Data.DataColumn
        
        Private columnSearchDayFrom As Global.System.Data.DataColumn
        
        Private columnSearchMonthTo As Global.System.Data.DataColumn
        
        Private columnSearchDayTo As Global.System.Data.DataColumn
        
        Private columnSearchDenpyoNumberFrom As Global.System.Data.DataColumn
        
        Private columnSearchDenpyoNumberTo As Global.System.Data.DataColumn
        
        Private columnSearchKamokuNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnSearchHojoNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnSearchKamokuNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnSearchHojoNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnSearchKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnSearchBumonNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnSearchBumonNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnSearchKingakuFrom As Global.System.Data.DataColumn
        
        Private columnSearchKingakuTo As Global.System.Data.DataColumn
        
        Private columnSearchTekiyo As Global.System.Data.DataColumn
        
        Private columnSearchInputKbn As Global.System.Data.DataColumn
        
        Private columnSearchZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnSearchKazeiKbnFrom As Global.System.Data.DataColumn
        
        Private columnSearchKazeiKbnTo As Global.System.Data.DataColumn
        
        Private columnSearchSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnSearchZeikomiSanmanKbn As Global.System.Data.DataColumn
        
        Private columnSearchKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnSearchFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnSearchFusenText As Global.System.Data.DataColumn
        
        Private columnSearchNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnSearchKaishiZandaka As Global.System.Data.DataColumn
        
        Private columnSearchReceiptDataImportKbn As Global.System.Data.DataColumn
        
        Private columnSearchBankDataImportKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnImportShiwake As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchKazeiKbnFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchKazeiKbnFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchKazeiKbnToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchKazeiKbnTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchZeikomiSanmanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchZeikomiSanmanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchKakuninMarkNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchKakuninMarkNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchFusenColorKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchFusenColorKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchFusenTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchFusenText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchNaibuTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchNaibuTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchKaishiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchKaishiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchReceiptDataImportKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchReceiptDataImportKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchBankDataImportKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchBankDataImportKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiMotoChoSearchPatternRow
            Get
                Return CType(Me.Rows(index),M_ZaiMotoChoSearchPatternRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiMotoChoSearchPatternRowChanging As M_ZaiMotoChoSearchPatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiMotoChoSearchPatternRowChanged As M_ZaiMotoChoSearchPatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiMotoChoSearchPatternRowDeleting As M_ZaiMotoChoSearchPatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiMotoChoSearchPatternRowDeleted As M_ZaiMotoChoSearchPatternRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiMotoChoSearchPatternRow(ByVal row As M_ZaiMotoChoSearchPatternRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiMotoChoSearchPatternRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal SerialNumber As Integer,  _
                    ByVal SearchPatternName As String,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal KessanShiwakeKbn As String,  _
                    ByVal MotoChoKinoKbn As String,  _
                    ByVal MotoChoInputKbn As String,  _
                    ByVal MotoChoZeiritsuKbn As String,  _
                    ByVal MotoChoKazeiKbnFrom As Integer,  _
                    ByVal MotoChoKazeiKbnTo As Integer,  _
                    ByVal MotoChoSeikyuKbn As String,  _
                    ByVal MotoChoBackColorRed As Integer,  _
                    ByVal MotoChoBackColorGreen As Integer,  _
                    ByVal MotoChoBackColorBlue As Integer,  _
                    ByVal MotoChoKeigenZeiColorDisplayKbn As Boolean,  _
                    ByVal MotoChoKeigenZeiBackColorRed As Integer,  _
                    ByVal MotoChoKeigenZeiBackColorGreen As Integer,  _
                    ByVal MotoChoKeigenZeiBackColorBlue As Integer,  _
                    ByVal SearchMonthFrom As Integer,  _
                    ByVal SearchDayFrom As Integer,  _
                    ByVal SearchMonthTo As Integer,  _
                    ByVal SearchDayTo As Integer,  _
                    ByVal SearchDenpyoNumberFrom As Integer,  _
                    ByVal SearchDenpyoNumberTo As Integer,  _
                    ByVal SearchKamokuNaibuIDFrom As Integer,  _
                    ByVal SearchHojoNaibuIDFrom As Integer,  _
                    ByVal SearchKamokuNaibuIDTo As Integer,  _
                    ByVal SearchHojoNaibuIDTo As Integer,  _
                    ByVal SearchKariKashiKbn As String,  _
                    ByVal SearchBumonNaibuIDFrom As Integer,  _
                    ByVal SearchBumonNaibuIDTo As Integer,  _
                    ByVal SearchKingakuFrom As Decimal,  _
                    ByVal SearchKingakuTo As Decimal,  _
                    ByVal SearchTekiyo As String,  _
                    ByVal SearchInputKbn As String,  _
                    ByVal SearchZeiritsuKbn As String,  _
                    ByVal SearchKazeiKbnFrom As Integer,  _
                    ByVal SearchKazeiKbnTo As Integer,  _
                    ByVal SearchSeikyuKbn As String,  _
                    ByVal SearchZeikomiSanmanKbn As Integer,  _
                    ByVal SearchKakuninMarkNaibuID As Integer,  _
                    ByVal SearchFusenColorKbn As String,  _
                    ByVal SearchFusenText As String,  _
                    ByVal SearchNaibuTorihikiKbn As String,  _
                    ByVal SearchKaishiZandaka As Decimal,  _
                    ByVal SearchReceiptDataImportKbn As String,  _
                    ByVal SearchBankDataImportKbn As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal TokureiName As String,  _
                    ByVal ImportShiwake As Integer) As M_ZaiMotoChoSearchPatternRow
            Dim rowM_ZaiMotoChoSearchPatternRow As M_ZaiMotoChoSearchPatternRow = CType(Me.NewRow,M_ZaiMotoChoSearchPatternRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, SearchPatternName, KamokuNaibuID, HojoNaibuID, BumonNaibuID, KessanShiwakeKbn, MotoChoKinoKbn, MotoChoInputKbn, MotoChoZeiritsuKbn, MotoChoKazeiKbnFrom, MotoChoKazeiKbnTo, MotoChoSeikyuKbn, MotoChoBackColorRed, MotoChoBackColorGreen, MotoChoBackColorBlue, MotoChoKeigenZeiColorDisplayKbn, MotoChoKeigenZeiBackColorRed, MotoChoKeigenZeiBackColorGreen, MotoChoKeigenZeiBackColorBlue, SearchMonthFrom, SearchDayFrom, SearchMonthTo, SearchDayTo, SearchDenpyoNumberFrom, SearchDenpyoNumberTo, SearchKamokuNaibuIDFrom, SearchHojoNaibuIDFrom, SearchKamokuNaibuIDTo, SearchHojoNaibuIDTo, SearchKariKashiKbn, SearchBumonNaibuIDFrom, SearchBumonNaibuIDTo, SearchKingakuFrom, SearchKingakuTo, SearchTekiyo, SearchInputKbn, SearchZeiritsuKbn, SearchKazeiKbnFrom, SearchKazeiKbnTo, SearchSeikyuKbn, SearchZeikomiSanmanKbn, SearchKakuninMarkNaibuID, SearchFusenColorKbn, SearchFusenText, SearchNaibuTorihikiKbn, SearchKaishiZandaka, SearchReceiptDataImportKbn, SearchBankDataImportKbn, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, ImportShiwake}
            rowM_ZaiMotoChoSearchPatternRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiMotoChoSearchPatternRow)
            Return rowM_ZaiMotoChoSearchPatternRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDSerialNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer) As M_ZaiMotoChoSearchPatternRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, SerialNumber}),M_ZaiMotoChoSearchPatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiMotoChoSearchPatternDataTable = CType(MyBase.Clone,M_ZaiMotoChoSearchPatternDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiMotoChoSearchPatternDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnSearchPatternName = MyBase.Columns("SearchPatternName")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnKessanShiwakeKbn = MyBase.Columns("KessanShiwakeKbn")
            Me.columnMotoChoKinoKbn = MyBase.Columns("MotoChoKinoKbn")
            Me.columnMotoChoInputKbn = MyBase.Columns("MotoChoInputKbn")
            Me.columnMotoChoZeiritsuKbn = MyBase.Columns("MotoChoZeiritsuKbn")
            Me.columnMotoChoKazeiKbnFrom = MyBase.Columns("MotoChoKazeiKbnFrom")
            Me.columnMotoChoKazeiKbnTo = MyBase.Columns("MotoChoKazeiKbnTo")
            Me.columnMotoChoSeikyuKbn = MyBase.Columns("MotoChoSeikyuKbn")
            Me.columnMotoChoBackColorRed = MyBase.Columns("MotoChoBackColorRed")
            Me.columnMotoChoBackColorGreen = MyBase.Columns("MotoChoBackColorGreen")
            Me.columnMotoChoBackColorBlue = MyBase.Columns("MotoChoBackColorBlue")
            Me.columnMotoChoKeigenZeiColorDisplayKbn = MyBase.Columns("MotoChoKeigenZeiColorDisplayKbn")
            Me.columnMotoChoKeigenZeiBackColorRed = MyBase.Columns("MotoChoKeigenZeiBackColorRed")
            Me.columnMotoChoKeigenZeiBackColorGreen = MyBase.Columns("MotoChoKeigenZeiBackColorGreen")
            Me.columnMotoChoKeigenZeiBackColorBlue = MyBase.Columns("MotoChoKeigenZeiBackColorBlue")
            Me.columnSearchMonthFrom = MyBase.Columns("SearchMonthFrom")
            Me.columnSearchDayFrom = MyBase.Columns("SearchDayFrom")
            Me.columnSearchMonthTo = MyBase.Columns("SearchMonthTo")
            Me.columnSearchDayTo = MyBase.Columns("SearchDayTo")
            Me.columnSearchDenpyoNumberFrom = MyBase.Columns("SearchDenpyoNumberFrom")
            Me.columnSearchDenpyoNumberTo = MyBase.Columns("SearchDenpyoNumberTo")
            Me.columnSearchKamokuNaibuIDFrom = MyBase.Columns("SearchKamokuNaibuIDFrom")
            Me.columnSearchHojoNaibuIDFrom = MyBase.Columns("SearchHojoNaibuIDFrom")
            Me.columnSearchKamokuNaibuIDTo = MyBase.Columns("SearchKamokuNaibuIDTo")
            Me.columnSearchHojoNaibuIDTo = MyBase.Columns("SearchHojoNaibuIDTo")
            Me.columnSearchKariKashiKbn = MyBase.Columns("SearchKariKashiKbn")
            Me.columnSearchBumonNaibuIDFrom = MyBase.Columns("SearchBumonNaibuIDFrom")
            Me.columnSearchBumonNaibuIDTo = MyBase.Columns("SearchBumonNaibuIDTo")
            Me.columnSearchKingakuFrom = MyBase.Columns("SearchKingakuFrom")
            Me.columnSearchKingakuTo = MyBase.Columns("SearchKingakuTo")
            Me.columnSearchTekiyo = MyBase.Columns("SearchTekiyo")
            Me.columnSearchInputKbn = MyBase.Columns("SearchInputKbn")
            Me.columnSearchZeiritsuKbn = MyBase.Columns("SearchZeiritsuKbn")
            Me.columnSearchKazeiKbnFrom = MyBase.Columns("SearchKazeiKbnFrom")
            Me.columnSearchKazeiKbnTo = MyBase.Columns("SearchKazeiKbnTo")
            Me.columnSearchSeikyuKbn = MyBase.Columns("SearchSeikyuKbn")
            Me.columnSearchZeikomiSanmanKbn = MyBase.Columns("SearchZeikomiSanmanKbn")
            Me.columnSearchKakuninMarkNaibuID = MyBase.Columns("SearchKakuninMarkNaibuID")
            Me.columnSearchFusenColorKbn = MyBase.Columns("SearchFusenColorKbn")
            Me.columnSearchFusenText = MyBase.Columns("SearchFusenText")
            Me.columnSearchNaibuTorihikiKbn = MyBase.Columns("SearchNaibuTorihikiKbn")
            Me.columnSearchKaishiZandaka = MyBase.Columns("SearchKaishiZandaka")
            Me.columnSearchReceiptDataImportKbn = MyBase.Columns("SearchReceiptDataImportKbn")
            Me.columnSearchBankDataImportKbn = MyBase.Columns("SearchBankDataImportKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnImportShiwake = MyBase.Columns("ImportShiwake")
        End Sub
        
    End Class
    
End Class
