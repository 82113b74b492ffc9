''' <summary>
''' 分散入力の異常終了復元で UP_ZaiSwShiwakeWriteKariDBToHonDB に渡す処理区分
''' </summary>
Public Enum BunsanSpaceKbnType As Integer
    NendoKaikei = 0
End Enum
