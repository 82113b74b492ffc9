' A read/save pair over the inherited Invoke. SetData also sends the isYokukiWrite flag after the
' result object and ignores what Invoke returns.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsZandakaInputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsZandakaInputResultData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsZandakaInputResultData)
    End Function

    ''' <summary>
    ''' The flag is passed straight through; nothing here acts on it.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsZandakaInputResultData, ByVal isYokukiWrite As Boolean)
        MyBase.Invoke(userContext, "SetData", dataResult, isYokukiWrite)
    End Sub

End Class
