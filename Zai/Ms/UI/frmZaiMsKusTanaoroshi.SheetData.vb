' Written for this build: the layout of shtTanaoroshi is the designer's .resx entry "shtTanaoroshi.Data", which the
' ElTabelle stand-in can't read. This gives the columns of SheetColumn, a row a sub-account: code, name and the summary,
' headed in the words of the workbook the statement prints to (070 ZaiMsKakuchoHojoOutputEdit).
Partial Public Class frmZaiMsKusTanaoroshi

    ''' <summary>棚卸資産シートの3列に見出しと幅を付けて始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtTanaoroshi, {"コード", "科目・補助科目名", "摘要"}, {60, 140, 180})
        MyBase.OnLoad(e)
    End Sub

End Class
