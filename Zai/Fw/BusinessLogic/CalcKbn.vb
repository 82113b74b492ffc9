''' <summary>
''' 月から月数へ換算するときの期区分（ZaiFwTsukisuCalcLogic.ConvertTsukiToTsukisu の kikbn）
''' </summary>
Public Enum CalcKbn As Integer
    ''' <summary>会計期間の月（1-13）</summary>
    Jissu = 1
End Enum
