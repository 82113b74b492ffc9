' Exposes a single call, GetData, which sends only the user context to the inherited Invoke and
' casts the reply to ZaiSpShiwakeJishoZeiritsuChikanSelectResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpShiwakeJishoZeiritsuChikanSelectBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeJishoZeiritsuChikanSelectResultData
        Return CType(Me.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeJishoZeiritsuChikanSelectResultData)
    End Function
End Class
