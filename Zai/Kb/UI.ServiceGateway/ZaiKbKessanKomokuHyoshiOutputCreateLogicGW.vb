' Requests report data for a single month count, tsukisu, by passing it with the user context and
' "CreateReportData" to the inherited Invoke.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' Unlike the range gateways, only one month value is sent, and the reply is cast to
''' ZaiKbKessanKomokuHyoshiOutputResultData, with CType throwing InvalidCastException on any other
''' type.
''' </summary>
Public Class ZaiKbKessanKomokuHyoshiOutputCreateLogicGW

Inherits ServiceGatewayBase
''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <param name="tsukisu">決算期月</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As _
                        UserContextData, ByVal tsukisu As Integer) _
As ZaiKbKessanKomokuHyoshiOutputResultData
        '2:Invoke実行 ( 2_0:出力 )
        Return _
            CType(Invoke(userContext, "CreateReportData", tsukisu),  _
                  ZaiKbKessanKomokuHyoshiOutputResultData)
    End Function
End Class
