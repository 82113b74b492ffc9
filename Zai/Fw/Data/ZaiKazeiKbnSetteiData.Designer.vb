Option Strict Off
Option Explicit On

Partial Public Class ZaiKazeiKbnSetteiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKazeiKbnSetteiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiKazeiKbnSetteiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As M_ZaiKazeiKbnSetteiRow
            Get
                Return CType(Me.Rows(index),M_ZaiKazeiKbnSetteiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKazeiKbnSetteiRowChanging As M_ZaiKazeiKbnSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKazeiKbnSetteiRowChanged As M_ZaiKazeiKbnSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKazeiKbnSetteiRowDeleting As M_ZaiKazeiKbnSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKazeiKbnSetteiRowDeleted As M_ZaiKazeiKbnSetteiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiKazeiKbnSetteiRow(ByVal row As M_ZaiKazeiKbnSetteiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiKazeiKbnSetteiRow( _
                    ByVal JimushoID As String,  _
                    ByVal SearchKariYoso1 As String,  _
                    ByVal SearchKariShikibetsuKbn1 As String,  _
                    ByVal SearchKashiYoso1 As String,  _
                    ByVal SearchKashiShikibetsuKbn1 As String,  _
                    ByVal KariDefaultKazeiKbn As Integer,  _
                    ByVal KashiDefaultKazeiKbn As Integer,  _
                    ByVal KariKazeiKbn0 As String,  _
                    ByVal KariKazeiKbn10 As String,  _
                    ByVal KariKazeiKbn11 As String,  _
                    ByVal KariKazeiKbn12 As String,  _
                    ByVal KariKazeiKbn13 As String,  _
                    ByVal KariKazeiKbn14 As String,  _
                    ByVal KariKazeiKbn15 As String,  _
                    ByVal KariKazeiKbn16 As String,  _
                    ByVal KariKazeiKbn20 As String,  _
                    ByVal KariKazeiKbn21 As String,  _
                    ByVal KariKazeiKbn22 As String,  _
                    ByVal KariKazeiKbn23 As String,  _
                    ByVal KariKazeiKbn24 As String,  _
                    ByVal KariKazeiKbn25 As String,  _
                    ByVal KariKazeiKbn26 As String,  _
                    ByVal KariKazeiKbn30 As String,  _
                    ByVal KariKazeiKbn31 As String,  _
                    ByVal KariKazeiKbn32 As String,  _
                    ByVal KariKazeiKbn33 As String,  _
                    ByVal KariKazeiKbn34 As String,  _
                    ByVal KariKazeiKbn35 As String,  _
                    ByVal KariKazeiKbn36 As String,  _
                    ByVal KariKazeiKbn37 As String,  _
                    ByVal KariKazeiKbn40 As String,  _
                    ByVal KariKazeiKbn41 As String,  _
                    ByVal KariKazeiKbn42 As String,  _
                    ByVal KariKazeiKbn43 As String,  _
                    ByVal KariKazeiKbn44 As String,  _
                    ByVal KariKazeiKbn45 As String,  _
                    ByVal KariKazeiKbn46 As String,  _
                    ByVal KariKazeiKbn47 As String,  _
                    ByVal KariKazeiKbn50 As String,  _
                    ByVal KariKazeiKbn51 As String,  _
                    ByVal KariKazeiKbn52 As String,  _
                    ByVal KariKazeiKbn53 As String,  _
                    ByVal KariKazeiKbn54 As String,  _
                    ByVal KariKazeiKbn55 As String,  _
                    ByVal KariKazeiKbn56 As String,  _
                    ByVal KariKazeiKbn57 As String,  _
                    ByVal KariKazeiKbn60 As String,  _
                    ByVal KariKazeiKbn61 As String,  _
                    ByVal KariKazeiKbn62 As String,  _
                    ByVal KariKazeiKbn63 As String,  _
                    ByVal KariKazeiKbn64 As String,  _
                    ByVal KariKazeiKbn65 As String,  _
                    ByVal KariKazeiKbn66 As String,  _
                    ByVal KariKazeiKbn67 As String,  _
                    ByVal KariKazeiKbn70 As String,  _
                    ByVal KariKazeiKbn72 As String,  _
                    ByVal KariKazeiKbn74 As String,  _
                    ByVal KariKazeiKbn75 As String,  _
                    ByVal KariKazeiKbn76 As String,  _
                    ByVal KariKazeiKbn80 As String,  _
                    ByVal KariKazeiKbn81 As String,  _
                    ByVal KariKazeiKbn82 As String,  _
                    ByVal KariKazeiKbn99 As String,  _
                    ByVal KashiKazeiKbn0 As String,  _
                    ByVal KashiKazeiKbn10 As String,  _
                    ByVal KashiKazeiKbn11 As String,  _
                    ByVal KashiKazeiKbn12 As String,  _
                    ByVal KashiKazeiKbn13 As String,  _
                    ByVal KashiKazeiKbn14 As String,  _
                    ByVal KashiKazeiKbn15 As String,  _
                    ByVal KashiKazeiKbn16 As String,  _
                    ByVal KashiKazeiKbn20 As String,  _
                    ByVal KashiKazeiKbn21 As String,  _
                    ByVal KashiKazeiKbn22 As String,  _
                    ByVal KashiKazeiKbn23 As String,  _
                    ByVal KashiKazeiKbn24 As String,  _
                    ByVal KashiKazeiKbn25 As String,  _
                    ByVal KashiKazeiKbn26 As String,  _
                    ByVal KashiKazeiKbn30 As String,  _
                    ByVal KashiKazeiKbn31 As String,  _
                    ByVal KashiKazeiKbn32 As String,  _
                    ByVal KashiKazeiKbn33 As String,  _
                    ByVal KashiKazeiKbn34 As String,  _
                    ByVal KashiKazeiKbn35 As String,  _
                    ByVal KashiKazeiKbn36 As String,  _
                    ByVal KashiKazeiKbn37 As String,  _
                    ByVal KashiKazeiKbn40 As String,  _
                    ByVal KashiKazeiKbn41 As String,  _
                    ByVal KashiKazeiKbn42 As String,  _
                    ByVal KashiKazeiKbn43 As String,  _
                    ByVal KashiKazeiKbn44 As String,  _
                    ByVal KashiKazeiKbn45 As String,  _
                    ByVal KashiKazeiKbn46 As String,  _
                    ByVal KashiKazeiKbn47 As String,  _
                    ByVal KashiKazeiKbn50 As String,  _
                    ByVal KashiKazeiKbn51 As String,  _
                    ByVal KashiKazeiKbn52 As String,  _
                    ByVal KashiKazeiKbn53 As String,  _
                    ByVal KashiKazeiKbn54 As String,  _
                    ByVal KashiKazeiKbn55 As String,  _
                    ByVal KashiKazeiKbn56 As String,  _
                    ByVal KashiKazeiKbn57 As String,  _
                    ByVal KashiKazeiKbn60 As String,  _
                    ByVal KashiKazeiKbn61 As String,  _
                    ByVal KashiKazeiKbn62 As String,  _
                    ByVal KashiKazeiKbn63 As String,  _
                    ByVal KashiKazeiKbn64 As String,  _
                    ByVal KashiKazeiKbn65 As String,  _
                    ByVal KashiKazeiKbn66 As String,  _
                    ByVal KashiKazeiKbn67 As String,  _
                    ByVal KashiKazeiKbn70 As String,  _
                    ByVal KashiKazeiKbn72 As String,  _
                    ByVal KashiKazeiKbn74 As String,  _
                    ByVal KashiKazeiKbn75 As String,  _
                    ByVal KashiKazeiKbn76 As String,  _
                    ByVal KashiKazeiKbn80 As String,  _
                    ByVal KashiKazeiKbn81 As String,  _
                    ByVal KashiKazeiKbn82 As String,  _
                    ByVal KashiKazeiKbn99 As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_ZaiKazeiKbnSetteiRow
            Dim rowM_ZaiKazeiKbnSetteiRow As M_ZaiKazeiKbnSetteiRow = CType(Me.NewRow,M_ZaiKazeiKbnSetteiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, SearchKariYoso1, SearchKariShikibetsuKbn1, SearchKashiYoso1, SearchKashiShikibetsuKbn1, KariDefaultKazeiKbn, KashiDefaultKazeiKbn, KariKazeiKbn0, KariKazeiKbn10, KariKazeiKbn11, KariKazeiKbn12, KariKazeiKbn13, KariKazeiKbn14, KariKazeiKbn15, KariKazeiKbn16, KariKazeiKbn20, KariKazeiKbn21, KariKazeiKbn22, KariKazeiKbn23, KariKazeiKbn24, KariKazeiKbn25, KariKazeiKbn26, KariKazeiKbn30, KariKazeiKbn31, KariKazeiKbn32, KariKazeiKbn33, KariKazeiKbn34, KariKazeiKbn35, KariKazeiKbn36, KariKazeiKbn37, KariKazeiKbn40, KariKazeiKbn41, KariKazeiKbn42, KariKazeiKbn43, KariKazeiKbn44, KariKazeiKbn45, KariKazeiKbn46, KariKazeiKbn47, KariKazeiKbn50, KariKazeiKbn51, KariKazeiKbn52, KariKazeiKbn53, KariKazeiKbn54, KariKazeiKbn55, KariKazeiKbn56, KariKazeiKbn57, KariKazeiKbn60, KariKazeiKbn61, KariKazeiKbn62, KariKazeiKbn63, KariKazeiKbn64, KariKazeiKbn65, KariKazeiKbn66, KariKazeiKbn67, KariKazeiKbn70, KariKazeiKbn72, KariKazeiKbn74, KariKazeiKbn75, KariKazeiKbn76, KariKazeiKbn80, KariKazeiKbn81, KariKazeiKbn82, KariKazeiKbn99, KashiKazeiKbn0, KashiKazeiKbn10, KashiKazeiKbn11, KashiKazeiKbn12, KashiKazeiKbn13, KashiKazeiKbn14, KashiKazeiKbn15, KashiKazeiKbn16, KashiKazeiKbn20, KashiKazeiKbn21, KashiKazeiKbn22, KashiKazeiKbn23, KashiKazeiKbn24, KashiKazeiKbn25, KashiKazeiKbn26, KashiKazeiKbn30, KashiKazeiKbn31, KashiKazeiKbn32, KashiKazeiKbn33, KashiKazeiKbn34, KashiKazeiKbn35, KashiKazeiKbn36, KashiKazeiKbn37, KashiKazeiKbn40, KashiKazeiKbn41, KashiKazeiKbn42, KashiKazeiKbn43, KashiKazeiKbn44, KashiKazeiKbn45, KashiKazeiKbn46, KashiKazeiKbn47, KashiKazeiKbn50, KashiKazeiKbn51, KashiKazeiKbn52, KashiKazeiKbn53, KashiKazeiKbn54, KashiKazeiKbn55, KashiKazeiKbn56, KashiKazeiKbn57, KashiKazeiKbn60, KashiKazeiKbn61, KashiKazeiKbn62, KashiKazeiKbn63, KashiKazeiKbn64, KashiKazeiKbn65, KashiKazeiKbn66, KashiKazeiKbn67, KashiKazeiKbn70, KashiKazeiKbn72, KashiKazeiKbn74, KashiKazeiKbn75, KashiKazeiKbn76, KashiKazeiKbn80, KashiKazeiKbn81, KashiKazeiKbn82, KashiKazeiKbn99, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiKazeiKbnSetteiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiKazeiKbnSetteiRow)
            Return rowM_ZaiKazeiKbnSetteiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDSearchKariYoso1SearchKariShikibetsuKbn1SearchKashiYoso1SearchKashiShikibetsuKbn1(ByVal JimushoID As String, ByVal SearchKariYoso1 As String, ByVal SearchKariShikibetsuKbn1 As String, ByVal SearchKashiYoso1 As String, ByVal SearchKashiShikibetsuKbn1 As String) As M_ZaiKazeiKbnSetteiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, SearchKariYoso1, SearchKariShikibetsuKbn1, SearchKashiYoso1, SearchKashiShikibetsuKbn1}),M_ZaiKazeiKbnSetteiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiKazeiKbnSetteiDataTable = CType(MyBase.Clone,M_ZaiKazeiKbnSetteiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiKazeiKbnSetteiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnSearchKariYoso1 = MyBase.Columns("SearchKariYoso1")
            Me.columnSearchKariShikibetsuKbn1 = MyBase.Columns("SearchKariShikibetsuKbn1")
            Me.columnSearchKashiYoso1 = MyBase.Columns("SearchKashiYoso1")
            Me.columnSearchKashiShikibetsuKbn1 = MyBase.Columns("SearchKashiShikibetsuKbn1")
            Me.columnKariDefaultKazeiKbn = MyBase.Columns("KariDefaultKazeiKbn")
            Me.columnKashiDefaultKazeiKbn = MyBase.Columns("KashiDefaultKazeiKbn")
            Me.columnKariKazeiKbn0 = MyBase.Columns("KariKazeiKbn0")
            Me.columnKariKazeiKbn10 = MyBase.Columns("KariKazeiKbn10")
            Me.columnKariKazeiKbn11 = MyBase.Columns("KariKazeiKbn11")
            Me.columnKariKazeiKbn12 = MyBase.Columns("KariKazeiKbn12")
            Me.columnKariKazeiKbn13 = MyBase.Columns("KariKazeiKbn13")
            Me.columnKariKazeiKbn14 = MyBase.Columns("KariKazeiKbn14")
            Me.columnKariKazeiKbn15 = MyBase.Columns("KariKazeiKbn15")
            Me.columnKariKazeiKbn16 = MyBase.Columns("KariKazeiKbn16")
            Me.columnKariKazeiKbn20 = MyBase.Columns("KariKazeiKbn20")
            Me.columnKariKazeiKbn21 = MyBase.Columns("KariKazeiKbn21")
            Me.columnKariKazeiKbn22 = MyBase.Columns("KariKazeiKbn22")
            Me.columnKariKazeiKbn23 = MyBase.Columns("KariKazeiKbn23")
            Me.columnKariKazeiKbn24 = MyBase.Columns("KariKazeiKbn24")
            Me.columnKariKazeiKbn25 = MyBase.Columns("KariKazeiKbn25")
            Me.columnKariKazeiKbn26 = MyBase.Columns("KariKazeiKbn26")
            Me.columnKariKazeiKbn30 = MyBase.Columns("KariKazeiKbn30")
            Me.columnKariKazeiKbn31 = MyBase.Columns("KariKazeiKbn31")
            Me.columnKariKazeiKbn32 = MyBase.Columns("KariKazeiKbn32")
            Me.columnKariKazeiKbn33 = MyBase.Columns("KariKazeiKbn33")
            Me.columnKariKazeiKbn34 = MyBase.Columns("KariKazeiKbn34")
            Me.columnKariKazeiKbn35 = MyBase.Columns("KariKazeiKbn35")
            Me.columnKariKazeiKbn36 = MyBase.Columns("KariKazeiKbn36")
            Me.columnKariKazeiKbn37 = MyBase.Columns("KariKazeiKbn37")
            Me.columnKariKazeiKbn40 = MyBase.Columns("KariKazeiKbn40")
            Me.columnKariKazeiKbn41 = MyBase.Columns("KariKazeiKbn41")
            Me.columnKariKazeiKbn42 = MyBase.Columns("KariKazeiKbn42")
            Me.columnKariKazeiKbn43 = MyBase.Columns("KariKazeiKbn43")
            Me.columnKariKazeiKbn44 = MyBase.Columns("KariKazeiKbn44")
            Me.columnKariKazeiKbn45 = MyBase.Columns("KariKazeiKbn45")
            Me.columnKariKazeiKbn46 = MyBase.Columns("KariKazeiKbn46")
            Me.columnKariKazeiKbn47 = MyBase.Columns("KariKazeiKbn47")
            Me.columnKariKazeiKbn50 = MyBase.Columns("KariKazeiKbn50")
            Me.columnKariKazeiKbn51 = MyBase.Columns("KariKazeiKbn51")
            Me.columnKariKazeiKbn52 = MyBase.Columns("KariKazeiKbn52")
            Me.columnKariKazeiKbn53 = MyBase.Columns("KariKazeiKbn53")
            Me.columnKariKazeiKbn54 = MyBase.Columns("KariKazeiKbn54")
            Me.columnKariKazeiKbn55 = MyBase.Columns("KariKazeiKbn55")
            Me.columnKariKazeiKbn56 = MyBase.Columns("KariKazeiKbn56")
            Me.columnKariKazeiKbn57 = MyBase.Columns("KariKazeiKbn57")
            Me.columnKariKazeiKbn60 = MyBase.Columns("KariKazeiKbn60")
            Me.columnKariKazeiKbn61 = MyBase.Columns("KariKazeiKbn61")
            Me.columnKariKazeiKbn62 = MyBase.Columns("KariKazeiKbn62")
            Me.columnKariKazeiKbn63 = MyBase.Columns("KariKazeiKbn63")
            Me.columnKariKazeiKbn64 = MyBase.Columns("KariKazeiKbn64")
            Me.columnKariKazeiKbn65 = MyBase.Columns("KariKazeiKbn65")
            Me.columnKariKazeiKbn66 = MyBase.Columns("KariKazeiKbn66")
            Me.columnKariKazeiKbn67 = MyBase.Columns("KariKazeiKbn67")
            Me.columnKariKazeiKbn70 = MyBase.Columns("KariKazeiKbn70")
            Me.columnKariKazeiKbn72 = MyBase.Columns("KariKazeiKbn72")
            Me.columnKariKazeiKbn74 = MyBase.Columns("KariKazeiKbn74")
            Me.columnKariKazeiKbn75 = MyBase.Columns("KariKazeiKbn75")
            Me.columnKariKazeiKbn76 = MyBase.Columns("KariKazeiKbn76")
            Me.columnKariKazeiKbn80 = MyBase.Columns("KariKazeiKbn80")
            Me.columnKariKazeiKbn81 = MyBase.Columns("KariKazeiKbn81")
            Me.columnKariKazeiKbn82 = MyBase.Columns("KariKazeiKbn82")
            Me.columnKariKazeiKbn99 = MyBase.Columns("KariKazeiKbn99")
            Me.columnKashiKazeiKbn0 = MyBase.Columns("KashiKazeiKbn0")
            Me.columnKashiKazeiKbn10 = MyBase.Columns("KashiKazeiKbn10")
            Me.columnKashiKazeiKbn11 = MyBase.Columns("KashiKazeiKbn11")
            Me.columnKashiKazeiKbn12 = MyBase.Columns("KashiKazeiKbn12")
            Me.columnKashiKazeiKbn13 = MyBase.Columns("KashiKazeiKbn13")
            Me.columnKashiKazeiKbn14 = MyBase.Columns("KashiKazeiKbn14")
            Me.columnKashiKazeiKbn15 = MyBase.Columns("KashiKazeiKbn15")
            Me.columnKashiKazeiKbn16 = MyBase.Columns("KashiKazeiKbn16")
            Me.columnKashiKazeiKbn20 = MyBase.Columns("KashiKazeiKbn20")
            Me.columnKashiKazeiKbn21 = MyBase.Columns("KashiKazeiKbn21")
            Me.columnKashiKazeiKbn22 = MyBase.Columns("KashiKazeiKbn22")
            Me.columnKashiKazeiKbn23 = MyBase.Columns("KashiKazeiKbn23")
            Me.columnKashiKazeiKbn24 = MyBase.Columns("KashiKazeiKbn24")
            Me.columnKashiKazeiKbn25 = MyBase.Columns("KashiKazeiKbn25")
            Me.columnKashiKazeiKbn26 = MyBase.Columns("KashiKazeiKbn26")
            Me.columnKashiKazeiKbn30 = MyBase.Columns("KashiKazeiKbn30")
            Me.columnKashiKazeiKbn31 = MyBase.Columns("KashiKazeiKbn31")
            Me.columnKashiKazeiKbn32 = MyBase.Columns("KashiKazeiKbn32")
            Me.columnKashiKazeiKbn33 = MyBase.Columns("KashiKazeiKbn33")
            Me.columnKashiKazeiKbn34 = MyBase.Columns("KashiKazeiKbn34")
            Me.columnKashiKazeiKbn35 = MyBase.Columns("KashiKazeiKbn35")
            Me.columnKashiKazeiKbn36 = MyBase.Columns("KashiKazeiKbn36")
            Me.columnKashiKazeiKbn37 = MyBase.Columns("KashiKazeiKbn37")
            Me.columnKashiKazeiKbn40 = MyBase.Columns("KashiKazeiKbn40")
            Me.columnKashiKazeiKbn41 = MyBase.Columns("KashiKazeiKbn41")
            Me.columnKashiKazeiKbn42 = MyBase.Columns("KashiKazeiKbn42")
            Me.columnKashiKazeiKbn43 = MyBase.Columns("KashiKazeiKbn43")
            Me.columnKashiKazeiKbn44 = MyBase.Columns("KashiKazeiKbn44")
            Me.columnKashiKazeiKbn45 = MyBase.Columns("KashiKazeiKbn45")
            Me.columnKashiKazeiKbn46 = MyBase.Columns("KashiKazeiKbn46")
            Me.columnKashiKazeiKbn47 = MyBase.Columns("KashiKazeiKbn47")
            Me.columnKashiKazeiKbn50 = MyBase.Columns("KashiKazeiKbn50")
            Me.columnKashiKazeiKbn51 = MyBase.Columns("KashiKazeiKbn51")
            Me.columnKashiKazeiKbn52 = MyBase.Columns("KashiKazeiKbn52")
            Me.columnKashiKazeiKbn53 = MyBase.Columns("KashiKazeiKbn53")
            Me.columnKashiKazeiKbn54 = MyBase.Columns("KashiKazeiKbn54")
            Me.columnKashiKazeiKbn55 = MyBase.Columns("KashiKazeiKbn55")
            Me.columnKashiKazeiKbn56 = MyBase.Columns("KashiKazeiKbn56")
            Me.columnKashiKazeiKbn57 = MyBase.Columns("KashiKazeiKbn57")
            Me.columnKashiKazeiKbn60 = MyBase.Columns("KashiKazeiKbn60")
            Me.columnKashiKazeiKbn61 = MyBase.Columns("KashiKazeiKbn61")
            Me.columnKashiKazeiKbn62 = MyBase.Columns("KashiKazeiKbn62")
            Me.columnKashiKazeiKbn63 = MyBase.Columns("KashiKazeiKbn63")
            Me.columnKashiKazeiKbn64 = MyBase.Columns("KashiKazeiKbn64")
            Me.columnKashiKazeiKbn65 = MyBase.Columns("KashiKazeiKbn65")
            Me.columnKashiKazeiKbn66 = MyBase.Columns("KashiKazeiKbn66")
            Me.columnKashiKazeiKbn67 = MyBase.Columns("KashiKazeiKbn67")
            Me.columnKashiKazeiKbn70 = MyBase.Columns("KashiKazeiKbn70")
            Me.columnKashiKazeiKbn72 = MyBase.Columns("KashiKazeiKbn72")
            Me.columnKashiKazeiKbn74 = MyBase.Columns("KashiKazeiKbn74")
            Me.columnKashiKazeiKbn75 = MyBase.Columns("KashiKazeiKbn75")
            Me.columnKashiKazeiKbn76 = MyBase.Columns("KashiKazeiKbn76")
            Me.columnKashiKazeiKbn80 = MyBase.Columns("KashiKazeiKbn80")
            Me.columnKashiKazeiKbn81 = MyBase.Columns("KashiKazeiKbn81")
            Me.columnKashiKazeiKbn82 = MyBase.Columns("KashiKazeiKbn82")
            Me.columnKashiKazeiKbn99 = MyBase.Columns("KashiKazeiKbn99")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
