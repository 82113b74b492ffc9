Option Explicit On
Option Infer On

Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShZeigakuAfter201910OutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoDs As Zai.Sh.Data.CZaiTotalShohizeiDenpyoKekkaInfoData, shShohizeiCalcInfoDs As Zai.Sh.Data.ZaiShShohizeiCalcInfoData, jigyoBunruiCalcKekkaInfo2Ds As Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfo2Data, tsukisuFrom As Int32, tsukisuTo As Int32, shohizeiShinkokushoYosikiKbn As Zai.Sh.Data.ZaiShConst.ShinkokushoYoshikiKbn) As Zai.Sh.Data.ZaiShZeigakuOutputData
        Return Invoke(userContext, "CreateReportData", totalShohizeiDenpyoKekkaInfoDs, shShohizeiCalcInfoDs, jigyoBunruiCalcKekkaInfo2Ds, tsukisuFrom, tsukisuTo, shohizeiShinkokushoYosikiKbn)
    End Function

End Class
