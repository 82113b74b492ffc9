' Gateway that reads ZaiCFChoseiInputKbnNameData through Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwChoseiNyuryokuLogicGW
    Inherits ServiceGatewayBase

    Public Function GetChoseiKubun(
        ByVal userContext As UserContextData
    ) As ZaiCFChoseiInputKbnNameData

        ' Only the user context is sent. A result of another type raises InvalidCastException.
        Return CType(Invoke(userContext, "GetChoseiKubun"),
                     ZaiCFChoseiInputKbnNameData)
    End Function

End Class
