' Sends kamokuTaikeiNaibuID to the inherited Invoke under the name GetData and casts the reply to
' ZaiSpShosaiOutputSetteiGenponInputResultData; this class has no matching save call.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpShosaiOutputSetteiGenponInputBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiOutputSetteiGenponInputResultData
        Return CType(Me.Invoke(userContext, "GetData", kamokuTaikeiNaibuID), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiOutputSetteiGenponInputResultData)
    End Function
End Class
