' Requests report data for the months tsukisuFrom to tsukisuTo together with the outputList array
' of chosen output items, passing all of them to the inherited Invoke after the operation name
' "CreateReportData".
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' The reply is cast to ZaiKbHyoshiOutputResultData rather than to a type named after this gateway,
''' and any other type makes CType throw InvalidCastException.
''' </summary>
Public Class ZaiKbKeieiBunsekiOutputCreateLogicGW

Inherits ServiceGatewayBase
''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <param name="tsukisuFrom">報告基準期間（開始）</param>
''' <param name="tsukisuTo">報告基準期間（終了）</param>
''' <param name="outputList">出力表示選択内容（配列）</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As _
			UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal outputList() As String) _
As ZaiKbHyoshiOutputResultData
'2:Invoke実行 (2_2:出力)
Return _
CType(Invoke(userContext, "CreateReportData", tsukisuFrom, tsukisuTo, outputList), _
	  ZaiKbHyoshiOutputResultData)
            	End Function
End Class
