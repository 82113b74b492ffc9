' Loads a ZaiSpShosaiOutputSetteiInputResultData with GetData, which sends only the user context,
' and passes the same type back with SetData. Both go through the inherited Invoke under their own
' names as string literals.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSpShosaiOutputSetteiInputBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiOutputSetteiInputResultData
        Return CType(Me.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiOutputSetteiInputResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiOutputSetteiInputResultData)
        Me.Invoke(userContext, "SetData", resultData)
    End Sub
End Class
