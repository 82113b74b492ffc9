Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdKamokuMapping is the designer's .resx entry "dgdKamokuMapping.Data",
' which no .resx here holds. This gives the plainest template the screen's own code reads: three rows a rule, the
' cells at the columns and rows GetIndex names (the genre, the place and its condition, the account, sub-account and
' department codes and names, the description and its condition), the genre cell with the combo editor SetGenreItems
' fills with the category's genres.
Partial Public Class frmZaiFtMappingBankInput

    ''' <summary>科目マッピングのテンプレート(1ルール3行)を作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        layout.Cells.MaxRows = 3
        Dim headers As String() = {"ジャンル", "支払先・条件", "科目・補助・部門", "名称", "摘要・条件"}
        Dim widths As Integer() = {160, 220, 70, 200, 260}
        For column As Integer = 0 To headers.Length - 1
            For row As Integer = 0 To 2
                layout.Cells.SetKey(String.Format("Key{0}_{1}", column, row), column, row)
            Next
            layout.ColumnHeaders(column, 0).Value = headers(column)
            layout.Cells.SetColumnWidth(column, widths(column))
        Next
        layout.Cells(0, 0).Editor = New SuperiorComboEditor()
        Me.dgdKamokuMapping.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
