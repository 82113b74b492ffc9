' Reads and writes the period-setting data by calling the inherited Invoke with the operation
' names "GetData" and "SetData". Both sides use ZaiShKikanShiteiResultData, so a fetched object
' can be edited and sent back.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShKikanShiteiBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiShKikanShiteiResultData
        Return Invoke(userContext, "GetData")
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiShKikanShiteiResultData)
        ' Any result of Invoke is ignored.
        Invoke(userContext, "SetData", dataResult)
    End Sub

End Class
