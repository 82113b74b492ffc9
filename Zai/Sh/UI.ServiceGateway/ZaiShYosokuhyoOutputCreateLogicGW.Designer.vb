Option Explicit On
Option Infer On

Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShYosokuhyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(userContext As UserContextData, shohizeiDenpyoKekkaData As Zai.Sh.Data.CZaiYosokuTotalShohizeiInfoData, fromInyoKikanTsukisu As Int32, toInyoKikanTsukisu As Int32) As Zai.Sh.Data.ZaiShYosokuhyoOutputResultData
        Return Invoke(userContext, "CreateReportData", shohizeiDenpyoKekkaData, fromInyoKikanTsukisu, toInyoKikanTsukisu)
    End Function

End Class
