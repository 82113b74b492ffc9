''' <summary>
''' Pairs a Decimal value with its position in the analysed document.
''' </summary>
Public Class ZaiFwFintechAnalysisDecimalItem
    Public Property Value As Decimal
    Public Property Position As ZaiFwFintechAnalysisItemPosition
End Class
