' Passes the check condition data to the inherited Invoke under the name "CheckShiwakeError" and
' returns the result cast to the shiwake error list meisai type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKcShiwakeErrSearchPatternLogicGW
    Inherits ServiceGatewayBase

    Public Function CheckShiwakeError(ByVal userContext As UserContextData, ByVal errCheckJyokenData As ZaiKcErrorCheckJyokenData) As CZaiShiwakeErrorListMeisaiData
        Return DirectCast(MyBase.Invoke(userContext, "CheckShiwakeError", New Object() {errCheckJyokenData}), CZaiShiwakeErrorListMeisaiData)
    End Function

End Class
