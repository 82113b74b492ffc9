Imports GrapeCity.Win.ElTabelle

' Written for this build: the template of shtRensoTekiyo (the associative-summary guide, 連想摘要一覧表) is the
' designer's .resx entry "shtRensoTekiyo.Data", which ZaiFwImplantGuideRensoTekiyo.resx doesn't hold; InitializeComponent
' takes this piece where it loads that entry. It is the plainest template the guide's own code reads and writes: one
' row, three blocks of ColCount (5) columns (number, summary, tax text, billing text and the hidden RensoTekiyoNumber
' its double-click and searches read at column block * 5 + 4), bound to the DispTable columns InitializeGuide names
' (Number1-3, Name1-3, SyohizeiKbn1-3, SeikyuKbn1-3, RensoTekiyoNumber1-3; cell (13, 0) is SeikyuKbn3, which its
' unmerge binds again), a block 325 pixels wide as the designer's label over two blocks (lblKari, 651 = 2 * 325 + 1;
' GuideSetting sizes the labels by the block's widths). The labels head the blocks (the debit and credit accounts):
' the sheet shows no header row of its own (it sits right under them, GridViewCount takes its whole height for rows
' and the divider linBorder runs from its top).
Partial Public Class ZaiFwImplantGuideRensoTekiyo

    ''' <summary>連想摘要一覧のテンプレートを1行15列(5列×3段)で始めます</summary>
    Private Sub SetRensoTekiyoTemplate()
        Dim layout As New Template()
        Dim fields As String() = {"Number", "Name", "SyohizeiKbn", "SeikyuKbn", "RensoTekiyoNumber"}
        Dim widths As Integer() = {28, 170, 87, 40, 0}
        For block As Integer = 1 To 3
            For i As Integer = 0 To ColCount - 1
                Dim column As Integer = (block - 1) * ColCount + i
                layout.Cells.SetColumnWidth(column, widths(i))
                layout.Cells(column, 0).DataField = fields(i) & block
            Next
        Next
        Me.shtRensoTekiyo.ColumnHeaders.Visible = False
        Me.shtRensoTekiyo.Template = layout
    End Sub

End Class
