Option Strict Off
Option Explicit On

Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiGokeiKamokuZandakaExDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiGokeiKamokuZandakaExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zandaka13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem1KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem2KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem3KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem4KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem5KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem6KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem7KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem8KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem9KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem10KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem11KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem12KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem13KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItem13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiGokeiKamokuZandakaExRow
            Get
                Return CType(Me.Rows(index),C_ZaiGokeiKamokuZandakaExRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiGokeiKamokuZandakaExRow(ByVal row As C_ZaiGokeiKamokuZandakaExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiGokeiKamokuZandakaExRow( _
                    ByVal GokeiNaibuID As Integer,  _
                    ByVal GokeiCode As Integer,  _
                    ByVal GokeiCodeChar As String,  _
                    ByVal GokeiHyojiName As String,  _
                    ByVal YosoKbn As String,  _
                    ByVal KariKashiKbn As String,  _
                    ByVal BSPLKbn As String,  _
                    ByVal HyoKbn As String,  _
                    ByVal LevelKbn As Integer,  _
                    ByVal SeifuKbn As String,  _
                    ByVal ShukeisakiNaibuID As Integer,  _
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
                    ByVal Zandaka13 As Decimal,  _
                    ByVal IsItem1KessanNashi As Boolean,  _
                    ByVal IsItem2KessanNashi As Boolean,  _
                    ByVal IsItem3KessanNashi As Boolean,  _
                    ByVal IsItem4KessanNashi As Boolean,  _
                    ByVal IsItem5KessanNashi As Boolean,  _
                    ByVal IsItem6KessanNashi As Boolean,  _
                    ByVal IsItem7KessanNashi As Boolean,  _
                    ByVal IsItem8KessanNashi As Boolean,  _
                    ByVal IsItem9KessanNashi As Boolean,  _
                    ByVal IsItem10KessanNashi As Boolean,  _
                    ByVal IsItem11KessanNashi As Boolean,  _
                    ByVal IsItem12KessanNashi As Boolean,  _
                    ByVal IsItem13KessanNashi As Boolean,  _
                    ByVal IsItem1 As Boolean,  _
                    ByVal IsItem2 As Boolean,  _
                    ByVal IsItem3 As Boolean,  _
                    ByVal IsItem4 As Boolean,  _
                    ByVal IsItem5 As Boolean,  _
                    ByVal IsItem6 As Boolean,  _
                    ByVal IsItem7 As Boolean,  _
                    ByVal IsItem8 As Boolean,  _
                    ByVal IsItem9 As Boolean,  _
                    ByVal IsItem10 As Boolean,  _
                    ByVal IsItem11 As Boolean,  _
                    ByVal IsItem12 As Boolean,  _
                    ByVal IsItem13 As Boolean) As C_ZaiGokeiKamokuZandakaExRow
            Dim rowC_ZaiGokeiKamokuZandakaExRow As C_ZaiGokeiKamokuZandakaExRow = CType(Me.NewRow,C_ZaiGokeiKamokuZandakaExRow)
            Dim columnValuesArray() As Object = New Object() {GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiHyojiName, YosoKbn, KariKashiKbn, BSPLKbn, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, KishuZandaka, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13, IsItem1KessanNashi, IsItem2KessanNashi, IsItem3KessanNashi, IsItem4KessanNashi, IsItem5KessanNashi, IsItem6KessanNashi, IsItem7KessanNashi, IsItem8KessanNashi, IsItem9KessanNashi, IsItem10KessanNashi, IsItem11KessanNashi, IsItem12KessanNashi, IsItem13KessanNashi, IsItem1, IsItem2, IsItem3, IsItem4, IsItem5, IsItem6, IsItem7, IsItem8, IsItem9, IsItem10, IsItem11, IsItem12, IsItem13}
            rowC_ZaiGokeiKamokuZandakaExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiGokeiKamokuZandakaExRow)
            Return rowC_ZaiGokeiKamokuZandakaExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGokeiNaibuID(ByVal GokeiNaibuID As Integer) As C_ZaiGokeiKamokuZandakaExRow
            Return CType(Me.Rows.Find(New Object() {GokeiNaibuID}),C_ZaiGokeiKamokuZandakaExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiGokeiKamokuZandakaExDataTable = CType(MyBase.Clone,C_ZaiGokeiKamokuZandakaExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiGokeiKamokuZandakaExDataTable()
        End Function
        
    End Class
    
End Class
