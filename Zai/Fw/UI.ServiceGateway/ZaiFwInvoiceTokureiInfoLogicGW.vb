' Gateway that reads ZaiInvoiceTokureiInfoData through Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwInvoiceTokureiInfoLogicGW
    Inherits ServiceGatewayBase

    Public Function GetInvoiceTokureiInfo(ByVal userContext As UserContextData) As ZaiInvoiceTokureiInfoData
        ' Only the user context is sent, and the result is cast with CType, so Nothing passes
        ' through unchanged.
        Return CType(Invoke(userContext, "GetInvoiceTokureiInfo"), ZaiInvoiceTokureiInfoData)
    End Function

End Class
