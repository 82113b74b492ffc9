' Exposes GetKomonsakiInfo, which sends only the user context to the inherited Invoke and casts
' the reply to ZaiSpTekiyoKomonsakiSelectResultData.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSpTekiyoKomonsakiSelectBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetKomonsakiInfo(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpTekiyoKomonsakiSelectResultData
        Return CType(Me.Invoke(userContext, "GetKomonsakiInfo"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpTekiyoKomonsakiSelectResultData)
    End Function
End Class
