' Requests report data for the month count outPutTsukisu and the String kessanKbn by passing both
' after "CreateReportData" to the inherited Invoke, then casts the reply to
' ZaiKbLocalBenchmarkResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' kessanKbn travels as a String, while the other gateways here send their category values as
''' Integer or Boolean.
''' </summary>
Public Class ZaiKbLocalBenchmarkOutputCreateLogicGW

Inherits ServiceGatewayBase
''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <param name="outPutTsukisu">対象月数</param>
''' <param name="kessanKbn">決算期区分</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As UserContextData, ByVal outPutTsukisu As Integer, ByVal kessanKbn As String) _
As ZaiKbLocalBenchmarkResultData
    	'2:Invoke実行 ( 2_0:出力 )
    Return _
        CType(Invoke(userContext, "CreateReportData", outPutTsukisu,kessanKbn), _
    	      ZaiKbLocalBenchmarkResultData)
End Function
End Class
