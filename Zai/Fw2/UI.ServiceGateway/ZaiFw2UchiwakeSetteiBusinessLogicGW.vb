' Reads and writes one ZaiFw2UchiwakeSetteiResultData through the inherited Invoke, using each
' method's name as the operation string.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiFw2UchiwakeSetteiBusinessLogicGW
    Inherits ServiceGatewayBase
    Public Function GetData(userContext As UserContextData) As Data.ZaiFw2UchiwakeSetteiResultData
        Return Invoke(userContext, "GetData")
    End Function

    Public Sub SetData(userContext As UserContextData, resultData As Data.ZaiFw2UchiwakeSetteiResultData)
        ' Whatever Invoke returns is discarded.
        Invoke(userContext, "SetData", resultData)
    End Sub
End Class
