''' <summary>
''' GyoKbn of a row of the daily totals (C_ZaiHiduke): 0 the carried-forward row, 1 a date row,
''' 2 the total row.
''' </summary>
Public Enum ExpressKbn As Integer
    ExpHiduke = 1
    ExpHiShukei = 2
End Enum
