Option Strict Off
Option Explicit On

Partial Public Class CZaiKamokuZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKamokuZandakaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zandaka13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKamokuZandakaRow
            Get
                Return CType(Me.Rows(index),C_ZaiKamokuZandakaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKamokuZandakaRowChanging As C_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKamokuZandakaRowChanged As C_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKamokuZandakaRowDeleting As C_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKamokuZandakaRowDeleted As C_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKamokuZandakaRow(ByVal row As C_ZaiKamokuZandakaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKamokuZandakaRow( _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal KamokuCodeChar As String,  _
                    ByVal HojoCode As String,  _
                    ByVal KamokuHyojiName As String,  _
                    ByVal HojoName As String,  _
                    ByVal HojoHyojiName As String,  _
                    ByVal YosoKbn As String,  _
                    ByVal KariKashiKbn As String,  _
                    ByVal BSPLKbn As String,  _
                    ByVal TotalHyoKbn As String,  _
                    ByVal TotalLevelKbn As Integer,  _
                    ByVal TotalSeifuKbn As String,  _
                    ByVal ShukeisakiNaibuID As Integer,  _
                    ByVal HojoShiyoKbn As Boolean,  _
                    ByVal SpaceHojoShiyoKbn As Boolean,  _
                    ByVal KishuZandaka As Decimal,  _
                    ByVal KarikataHasseiGaku1KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku1KessanNashi As Decimal,  _
                    ByVal HasseiGaku1KessanNashi As Decimal,  _
                    ByVal Zandaka1KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku2KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku2KessanNashi As Decimal,  _
                    ByVal HasseiGaku2KessanNashi As Decimal,  _
                    ByVal Zandaka2KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku3KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku3KessanNashi As Decimal,  _
                    ByVal HasseiGaku3KessanNashi As Decimal,  _
                    ByVal Zandaka3KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku4KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku4KessanNashi As Decimal,  _
                    ByVal HasseiGaku4KessanNashi As Decimal,  _
                    ByVal Zandaka4KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku5KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku5KessanNashi As Decimal,  _
                    ByVal HasseiGaku5KessanNashi As Decimal,  _
                    ByVal Zandaka5KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku6KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku6KessanNashi As Decimal,  _
                    ByVal HasseiGaku6KessanNashi As Decimal,  _
                    ByVal Zandaka6KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku7KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku7KessanNashi As Decimal,  _
                    ByVal HasseiGaku7KessanNashi As Decimal,  _
                    ByVal Zandaka7KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku8KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku8KessanNashi As Decimal,  _
                    ByVal HasseiGaku8KessanNashi As Decimal,  _
                    ByVal Zandaka8KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku9KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku9KessanNashi As Decimal,  _
                    ByVal HasseiGaku9KessanNashi As Decimal,  _
                    ByVal Zandaka9KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku10KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku10KessanNashi As Decimal,  _
                    ByVal HasseiGaku10KessanNashi As Decimal,  _
                    ByVal Zandaka10KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku11KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku11KessanNashi As Decimal,  _
                    ByVal HasseiGaku11KessanNashi As Decimal,  _
                    ByVal Zandaka11KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku12KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku12KessanNashi As Decimal,  _
                    ByVal HasseiGaku12KessanNashi As Decimal,  _
                    ByVal Zandaka12KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku13KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku13KessanNashi As Decimal,  _
                    ByVal HasseiGaku13KessanNashi As Decimal,  _
                    ByVal Zandaka13KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku1 As Decimal,  _
                    ByVal KashikataHasseiGaku1 As Decimal,  _
                    ByVal HasseiGaku1 As Decimal,  _
                    ByVal Zandaka1 As Decimal,  _
                    ByVal KarikataHasseiGaku2 As Decimal,  _
                    ByVal KashikataHasseiGaku2 As Decimal,  _
                    ByVal HasseiGaku2 As Decimal,  _
                    ByVal Zandaka2 As Decimal,  _
                    ByVal KarikataHasseiGaku3 As Decimal,  _
                    ByVal KashikataHasseiGaku3 As Decimal,  _
                    ByVal HasseiGaku3 As Decimal,  _
                    ByVal Zandaka3 As Decimal,  _
                    ByVal KarikataHasseiGaku4 As Decimal,  _
                    ByVal KashikataHasseiGaku4 As Decimal,  _
                    ByVal HasseiGaku4 As Decimal,  _
                    ByVal Zandaka4 As Decimal,  _
                    ByVal KarikataHasseiGaku5 As Decimal,  _
                    ByVal KashikataHasseiGaku5 As Decimal,  _
                    ByVal HasseiGaku5 As Decimal,  _
                    ByVal Zandaka5 As Decimal,  _
                    ByVal KarikataHasseiGaku6 As Decimal,  _
                    ByVal KashikataHasseiGaku6 As Decimal,  _
                    ByVal HasseiGaku6 As Decimal,  _
                    ByVal Zandaka6 As Decimal,  _
                    ByVal KarikataHasseiGaku7 As Decimal,  _
                    ByVal KashikataHasseiGaku7 As Decimal,  _
                    ByVal HasseiGaku7 As Decimal,  _
                    ByVal Zandaka7 As Decimal,  _
                    ByVal KarikataHasseiGaku8 As Decimal,  _
                    ByVal KashikataHasseiGaku8 As Decimal,  _
                    ByVal HasseiGaku8 As Decimal,  _
                    ByVal Zandaka8 As Decimal,  _
                    ByVal KarikataHasseiGaku9 As Decimal,  _
                    ByVal KashikataHasseiGaku9 As Decimal,  _
                    ByVal HasseiGaku9 As Decimal,  _
                    ByVal Zandaka9 As Decimal,  _
                    ByVal KarikataHasseiGaku10 As Decimal,  _
                    ByVal KashikataHasseiGaku10 As Decimal,  _
                    ByVal HasseiGaku10 As Decimal,  _
                    ByVal Zandaka10 As Decimal,  _
                    ByVal KarikataHasseiGaku11 As Decimal,  _
                    ByVal KashikataHasseiGaku11 As Decimal,  _
                    ByVal HasseiGaku11 As Decimal,  _
                    ByVal Zandaka11 As Decimal,  _
                    ByVal KarikataHasseiGaku12 As Decimal,  _
                    ByVal KashikataHasseiGaku12 As Decimal,  _
                    ByVal HasseiGaku12 As Decimal,  _
                    ByVal Zandaka12 As Decimal,  _
                    ByVal KarikataHasseiGaku13 As Decimal,  _
                    ByVal KashikataHasseiGaku13 As Decimal,  _
                    ByVal HasseiGaku13 As Decimal,  _
                    ByVal Zandaka13 As Decimal) As C_ZaiKamokuZandakaRow
            Dim rowC_ZaiKamokuZandakaRow As C_ZaiKamokuZandakaRow = CType(Me.NewRow,C_ZaiKamokuZandakaRow)
            Dim columnValuesArray() As Object = New Object() {KamokuNaibuID, HojoNaibuID, KamokuCode, KamokuCodeChar, HojoCode, KamokuHyojiName, HojoName, HojoHyojiName, YosoKbn, KariKashiKbn, BSPLKbn, TotalHyoKbn, TotalLevelKbn, TotalSeifuKbn, ShukeisakiNaibuID, HojoShiyoKbn, SpaceHojoShiyoKbn, KishuZandaka, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13}
            rowC_ZaiKamokuZandakaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKamokuZandakaRow)
            Return rowC_ZaiKamokuZandakaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKamokuZandakaDataTable = CType(MyBase.Clone,C_ZaiKamokuZandakaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKamokuZandakaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnHojoName = MyBase.Columns("HojoName")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            Me.columnYosoKbn = MyBase.Columns("YosoKbn")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnBSPLKbn = MyBase.Columns("BSPLKbn")
            Me.columnTotalHyoKbn = MyBase.Columns("TotalHyoKbn")
            Me.columnTotalLevelKbn = MyBase.Columns("TotalLevelKbn")
            Me.columnTotalSeifuKbn = MyBase.Columns("TotalSeifuKbn")
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            Me.columnHojoShiyoKbn = MyBase.Columns("HojoShiyoKbn")
            Me.columnSpaceHojoShiyoKbn = MyBase.Columns("SpaceHojoShiyoKbn")
            Me.columnKishuZandaka = MyBase.Columns("KishuZandaka")
            Me.columnKarikataHasseiGaku1KessanNashi = MyBase.Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = MyBase.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnHasseiGaku1KessanNashi = MyBase.Columns("HasseiGaku1KessanNashi")
            Me.columnZandaka1KessanNashi = MyBase.Columns("Zandaka1KessanNashi")
            Me.columnKarikataHasseiGaku2KessanNashi = MyBase.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = MyBase.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnHasseiGaku2KessanNashi = MyBase.Columns("HasseiGaku2KessanNashi")
            Me.columnZandaka2KessanNashi = MyBase.Columns("Zandaka2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = MyBase.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = MyBase.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnHasseiGaku3KessanNashi = MyBase.Columns("HasseiGaku3KessanNashi")
            Me.columnZandaka3KessanNashi = MyBase.Columns("Zandaka3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = MyBase.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = MyBase.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnHasseiGaku4KessanNashi = MyBase.Columns("HasseiGaku4KessanNashi")
            Me.columnZandaka4KessanNashi = MyBase.Columns("Zandaka4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = MyBase.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = MyBase.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnHasseiGaku5KessanNashi = MyBase.Columns("HasseiGaku5KessanNashi")
            Me.columnZandaka5KessanNashi = MyBase.Columns("Zandaka5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = MyBase.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = MyBase.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnHasseiGaku6KessanNashi = MyBase.Columns("HasseiGaku6KessanNashi")
            Me.columnZandaka6KessanNashi = MyBase.Columns("Zandaka6KessanNashi")
            Me.columnKarikataHasseiGaku7KessanNashi = MyBase.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = MyBase.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnHasseiGaku7KessanNashi = MyBase.Columns("HasseiGaku7KessanNashi")
            Me.columnZandaka7KessanNashi = MyBase.Columns("Zandaka7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = MyBase.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = MyBase.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnHasseiGaku8KessanNashi = MyBase.Columns("HasseiGaku8KessanNashi")
            Me.columnZandaka8KessanNashi = MyBase.Columns("Zandaka8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = MyBase.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = MyBase.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnHasseiGaku9KessanNashi = MyBase.Columns("HasseiGaku9KessanNashi")
            Me.columnZandaka9KessanNashi = MyBase.Columns("Zandaka9KessanNashi")
            Me.columnKarikataHasseiGaku10KessanNashi = MyBase.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = MyBase.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnHasseiGaku10KessanNashi = MyBase.Columns("HasseiGaku10KessanNashi")
            Me.columnZandaka10KessanNashi = MyBase.Columns("Zandaka10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = MyBase.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = MyBase.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnHasseiGaku11KessanNashi = MyBase.Columns("HasseiGaku11KessanNashi")
            Me.columnZandaka11KessanNashi = MyBase.Columns("Zandaka11KessanNashi")
            Me.columnKarikataHasseiGaku12KessanNashi = MyBase.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = MyBase.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnHasseiGaku12KessanNashi = MyBase.Columns("HasseiGaku12KessanNashi")
            Me.columnZandaka12KessanNashi = MyBase.Columns("Zandaka12KessanNashi")
            Me.columnKarikataHasseiGaku13KessanNashi = MyBase.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = MyBase.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnHasseiGaku13KessanNashi = MyBase.Columns("HasseiGaku13KessanNashi")
            Me.columnZandaka13KessanNashi = MyBase.Columns("Zandaka13KessanNashi")
            Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = MyBase.Columns("HasseiGaku1")
            Me.columnZandaka1 = MyBase.Columns("Zandaka1")
            Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = MyBase.Columns("HasseiGaku2")
            Me.columnZandaka2 = MyBase.Columns("Zandaka2")
            Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = MyBase.Columns("HasseiGaku3")
            Me.columnZandaka3 = MyBase.Columns("Zandaka3")
            Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = MyBase.Columns("HasseiGaku4")
            Me.columnZandaka4 = MyBase.Columns("Zandaka4")
            Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = MyBase.Columns("HasseiGaku5")
            Me.columnZandaka5 = MyBase.Columns("Zandaka5")
            Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = MyBase.Columns("HasseiGaku6")
            Me.columnZandaka6 = MyBase.Columns("Zandaka6")
            Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = MyBase.Columns("HasseiGaku7")
            Me.columnZandaka7 = MyBase.Columns("Zandaka7")
            Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = MyBase.Columns("HasseiGaku8")
            Me.columnZandaka8 = MyBase.Columns("Zandaka8")
            Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = MyBase.Columns("HasseiGaku9")
            Me.columnZandaka9 = MyBase.Columns("Zandaka9")
            Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = MyBase.Columns("HasseiGaku10")
            Me.columnZandaka10 = MyBase.Columns("Zandaka10")
            Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = MyBase.Columns("HasseiGaku11")
            Me.columnZandaka11 = MyBase.Columns("Zandaka11")
            Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = MyBase.Columns("HasseiGaku12")
            Me.columnZandaka12 = MyBase.Columns("Zandaka12")
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
            Me.columnZandaka13 = MyBase.Columns("Zandaka13")
        End Sub
        
    End Class
    
End Class
