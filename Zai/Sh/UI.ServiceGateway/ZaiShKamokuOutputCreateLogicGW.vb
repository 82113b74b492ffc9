' Passes the parameters of the account-based report request from the UI side to the
' "CreateReportData" operation through the inherited Invoke and returns its result as
' ZaiShKamokuOutputResultData. No value is checked or converted here, so range and account
' selection rules are applied wherever Invoke delivers the call.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' Has no fields, so each call depends only on its arguments and the base class.
''' </summary>
Public Class ZaiShKamokuOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' レポート用データ生成処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">帳票期区分</param>
    ''' <param name="tsukisuFrom">集計月数From</param>
    ''' <param name="tsukisuTo">集計月数To</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="kazeiShiireDenpyo">課税仕入区分(5％, 8％軽減税率)</param>
    ''' <param name="jigyoType">事業会社区分</param>
    ''' <param name="kamokuHani">科目範囲設定</param>
    ''' <param name="kamokuCodeFrom">科目範囲Ｆｒｏｍ</param>
    ''' <param name="kamokuCodeTo">科目範囲Ｔｏ</param>
    ''' <param name="shiteiKamokuDs">指定科目一覧テーブル</param>
    Public Overloads Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, _
            ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, _
            ByVal kessanShiwakeKbn As Integer, ByVal kazeiShiireDenpyo As Integer, ByVal jigyoType As Integer, _
            ByVal kamokuHani As Integer, ByVal kamokuCodeFrom As String, ByVal kamokuCodeTo As String, _
            ByVal shiteiKamokuDs As DataSet) As ZaiShKamokuOutputResultData

        ' The ten values after userContext go in declaration order, and kamokuCodeFrom and
        ' kamokuCodeTo are passed as strings together with kamokuHani and shiteiKamokuDs. Any
        ' reordering must be matched on the receiving side.
        Return Invoke(userContext, "CreateReportData", kiKbn, tsukisuFrom, tsukisuTo, _
            kessanShiwakeKbn, kazeiShiireDenpyo, jigyoType, kamokuHani, kamokuCodeFrom, kamokuCodeTo, shiteiKamokuDs)
    End Function

End Class
