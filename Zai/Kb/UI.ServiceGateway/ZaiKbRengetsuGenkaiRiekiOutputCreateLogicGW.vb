' Forwards the user context, "CreateReportData" and the month counts tsukisuFrom and tsukisuTo to
' the inherited Invoke, and returns the reply as ZaiKbRengetsuGenkaiRiekiOutputResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' The two counts keep their declared order in the call, and CType raises InvalidCastException if
''' the reply is any other type.
''' </summary>
Public Class ZaiKbRengetsuGenkaiRiekiOutputCreateLogicGW

Inherits ServiceGatewayBase

''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As _
                        UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) _
As ZaiKbRengetsuGenkaiRiekiOutputResultData
        '2:Invoke実行 (2_0:出力)
        Return _
            CType(Invoke(userContext, "CreateReportData", tsukisuFrom, tsukisuTo),  _
                  ZaiKbRengetsuGenkaiRiekiOutputResultData)
    End Function
End Class
