' Adds the event-argument type and delegate used to report changes to rows of the M_ZaiZeiritsu
' table. M_ZaiZeiritsuRowChangeEvent carries the affected row and its DataRowAction, both fixed at
' construction and read-only afterward. M_ZaiZeiritsuRowChangeEventHandler is the matching handler
' signature.
Partial Public Class ZaiZeiritsuData

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class M_ZaiZeiritsuRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The constructor stores whatever row is passed, including Nothing, without checking it.
        ''' </summary>
        Private eventRow As M_ZaiZeiritsuRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As M_ZaiZeiritsuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As M_ZaiZeiritsuRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers receive the sender together with the typed row and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub M_ZaiZeiritsuRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiZeiritsuRowChangeEvent)

End Class
