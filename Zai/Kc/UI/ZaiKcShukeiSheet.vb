''' <summary>
''' 日別集計表・科目別連月集計表の一覧(読むだけの表)に見出しと行を並べ、金額を帳票と同じく負の数に △ を付けて表示します。
''' </summary>
Friend Module ZaiKcShukeiSheet

    ''' <summary>金額の表示(負の数は △ を付けます。値のない列は 0)</summary>
    Friend Function Amount(ByVal value As Object, ByVal format As String) As String
        Dim number As Decimal = If(IsDBNull(value), 0D, CDec(value))
        ' The second format section handles negatives, so -1234 with "#,##0" shows as "△1,234";
        ' with "#,###" a zero shows as an empty string.
        Return number.ToString(format & ";△" & format)
    End Function

    ''' <summary>一覧に列の見出し(最初の列は幅 firstWidth、ほかは右寄せの金額)と行を並べます</summary>
    Friend Sub Fill(ByVal sheet As Framework.UI.JalnorexSheetEx, ByVal captions As String(), ByVal firstWidth As Integer, ByVal lines As List(Of Object()))
        ' The row count is cleared first and set to lines.Count only after the columns are laid
        ' out; each line needs at least captions.Length items, one per column in caption order.
        sheet.MaxRows = 0
        sheet.MaxColumns = captions.Length
        For c As Integer = 0 To captions.Length - 1
            sheet.ColumnHeaders(c).Caption = captions(c)
            sheet.Columns(c).Width = If(c = 0, firstWidth, 120)
            If c > 0 Then sheet.Columns(c).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Right
        Next
        sheet.MaxRows = lines.Count
        For r As Integer = 0 To lines.Count - 1
            For c As Integer = 0 To captions.Length - 1
                ' The sheet indexer takes the column first and the row second.
                sheet(c, r).Value = lines(r)(c)
            Next
        Next
    End Sub

End Module
