Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKeisanShiireKamotsuOutputGokeiRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShohizeigakuKazeiHiKazeiHenkan30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuKazeiHiKazeiHenkan30
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiShKeisanShiireKamotsuOutputGokeiRow
            Get
                Return CType(Me.Rows(index),C_ZaiShKeisanShiireKamotsuOutputGokeiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiShKeisanShiireKamotsuOutputGokeiRow(ByVal row As C_ZaiShKeisanShiireKamotsuOutputGokeiRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
