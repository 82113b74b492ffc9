Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeDenpyoTemp is the designer's .resx entry
' "dgdShiwakeDenpyoTemp.Data", which frmZaiSwBunsanHanneiShori.resx doesn't hold. This gives the plainest
' template the screen's own code reads: one row of the two cells Load fills for each user with entries
' pending (cell 0 the user's name, cell 1 the number of vouchers), headed with those words.
Partial Public Class frmZaiSwBunsanHanneiShori

    ''' <summary>分散処理中伝票処理件数のテンプレートを1行2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        layout.ColumnHeaders(0, 0).Value = "ユーザ名"
        layout.ColumnHeaders(1, 0).Value = "伝票件数"
        layout.Cells.SetColumnWidth(0, 250)
        layout.Cells.SetColumnWidth(1, 150)
        layout.Cells(1, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
        Me.dgdShiwakeDenpyoTemp.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
