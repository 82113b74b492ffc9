''' <summary>
''' Pairs a text value with its position in the analysed document.
''' </summary>
Public Class ZaiFwFintechAnalysisStringItem
    Public Property Value As String
    Public Property Position As ZaiFwFintechAnalysisItemPosition
End Class
