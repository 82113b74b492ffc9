''' <summary>
''' 使用区分 of M_ZaiKanjoKamoku (ShiyoKbn "1" = the account is in use), as
''' ZaiKanjoKamokuDac.SelectInfoShiyoKbn takes it.
''' </summary>
Public Enum ShiyoKbn As Integer
    ''' <summary>使用</summary>
    Shiyo_Shiyo = 1
End Enum
