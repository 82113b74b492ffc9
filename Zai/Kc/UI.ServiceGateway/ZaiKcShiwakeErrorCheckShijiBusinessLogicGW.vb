' Makes two calls through the inherited Invoke: GetData sends an empty argument array and casts
' the result to ZaiShiwakeErrCheckData, and DeleteInsert sends that same type back.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiKcShiwakeErrorCheckShijiBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiShiwakeErrCheckData
        Return DirectCast(MyBase.Invoke(userContext, "GetData", New Object() {}), ZaiShiwakeErrCheckData)
    End Function

    Public Function DeleteInsert(ByVal userContext As UserContextData, ByVal Value As ZaiShiwakeErrCheckData) As Integer
        ' CInt converts the returned object to an Integer, and a Nothing result becomes 0.
        Return CInt(MyBase.Invoke(userContext, "DeleteInsert", New Object() {Value}))
    End Function
End Class
