Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeDenpyo is the designer's .resx entry "dgdShiwakeDenpyo.Data",
' which the ElTabelle stand-in can't read (without it the list showed the result's field names as its headings).
' This gives the plainest template the screen's code reads and writes: two rows per voucher and the eleven columns
' its constants name (ColumnIndexDenpyoNumber .. ColumnIndexTekiyo; the month, the day and the names of row 0 it
' sets itself in ReBindShiwakeList), the other cells bound to the columns of C_ZaiShiwakeSearchKekkaInfo they show,
' headed with the words of the constants' comments.
Partial Public Class frmZaiSpShiwakeList

    ''' <summary>仕訳一覧のテンプレートを2行11列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        ' column: header, width, then the data field of rows 0 and 1
        Dim columns As String()() = {
            New String() {"伝票番号", "60", "DenpyoNumber", ""},
            New String() {"月", "30", "", ""},
            New String() {"日", "30", "", ""},
            New String() {"借方科目", "60", "KariKamokuCode", "KariHojoCode"},
            New String() {"科目名・補助名", "120", "", "KariHojoHyojiName"},
            New String() {"入力区分", "90", "KariJodanInputKazeiKbnName", "KariGedanZeiritsuKbnName"},
            New String() {"貸方科目", "60", "KashiKamokuCode", "KashiHojoCode"},
            New String() {"科目名・補助名", "120", "", "KashiHojoHyojiName"},
            New String() {"入力区分", "90", "KashiJodanInputKazeiKbnName", "KashiGedanZeiritsuKbnName"},
            New String() {"金額", "100", "Kingaku", ""},
            New String() {"摘要", "180", "Tekiyo", ""}}
        For c As Integer = 0 To columns.Length - 1
            layout.ColumnHeaders(c, 0).Value = columns(c)(0)
            layout.Cells.SetColumnWidth(c, CInt(columns(c)(1)))
            For r As Integer = 0 To 1
                layout.Cells(c, r).DataField = columns(c)(2 + r)
            Next
        Next
        layout.RowHeaders(0, 1).Value = Nothing
        layout.Cells(9, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "", "")}
        Me.dgdShiwakeDenpyo.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
