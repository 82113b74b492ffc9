' Calls the inherited Invoke as "GetData" with no arguments and casts the returned object to
' ZaiKcShohizeiErrorListResultData, throwing if it is another type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKcShohizeiErrorListBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiKcShohizeiErrorListResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData", New Object() {}), ZaiKcShohizeiErrorListResultData)
    End Function

End Class
