' Calls the inherited Invoke as "GetData" with an empty argument array and casts the returned
' object to the search pattern settei result type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data

Public Class ZaiKcShiwakeErrorSearchPatternSetteiBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiKcShiwakeErrorSearchPatternSetteiResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData", New Object() {}), ZaiKcShiwakeErrorSearchPatternSetteiResultData)
    End Function

End Class
