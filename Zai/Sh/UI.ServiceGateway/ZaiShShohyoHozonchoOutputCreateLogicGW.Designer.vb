Option Explicit On
Option Infer On

Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShShohyoHozonchoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(userContext As UserContextData, shohyoHozonchoInputData As Zai.Sh.Data.ZaiShShohyoHozonchoInputData) As Zai.Sh.Data.ZaiShShohyoHozonchoOutputResultData
        Return Invoke(userContext, "CreateReportData", shohyoHozonchoInputData)
    End Function

End Class
