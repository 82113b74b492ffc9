Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiPjInputBusinessLogicGW
    Inherits ServiceGatewayBase

    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：　GetData
    ' 機能　：  初期処理
    ' 引数　：　userContext　          : ユーザーコンテキスト
    '           sortNumber            : ソート番号
    '           mode                  : 項目モード
    '           fromBumonCode         : 項目データ
    '           toBumonCode           : 項目データ
    '           fromParentBumonCode   : 項目データ
    '           toParentBumonCode     : 項目データ
    ' 返り値：　ZaiPjInputResultData
    ' 機能説明：
    ' 備考：
    '**************************************
    Public Function GetData(ByVal userContext As UserContextData, ByVal sortNumber As String, ByVal mode As String, _
                            ByVal fromBumonCode As String, ByVal toBumonCode As String, ByVal fromParentBumonCode As String, _
                            ByVal toParentBumonCode As String) As ZaiPjInputResultData

        ' The six strings are positional: sortNumber, mode, the From/To department codes, then
        ' the From/To parent department codes. All are String, so a misordered pair still
        ' compiles.
        Return CType(Me.Invoke(userContext, "GetData", New Object() {sortNumber, mode, fromBumonCode, toBumonCode, fromParentBumonCode, toParentBumonCode}), ZaiPjInputResultData)

    End Function

    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：　WriteData
    ' 機能　：  データ更新処理
    ' 引数　：　userContext          : ユーザーコンテキスト
    '           PjInputData          : 入力したプロジェクトデータ
    '           DlBumonNaibuID       : 変更前の部門内部ID
    '           historyMaster        : 履歴マスタデータ
    ' 機能説明：
    ' 備考：
    '**************************************
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal PjInputData As ZaiPjInputResultData, _
                         ByVal DlBumonNaibuID As String, ByVal historyMaster As ZaiHistoryMasterData)

        ' DlBumonNaibuID is the department internal ID from before the change and travels
        ' second, after the edited data; the result of Invoke is discarded.
        Invoke(userContext, "WriteData", New Object() {PjInputData, DlBumonNaibuID, historyMaster})

    End Sub

End Class
