' Forwards two operations to the inherited Invoke. Each passes the user context, an operation name
' string and its two arguments packed in an object array, then casts the returned object to a
' meisai data type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKcErrorCheckListControlLogicGW
    Inherits ServiceGatewayBase

    Public Function SetShohizeiData(ByVal userContext As UserContextData, ByVal meisaiData As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiDataTable, ByVal number As String) As CZaiShohizeiErrorListOutputMeisaiData
        ' DirectCast throws if Invoke returns an object of another type, while a Nothing result
        ' comes back as Nothing.
        Return DirectCast(MyBase.Invoke(userContext, "SetShohizeiData", New Object() {meisaiData, number}), CZaiShohizeiErrorListOutputMeisaiData)
    End Function

    Public Function SetShiwakeData(ByVal userContext As UserContextData, ByVal meisaiData As CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiDataTable, ByVal number As String) As CZaiShiwakeErrorListMeisaiData
        Return DirectCast(MyBase.Invoke(userContext, "SetShiwakeData", New Object() {meisaiData, number}), CZaiShiwakeErrorListMeisaiData)
    End Function
End Class
