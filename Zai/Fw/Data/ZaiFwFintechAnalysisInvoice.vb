''' <summary>
''' One analysed receipt, invoice or credit document. The result model uses this single type for all
''' three slots. Header items carry an image position, while the registration fields are plain
''' strings. Tax-rate amounts and item lines are kept in separate lists.
''' </summary>
Public Class ZaiFwFintechAnalysisInvoice
    Public Property ReceiptDate As ZaiFwFintechAnalysisStringItem
    Public Property Tel As ZaiFwFintechAnalysisStringItem
    Public Property StoreName As ZaiFwFintechAnalysisStringItem
    Public Property InvoiceNo As ZaiFwFintechAnalysisStringItem
    ''' <summary>
    ''' These registration fields are plain strings with no position, unlike the items above.
    ''' </summary>
    Public Property InvoiceName As String
    Public Property InvoiceStatus As String
    Public Property InvoiceRegistrationDate As String
    Public Property InvoiceDisposalDate As String
    Public Property InvoiceExpireDate As String
    ''' <summary>
    ''' One entry per tax rate or tax category. This list is Nothing until assigned.
    ''' </summary>
    Public Property Amounts As List(Of ZaiFwFintechAnalysisInvoiceAmount)
    Public Property DieselTaxAmount As ZaiFwFintechAnalysisDecimalItem
    Public Property TotalAmount As ZaiFwFintechAnalysisDecimalItem
    Public Property Payment As ZaiFwFintechAnalysisStringItem
    Public Property KamokuCode As String
    Public Property Details As List(Of ZaiFwFintechAnalysisInvoiceDetail)
End Class
