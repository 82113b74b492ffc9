''' <summary>
''' Reads the Hyodai input data with GetData and writes an object of the same type back with
''' SetData.
''' </summary>
Public Class ZaiSpKaikeiDataHyodaiInputBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataHyodaiInputResultData
        ' Calls Me.Invoke, while SetData calls MyBase.Invoke; since this class declares no Invoke,
        ' both reach the same inherited method.
        Return DirectCast(Me.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataHyodaiInputResultData)
    End Function

    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataHyodaiInputResultData)
        MyBase.Invoke(userContext, "SetData", resultData)
    End Sub

End Class
