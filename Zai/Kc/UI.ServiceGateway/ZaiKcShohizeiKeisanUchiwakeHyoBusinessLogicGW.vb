' Forwards kiKubun, checkFromMonth and checkToMonth to the inherited Invoke as "GetData" in that
' array order, then casts the returned object to ZaiKcShohizeiKeisanUchiwakeHyoResultData. The
' array is positional, so swapping the two months swaps what is sent.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKcShohizeiKeisanUchiwakeHyoBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal kiKubun As Integer, ByVal checkFromMonth As Integer, ByVal checkToMonth As Integer) As ZaiKcShohizeiKeisanUchiwakeHyoResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData", New Object() {kiKubun, checkFromMonth, checkToMonth}), ZaiKcShohizeiKeisanUchiwakeHyoResultData)
    End Function

End Class
