Option Strict Off
Option Explicit On

Partial Public Class CZaiKeieiHitsuyoUriageMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiHitsuyoUriageMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKeieiHitsuyoUriageMeisaiRow)
        
        Private columnKibouRieki As Global.System.Data.DataColumn
        
        Private columnYosoKoteihi As Global.System.Data.DataColumn
        
        Private columnYosoRiekiritsu As Global.System.Data.DataColumn
        
        Private columnHitsuyoUriage As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra1 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra2 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra3 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra4 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra5 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra6 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra7 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra8 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra9 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra10 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra11 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageEra12 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen1 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen2 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen3 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen4 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen5 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen6 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen7 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen8 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen9 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen10 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen11 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageNen12 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki1 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki2 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki3 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki4 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki5 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki6 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki7 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki8 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki9 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki10 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki11 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageTsuki12 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku1 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku2 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku3 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku4 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku5 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku6 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku7 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku8 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku9 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku10 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku11 As Global.System.Data.DataColumn
        
        Private columnRiekiUriageKingaku12 As Global.System.Data.DataColumn
        
        Private columnRiekiMikomi As Global.System.Data.DataColumn
        
        Private columnSagaku As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageTsuki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageTsuki9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageTsuki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageTsuki10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageTsuki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageTsuki11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageTsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageTsuki12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiUriageKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiUriageKingaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiMikomiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiMikomi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKeieiHitsuyoUriageMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiKeieiHitsuyoUriageMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiHitsuyoUriageMeisaiRowChanging As C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiHitsuyoUriageMeisaiRowChanged As C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiHitsuyoUriageMeisaiRowDeleting As C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeieiHitsuyoUriageMeisaiRowDeleted As C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKeieiHitsuyoUriageMeisaiRow(ByVal row As C_ZaiKeieiHitsuyoUriageMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKeieiHitsuyoUriageMeisaiRow( _
                    ByVal KibouRieki As Decimal,  _
                    ByVal YosoKoteihi As Decimal,  _
                    ByVal YosoRiekiritsu As Decimal,  _
                    ByVal HitsuyoUriage As Decimal,  _
                    ByVal RiekiUriageEra1 As String,  _
                    ByVal RiekiUriageEra2 As String,  _
                    ByVal RiekiUriageEra3 As String,  _
                    ByVal RiekiUriageEra4 As String,  _
                    ByVal RiekiUriageEra5 As String,  _
                    ByVal RiekiUriageEra6 As String,  _
                    ByVal RiekiUriageEra7 As String,  _
                    ByVal RiekiUriageEra8 As String,  _
                    ByVal RiekiUriageEra9 As String,  _
                    ByVal RiekiUriageEra10 As String,  _
                    ByVal RiekiUriageEra11 As String,  _
                    ByVal RiekiUriageEra12 As String,  _
                    ByVal RiekiUriageNen1 As Integer,  _
                    ByVal RiekiUriageNen2 As Integer,  _
                    ByVal RiekiUriageNen3 As Integer,  _
                    ByVal RiekiUriageNen4 As Integer,  _
                    ByVal RiekiUriageNen5 As Integer,  _
                    ByVal RiekiUriageNen6 As Integer,  _
                    ByVal RiekiUriageNen7 As Integer,  _
                    ByVal RiekiUriageNen8 As Integer,  _
                    ByVal RiekiUriageNen9 As Integer,  _
                    ByVal RiekiUriageNen10 As Integer,  _
                    ByVal RiekiUriageNen11 As Integer,  _
                    ByVal RiekiUriageNen12 As Integer,  _
                    ByVal RiekiUriageTsuki1 As Integer,  _
                    ByVal RiekiUriageTsuki2 As Integer,  _
                    ByVal RiekiUriageTsuki3 As Integer,  _
                    ByVal RiekiUriageTsuki4 As Integer,  _
                    ByVal RiekiUriageTsuki5 As Integer,  _
                    ByVal RiekiUriageTsuki6 As Integer,  _
                    ByVal RiekiUriageTsuki7 As Integer,  _
                    ByVal RiekiUriageTsuki8 As Integer,  _
                    ByVal RiekiUriageTsuki9 As Integer,  _
                    ByVal RiekiUriageTsuki10 As Integer,  _
                    ByVal RiekiUriageTsuki11 As Integer,  _
                    ByVal RiekiUriageTsuki12 As Integer,  _
                    ByVal RiekiUriageKingaku1 As Decimal,  _
                    ByVal RiekiUriageKingaku2 As Decimal,  _
                    ByVal RiekiUriageKingaku3 As Decimal,  _
                    ByVal RiekiUriageKingaku4 As Decimal,  _
                    ByVal RiekiUriageKingaku5 As Decimal,  _
                    ByVal RiekiUriageKingaku6 As Decimal,  _
                    ByVal RiekiUriageKingaku7 As Decimal,  _
                    ByVal RiekiUriageKingaku8 As Decimal,  _
                    ByVal RiekiUriageKingaku9 As Decimal,  _
                    ByVal RiekiUriageKingaku10 As Decimal,  _
                    ByVal RiekiUriageKingaku11 As Decimal,  _
                    ByVal RiekiUriageKingaku12 As Decimal,  _
                    ByVal RiekiMikomi As Decimal,  _
                    ByVal Sagaku As Decimal) As C_ZaiKeieiHitsuyoUriageMeisaiRow
            Dim rowC_ZaiKeieiHitsuyoUriageMeisaiRow As C_ZaiKeieiHitsuyoUriageMeisaiRow = CType(Me.NewRow,C_ZaiKeieiHitsuyoUriageMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {KibouRieki, YosoKoteihi, YosoRiekiritsu, HitsuyoUriage, RiekiUriageEra1, RiekiUriageEra2, RiekiUriageEra3, RiekiUriageEra4, RiekiUriageEra5, RiekiUriageEra6, RiekiUriageEra7, RiekiUriageEra8, RiekiUriageEra9, RiekiUriageEra10, RiekiUriageEra11, RiekiUriageEra12, RiekiUriageNen1, RiekiUriageNen2, RiekiUriageNen3, RiekiUriageNen4, RiekiUriageNen5, RiekiUriageNen6, RiekiUriageNen7, RiekiUriageNen8, RiekiUriageNen9, RiekiUriageNen10, RiekiUriageNen11, RiekiUriageNen12, RiekiUriageTsuki1, RiekiUriageTsuki2, RiekiUriageTsuki3, RiekiUriageTsuki4, RiekiUriageTsuki5, RiekiUriageTsuki6, RiekiUriageTsuki7, RiekiUriageTsuki8, RiekiUriageTsuki9, RiekiUriageTsuki10, RiekiUriageTsuki11, RiekiUriageTsuki12, RiekiUriageKingaku1, RiekiUriageKingaku2, RiekiUriageKingaku3, RiekiUriageKingaku4, RiekiUriageKingaku5, RiekiUriageKingaku6, RiekiUriageKingaku7, RiekiUriageKingaku8, RiekiUriageKingaku9, RiekiUriageKingaku10, RiekiUriageKingaku11, RiekiUriageKingaku12, RiekiMikomi, Sagaku}
            rowC_ZaiKeieiHitsuyoUriageMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKeieiHitsuyoUriageMeisaiRow)
            Return rowC_ZaiKeieiHitsuyoUriageMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKeieiHitsuyoUriageMeisaiDataTable = CType(MyBase.Clone,C_ZaiKeieiHitsuyoUriageMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKeieiHitsuyoUriageMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKibouRieki = MyBase.Columns("KibouRieki")
            Me.columnYosoKoteihi = MyBase.Columns("YosoKoteihi")
            Me.columnYosoRiekiritsu = MyBase.Columns("YosoRiekiritsu")
            Me.columnHitsuyoUriage = MyBase.Columns("HitsuyoUriage")
            Me.columnRiekiUriageEra1 = MyBase.Columns("RiekiUriageEra1")
            Me.columnRiekiUriageEra2 = MyBase.Columns("RiekiUriageEra2")
            Me.columnRiekiUriageEra3 = MyBase.Columns("RiekiUriageEra3")
            Me.columnRiekiUriageEra4 = MyBase.Columns("RiekiUriageEra4")
            Me.columnRiekiUriageEra5 = MyBase.Columns("RiekiUriageEra5")
            Me.columnRiekiUriageEra6 = MyBase.Columns("RiekiUriageEra6")
            Me.columnRiekiUriageEra7 = MyBase.Columns("RiekiUriageEra7")
            Me.columnRiekiUriageEra8 = MyBase.Columns("RiekiUriageEra8")
            Me.columnRiekiUriageEra9 = MyBase.Columns("RiekiUriageEra9")
            Me.columnRiekiUriageEra10 = MyBase.Columns("RiekiUriageEra10")
            Me.columnRiekiUriageEra11 = MyBase.Columns("RiekiUriageEra11")
            Me.columnRiekiUriageEra12 = MyBase.Columns("RiekiUriageEra12")
            Me.columnRiekiUriageNen1 = MyBase.Columns("RiekiUriageNen1")
            Me.columnRiekiUriageNen2 = MyBase.Columns("RiekiUriageNen2")
            Me.columnRiekiUriageNen3 = MyBase.Columns("RiekiUriageNen3")
            Me.columnRiekiUriageNen4 = MyBase.Columns("RiekiUriageNen4")
            Me.columnRiekiUriageNen5 = MyBase.Columns("RiekiUriageNen5")
            Me.columnRiekiUriageNen6 = MyBase.Columns("RiekiUriageNen6")
            Me.columnRiekiUriageNen7 = MyBase.Columns("RiekiUriageNen7")
            Me.columnRiekiUriageNen8 = MyBase.Columns("RiekiUriageNen8")
            Me.columnRiekiUriageNen9 = MyBase.Columns("RiekiUriageNen9")
            Me.columnRiekiUriageNen10 = MyBase.Columns("RiekiUriageNen10")
            Me.columnRiekiUriageNen11 = MyBase.Columns("RiekiUriageNen11")
            Me.columnRiekiUriageNen12 = MyBase.Columns("RiekiUriageNen12")
            Me.columnRiekiUriageTsuki1 = MyBase.Columns("RiekiUriageTsuki1")
            Me.columnRiekiUriageTsuki2 = MyBase.Columns("RiekiUriageTsuki2")
            Me.columnRiekiUriageTsuki3 = MyBase.Columns("RiekiUriageTsuki3")
            Me.columnRiekiUriageTsuki4 = MyBase.Columns("RiekiUriageTsuki4")
            Me.columnRiekiUriageTsuki5 = MyBase.Columns("RiekiUriageTsuki5")
            Me.columnRiekiUriageTsuki6 = MyBase.Columns("RiekiUriageTsuki6")
            Me.columnRiekiUriageTsuki7 = MyBase.Columns("RiekiUriageTsuki7")
            Me.columnRiekiUriageTsuki8 = MyBase.Columns("RiekiUriageTsuki8")
            Me.columnRiekiUriageTsuki9 = MyBase.Columns("RiekiUriageTsuki9")
            Me.columnRiekiUriageTsuki10 = MyBase.Columns("RiekiUriageTsuki10")
            Me.columnRiekiUriageTsuki11 = MyBase.Columns("RiekiUriageTsuki11")
            Me.columnRiekiUriageTsuki12 = MyBase.Columns("RiekiUriageTsuki12")
            Me.columnRiekiUriageKingaku1 = MyBase.Columns("RiekiUriageKingaku1")
            Me.columnRiekiUriageKingaku2 = MyBase.Columns("RiekiUriageKingaku2")
            Me.columnRiekiUriageKingaku3 = MyBase.Columns("RiekiUriageKingaku3")
            Me.columnRiekiUriageKingaku4 = MyBase.Columns("RiekiUriageKingaku4")
            Me.columnRiekiUriageKingaku5 = MyBase.Columns("RiekiUriageKingaku5")
            Me.columnRiekiUriageKingaku6 = MyBase.Columns("RiekiUriageKingaku6")
            Me.columnRiekiUriageKingaku7 = MyBase.Columns("RiekiUriageKingaku7")
            Me.columnRiekiUriageKingaku8 = MyBase.Columns("RiekiUriageKingaku8")
            Me.columnRiekiUriageKingaku9 = MyBase.Columns("RiekiUriageKingaku9")
            Me.columnRiekiUriageKingaku10 = MyBase.Columns("RiekiUriageKingaku10")
            Me.columnRiekiUriageKingaku11 = MyBase.Columns("RiekiUriageKingaku11")
            Me.columnRiekiUriageKingaku12 = MyBase.Columns("RiekiUriageKingaku12")
            Me.columnRiekiMikomi = MyBase.Columns("RiekiMikomi")
            Me.columnSagaku = MyBase.Columns("Sagaku")
        End Sub
        
    End Class
    
End Class
