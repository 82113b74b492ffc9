' Forwards a report request for tsukisuFrom to tsukisuTo to the inherited Invoke under
' "CreateReportData", and casts the reply to ZaiKbYoyakuGokiBSPLOutputResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' The two month counts are passed by position in their declared order, CType throws
''' InvalidCastException when the reply is some other type, and Nothing passes through unchanged.
''' </summary>
Public Class ZaiKbYoyakuGokiBSPLOutputCreateLogicGW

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
As ZaiKbYoyakuGokiBSPLOutputResultData
'2:Invoke実行 (2_2:出力)
Return _
CType(Invoke(userContext, "CreateReportData", tsukisuFrom, tsukisuTo), _
	  ZaiKbYoyakuGokiBSPLOutputResultData)
            	End Function
End Class
