' Both members pass the same three integers to the inherited Invoke in the order kiKbn, fromMonth,
' toMonth. CheckShohizeiError casts the returned object to the shohizei error list meisai type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKcShohizeiErrorCheckKikanSetteiLogicGW
    Inherits ServiceGatewayBase

    Public Function CheckShohizeiError(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer) As CZaiShohizeiErrorListOutputMeisaiData
        Return DirectCast(MyBase.Invoke(userContext, "CheckShohizeiError", New Object() {kiKbn, fromMonth, toMonth}), CZaiShohizeiErrorListOutputMeisaiData)
    End Function
    ''' <summary>
    ''' Invoke's return value is discarded, so the caller gets no result from this update.
    ''' </summary>
    Public Sub UpdateShzErrCheckTsukibetsuJokyo(ByVal usercontext As UserContextData, ByVal kikbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer)
        MyBase.Invoke(usercontext, "UpdateShzErrCheckTsukibetsuJokyo", New Object() {kikbn, fromMonth, toMonth})
    End Sub
End Class
