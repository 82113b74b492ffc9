Imports GrapeCity.Win.ElTabelle

' Written for this build: the template of shtKoteiTekiyo (the code-summary guide, コード摘要一覧表) is the designer's
' .resx entry "shtKoteiTekiyo.Data", which ZaiFwImplantGuideCodeTekiyo.resx doesn't hold; InitializeComponent takes this
' piece where it loads that entry. It is the plainest template the guide's own code reads and writes: one row, three
' groups of ColCount (4) columns (code, summary, tax text, billing text; the code of group k at column 4 * (k - 1),
' which its double-click and searches read; the colours go to columns 4k - 2 and 4k - 1) bound to the DispTable columns
' InitializeGuide names (CodeTekiyoID1-3, Tekiyo1-3, Shohizei1-3, SeikyuKbn1-3), a group 325 pixels wide as the summary
' guide's blocks (three fill the sheet's width less its scroll bar). The designer's label コード摘要一覧表 heads it: the
' sheet shows no header row of its own (it sits right under it, and GridViewCount takes its whole height for rows).
Partial Public Class ZaiFwImplantGuideCodeTekiyo

    ''' <summary>コード摘要一覧のテンプレートを1行12列(4列×3段)で始めます</summary>
    Private Sub SetKoteiTekiyoTemplate()
        Dim layout As New Template()
        Dim fields As String() = {"CodeTekiyoID", "Tekiyo", "Shohizei", "SeikyuKbn"}
        Dim widths As Integer() = {40, 158, 87, 40}
        For group As Integer = 1 To ColCount - 1
            For i As Integer = 0 To ColCount - 1
                Dim column As Integer = (group - 1) * ColCount + i
                layout.Cells.SetColumnWidth(column, widths(i))
                layout.Cells(column, 0).DataField = fields(i) & group
            Next
        Next
        Me.shtKoteiTekiyo.ColumnHeaders.Visible = False
        Me.shtKoteiTekiyo.Template = layout
    End Sub

End Class
