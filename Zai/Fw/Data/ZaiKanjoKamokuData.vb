Partial Class ZaiKanjoKamokuData

    ''' <summary>
    ''' Kinds of account data that ZaiGtMotochoLogic.GetKamokuSpecificInfo returns as text
    ''' (KariKashiKbnType = 2 is the debit/credit class its callers ask for).
    ''' </summary>
    Public Const KamokuCodeType As Integer = 0
    Public Const YosoKbnType As Integer = 1
    Public Const KariKashiKbnType As Integer = 2
    Public Const BSPLKbnType As Integer = 3
    Public Const TotalSeifuKbnType As Integer = 4
    Public Const GokeiTenkiKbnType As Integer = 5
    Public Const KamokuNaibuIDType As Integer = 6
    Public Const KazeiKbnType As Integer = 7

End Class
