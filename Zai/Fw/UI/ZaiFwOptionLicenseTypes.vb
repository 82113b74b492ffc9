''' <summary>
''' オプションライセンス配列(ZaiFwUIUtil.GetOptionLicense)の添字。課税区分の出力は 2 番目のオプションです。
''' </summary>
Public Enum UserOptionType As Integer
    ''' <summary>課税区分の出力</summary>
    KAZEI_KBN_OUTPUT = 2
End Enum

''' <summary>オプションライセンス配列の値(1:所有、0:未所有)</summary>
Public Enum UseOptionValue As Integer
    ''' <summary>未所有</summary>
    NO_OPTION = 0
    ''' <summary>所有</summary>
    YES_OPTION = 1
End Enum
