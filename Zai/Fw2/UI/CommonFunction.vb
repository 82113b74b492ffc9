''' <summary>
''' 画面の共通処理
''' </summary>
Friend NotInheritable Class CommonFunction

    ''' <summary>
    ''' The private constructor prevents instances, so the members are only called as shared.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' 円表記の金額（"¥1,234"、"-1,234円" など）を数値にします。数値にできないときは 0
    ''' </summary>
    ''' <param name="value">金額の文字列</param>
    Public Shared Function ConvertJPYtoInt(ByVal value As String) As Decimal
        If String.IsNullOrEmpty(value) Then Return 0D
        ' Yen signs, backslashes, 円 and commas of either width are removed before parsing, so
        ' "-1,234円" becomes "-1234".
        Dim text As String = value.Replace("¥", "").Replace("￥", "").Replace("\", "").Replace("円", "").Replace(",", "").Replace("，", "").Trim()
        Dim result As Decimal
        If Decimal.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, result) Then
            ' Truncation drops the fraction toward zero, so "12.9" gives 12 and "-12.9" gives -12.
            Return Decimal.Truncate(result)
        End If
        Return 0D
    End Function

End Class
