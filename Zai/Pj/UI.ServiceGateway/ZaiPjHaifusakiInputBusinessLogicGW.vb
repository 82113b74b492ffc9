Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiPjHaifusakiInputBusinessLogicGW
    Inherits ServiceGatewayBase

    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：  SelectData
    ' 機能　：  初期処理
    ' 返り値：  ZaiPjHaifusakiInputData　　：　入力項目データ
    ' 機能説明：
    ' 備考：
    '**************************************
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiPjHaifusakiInputData

        ' The overload without an argument array is used, so nothing beyond userContext is
        ' sent.
        Return CType(Me.Invoke(userContext, "SelectData"), ZaiPjHaifusakiInputData)

    End Function

    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：  WriteData
    ' 機能　：  データ更新処理
    ' 引数　：　userContext　          ：ユーザーコンテキスト
    '           haifusakiData          : 入力項目データ
    '　　　　　historyMaster          : 履歴マスターデータ
    ' 返り値：  なし
    ' 機能説明：
    ' 備考：
    '**************************************
    Public Sub WriteData(ByVal userContext As Framework.Data.UserContextData, _
                         ByVal haifusakiData As Pj.Data.ZaiPjHaifusakiInputData, _
                         ByVal historyMaster As Fw.Data.ZaiHistoryMasterData)

        ' haifusakiData goes first and historyMaster second; the array is Object(), so the
        ' compiler will not catch a swap. The result of Invoke is discarded.
        Invoke(userContext, "WriteData", New Object() {haifusakiData, historyMaster})

    End Sub
End Class
