Option Explicit On
Option Infer On

Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShShohizeiErrorListBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(userContext As UserContextData) As Zai.Sh.Data.ZaiShShohizeiErrorListResultData
        Return Invoke(userContext, "GetData")
    End Function


End Class
