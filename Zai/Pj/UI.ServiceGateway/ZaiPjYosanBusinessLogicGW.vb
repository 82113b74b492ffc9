Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiPjYosanBusinessLogicGW
    Inherits ServiceGatewayBase


    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：  SelectData
    ' 機能　：  初期処理
    ' 返り値：  CZaiProjectYosanData
    ' 機能説明：
    ' 備考：
    '**************************************
    Public Function SelectData(ByVal userContext As UserContextData, ByVal GokeiKamokuKbn As Boolean, _
                                ByVal FromBumonCode As String, ByVal ToBumonCode As String) As CZaiProjectYosanData

        ' The order is GokeiKamokuKbn, then the From and To department codes; both codes are
        ' strings, so swapping them still compiles.
        Return CType(Me.Invoke(userContext, "SelectData", New Object() {GokeiKamokuKbn, FromBumonCode, ToBumonCode}), CZaiProjectYosanData)

    End Function

    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：  SelectInfoPjYosanTotal
    ' 機能　：  合計名称(表示例：合計)を取得する処理
    ' 返り値：  CZaiProjectYosanTotalData
    ' 機能説明：
    ' 備考：
    '**************************************
    Public Function SelectInfoPjYosanTotal(ByVal userContext As UserContextData) As CZaiProjectYosanTotalData

        ' Called without an argument array; the total label data comes back separately from
        ' SelectData.
        Return CType(Me.Invoke(userContext, "SelectInfoPjYosanTotal"), CZaiProjectYosanTotalData)

    End Function

    '*******************************************************************************
    ' 分類名：    公開メソッド
    ' 関数名：    WriteData
    ' 機能　：    データ更新処理
    ' 引数　：　　userContext          ：ユーザーコンテキスト
    '             ZaiProjectYosanData  : 保存するデータセット 
    '             BumonNaibuID         : 変更前の部門内部ID
    ' 返り値：    なし
    ' 機能説明：
    ' 備考：
    '*******************************************************************************
    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal ZaiProjectYosanData As CZaiProjectYosanData, _
                         ByVal BumonNaibuID As Integer)

        ' BumonNaibuID is the department internal ID from before the change. It is sent as an
        ' Integer after the dataset, and the result of Invoke is discarded.
        Invoke(userContext, "WriteData", New Object() {ZaiProjectYosanData, BumonNaibuID})

    End Sub

End Class
