Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdNikkeiHyo is the designer's .resx entry "dgdNikkeiHyo.Data",
' which no .resx here holds. This gives the plainest template the screen's own code reads: one row of the
' six cells its column constants name (ColumNoKamokuCode to ColumNoZandaka: code, name, the day before's
' balance, debit, credit, balance), headed with the words of their comments; the amounts are numbers.
Partial Public Class frmZaiSwNikkeiHyo

    ''' <summary>日計表のテンプレートを1行6列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        Dim headers As String() = {"科目コード", "科目名", "前日残高", "借方", "貸方", "残高"}
        Dim widths As Integer() = {70, 190, 120, 120, 120, 120}
        For column As Integer = 0 To headers.Length - 1
            layout.ColumnHeaders(column, 0).Value = headers(column)
            layout.Cells.SetColumnWidth(column, widths(column))
            If column >= ColumNoZenjitsuZandaka Then
                layout.Cells(column, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
            End If
        Next
        Me.dgdNikkeiHyo.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
