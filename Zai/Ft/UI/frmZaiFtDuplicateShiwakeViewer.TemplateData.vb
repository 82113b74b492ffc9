Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

' Written for this build: the template of dgdShiwakeDenpyo is the designer's .resx entry "dgdShiwakeDenpyo.Data",
' which no .resx here holds; InitializeComponent takes this piece where it loads that entry. The viewer shows the
' rows of C_ZaiShiwakeListInputControlUse that the import screens fill (status, Japanese date and number, the debit
' and credit accounts and sub-accounts, amount, tax and description), so it is the voucher layout of the import
' list's own piece (ZaiFw2ShiwakeListInputControl.TemplateData.vb: three rows a voucher, debit on row 0 and credit
' on row 1) without the list's tick, its information column and its Western date: the status at (0, 1) that Load
' marks red, the amount at column 17 whose header Mode "2" renames, the tax on row 2 under it. The headers are
' that piece's, set on the sheet's header row so that Mode's caption replaces the amount's. Every other column of
' the row data is bound by name to a cell of its own that is not shown.
Partial Public Class frmZaiFtDuplicateShiwakeViewer

    ''' <summary>仕訳一覧のテンプレート(1伝票3行)</summary>
    Private Sub SetShiwakeDenpyoTemplate()
        Dim layout As New Template()
        layout.Cells.MaxRows = 3
        ' {列, 行, キー}
        Dim cells As Object()() = {
            New Object() {0, 1, "Status"},
            New Object() {1, 0, "DenpyoEra"}, New Object() {2, 0, "DenpyoYear"}, New Object() {4, 0, "DenpyoMonth"}, New Object() {6, 0, "DenpyoDay"},
            New Object() {2, 1, "DenpyoNumber"}, New Object() {2, 2, "NaibuTorihikiKbn"},
            New Object() {16, 0, "ShohizeiLabel"},
            New Object() {17, 0, "Kingaku"}, New Object() {17, 1, "ZeinukiKingaku"}, New Object() {18, 2, "Shohizeigaku"},
            New Object() {19, 0, "Tekiyo"}}
        For Each c As Object() In cells
            layout.Cells.SetKey(CStr(c(2)), CInt(c(0)), CInt(c(1)))
        Next
        Dim sideKeys As String() = {"KamokuCode", "KamokuName", "HojoCode", "HojoName", "BumonCode", "InputKbn_Input", "ZeiritsuKbn_Input", "KazeiKbn_Input", "SeikyuKbn_Input"}
        For i As Integer = 0 To sideKeys.Length - 1
            layout.Cells.SetKey("Kari" & sideKeys(i), 7 + i, 0)
            layout.Cells.SetKey("Kashi" & sideKeys(i), 7 + i, 1)
        Next
        For Each separator In {New With {.Column = 3, .Text = "."}, New With {.Column = 5, .Text = "."}}
            layout.Cells(separator.Column, 0).Value = separator.Text
            layout.Cells(separator.Column, 0).Lock = True
        Next
        layout.Cells(17, 2).Value = "消費税"
        layout.Cells(17, 2).Lock = True
        For Each amount As Point In {New Point(17, 0), New Point(17, 1), New Point(18, 2)}
            layout.Cells(amount.X, amount.Y).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
        Next
        layout.Cells.Merge(New TRange(17, 0, 18, 0))
        layout.Cells.Merge(New TRange(17, 1, 18, 1))
        layout.Cells.Merge(New TRange(19, 0, 19, 2))
        Dim headers As String() = {"", "日付", "", "", "", "", "", "科目", "科目名", "補助", "補助名", "部門",
                                   "入力", "税率", "課税", "請求", "", "金額", "", "摘要"}
        Dim widths As Integer() = {20, 30, 21, 6, 21, 6, 21, 40, 100, 35, 80, 35, 30, 30, 30, 30, 0, 55, 45, 170}
        For column As Integer = 0 To headers.Length - 1
            layout.Cells.SetColumnWidth(column, widths(column))
        Next
        ' 行データのその他の列(表示しない)
        Dim extra As Integer = headers.Length
        For Each dataColumn As DataColumn In New CZaiShiwakeListInputControlUseData().C_ZaiShiwakeListInputControlUse.Columns
            If layout.Cells.HasKey(dataColumn.ColumnName) Then Continue For
            layout.Cells.SetKey(dataColumn.ColumnName, extra, 0)
            layout.Cells.SetColumnWidth(extra, 0)
            extra += 1
        Next
        dgdShiwakeDenpyo.Template = layout
        For column As Integer = 0 To headers.Length - 1
            dgdShiwakeDenpyo.ColumnHeaders(column, 0).Caption = headers(column)
        Next
    End Sub

End Class
