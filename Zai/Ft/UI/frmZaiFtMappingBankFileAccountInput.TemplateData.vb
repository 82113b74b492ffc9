Imports GrapeCity.Win.ElTabelle

' Written for this build: the template of dgdAccountMapping is the designer's .resx entry "dgdAccountMapping.Data",
' which no .resx here holds. This gives the plainest template the dialog's own code reads: one row of the five
' cells its column constants name (ColumnAccountName to ColumnHojoName: the file's account, the account code and
' name, the sub-account code and name), headed with those words, and the two cells of the internal IDs it reads
' and writes by key (KamokuNaibuID, HojoNaibuID), bound by name to the account list and not shown, as are the
' list's other columns (bound by name too).
Partial Public Class frmZaiFtMappingBankFileAccountInput

    ''' <summary>口座マッピングのテンプレートを1行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        Dim keys As String() = {"AccountName", "KamokuCode", "KamokuName", "HojoCode", "HojoName", "KamokuNaibuID", "HojoNaibuID",
                                "JimushoID", "NaibuID", "AccountID", "DataType", "RowVersion", "LastUpdateUserID", "LastUpdateTime"}
        Dim headers As String() = {"取込データの口座", "科目コード", "科目名", "補助コード", "補助科目名"}
        Dim widths As Integer() = {380, 90, 220, 90, 200}
        For column As Integer = 0 To keys.Length - 1
            layout.Cells.SetKey(keys(column), column, 0)
            layout.Cells(column, 0).DataField = keys(column)
            layout.Cells(column, 0).Lock = (column <> ColumnKamokuCode AndAlso column <> ColumnHojoCode)
            layout.ColumnHeaders(column, 0).Value = If(column < headers.Length, headers(column), "")
            layout.Cells.SetColumnWidth(column, If(column < widths.Length, widths(column), 0))
        Next
        Me.dgdAccountMapping.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
