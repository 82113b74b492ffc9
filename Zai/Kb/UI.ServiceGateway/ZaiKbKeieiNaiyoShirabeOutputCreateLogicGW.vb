' Hands the user context, "CreateReportData" and the month counts tsukisuFrom and tsukisuTo to the
' inherited Invoke, and returns the reply as ZaiKbKeieiNaiyoShirabeOutputResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogicGW returns the same type, and an object of any other
''' type from Invoke makes CType throw InvalidCastException.
''' </summary>
Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogicGW

Inherits ServiceGatewayBase

''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function CreateReportData(ByVal userContext As _
                        UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) _
As ZaiKbKeieiNaiyoShirabeOutputResultData
        '2:Invoke実行 (2_0:出力)
        Return _
            CType(Invoke(userContext, "CreateReportData", tsukisuFrom, tsukisuTo),  _
                  ZaiKbKeieiNaiyoShirabeOutputResultData)
    End Function
End Class
