Partial Public Class frmZaiMsShiwakeJishoZaimu2Input

    ''' <summary>
    ''' 仕訳辞書一覧・仕訳検索指示に渡す入力スタイル（ZaiMsShiwakeJishoListHolder /
    ''' ZaiMsShiwakeJishoShiwakeSearchShijiHolder の EntryStyle）。
    ''' No piece declared it. Disp is 0: the value for which frmZaiMsShiwakeJishoShiwakeSearchShiji
    ''' runs its search (EntryStyle.Zaimu2 = 0) and frmZaiMsShiwakeJishoList shows the single-row
    ''' dictionary (EntryStyleTannitsu = 0), the style of this screen.
    ''' </summary>
    Private Enum EntryStyles
        Disp = 0
    End Enum

End Class
