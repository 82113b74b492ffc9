' Offers three pass-through calls for the calculation report, each sending the user context, an
' operation name and the remaining arguments to the inherited Invoke. One call builds report data
' from the tax summary and the divide-judgement data sets. Two calls fetch the per-tax-category
' journal summary. These two differ only in that one also sends an array of serial numbers
' selecting calculation methods and uses its own operation name. The class holds no state, so the
' calls can be made in any order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' Every method returns the same ZaiShKeisanOutputResultData type, so callers can treat all three
''' results alike.
''' </summary>
Public Class ZaiShKeisanOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' レポート用データ生成処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税内訳集計テーブル</param>
    ''' <param name="zaiDivideJudgementDs">事業区分帖提要判定テーブル</param>
    Public Overloads Function CreateReportData(ByVal userContext As UserContextData, ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData, _
            ByVal zaiDivideJudgementDs As CZaiDivideJudgementData) As ZaiShKeisanOutputResultData

        ' Only the two data sets follow userContext, so no period range is sent on this path.
        Return Invoke(userContext, "CreateReportData", shohizeiUchiwakeShukeiDs, zaiDivideJudgementDs)
    End Function

    ''' <summary>
    ''' 消費税区分毎仕訳集計表データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKubun">Min/Max/未指定</param>
    ''' <param name="checkFromMonth">[処理月数From]の処理対象判定用</param>
    ''' <param name="checkToMonth">[処理月数To]の処理対象判定用</param>
    ''' <param name="errorSerialNumberList">処理対象の計算方法を表すシリアルナンバー配列</param>
    ''' <param name="hojoMeisaiKbn">補助科目出力区分</param>
    ''' <param name="zeigaiPLKamokuOutputKbn">税込PL科目出力区分</param>
    ''' <returns>ZaiShKeisanOutputResultData</returns>
    Public Overloads Function GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber(ByVal userContext As Framework.Data.UserContextData _
                                                                , ByVal kiKubun As Integer _
                                                                , ByVal checkFromMonth As Integer _
                                                                , ByVal checkToMonth As Integer _
                                                                , ByVal errorSerialNumberList As Integer() _
                                                                , ByVal hojoMeisaiKbn As String _
                                                                , ByVal zeigaiPLKamokuOutputKbn As Boolean) _
                                                                As ZaiShKeisanOutputResultData

        ' errorSerialNumberList is placed between checkToMonth and hojoMeisaiKbn, matching the
        ' parameter list. The array is passed as is, so an empty or Nothing array reaches the
        ' operation unchanged.
        Return Invoke(userContext, "GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber", kiKubun, checkFromMonth, checkToMonth, errorSerialNumberList, hojoMeisaiKbn, zeigaiPLKamokuOutputKbn)
    End Function

    ''' <summary>
    ''' 消費税区分毎仕訳集計表データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKubun">Min/Max/未指定</param>
    ''' <param name="checkFromMonth">[処理月数From]の処理対象判定用</param>
    ''' <param name="checkToMonth">[処理月数To]の処理対象判定用</param>
    ''' <param name="hojoMeisaiKbn">補助科目出力区分</param>
    ''' <param name="zeigaiPLKamokuOutputKbn">税込PL科目出力区分</param>
    ''' <returns>ZaiShKeisanOutputResultData</returns>
    Public Overloads Function GetKeisanUchiwakeHyoReportData(ByVal userContext As Framework.Data.UserContextData _
                                                                , ByVal kiKubun As Integer _
                                                                , ByVal checkFromMonth As Integer _
                                                                , ByVal checkToMonth As Integer _
                                                                , ByVal hojoMeisaiKbn As String _
                                                                , ByVal zeigaiPLKamokuOutputKbn As Boolean) _
                                                                As ZaiShKeisanOutputResultData

        ' Same arguments as the serial-number variant minus the array. The distinct operation name
        ' string is what tells the two requests apart.
        Return Invoke(userContext, "GetKeisanUchiwakeHyoReportData", kiKubun, checkFromMonth, checkToMonth, hojoMeisaiKbn, zeigaiPLKamokuOutputKbn)
    End Function

End Class
