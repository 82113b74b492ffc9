Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiPjHaifusakiOutputCreateLogicGW
    Inherits ServiceGatewayBase

    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：　CreateReportData
    ' 機能　：  印刷ファイルの処理
    ' 引数　：　userContext          : ユーザーコンテキスト
    ' 返り値：  ZaiPjHaifusakiOutputResultData
    ' 機能説明：
    ' 備考：
    '**************************************
    Public Function CreateReportData(ByVal userContext As UserContextData) As ZaiPjHaifusakiOutputResultData

        ' Only the user context is sent; no range or filter for the report is passed from
        ' here.
        Return CType(Me.Invoke(userContext, "CreateReportData"), ZaiPjHaifusakiOutputResultData)

    End Function


End Class
