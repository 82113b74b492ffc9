Partial Public Class ZaiKessanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKessanshoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiKessanshoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuChui1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuChui1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuChui2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuChui2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuChui3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuChui3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuPLChuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuPLChui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyodaiHikakuKessanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyodaiHikakuKessan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyodaiHikakuChukanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyodaiHikakuChukan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyodaiHikakuShihanki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyodaiHikakuShihanki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyodaiHikakuShihanki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyodaiHikakuShihanki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyodaiHikakuShihanki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyodaiHikakuShihanki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyodaiHikakuShihanki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyodaiHikakuShihanki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoZenkiKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoZenkiKingaku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoZenkiKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoZenkiKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoZenkiKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoZenkiKingaku2Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoZenkiKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoZenkiKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoZenkiKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoZenkiKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyakuchuKanjoZenkiKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyakuchuKanjoZenkiKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiTitleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTitleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuRiekiTitleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuRiekiTitleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuRiekiTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuRiekiTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromOutputTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromOutputTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToOutputTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToOutputTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuarterKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarterKbn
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
        Public ReadOnly Property IsBillNotOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBillNotOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDeferredAssetsNotOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDeferredAssetsNotOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyoshiKisuOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyoshiKisuOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As M_ZaiKessanshoRow
            Get
                Return CType(Me.Rows(index),M_ZaiKessanshoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKessanshoRowChanging As M_ZaiKessanshoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKessanshoRowChanged As M_ZaiKessanshoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKessanshoRowDeleting As M_ZaiKessanshoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKessanshoRowDeleted As M_ZaiKessanshoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiKessanshoRow(ByVal row As M_ZaiKessanshoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiKessanshoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal HyodaiKessan As String,  _
                    ByVal HyodaiChukan As String,  _
                    ByVal HyodaiShihanki1 As String,  _
                    ByVal HyodaiShihanki2 As String,  _
                    ByVal HyodaiShihanki3 As String,  _
                    ByVal HyodaiShihanki4 As String,  _
                    ByVal HyoshiKisuKbn As Boolean,  _
                    ByVal HyoshiKisu As Integer,  _
                    ByVal HyoshikomonsakiNameKbn As Boolean,  _
                    ByVal HyoshikomonsakiName As String,  _
                    ByVal HyoshiAddressKbn As Boolean,  _
                    ByVal HyoshiAddress1 As String,  _
                    ByVal HyoshiAddress2 As String,  _
                    ByVal YakuinText1 As String,  _
                    ByVal YakuinText2 As String,  _
                    ByVal YakuinText3 As String,  _
                    ByVal GengoKbn1 As String,  _
                    ByVal YakuinKessanYear1 As Integer,  _
                    ByVal YakuinKessanMonth1 As Integer,  _
                    ByVal YakuinKessanDay1 As Integer,  _
                    ByVal YakuinkomonsakiNameKbn As Boolean,  _
                    ByVal YakuinkomonsakiName As String,  _
                    ByVal GengoKbn2 As String,  _
                    ByVal YakuinKessanYear2 As Integer,  _
                    ByVal YakuinKessanMonth2 As Integer,  _
                    ByVal YakuinKessanDay2 As Integer,  _
                    ByVal KabunushiShihontoHendoKeisanshoTitle As String,  _
                    ByVal KabunushiShihonInyoKaijoKbn As Boolean,  _
                    ByVal KabunushiShihonRowName1 As String,  _
                    ByVal KabunushiShihonRowName2 As String,  _
                    ByVal KyakuchuKanjoName1 As String,  _
                    ByVal KyakuchuKanjoKingaku1Kbn As Boolean,  _
                    ByVal KyakuchuKanjoKingaku1 As Decimal,  _
                    ByVal KyakuchuKanjoName2 As String,  _
                    ByVal KyakuchuKanjoKingaku2Kbn As Boolean,  _
                    ByVal KyakuchuKanjoKingaku2 As Decimal,  _
                    ByVal KyakuchuKanjoName3 As String,  _
                    ByVal KyakuchuKanjoKingaku3 As Decimal,  _
                    ByVal KyakuchuKanjoName4 As String,  _
                    ByVal KyakuchuKanjoKingaku4 As Decimal,  _
                    ByVal KyakuchuChui1 As String,  _
                    ByVal KyakuchuChui2 As String,  _
                    ByVal KyakuchuChui3 As String,  _
                    ByVal KyakuchuPLChui As String,  _
                    ByVal HyodaiHikakuKessan As String,  _
                    ByVal HyodaiHikakuChukan As String,  _
                    ByVal HyodaiHikakuShihanki1 As String,  _
                    ByVal HyodaiHikakuShihanki2 As String,  _
                    ByVal HyodaiHikakuShihanki3 As String,  _
                    ByVal HyodaiHikakuShihanki4 As String,  _
                    ByVal KyakuchuKanjoZenkiKingaku1Kbn As Boolean,  _
                    ByVal KyakuchuKanjoZenkiKingaku1 As Decimal,  _
                    ByVal KyakuchuKanjoZenkiKingaku2Kbn As Boolean,  _
                    ByVal KyakuchuKanjoZenkiKingaku2 As Decimal,  _
                    ByVal KyakuchuKanjoZenkiKingaku3 As Decimal,  _
                    ByVal KyakuchuKanjoZenkiKingaku4 As Decimal,  _
                    ByVal RiekiTitleKbn As Boolean,  _
                    ByVal RiekiTitle As String,  _
                    ByVal HikakuRiekiTitleKbn As Boolean,  _
                    ByVal HikakuRiekiTitle As String,  _
                    ByVal KessanKbn As Integer,  _
                    ByVal FromOutputTsukisu As Integer,  _
                    ByVal ToOutputTsukisu As Integer,  _
                    ByVal QuarterKbn As Integer,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal IsBillNotOffset As Boolean,  _
                    ByVal IsDeferredAssetsNotOffset As Boolean,  _
                    ByVal HyoshiKisuOutputKbn As Boolean) As M_ZaiKessanshoRow
            Dim rowM_ZaiKessanshoRow As M_ZaiKessanshoRow = CType(Me.NewRow,M_ZaiKessanshoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, HyodaiKessan, HyodaiChukan, HyodaiShihanki1, HyodaiShihanki2, HyodaiShihanki3, HyodaiShihanki4, HyoshiKisuKbn, HyoshiKisu, HyoshikomonsakiNameKbn, HyoshikomonsakiName, HyoshiAddressKbn, HyoshiAddress1, HyoshiAddress2, YakuinText1, YakuinText2, YakuinText3, GengoKbn1, YakuinKessanYear1, YakuinKessanMonth1, YakuinKessanDay1, YakuinkomonsakiNameKbn, YakuinkomonsakiName, GengoKbn2, YakuinKessanYear2, YakuinKessanMonth2, YakuinKessanDay2, KabunushiShihontoHendoKeisanshoTitle, KabunushiShihonInyoKaijoKbn, KabunushiShihonRowName1, KabunushiShihonRowName2, KyakuchuKanjoName1, KyakuchuKanjoKingaku1Kbn, KyakuchuKanjoKingaku1, KyakuchuKanjoName2, KyakuchuKanjoKingaku2Kbn, KyakuchuKanjoKingaku2, KyakuchuKanjoName3, KyakuchuKanjoKingaku3, KyakuchuKanjoName4, KyakuchuKanjoKingaku4, KyakuchuChui1, KyakuchuChui2, KyakuchuChui3, KyakuchuPLChui, HyodaiHikakuKessan, HyodaiHikakuChukan, HyodaiHikakuShihanki1, HyodaiHikakuShihanki2, HyodaiHikakuShihanki3, HyodaiHikakuShihanki4, KyakuchuKanjoZenkiKingaku1Kbn, KyakuchuKanjoZenkiKingaku1, KyakuchuKanjoZenkiKingaku2Kbn, KyakuchuKanjoZenkiKingaku2, KyakuchuKanjoZenkiKingaku3, KyakuchuKanjoZenkiKingaku4, RiekiTitleKbn, RiekiTitle, HikakuRiekiTitleKbn, HikakuRiekiTitle, KessanKbn, FromOutputTsukisu, ToOutputTsukisu, QuarterKbn, RowVersion, LastUpdateUserID, LastUpdateTime, IsBillNotOffset, IsDeferredAssetsNotOffset, HyoshiKisuOutputKbn}
            rowM_ZaiKessanshoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiKessanshoRow)
            Return rowM_ZaiKessanshoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_ZaiKessanshoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_ZaiKessanshoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiKessanshoDataTable = CType(MyBase.Clone,M_ZaiKessanshoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiKessanshoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnHyodaiKessan = MyBase.Columns("HyodaiKessan")
            Me.columnHyodaiChukan = MyBase.Columns("HyodaiChukan")
            Me.columnHyodaiShihanki1 = MyBase.Columns("HyodaiShihanki1")
            Me.columnHyodaiShihanki2 = MyBase.Columns("HyodaiShihanki2")
            Me.columnHyodaiShihanki3 = MyBase.Columns("HyodaiShihanki3")
            Me.columnHyodaiShihanki4 = MyBase.Columns("HyodaiShihanki4")
            Me.columnHyoshiKisuKbn = MyBase.Columns("HyoshiKisuKbn")
            Me.columnHyoshiKisu = MyBase.Columns("HyoshiKisu")
            Me.columnHyoshikomonsakiNameKbn = MyBase.Columns("HyoshikomonsakiNameKbn")
            Me.columnHyoshikomonsakiName = MyBase.Columns("HyoshikomonsakiName")
            Me.columnHyoshiAddressKbn = MyBase.Columns("HyoshiAddressKbn")
            Me.columnHyoshiAddress1 = MyBase.Columns("HyoshiAddress1")
            Me.columnHyoshiAddress2 = MyBase.Columns("HyoshiAddress2")
            Me.columnYakuinText1 = MyBase.Columns("YakuinText1")
            Me.columnYakuinText2 = MyBase.Columns("YakuinText2")
            Me.columnYakuinText3 = MyBase.Columns("YakuinText3")
            Me.columnGengoKbn1 = MyBase.Columns("GengoKbn1")
            Me.columnYakuinKessanYear1 = MyBase.Columns("YakuinKessanYear1")
            Me.columnYakuinKessanMonth1 = MyBase.Columns("YakuinKessanMonth1")
            Me.columnYakuinKessanDay1 = MyBase.Columns("YakuinKessanDay1")
            Me.columnYakuinkomonsakiNameKbn = MyBase.Columns("YakuinkomonsakiNameKbn")
            Me.columnYakuinkomonsakiName = MyBase.Columns("YakuinkomonsakiName")
            Me.columnGengoKbn2 = MyBase.Columns("GengoKbn2")
            Me.columnYakuinKessanYear2 = MyBase.Columns("YakuinKessanYear2")
            Me.columnYakuinKessanMonth2 = MyBase.Columns("YakuinKessanMonth2")
            Me.columnYakuinKessanDay2 = MyBase.Columns("YakuinKessanDay2")
            Me.columnKabunushiShihontoHendoKeisanshoTitle = MyBase.Columns("KabunushiShihontoHendoKeisanshoTitle")
            Me.columnKabunushiShihonInyoKaijoKbn = MyBase.Columns("KabunushiShihonInyoKaijoKbn")
            Me.columnKabunushiShihonRowName1 = MyBase.Columns("KabunushiShihonRowName1")
            Me.columnKabunushiShihonRowName2 = MyBase.Columns("KabunushiShihonRowName2")
            Me.columnKyakuchuKanjoName1 = MyBase.Columns("KyakuchuKanjoName1")
            Me.columnKyakuchuKanjoKingaku1Kbn = MyBase.Columns("KyakuchuKanjoKingaku1Kbn")
            Me.columnKyakuchuKanjoKingaku1 = MyBase.Columns("KyakuchuKanjoKingaku1")
            Me.columnKyakuchuKanjoName2 = MyBase.Columns("KyakuchuKanjoName2")
            Me.columnKyakuchuKanjoKingaku2Kbn = MyBase.Columns("KyakuchuKanjoKingaku2Kbn")
            Me.columnKyakuchuKanjoKingaku2 = MyBase.Columns("KyakuchuKanjoKingaku2")
            Me.columnKyakuchuKanjoName3 = MyBase.Columns("KyakuchuKanjoName3")
            Me.columnKyakuchuKanjoKingaku3 = MyBase.Columns("KyakuchuKanjoKingaku3")
            Me.columnKyakuchuKanjoName4 = MyBase.Columns("KyakuchuKanjoName4")
            Me.columnKyakuchuKanjoKingaku4 = MyBase.Columns("KyakuchuKanjoKingaku4")
            Me.columnKyakuchuChui1 = MyBase.Columns("KyakuchuChui1")
            Me.columnKyakuchuChui2 = MyBase.Columns("KyakuchuChui2")
            Me.columnKyakuchuChui3 = MyBase.Columns("KyakuchuChui3")
            Me.columnKyakuchuPLChui = MyBase.Columns("KyakuchuPLChui")
            Me.columnHyodaiHikakuKessan = MyBase.Columns("HyodaiHikakuKessan")
            Me.columnHyodaiHikakuChukan = MyBase.Columns("HyodaiHikakuChukan")
            Me.columnHyodaiHikakuShihanki1 = MyBase.Columns("HyodaiHikakuShihanki1")
            Me.columnHyodaiHikakuShihanki2 = MyBase.Columns("HyodaiHikakuShihanki2")
            Me.columnHyodaiHikakuShihanki3 = MyBase.Columns("HyodaiHikakuShihanki3")
            Me.columnHyodaiHikakuShihanki4 = MyBase.Columns("HyodaiHikakuShihanki4")
            Me.columnKyakuchuKanjoZenkiKingaku1Kbn = MyBase.Columns("KyakuchuKanjoZenkiKingaku1Kbn")
            Me.columnKyakuchuKanjoZenkiKingaku1 = MyBase.Columns("KyakuchuKanjoZenkiKingaku1")
            Me.columnKyakuchuKanjoZenkiKingaku2Kbn = MyBase.Columns("KyakuchuKanjoZenkiKingaku2Kbn")
            Me.columnKyakuchuKanjoZenkiKingaku2 = MyBase.Columns("KyakuchuKanjoZenkiKingaku2")
            Me.columnKyakuchuKanjoZenkiKingaku3 = MyBase.Columns("KyakuchuKanjoZenkiKingaku3")
            Me.columnKyakuchuKanjoZenkiKingaku4 = MyBase.Columns("KyakuchuKanjoZenkiKingaku4")
            Me.columnRiekiTitleKbn = MyBase.Columns("RiekiTitleKbn")
            Me.columnRiekiTitle = MyBase.Columns("RiekiTitle")
            Me.columnHikakuRiekiTitleKbn = MyBase.Columns("HikakuRiekiTitleKbn")
            Me.columnHikakuRiekiTitle = MyBase.Columns("HikakuRiekiTitle")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnFromOutputTsukisu = MyBase.Columns("FromOutputTsukisu")
            Me.columnToOutputTsukisu = MyBase.Columns("ToOutputTsukisu")
            Me.columnQuarterKbn = MyBase.Columns("QuarterKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnIsBillNotOffset = MyBase.Columns("IsBillNotOffset")
            Me.columnIsDeferredAssetsNotOffset = MyBase.Columns("IsDeferredAssetsNotOffset")
            Me.columnHyoshiKisuOutputKbn = MyBase.Columns("HyoshiKisuOutputKbn")
        End Sub
        
    End Class
    
End Class
