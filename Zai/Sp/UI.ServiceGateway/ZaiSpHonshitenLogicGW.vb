''' <summary>
''' Runs the Honshiten merge through the inherited Invoke and reports its outcome as a Boolean.
''' </summary>
Public Class ZaiSpHonshitenLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function HonshitenMerge(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, _
       ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal zenkiIzenZandakaKbn As Boolean, ByVal naibuTorihikiKbn As Boolean, ByVal naibuID() As Integer, ByVal isDenpyoNoReset As Boolean) As Boolean
        ' Seven arguments go in declaration order, and CBool turns a Nothing reply into False.
        Return CBool(MyBase.Invoke(userContext, "HonshitenMerge", kikbn, fromMonth, toMonth, zenkiIzenZandakaKbn, naibuTorihikiKbn, naibuID, isDenpyoNoReset))
    End Function

End Class
