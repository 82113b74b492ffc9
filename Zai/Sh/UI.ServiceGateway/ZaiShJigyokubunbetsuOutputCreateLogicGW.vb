' Forwards a request to build the business-category report data to the operation named
' "CreateReportData" through the inherited Invoke. The user context goes first, followed by the
' period range, the summary data set, the judgement row and the list of already divided report
' data, all unchanged.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShJigyokubunbetsuOutputCreateLogicGW
    Inherits ServiceGatewayBase

    'レポート用データ生成処理
    Public Overloads Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer,
                           ByVal shohizeiUchiwakeShukeiInfoDs As CZaiShohizeiUchiwakeShukeiInfoData, ByVal divideJudgementRow As _
                           CZaiDivideJudgementData.C_ZaiDivideJudgementRow, ByVal divideReprtDataList As List(Of ZaiShJigyokubunbetsuOutputResultData)) _
                           As ZaiShJigyokubunbetsuOutputResultData

        ' The operation name is a literal string, so renaming this method does not change what is
        ' invoked. The arguments follow the parameter order, and swapping two Integer arguments
        ' would still compile but would send the wrong values.
        Return Invoke(userContext, "CreateReportData", kiKbn, tsukisuFrom, tsukisuTo, shohizeiUchiwakeShukeiInfoDs, divideJudgementRow, divideReprtDataList)
    End Function
End Class
