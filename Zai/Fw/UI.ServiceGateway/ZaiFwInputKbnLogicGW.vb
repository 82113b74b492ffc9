' Gateway that reads ZaiKbnNameInfoData through Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwInputKbnLogicGW
    Inherits ServiceGatewayBase

    Public Function GetInputKbn(
        ByVal userContext As UserContextData
    ) As ZaiKbnNameInfoData

        ' Only the user context is sent, and a result of another type raises InvalidCastException.
        Return CType(Invoke(userContext, "GetInputKbn"), ZaiKbnNameInfoData)
    End Function
End Class
