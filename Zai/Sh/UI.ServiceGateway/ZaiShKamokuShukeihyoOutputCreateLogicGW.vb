' Hands the account summary table request, made up of the period kind, the month range and the
' summary detail data, to the "CreateReportData" operation through the inherited Invoke. The
' result comes back typed as ZaiShKamokuShukeiResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShKamokuShukeihyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' レポート用データ生成処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">帳票期区分</param>
    ''' <param name="fromTsuki">集計月Ｆｒｏｍ</param>
    ''' <param name="toTsuki">集計月Ｔｏ</param>
    ''' <param name="kamokuShukeiMeisaiData">科目集計データクラス</param>
    Public Overloads Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, _
            ByVal fromTsuki As Integer, ByVal toTsuki As Integer, ByVal kamokuShukeiMeisaiData As CZaiShKamokuShukeiMeisaiData) _
            As ZaiShKamokuShukeiResultData

        ' fromTsuki and toTsuki are passed as given, so nothing here checks that From does not
        ' exceed To.
        Return Invoke(userContext, "CreateReportData", kiKbn, fromTsuki, toTsuki, kamokuShukeiMeisaiData)
    End Function

End Class
