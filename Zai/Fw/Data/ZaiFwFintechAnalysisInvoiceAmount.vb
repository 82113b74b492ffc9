Public Class ZaiFwFintechAnalysisInvoiceAmount
    Public Property DetailNumber As Integer             ' 明細番号
    Public Property Amount As Decimal                   ' 対象金額
    Public Property TaxAmount As Decimal                ' 課税金額
    ''' <summary>
    ''' TaxRate is text such as a percent string, so parse it before doing arithmetic.
    ''' </summary>
    Public Property TaxRate As String                   ' 税率(0%, 8%, 10%)
    Public Property UchisotoKbn As String   ' 内税その他税区分（内税, 外税, 不課税, 非課税, 共通）※Invoice専用
    Public Property Position As ZaiFwFintechAnalysisItemPosition  ' 座標情報
End Class
