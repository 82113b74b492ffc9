Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeDenpyo is the designer's .resx entry "dgdShiwakeDenpyo.Data",
' which no .resx here holds. This gives the plainest template the cash book's own code reads: a voucher is three
' rows of the columns below, each cell bound to the C_ZaiChoboInfo column it shows (ReBindShiwakeDenpyo binds the
' book's rows). The places the code names: the deleted mark at (0, 0) ("削"), Key1 the lock mark at (0, 1) under it;
' months and days at columns 2 and 3 with the clip note (2, 1) and the imported-entry icon (3, 1, "Key3_3") under
' them, the date of column 1 in their place when a voucher takes one row (InitShiwakeDenpyoTemplate); the counter
' side's tax columns Key12 (input kind), Key13 (rate), Key17 (taxation), Key14/Key15 (billing code and name); the
' amounts Key20 (in) and Key21 (out) and the balance at columns 15 to 17 (number cells); (11, 2), (12, 2) and
' (13, 2) the font, additional-info and clip-note cells of the one-row form.
Partial Public Class frmZaiSwSuitochoInput

    ''' <summary>A cell of the template: the column it shows, its name for the code, its editor.</summary>
    Private Shared ReadOnly TemplateCellsOfBook As Object()() = {
        New Object() {0, 0, "DeleteKbnName", Nothing}, New Object() {0, 1, "KessanKbnName", "Key1"},
        New Object() {1, 0, "DenpyoDate", Nothing},
        New Object() {2, 0, "DenpyoMonth", Nothing}, New Object() {2, 1, "FusenColorKbn", Nothing},
        New Object() {3, 0, "DenpyoDay", Nothing}, New Object() {3, 1, Nothing, "Key3_3"},
        New Object() {4, 0, "DenpyoNumber", Nothing},
        New Object() {5, 0, "AiteKamokuCode", Nothing}, New Object() {5, 1, "AiteHojoCode", Nothing}, New Object() {5, 2, "AiteBumonCode", Nothing},
        New Object() {6, 0, "AiteKamokuName", Nothing}, New Object() {6, 1, "AiteHojoName", Nothing},
        New Object() {7, 0, "AiteInputKbnName", "Key12"},
        New Object() {8, 0, "AiteZeiritsuKbnName", "Key13"},
        New Object() {9, 0, "AiteKazeiKbnName", "Key17"},
        New Object() {10, 0, "AiteSeikyuKbnCode", "Key14"}, New Object() {10, 1, "AiteSeikyuKbnName", "Key15"},
        New Object() {11, 0, "Tekiyo", Nothing}, New Object() {11, 2, Nothing, Nothing},
        New Object() {12, 0, "KakuninMarkName", Nothing}, New Object() {12, 2, Nothing, Nothing},
        New Object() {13, 0, "FusenTitle", Nothing}, New Object() {13, 2, Nothing, Nothing},
        New Object() {14, 0, "ShohizeiKingaku", Nothing},
        New Object() {15, 0, "NyukinKingaku", "Key20"},
        New Object() {16, 0, "ShukkinKingaku", "Key21"},
        New Object() {17, 0, "GenzaiZandaka", Nothing}}

    ''' <summary>The columns' headings and widths.</summary>
    Private Shared ReadOnly TemplateColumnsOfBook As Object()() = {
        New Object() {"削", 24}, New Object() {"日付", 70}, New Object() {"月", 28}, New Object() {"日", 28}, New Object() {"No.", 48},
        New Object() {"相手方", 56}, New Object() {"名称", 120}, New Object() {"入力", 40}, New Object() {"税率", 48},
        New Object() {"課区", 48}, New Object() {"請求", 48}, New Object() {"摘要", 220}, New Object() {"確認", 40},
        New Object() {"付箋", 40}, New Object() {"消費税", 80}, New Object() {"入金", 96}, New Object() {"出金", 96}, New Object() {"残高", 104}}

    ''' <summary>出納帳一覧のテンプレートを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim template As Template = Me.dgdShiwakeDenpyo.Template
        For Each cell As Object() In TemplateCellsOfBook
            Dim c As TCell = template.Cells(CInt(cell(0)), CInt(cell(1)))
            If cell(2) IsNot Nothing Then c.DataField = CStr(cell(2))
            If cell(3) IsNot Nothing Then template.Cells.SetKey(CStr(cell(3)), CInt(cell(0)), CInt(cell(1)))
            If CInt(cell(0)) >= 14 AndAlso CInt(cell(1)) = 0 Then
                c.Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
            End If
        Next
        For row As Integer = 0 To 2
            template.RowHeaders(0, row).Caption = ""
        Next
        For column As Integer = 0 To TemplateColumnsOfBook.Length - 1
            Me.dgdShiwakeDenpyo.ColumnHeaders(column).Caption = CStr(TemplateColumnsOfBook(column)(0))
            template.Cells.SetColumnWidth(column, CInt(TemplateColumnsOfBook(column)(1)))
        Next
        ' the columns after these take the row's other data by column name: unseen
        For column As Integer = TemplateColumnsOfBook.Length To TemplateColumnsOfBook.Length + 199
            template.ColumnWidths(column) = 0
        Next
        Me.dgdShiwakeDenpyo.Template = template
        MyBase.OnLoad(e)
    End Sub

End Class
