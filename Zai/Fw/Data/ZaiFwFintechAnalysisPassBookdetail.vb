''' <summary>
''' One passbook transaction row. It holds a text date and descriptions, a Decimal amount and
''' balance, and its whole-line position. It also carries user flags for feedback, deletion and
''' balance offset.
''' </summary>
Public Class ZaiFwFintechAnalysisPassBookdetail
    Public Property DetailNumber As Integer             ' 明細番号
    Public Property DetailDate As String                ' 明細日付
    Public Property DetailType As String                ' 摘要欄
    ''' <summary>
    ''' Amount and Balance hold numbers, while DepositWithdrawal keeps the parsed text for the same
    ''' row.
    ''' </summary>
    Public Property Amount As Decimal                    ' 価額
    Public Property Balance As Decimal                   ' 残額
    Public Property Comment As String                   ' 摘要欄２
    Public Property KamokuCode As String                ' 勘定科目コード
    Public Property Keyword As String                   ' キーワード
    ''' <summary>
    ''' This is Nothing until assigned.
    ''' </summary>
    Public Property LinePosition As ZaiFwFintechAnalysisItemPosition  ' 1行全体の座標情報
    ''' <summary>利用者が訂正を返した明細</summary>
    Public Property IsFeedback As Boolean
    ''' <summary>利用者が削除した明細</summary>
    Public Property IsDeleted As Boolean
    ''' <summary>残高の相殺行（0 は通常の明細）</summary>
    Public Property BalanceOffset As Integer
    ''' <summary>入出金額（解析した文字列）</summary>
    Public Property DepositWithdrawal As String
End Class
