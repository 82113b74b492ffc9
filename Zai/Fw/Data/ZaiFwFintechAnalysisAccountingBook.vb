''' <summary>
''' Analysed accounting book as an ordered list of pages, Nothing until assigned.
''' </summary>
Public Class ZaiFwFintechAnalysisAccountingBook
    Public Property AccountingPages As List(Of ZaiFwFintechAnalysisAccountingBookPage)
End Class
