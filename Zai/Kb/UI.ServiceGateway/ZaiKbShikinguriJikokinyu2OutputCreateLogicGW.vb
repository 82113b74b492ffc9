' Sends the user context, "CreateReportData" and the two month counts to the inherited Invoke, and
' returns the reply as ZaiShikinguriJikokinyu2OutputResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' It differs from ZaiKbShikinguriJikokinyu1OutputCreateLogicGW only in the result type it casts
''' to, and a Nothing reply is returned as Nothing.
''' </summary>
Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogicGW

Inherits ServiceGatewayBase
''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <param name="tsukisuFrom">報告基準期間（開始）</param>
''' <param name="tsukisuTo">報告基準期間（終了）</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As _
			UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) _
As ZaiShikinguriJikokinyu2OutputResultData
'2:Invoke実行 (2_2:出力)
Return _
CType(Invoke(userContext, "CreateReportData", tsukisuFrom, tsukisuTo), _
	  ZaiShikinguriJikokinyu2OutputResultData)
            	End Function
End Class
