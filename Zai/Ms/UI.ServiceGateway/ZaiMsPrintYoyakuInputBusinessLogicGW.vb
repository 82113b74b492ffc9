' GetData reads a result object through the inherited Invoke, and SetData passes a result object
' to Invoke and ignores any return value.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsPrintYoyakuInputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsPrintYoyakuInputResultData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsPrintYoyakuInputResultData)
    End Function


    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsPrintYoyakuInputResultData)
        MyBase.Invoke(userContext, "SetData", dataResult)
    End Sub

End Class
