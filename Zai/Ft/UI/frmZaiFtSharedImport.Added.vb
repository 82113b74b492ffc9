' 共通取込: 入金取消の仕訳行に付ける固定ステータス(StaticStatus)。
' 058 の仕訳一覧コントロールが読む値: 6 = 相対の入金取消行(ステータス黄色・入力不可セルをロック、内外表示)、
' 7 = ステータス黄色のみ。
Partial Public Class frmZaiFtSharedImport

    Private Enum ZaiShiwakeListInputControlStatus
        ''' <summary>取消:削除 (削除する仕訳が見つかった入金取消)</summary>
        DeleteCorrespondWithText = 6
        ''' <summary>取消:仕訳無 (削除する仕訳が無い入金取消)</summary>
        NotMatchedToDelete = 7
    End Enum

End Class
