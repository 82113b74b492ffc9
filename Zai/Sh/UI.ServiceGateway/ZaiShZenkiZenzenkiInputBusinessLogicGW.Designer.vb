Option Explicit On
Option Infer On

Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShZenkiZenzenkiInputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(userContext As UserContextData) As Zai.Sh.Data.ZaiShZenkiZenzenkiInputResultData
        Return Invoke(userContext, "GetData")
    End Function

    Public Sub SetData(userContext As UserContextData, dataResult As Zai.Sh.Data.ZaiShZenkiZenzenkiInputResultData)
        Invoke(userContext, "SetData", dataResult)
    End Sub

End Class
