Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdKamokuMapping is the designer's .resx entry "dgdKamokuMapping.Data",
' which no .resx here holds. This gives the plainest template the screen's own code reads: four rows a rule, the
' cells at the columns and rows GetIndex names (.3.vb), each keyed "Key<column>_<row>" as the code reads them; the
' special-measure cell (8, 3) with the combo editor InitControl fills (.7.vb), the value cells of columns 9 and 10
' not shown. InitControl sets the widths of columns 0 to 2 itself (bank or card layout).
Partial Public Class frmZaiFtMappingBankFileInput

    ''' <summary>科目マッピングのテンプレート(1ルール4行)を作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        layout.Cells.MaxRows = 4
        Dim headers As String() = {"摘要", "利用店名・摘要", "条件", "科目", "科目名・税区分", "税率", "課税", "請求", "振込先・特例", "", ""}
        Dim widths As Integer() = {295, 0, 0, 60, 150, 50, 50, 50, 150, 0, 0}
        For column As Integer = 0 To headers.Length - 1
            For row As Integer = 0 To 3
                layout.Cells.SetKey(String.Format("Key{0}_{1}", column, row), column, row)
            Next
            layout.ColumnHeaders(column, 0).Value = headers(column)
            layout.Cells.SetColumnWidth(column, widths(column))
        Next
        layout.Cells(8, 3).Editor = New SuperiorComboEditor()
        Me.dgdKamokuMapping.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
