Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShohinTanaoroshiKeisan is the designer's .resx entry
' "dgdShohinTanaoroshiKeisan.Data", which no .resx here holds. This gives the plainest template the screen's own code
' reads: two records (row 0 the month-start voucher, row 1 the month-end one), each two rows of the columns below, the
' cells named Key0 to Key15 as the screen's Col* constants name them and placed where its ColIndex* constants and
' SetSheetBackColor/SetSheetReadOnly put them (the tax categories of each side in the second row under its name); the
' read-only colour of column 0 and the input colour of column 1 that FormLoad reads off row 0; the inventory amount a
' number cell.
Partial Public Class frmZaiSwJidoTanaoroshiKeisan

    ''' <summary>A named cell of the template: its name, column, row.</summary>
    Private Shared ReadOnly TemplateCellsOfInventory As Object()() = {
        New Object() {"Key0", 0, 0}, New Object() {"Key1", 1, 0}, New Object() {"Key2", 2, 0}, New Object() {"Key3", 3, 0},
        New Object() {"Key4", 4, 0}, New Object() {"Key5", 5, 0}, New Object() {"Key6", 5, 1}, New Object() {"Key7", 6, 1},
        New Object() {"Key8", 7, 1}, New Object() {"Key9", 8, 0}, New Object() {"Key10", 9, 0}, New Object() {"Key11", 9, 1},
        New Object() {"Key12", 10, 1}, New Object() {"Key13", 11, 1}, New Object() {"Key14", 12, 0}, New Object() {"Key15", 13, 0}}

    ''' <summary>The columns' headings and widths.</summary>
    Private Shared ReadOnly TemplateColumnsOfInventory As Object()() = {
        New Object() {"", 48}, New Object() {"伝票番号", 64}, New Object() {"日付", 80}, New Object() {"摘要", 170},
        New Object() {"借方", 48}, New Object() {"借方科目 / 入力", 110}, New Object() {"税率", 44}, New Object() {"課区", 44},
        New Object() {"貸方", 48}, New Object() {"貸方科目 / 入力", 110}, New Object() {"税率", 44}, New Object() {"課区", 44},
        New Object() {"棚卸金額", 100}, New Object() {"発生", 60}}

    ''' <summary>自動棚卸計算のテンプレートを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim template As Template = Me.dgdShohinTanaoroshiKeisan.Template
        For Each cell As Object() In TemplateCellsOfInventory
            template.Cells.SetKey(CStr(cell(0)), CInt(cell(1)), CInt(cell(2)))
        Next
        For column As Integer = 0 To TemplateColumnsOfInventory.Length - 1
            For row As Integer = 0 To 1
                template.Cells(column, row).BackColor = If(column = 1 OrElse column = 3 OrElse column = 12, SystemColors.Window, SystemColors.Control)
            Next
            Me.dgdShohinTanaoroshiKeisan.ColumnHeaders(column).Caption = CStr(TemplateColumnsOfInventory(column)(0))
            template.ColumnWidths(column) = CInt(TemplateColumnsOfInventory(column)(1))
        Next
        template.Cells(12, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "", "")}
        template.RowHeaders(0, 0).Caption = ""
        template.RowHeaders(0, 1).Caption = ""
        Me.dgdShohinTanaoroshiKeisan.Template = template
        Me.dgdShohinTanaoroshiKeisan.MaxMRows = 2
        MyBase.OnLoad(e)
    End Sub

End Class
