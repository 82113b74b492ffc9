' 元帳入力: 入力エリアの初期状態(.7.vb の InitInputArea)が読む値
Partial Public Class frmZaiSwMotochoInput

    ''' <summary>
    ''' 利用者が検索した元帳の行の区切り(C_ZaiMotochoResult.CurrentBlock)。元帳の検索結果を作るロジック
    ''' (ZaiGtMotochoLogic ほか)はこの列を書かないので、検索した行はすべて 0 を持つ。
    ''' </summary>
    Private Const CurrentBlockUser As Integer = 0

End Class
