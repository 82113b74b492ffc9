Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdNikkiChoList is the designer's .resx entry "dgdNikkiChoList.Data", which
' no .resx here holds. This gives the plainest template the day book's own code reads: a voucher is two rows of the
' columns below, cells bound to the C_ZaiShiwakeSearchKekkaInfo column they show. The places the code names: the mark
' Key1 at (0, 0) it colours red for a deleted voucher and the additional-info mark Key1_1 under it; month and day at
' columns 2 and 3, the debit code and name at columns 4 and 5, the credit ones at 7 and 8 (written by
' ReBindShiwakeDenpyo); the debit and credit billing cells Key9 (6, 1) and Key15 (9, 1) it colours; the row colours
' over columns 4 to 6 and 7 to 9.
Partial Public Class frmZaiSwNikkichoInput

    ''' <summary>A cell of the template: column, row, the column it shows, its name for the code.</summary>
    Private Shared ReadOnly TemplateCellsOfDayBook As Object()() = {
        New Object() {0, 0, Nothing, "Key1"}, New Object() {0, 1, Nothing, "Key1_1"},
        New Object() {1, 0, "DenpyoNumber", Nothing},
        New Object() {2, 0, Nothing, Nothing}, New Object() {3, 0, Nothing, Nothing},
        New Object() {4, 0, Nothing, Nothing}, New Object() {4, 1, "KariHojoCode", Nothing},
        New Object() {5, 0, Nothing, Nothing}, New Object() {5, 1, "KariHojoHyojiName", Nothing},
        New Object() {6, 0, "KariKazeiKbnName1", Nothing}, New Object() {6, 1, "KariSeikyuKbnName", "Key9"},
        New Object() {7, 0, Nothing, Nothing}, New Object() {7, 1, "KashiHojoCode", Nothing},
        New Object() {8, 0, Nothing, Nothing}, New Object() {8, 1, "KashiHojoHyojiName", Nothing},
        New Object() {9, 0, "KashiKazeiKbnName1", Nothing}, New Object() {9, 1, "KashiSeikyuKbnName", "Key15"},
        New Object() {10, 0, "Kingaku", Nothing}, New Object() {10, 1, "ShohizeiKingaku", Nothing},
        New Object() {11, 0, "Tekiyo", Nothing}, New Object() {11, 1, "KakuninMarkName", Nothing},
        New Object() {12, 0, "FusenTitle", Nothing}}

    ''' <summary>The columns' headings and widths.</summary>
    Private Shared ReadOnly TemplateColumnsOfDayBook As Object()() = {
        New Object() {"削", 24}, New Object() {"No.", 44}, New Object() {"月", 28}, New Object() {"日", 28},
        New Object() {"借方", 48}, New Object() {"借方科目", 120}, New Object() {"課区/請求", 80},
        New Object() {"貸方", 48}, New Object() {"貸方科目", 120}, New Object() {"課区/請求", 80},
        New Object() {"金額", 100}, New Object() {"摘要", 204}, New Object() {"付箋", 60}}

    ''' <summary>日記帳一覧のテンプレートを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim template As Template = Me.dgdNikkiChoList.Template
        For Each cell As Object() In TemplateCellsOfDayBook
            Dim c As TCell = template.Cells(CInt(cell(0)), CInt(cell(1)))
            If cell(2) IsNot Nothing Then c.DataField = CStr(cell(2))
            If cell(3) IsNot Nothing Then template.Cells.SetKey(CStr(cell(3)), CInt(cell(0)), CInt(cell(1)))
            If CInt(cell(0)) = 10 Then c.Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "", "")}
        Next
        ' one heading row for each of the two rows a voucher shows
        template.RowHeaders(0, 0).Caption = ""
        template.RowHeaders(0, 1).Caption = ""
        For column As Integer = 0 To TemplateColumnsOfDayBook.Length - 1
            Me.dgdNikkiChoList.ColumnHeaders(column).Caption = CStr(TemplateColumnsOfDayBook(column)(0))
            template.ColumnWidths(column) = CInt(TemplateColumnsOfDayBook(column)(1))
        Next
        ' the columns after these take the row's other data by column name: unseen
        For column As Integer = TemplateColumnsOfDayBook.Length To TemplateColumnsOfDayBook.Length + 199
            template.ColumnWidths(column) = 0
        Next
        Me.dgdNikkiChoList.Template = template
        MyBase.OnLoad(e)
    End Sub

End Class
