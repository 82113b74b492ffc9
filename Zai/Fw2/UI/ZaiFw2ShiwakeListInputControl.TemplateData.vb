Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

' Written for this build: the template of dgdShiwakeDenpyo is the designer's .resx entry "dgdShiwakeDenpyo.Data",
' which no .resx here holds; InitializeComponent takes this piece where it loads that entry. It is the plainest
' template the control's own code reads: three rows a voucher, the cells it names by key, at the columns it
' names by number (the info cell 1 its modes merge and head, the Japanese date 2-7 and Western date 8-12 whose
' widths SetDenpyoDateInputMode switches, the amount 23 whose header the modes set, the tax 24 of row 2 the
' overwrite check reads, the description 25 whose length SetMRowValue sets); the debit side on row 0 and the
' credit side on row 1 of the account, sub-account, department and tax class columns. Every other column of the
' row data is bound by name to a cell of its own that is not shown.
Partial Public Class ZaiFw2ShiwakeListInputControl

    ''' <summary>仕訳一覧のテンプレート(1伝票3行)</summary>
    Private Sub SetShiwakeDenpyoTemplate()
        Dim layout As New Template()
        layout.Cells.MaxRows = 3
        ' {列, 行, キー}
        Dim cells As Object()() = {
            New Object() {0, 0, "ImportFlg"}, New Object() {0, 1, "Status"},
            New Object() {1, 0, "CategoryName"}, New Object() {1, 1, "GenreName"}, New Object() {1, 2, "PlaceName"},
            New Object() {2, 0, "DenpyoEra"}, New Object() {3, 0, "DenpyoYear"}, New Object() {5, 0, "DenpyoMonth"}, New Object() {7, 0, "DenpyoDay"},
            New Object() {3, 1, "DenpyoNumber"}, New Object() {3, 2, "NaibuTorihikiKbn"},
            New Object() {8, 0, "DenpyoYearS"}, New Object() {10, 0, "DenpyoMonthS"}, New Object() {12, 0, "DenpyoDayS"},
            New Object() {8, 1, "DenpyoNumberS"}, New Object() {8, 2, "NaibuTorihikiKbnS"},
            New Object() {22, 0, "ShohizeiLabel"},
            New Object() {23, 0, "Kingaku"}, New Object() {23, 1, "ZeinukiKingaku"}, New Object() {24, 2, "Shohizeigaku"},
            New Object() {25, 0, "Tekiyo"}, New Object() {26, 0, "FusenButton"}, New Object() {27, 0, "Verification"}, New Object() {28, 0, "DummyFocusColumn"}}
        For Each c As Object() In cells
            layout.Cells.SetKey(CStr(c(2)), CInt(c(0)), CInt(c(1)))
        Next
        Dim sideKeys As String() = {"KamokuCode", "KamokuName", "HojoCode", "HojoName", "BumonCode", "InputKbn_Input", "ZeiritsuKbn_Input", "KazeiKbn_Input", "SeikyuKbn_Input"}
        For i As Integer = 0 To sideKeys.Length - 1
            layout.Cells.SetKey("Kari" & sideKeys(i), 13 + i, 0)
            layout.Cells.SetKey("Kashi" & sideKeys(i), 13 + i, 1)
        Next
        For Each separator In {New With {.Column = 4, .Text = "."}, New With {.Column = 6, .Text = "."}, New With {.Column = 9, .Text = "/"}, New With {.Column = 11, .Text = "/"}}
            layout.Cells(separator.Column, 0).Value = separator.Text
            layout.Cells(separator.Column, 0).Lock = True
        Next
        layout.Cells(23, 2).Value = "消費税"
        layout.Cells(23, 2).Lock = True
        layout.Cells(0, 0).Editor = New CheckBoxEditor()
        layout.Cells(26, 0).Editor = New ButtonEditor()
        For Each amount As Point In {New Point(23, 0), New Point(23, 1), New Point(24, 2)}
            layout.Cells(amount.X, amount.Y).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
        Next
        layout.Cells.Merge(New TRange(23, 0, 24, 0))
        layout.Cells.Merge(New TRange(23, 1, 24, 1))
        layout.Cells.Merge(New TRange(25, 0, 25, 2))
        Dim headers As String() = {"取込", "", "日付", "", "", "", "", "", "日付", "", "", "", "", "科目", "科目名", "補助", "補助名", "部門",
                                   "入力", "税率", "課税", "請求", "", "金額", "", "摘要", "付箋", "照合", ""}
        Dim widths As Integer() = {40, 140, 14, 21, 6, 21, 6, 21, 0, 0, 0, 0, 0, 45, 110, 45, 90, 45, 30, 30, 35, 30, 25, 60, 45, 220, 40, 60, 0}
        For column As Integer = 0 To headers.Length - 1
            layout.ColumnHeaders(column, 0).Value = headers(column)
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
    End Sub

End Class
