''' <summary>
''' Exposes one read call, GetData, for the Shosai input data; this gateway has no write call.
''' </summary>
Public Class ZaiSpKaikeiDataShosaiInputBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataShosaiInputResultData
        Return DirectCast(Me.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataShosaiInputResultData)
    End Function

End Class
