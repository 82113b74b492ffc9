' A single read call through the inherited Invoke whose result is cast to ZaiKbnNameInfoData
' rather than to a type named after this class.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiMsNenkanYosanInyoBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiKbnNameInfoData)
    End Function

End Class
