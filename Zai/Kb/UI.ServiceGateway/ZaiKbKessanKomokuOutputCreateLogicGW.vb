' Sends tsukisu, kessanShiwakeKbn and kingakuTanni, all Integers, in that order after
' "CreateReportData" to the inherited Invoke, and returns the reply cast to
' ZaiKbKessanKomokuOutputResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' Here kessanShiwakeKbn is an Integer, while ZaiKbTashaImportDataCreateLogicGW passes a Boolean of
''' the same name, so the two cannot be fed from the same variable.
''' </summary>
Public Class ZaiKbKessanKomokuOutputCreateLogicGW

Inherits ServiceGatewayBase
''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <param name="tsukisu">決算期月</param>
''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As _
                        UserContextData, ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, ByVal kingakuTanni As Integer) _
As ZaiKbKessanKomokuOutputResultData
    	'2:Invoke実行 ( 2_0:出力 )
        Return _
     CType(Invoke(userContext, "CreateReportData", tsukisu, kessanShiwakeKbn, kingakuTanni), _
     	ZaiKbKessanKomokuOutputResultData)
    End Function
End Class
