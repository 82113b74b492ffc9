' 仕訳入力から仕訳辞書一覧(frmZaiMsShiwakeJishoList)へ渡す入力スタイル(ZaiMsShiwakeJishoListHolder.EntryStyle)
Public Enum DataEntryStyle
    ''' <summary>単一の辞書(一覧の EntryStyleTannitsu 0、保持クラスの先頭の入力スタイル)</summary>
    Add = 0
End Enum
