' Adds DetailData, the detail's read strings, starting as an empty list.
Partial Public Class ZaiFwFintechAnalysisInvoiceDetail
    Public Property DetailData As New List(Of String)                    ' 明細の読み取りデータ
End Class
