' Partial DataSet class declaring the delegate type for row-change event handlers.
Partial Public Class CZaiProjectGokeiZandakaData
    Inherits DataSet

    ''' <summary>
    ''' Handlers receive the sender and a row-change event argument.
    ''' </summary>
    Public Delegate Sub C_ZaiProjectGokeiZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiProjectGokeiZandakaRowChangeEvent)
End Class
