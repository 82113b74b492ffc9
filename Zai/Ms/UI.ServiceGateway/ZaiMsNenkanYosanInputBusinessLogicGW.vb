' A gateway with a read call and a save call. GetData returns a result object from Invoke, and
' SetData sends one back, discarding whatever Invoke returns.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsNenkanYosanInputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsNenkanYosanInputResultData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsNenkanYosanInputResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsNenkanYosanInputResultData)
        MyBase.Invoke(userContext, "SetData", resultData)
    End Sub

End Class
