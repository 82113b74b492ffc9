' Sends the per-calculation-method report request to "CreateReportData" through the inherited
' Invoke. The consumption tax slip result data, the calculation info data, the month range and the
' method-category totals are passed without change, and the result is returned as
' ZaiShKeisanHohoBetsuOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Public Class ZaiShKeisanHohoBetsuOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' レポート用データ生成処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoDs">消費税伝票結果情報データセットクラス</param>
    ''' <param name="shShohizeiCalcInfoData">消費税消費税計算内容情報データセットクラス</param>
    ''' <param name="tsukisuFrom">集計月数From</param>
    ''' <param name="tsukisuTo">集計月数To</param>
    ''' <param name="zaiDivideVR051CalcData">消費税計算方法区分集計テーブル</param>
    Public Overloads Function CreateReportData(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, _
            ByVal shShohizeiCalcInfoData As ZaiShShohizeiCalcInfoData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, _
            ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData) As ZaiShKeisanHohoBetsuOutputResultData

        ' Unlike the other CreateReportData gateways shown, this call sends the data sets before
        ' the month range, following the parameter order of this method. Any change to the order
        ' must be mirrored wherever the operation is handled.
        Return Invoke(userContext, "CreateReportData", totalShohizeiDenpyoKekkaInfoDs, shShohizeiCalcInfoData, _
            tsukisuFrom, tsukisuTo, zaiDivideVR051CalcData)
    End Function

End Class
