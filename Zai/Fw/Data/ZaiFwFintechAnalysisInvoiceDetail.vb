''' <summary>
''' One item line of an invoice-type result. It holds a Decimal price, the tax rate as text and its
''' image position. It also carries user flags for feedback, deletion and balance offset.
''' </summary>
Public Class ZaiFwFintechAnalysisInvoiceDetail
    Public Property DetailNumber As Integer             ' 明細番号
    Public Property ItemDate As String                  ' 品目日付
    Public Property ItemName As String                  ' 品目名
    ''' <summary>
    ''' The rate is held as text, so comparisons are string comparisons, not numeric ones.
    ''' </summary>
    Public Property TaxRate As String                   ' 税率(0%, 8%, 10%)
    ''' <summary>
    ''' This is the numeric amount; the parsed text form is kept separately in UsageAmount.
    ''' </summary>
    Public Property Price As Decimal                    ' 価額
    Public Property KamokuCode As String                ' 勘定科目コード
    Public Property Keyword As String                   ' キーワード
    Public Property Position As ZaiFwFintechAnalysisItemPosition  ' 座標情報
    ''' <summary>利用者が訂正を返した明細</summary>
    Public Property IsFeedback As Boolean
    ''' <summary>利用者が削除した明細</summary>
    Public Property IsDeleted As Boolean
    ''' <summary>残高の相殺行（0 は通常の明細）</summary>
    Public Property BalanceOffset As Integer
    ''' <summary>利用金額（解析した文字列）</summary>
    Public Property UsageAmount As String
End Class
