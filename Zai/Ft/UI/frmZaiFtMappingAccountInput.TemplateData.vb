Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw.Data

' Written for this build: the template of dgdAccountMapping is the designer's .resx entry "dgdAccountMapping.Data",
' which no .resx here holds. This gives the plainest template the screen's own code reads: one row of the six cells
' its column constants name (ColumnIsUse to ColumnHojoName: the use check, the bank-link account, the account code and
' name, the sub-account code and name), headed with those words, and the internal IDs it reads and writes by key
' (KamokuNaibuID, HojoNaibuID), bound by name to the account list and not shown, as are the list's other columns.
Partial Public Class frmZaiFtMappingAccountInput

    ''' <summary>金融機関マッピングのテンプレートを1行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        Dim keys As String() = {"IsUse", "AccountName", "KamokuCode", "KamokuName", "HojoCode", "HojoName", "KamokuNaibuID", "HojoNaibuID"}
        Dim headers As String() = {"使用", "金融機関の口座", "科目コード", "科目名", "補助コード", "補助科目名"}
        Dim widths As Integer() = {40, 340, 90, 220, 90, 200}
        Dim column As Integer = 0
        For Each key As String In keys.Concat(New ZaiFintechMappingAccountData().M_ZaiFintechMappingAccount.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).Where(Function(n) Not keys.Contains(n)))
            layout.Cells.SetKey(key, column, 0)
            layout.Cells(column, 0).DataField = key
            layout.Cells(column, 0).Lock = (column <> ColumnIsUse AndAlso column <> ColumnKamokuCode AndAlso column <> ColumnHojoCode)
            layout.ColumnHeaders(column, 0).Value = If(column < headers.Length, headers(column), "")
            layout.Cells.SetColumnWidth(column, If(column < widths.Length, widths(column), 0))
            column += 1
        Next
        layout.Cells(ColumnIsUse, 0).Editor = New CheckBoxEditor()
        Me.dgdAccountMapping.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
