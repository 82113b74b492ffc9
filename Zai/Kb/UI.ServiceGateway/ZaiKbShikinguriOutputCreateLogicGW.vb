' Requests report data by passing kiKbn and kingakuTanni, in that order, after "CreateReportData"
' to the inherited Invoke, and casts the reply to ZaiKbShikinguriOutputResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' Both values are Integers sent by position, so swapping them in the call would hand each value
''' over in the other's place without any compile error.
''' </summary>
Public Class ZaiKbShikinguriOutputCreateLogicGW

Inherits ServiceGatewayBase
''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <param name="kiKbn">期区分</param>
''' <param name="kingakuTanni">金額単位</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As _
                        UserContextData, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer) _
As ZaiKbShikinguriOutputResultData
        '2:Invoke実行 ( 2_0:出力 )
        Return _
            CType(Invoke(userContext, "CreateReportData", kiKbn, kingakuTanni),  _
                  ZaiKbShikinguriOutputResultData)
    End Function
End Class
