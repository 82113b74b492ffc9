''' <summary>
''' The period of the account and sub-account balance tables (the Integer kiKbn of the balance logic):
''' the same numbers as ZaiFwConst.KiKbn, Toki = 1 the current year, Yokuki = 0 the next.
''' </summary>
Public Enum HojoZandakaRange As Integer
    Yokuki = 0
    Toki = 1
End Enum
