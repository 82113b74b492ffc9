Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdMotochoList is the designer's .resx entry "dgdMotochoList.Data", which no
' .resx here holds. This gives the plainest template the ledger's own code reads: a ledger row is two rows of the
' columns below (ReBindShiwakeDenpyo shows rows 0 and 1, or rows 2 and 3 for a row outside the ledger's data), cells
' bound to the C_ZaiMotochoResult column they show. The places the code names: the clip note at (0, 1) and (0, 3) and
' the additional-info mark Key1_1 (1, 1) / Key1_1-2 (1, 3) (InitMotochoTemplate gives them their image editors);
' month, day, counter account code and name at columns 2 to 5 (written by ReBindShiwakeDenpyo); the billing cell
' (9, 1) it colours; debit, credit and balance at columns 10 to 12 and the outside amount at (8, 2) (number cells).
Partial Public Class frmZaiSwMotochoInput

    ''' <summary>A cell of the template: column, row, the column it shows, its name for the code.</summary>
    Private Shared ReadOnly TemplateCellsOfLedger As Object()() = {
        New Object() {0, 0, "DenpyoNumber", Nothing}, New Object() {0, 1, "FusenColorKbn", Nothing}, New Object() {0, 3, Nothing, Nothing},
        New Object() {1, 1, Nothing, "Key1_1"}, New Object() {1, 3, Nothing, "Key1_1-2"},
        New Object() {2, 0, Nothing, Nothing}, New Object() {2, 2, Nothing, Nothing},
        New Object() {3, 0, Nothing, Nothing}, New Object() {3, 2, Nothing, Nothing},
        New Object() {4, 0, Nothing, Nothing}, New Object() {4, 1, "AiteHojoCode", Nothing},
        New Object() {5, 0, Nothing, Nothing}, New Object() {5, 1, "AiteHojoHyojiName", Nothing},
        New Object() {6, 0, "Tekiyo", Nothing},
        New Object() {7, 0, "JiInputKbnName", Nothing}, New Object() {7, 1, "JiZeiritsuKbnName", Nothing},
        New Object() {8, 0, "JiKazeiKbnName", Nothing}, New Object() {8, 2, "OutsideKingaku", Nothing},
        New Object() {9, 0, "JiSeikyuKbnCode", Nothing}, New Object() {9, 1, "JiSeikyuKbnName", Nothing},
        New Object() {10, 0, Nothing, Nothing}, New Object() {10, 1, "MotoKariShohizeiKingaku", Nothing},
        New Object() {11, 0, Nothing, Nothing}, New Object() {11, 1, "MotoKashiShohizeiKingaku", Nothing},
        New Object() {12, 0, Nothing, Nothing},
        New Object() {13, 0, "KakuninMarkName", Nothing}, New Object() {13, 1, "FusenTitle", Nothing}, New Object() {13, 2, Nothing, Nothing}}

    ''' <summary>The columns' headings and widths.</summary>
    Private Shared ReadOnly TemplateColumnsOfLedger As Object()() = {
        New Object() {"No.", 44}, New Object() {"", 20}, New Object() {"月", 28}, New Object() {"日", 28}, New Object() {"相手科目", 56},
        New Object() {"名称", 140}, New Object() {"摘要", 200}, New Object() {"入力", 40}, New Object() {"課区", 56},
        New Object() {"請求", 40}, New Object() {"借方", 96}, New Object() {"貸方", 96}, New Object() {"残高", 104}, New Object() {"確認", 40}}

    ''' <summary>元帳一覧のテンプレートを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim template As Template = Me.dgdMotochoList.Template
        For Each cell As Object() In TemplateCellsOfLedger
            Dim c As TCell = template.Cells(CInt(cell(0)), CInt(cell(1)))
            If cell(2) IsNot Nothing Then c.DataField = CStr(cell(2))
            If cell(3) IsNot Nothing Then template.Cells.SetKey(CStr(cell(3)), CInt(cell(0)), CInt(cell(1)))
            If CInt(cell(0)) >= 10 AndAlso CInt(cell(0)) <= 12 OrElse (CInt(cell(0)) = 8 AndAlso CInt(cell(1)) = 2) Then
                c.Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "", "")}
            End If
        Next
        ' one heading row for each of the two rows a ledger row shows
        template.RowHeaders(0, 0).Caption = ""
        template.RowHeaders(0, 1).Caption = ""
        For column As Integer = 0 To TemplateColumnsOfLedger.Length - 1
            Me.dgdMotochoList.ColumnHeaders(column).Caption = CStr(TemplateColumnsOfLedger(column)(0))
            template.ColumnWidths(column) = CInt(TemplateColumnsOfLedger(column)(1))
        Next
        ' the columns after these take the row's other data by column name: unseen
        For column As Integer = TemplateColumnsOfLedger.Length To TemplateColumnsOfLedger.Length + 199
            template.ColumnWidths(column) = 0
        Next
        Me.dgdMotochoList.Template = template
        MyBase.OnLoad(e)
    End Sub

End Class
