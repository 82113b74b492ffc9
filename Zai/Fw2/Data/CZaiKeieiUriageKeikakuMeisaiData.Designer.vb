Option Strict Off
Option Explicit On

Partial Public Class CZaiKeieiUriageKeikakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiUriageKeikakuMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKeieiUriageKeikakuMeisaiRow)
        
        Private columnMokuhyoGaku As Global.System.Data.DataColumn
        
        Private columnRuikeiGaku As Global.System.Data.DataColumn
        
        Private columnTasseiritsu As Global.System.Data.DataColumn
        
        Private columnMokuhyoUriage As Global.System.Data.DataColumn
        
        Private columnMikomigaku As Global.System.Data.DataColumn
        
        Private columnUriageEra1 As Global.System.Data.DataColumn
        
        Private columnUriageEra2 As Global.System.Data.DataColumn
        
        Private columnUriageEra3 As Global.System.Data.DataColumn
        
        Private columnUriageEra4 As Global.System.Data.DataColumn
        
        Private columnUriageEra5 As Global.System.Data.DataColumn
        
        Private columnUriageEra6 As Global.System.Data.DataColumn
        
        Private columnUriageEra7 As Global.System.Data.DataColumn
        
        Private columnUriageEra8 As Global.System.Data.DataColumn
        
        Private columnUriageEra9 As Global.System.Data.DataColumn
        
        Private columnUriageEra10 As Global.System.Data.DataColumn
        
        Private columnUriageEra11 As Global.System.Data.DataColumn
        
        Private columnUriageEra12 As Global.System.Data.DataColumn
        
        Private columnUriageNen1 As Global.System.Data.DataColumn
        
        Private columnUriageNen2 As Global.System.Data.DataColumn
        
        Private columnUriageNen3 As Global.System.Data.DataColumn
        
        Private columnUriageNen4 As Global.System.Data.DataColumn
        
        Private columnUriageNen5 As Global.System.Data.DataColumn
        
        Private columnUriageNen6 As Global.System.Data.DataColumn
        
        Private columnUriageNen7 As Global.System.Data.DataColumn
        
        Private columnUriageNen8 As Global.System.Data.DataColumn
        
        Private columnUriageNen9 As Global.System.Data.DataColumn
        
        Private columnUriageNen10 As Global.System.Data.DataColumn
        
        Private columnUriageNen11 As Global.System.Data.DataColumn
        
        Private columnUriageNen12 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki1 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki2 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki3 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki4 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki5 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki6 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki7 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki8 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki9 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki10 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki11 As Global.System.Data.DataColumn
        
        Private columnUriageTsuki12 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku1 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku2 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku3 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku4 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku5 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku6 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku7 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku8 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku9 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku10 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku11 As Global.System.Data.DataColumn
        
        Private columnTsukiUriageKingaku12 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku1 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku2 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku3 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku4 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku5 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku6 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku7 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku8 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku9 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku10 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku11 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku12 As Global.System.Data.DataColumn
        
        Private columnHeikinUriage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageTsuki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageTsuki10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageTsuki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageTsuki11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageTsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageTsuki12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiUriageKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiUriageKingaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeikinUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeikinUriage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKeieiUriageKeikakuMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiKeieiUriageKeikakuMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiUriageKeikakuMeisaiRowChanging As C_ZaiKeieiUriageKeikakuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiUriageKeikakuMeisaiRowChanged As C_ZaiKeieiUriageKeikakuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiUriageKeikakuMeisaiRowDeleting As C_ZaiKeieiUriageKeikakuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiUriageKeikakuMeisaiRowDeleted As C_ZaiKeieiUriageKeikakuMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKeieiUriageKeikakuMeisaiRow(ByVal row As C_ZaiKeieiUriageKeikakuMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKeieiUriageKeikakuMeisaiRow( _
                ByVal MokuhyoGaku As Decimal,  _
                ByVal RuikeiGaku As Decimal,  _
                ByVal Tasseiritsu As Decimal,  _
                ByVal MokuhyoUriage As Decimal,  _
                ByVal Mikomigaku As Decimal,  _
                ByVal UriageEra1 As String,  _
                ByVal UriageEra2 As String,  _
                ByVal UriageEra3 As String,  _
                ByVal UriageEra4 As String,  _
                ByVal UriageEra5 As String,  _
                ByVal UriageEra6 As String,  _
                ByVal UriageEra7 As String,  _
                ByVal UriageEra8 As String,  _
                ByVal UriageEra9 As String,  _
                ByVal UriageEra10 As String,  _
                ByVal UriageEra11 As String,  _
                ByVal UriageEra12 As String,  _
                ByVal UriageNen1 As Integer,  _
                ByVal UriageNen2 As Integer,  _
                ByVal UriageNen3 As Integer,  _
                ByVal UriageNen4 As Integer,  _
                ByVal UriageNen5 As Integer,  _
                ByVal UriageNen6 As Integer,  _
                ByVal UriageNen7 As Integer,  _
                ByVal UriageNen8 As Integer,  _
                ByVal UriageNen9 As Integer,  _
                ByVal UriageNen10 As Integer,  _
                ByVal UriageNen11 As Integer,  _
                ByVal UriageNen12 As Integer,  _
                ByVal UriageTsuki1 As Integer,  _
                ByVal UriageTsuki2 As Integer,  _
                ByVal UriageTsuki3 As Integer,  _
                ByVal UriageTsuki4 As Integer,  _
                ByVal UriageTsuki5 As Integer,  _
                ByVal UriageTsuki6 As Integer,  _
                ByVal UriageTsuki7 As Integer,  _
                ByVal UriageTsuki8 As Integer,  _
                ByVal UriageTsuki9 As Integer,  _
                ByVal UriageTsuki10 As Integer,  _
                ByVal UriageTsuki11 As Integer,  _
                ByVal UriageTsuki12 As Integer,  _
                ByVal TsukiUriageKingaku1 As Decimal,  _
                ByVal TsukiUriageKingaku2 As Decimal,  _
                ByVal TsukiUriageKingaku3 As Decimal,  _
                ByVal TsukiUriageKingaku4 As Decimal,  _
                ByVal TsukiUriageKingaku5 As Decimal,  _
                ByVal TsukiUriageKingaku6 As Decimal,  _
                ByVal TsukiUriageKingaku7 As Decimal,  _
                ByVal TsukiUriageKingaku8 As Decimal,  _
                ByVal TsukiUriageKingaku9 As Decimal,  _
                ByVal TsukiUriageKingaku10 As Decimal,  _
                ByVal TsukiUriageKingaku11 As Decimal,  _
                ByVal TsukiUriageKingaku12 As Decimal,  _
                ByVal RuikeiKingaku1 As Decimal,  _
                ByVal RuikeiKingaku2 As Decimal,  _
                ByVal RuikeiKingaku3 As Decimal,  _
                ByVal RuikeiKingaku4 As Decimal,  _
                ByVal RuikeiKingaku5 As Decimal,  _
                ByVal RuikeiKingaku6 As Decimal,  _
                ByVal RuikeiKingaku7 As Decimal,  _
                ByVal RuikeiKingaku8 As Decimal,  _
                ByVal RuikeiKingaku9 As Decimal,  _
                ByVal RuikeiKingaku10 As Decimal,  _
                ByVal RuikeiKingaku11 As Decimal,  _
                ByVal RuikeiKingaku12 As Decimal,  _
                ByVal HeikinUriage As Decimal) As C_ZaiKeieiUriageKeikakuMeisaiRow
            Dim rowC_ZaiKeieiUriageKeikakuMeisaiRow As C_ZaiKeieiUriageKeikakuMeisaiRow = CType(Me.NewRow,C_ZaiKeieiUriageKeikakuMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {MokuhyoGaku, RuikeiGaku, Tasseiritsu, MokuhyoUriage, Mikomigaku, UriageEra1, UriageEra2, UriageEra3, UriageEra4, UriageEra5, UriageEra6, UriageEra7, UriageEra8, UriageEra9, UriageEra10, UriageEra11, UriageEra12, UriageNen1, UriageNen2, UriageNen3, UriageNen4, UriageNen5, UriageNen6, UriageNen7, UriageNen8, UriageNen9, UriageNen10, UriageNen11, UriageNen12, UriageTsuki1, UriageTsuki2, UriageTsuki3, UriageTsuki4, UriageTsuki5, UriageTsuki6, UriageTsuki7, UriageTsuki8, UriageTsuki9, UriageTsuki10, UriageTsuki11, UriageTsuki12, TsukiUriageKingaku1, TsukiUriageKingaku2, TsukiUriageKingaku3, TsukiUriageKingaku4, TsukiUriageKingaku5, TsukiUriageKingaku6, TsukiUriageKingaku7, TsukiUriageKingaku8, TsukiUriageKingaku9, TsukiUriageKingaku10, TsukiUriageKingaku11, TsukiUriageKingaku12, RuikeiKingaku1, RuikeiKingaku2, RuikeiKingaku3, RuikeiKingaku4, RuikeiKingaku5, RuikeiKingaku6, RuikeiKingaku7, RuikeiKingaku8, RuikeiKingaku9, RuikeiKingaku10, RuikeiKingaku11, RuikeiKingaku12, HeikinUriage}
            rowC_ZaiKeieiUriageKeikakuMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKeieiUriageKeikakuMeisaiRow)
            Return rowC_ZaiKeieiUriageKeikakuMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKeieiUriageKeikakuMeisaiDataTable = CType(MyBase.Clone,C_ZaiKeieiUriageKeikakuMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKeieiUriageKeikakuMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMokuhyoGaku = MyBase.Columns("MokuhyoGaku")
            Me.columnRuikeiGaku = MyBase.Columns("RuikeiGaku")
            Me.columnTasseiritsu = MyBase.Columns("Tasseiritsu")
            Me.columnMokuhyoUriage = MyBase.Columns("MokuhyoUriage")
            Me.columnMikomigaku = MyBase.Columns("Mikomigaku")
            Me.columnUriageEra1 = MyBase.Columns("UriageEra1")
            Me.columnUriageEra2 = MyBase.Columns("UriageEra2")
            Me.columnUriageEra3 = MyBase.Columns("UriageEra3")
            Me.columnUriageEra4 = MyBase.Columns("UriageEra4")
            Me.columnUriageEra5 = MyBase.Columns("UriageEra5")
            Me.columnUriageEra6 = MyBase.Columns("UriageEra6")
            Me.columnUriageEra7 = MyBase.Columns("UriageEra7")
            Me.columnUriageEra8 = MyBase.Columns("UriageEra8")
            Me.columnUriageEra9 = MyBase.Columns("UriageEra9")
            Me.columnUriageEra10 = MyBase.Columns("UriageEra10")
            Me.columnUriageEra11 = MyBase.Columns("UriageEra11")
            Me.columnUriageEra12 = MyBase.Columns("UriageEra12")
            Me.columnUriageNen1 = MyBase.Columns("UriageNen1")
            Me.columnUriageNen2 = MyBase.Columns("UriageNen2")
            Me.columnUriageNen3 = MyBase.Columns("UriageNen3")
            Me.columnUriageNen4 = MyBase.Columns("UriageNen4")
            Me.columnUriageNen5 = MyBase.Columns("UriageNen5")
            Me.columnUriageNen6 = MyBase.Columns("UriageNen6")
            Me.columnUriageNen7 = MyBase.Columns("UriageNen7")
            Me.columnUriageNen8 = MyBase.Columns("UriageNen8")
            Me.columnUriageNen9 = MyBase.Columns("UriageNen9")
            Me.columnUriageNen10 = MyBase.Columns("UriageNen10")
            Me.columnUriageNen11 = MyBase.Columns("UriageNen11")
            Me.columnUriageNen12 = MyBase.Columns("UriageNen12")
            Me.columnUriageTsuki1 = MyBase.Columns("UriageTsuki1")
            Me.columnUriageTsuki2 = MyBase.Columns("UriageTsuki2")
            Me.columnUriageTsuki3 = MyBase.Columns("UriageTsuki3")
            Me.columnUriageTsuki4 = MyBase.Columns("UriageTsuki4")
            Me.columnUriageTsuki5 = MyBase.Columns("UriageTsuki5")
            Me.columnUriageTsuki6 = MyBase.Columns("UriageTsuki6")
            Me.columnUriageTsuki7 = MyBase.Columns("UriageTsuki7")
            Me.columnUriageTsuki8 = MyBase.Columns("UriageTsuki8")
            Me.columnUriageTsuki9 = MyBase.Columns("UriageTsuki9")
            Me.columnUriageTsuki10 = MyBase.Columns("UriageTsuki10")
            Me.columnUriageTsuki11 = MyBase.Columns("UriageTsuki11")
            Me.columnUriageTsuki12 = MyBase.Columns("UriageTsuki12")
            Me.columnTsukiUriageKingaku1 = MyBase.Columns("TsukiUriageKingaku1")
            Me.columnTsukiUriageKingaku2 = MyBase.Columns("TsukiUriageKingaku2")
            Me.columnTsukiUriageKingaku3 = MyBase.Columns("TsukiUriageKingaku3")
            Me.columnTsukiUriageKingaku4 = MyBase.Columns("TsukiUriageKingaku4")
            Me.columnTsukiUriageKingaku5 = MyBase.Columns("TsukiUriageKingaku5")
            Me.columnTsukiUriageKingaku6 = MyBase.Columns("TsukiUriageKingaku6")
            Me.columnTsukiUriageKingaku7 = MyBase.Columns("TsukiUriageKingaku7")
            Me.columnTsukiUriageKingaku8 = MyBase.Columns("TsukiUriageKingaku8")
            Me.columnTsukiUriageKingaku9 = MyBase.Columns("TsukiUriageKingaku9")
            Me.columnTsukiUriageKingaku10 = MyBase.Columns("TsukiUriageKingaku10")
            Me.columnTsukiUriageKingaku11 = MyBase.Columns("TsukiUriageKingaku11")
            Me.columnTsukiUriageKingaku12 = MyBase.Columns("TsukiUriageKingaku12")
            Me.columnRuikeiKingaku1 = MyBase.Columns("RuikeiKingaku1")
            Me.columnRuikeiKingaku2 = MyBase.Columns("RuikeiKingaku2")
            Me.columnRuikeiKingaku3 = MyBase.Columns("RuikeiKingaku3")
            Me.columnRuikeiKingaku4 = MyBase.Columns("RuikeiKingaku4")
            Me.columnRuikeiKingaku5 = MyBase.Columns("RuikeiKingaku5")
            Me.columnRuikeiKingaku6 = MyBase.Columns("RuikeiKingaku6")
            Me.columnRuikeiKingaku7 = MyBase.Columns("RuikeiKingaku7")
            Me.columnRuikeiKingaku8 = MyBase.Columns("RuikeiKingaku8")
            Me.columnRuikeiKingaku9 = MyBase.Columns("RuikeiKingaku9")
            Me.columnRuikeiKingaku10 = MyBase.Columns("RuikeiKingaku10")
            Me.columnRuikeiKingaku11 = MyBase.Columns("RuikeiKingaku11")
            Me.columnRuikeiKingaku12 = MyBase.Columns("RuikeiKingaku12")
            Me.columnHeikinUriage = MyBase.Columns("HeikinUriage")
        End Sub
        
    End Class
    
End Class
