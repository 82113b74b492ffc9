''' <summary>
''' One passbook row. Its position covers the whole line rather than a single field.
''' </summary>
Public Class ZaiFwFintechAnalysisPassBookdetail
    Public Property DetailNumber As Integer             ' 明細番号
    Public Property DetailDate As String                ' 明細日付
    Public Property DetailType As String                ' 摘要欄
    ''' <summary>
    ''' Amount and Balance default to 0 when not set, so zero cannot be told apart from a
    ''' missing value.
    ''' </summary>
    Public Property Amount As Decimal                    ' 価額
    Public Property Balance As Decimal                   ' 残額
    Public Property Comment As String                   ' 摘要欄２
    Public Property KamokuCode As String                ' 勘定科目コード
    Public Property Keyword As String                   ' キーワード
    Public Property LinePosition As ZaiFwFintechAnalysisItemPosition  ' 1行全体の座標情報
End Class
