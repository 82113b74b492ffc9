''' <summary>
''' One detail row of an accounting book page. Transaction fields are kept as parsed text, while the
''' amount and balance are Decimal values. The row also holds its whole-line position on the image,
''' integer counterparty IDs with Double match rates, and per-row flags for user feedback, deletion
''' and balance offset.
''' </summary>
Public Class ZaiFwFintechAnalysisAccountingBookDetail
    Public Property DetailNumber As Integer             ' 明細番号
    ''' <summary>
    ''' This is the parsed text rather than a DateTime, so no date validation or ordering happens
    ''' here.
    ''' </summary>
    Public Property DetailDate As String                ' 取引日付
    Public Property DetailType As String                ' 摘要
    Public Property JournalNumber As String                ' 仕訳伝票番号
    Public Property CounterpartyName As String                ' 相手科目名
    Public Property CounterpartyCode As String                ' 相手科目コード
    Public Property CounterpartyAssistanceName As String                ' 相手補助科目名
    Public Property CounterpartyAssistanceCode As String                ' 相手補助科目コード
    ''' <summary>
    ''' Amount and Balance default to 0 when not set, so a zero does not prove the value was read.
    ''' </summary>
    Public Property Amount As Decimal                   ' 価額
    Public Property Balance As Decimal                  ' 残高
    Public Property Comment As String                   ' コメント
    Public Property Keyword As String                   ' キーワード
    Public Property TaxRate As String                ' 税率
    Public Property KamokuCode As String                ' 勘定科目コード
    Public Property KamokuName As String                ' 勘定科目名
    ''' <summary>
    ''' This is Nothing until assigned, so check it before reading Page or points.
    ''' </summary>
    Public Property LinePosition As ZaiFwFintechAnalysisItemPosition  ' 1行全体の座標情報
    Public Property AiteKamokuID As Integer                '相手科目名ID
    Public Property AiteHojoID As Integer                  '相手補助科目名ID
    ''' <summary>
    ''' No range is enforced on either rate, and both stay 0 when no match was recorded.
    ''' </summary>
    Public Property AiteKamokuMatchRate As Double                  '相手科目名ID類似率
    Public Property AiteHojoMatchRate As Double                  '相手補助科目名ID類似率
    Public Property SetType As Integer
    ''' <summary>利用者が訂正を返した明細</summary>
    Public Property IsFeedback As Boolean
    ''' <summary>利用者が削除した明細</summary>
    Public Property IsDeleted As Boolean
    ''' <summary>残高の相殺行（0 は通常の明細）</summary>
    Public Property BalanceOffset As Integer
End Class
