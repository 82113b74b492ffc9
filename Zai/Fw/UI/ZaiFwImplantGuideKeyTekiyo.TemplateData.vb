Imports GrapeCity.Win.ElTabelle

' Written for this build: the templates of shtKeyList and shtKeyTekiyo (the key-summary guide, キー摘要一覧表: its keys
' and the summaries of the chosen key) are the designer's .resx entries "shtKeyList.Data" / "shtKeyTekiyo.Data", which
' ZaiFwImplantGuideKeyTekiyo.resx doesn't hold; InitializeComponent takes this piece where it loads those entries. They
' are the plainest templates the guide's own code reads and writes: shtKeyList one row bound to the keys' table
' (M_ZaiTekiyoKey), the key (KeyTekiyoKey) at column 0, which SelectHeader_Header reads, and the hidden
' KeyTekiyoNaibuID at column 1, which EnteredCell and GetSelectRow_Header read, under the designer's label キー項目;
' shtKeyTekiyo one row, two blocks of ColCount (5) columns (number, summary, tax text, billing text and the hidden
' KeyTekiyoNumber its double-click and searches read at column block * 5 + 4; the colours go to columns 2 and 3 of a
' block) bound to the DispTable columns InitializeGuide names (Number1-2, Name1-2, SyohizeiKbn1-2, SeikyuKbn1-2,
' KeyTekiyoNumber1-2), a block 396 pixels wide under the designer's labels 摘要内容１ and 摘要内容２. The labels head
' them: the sheets show no header row of their own (they sit right under them, and GridViewCount takes the whole
' height for rows).
Partial Public Class ZaiFwImplantGuideKeyTekiyo

    ''' <summary>キー項目の一覧のテンプレートを1行2列(キーと隠れた摘要内部ID)で始めます</summary>
    Private Sub SetKeyListTemplate()
        Dim layout As New Template()
        layout.Cells.SetColumnWidth(0, 169)
        layout.Cells.SetColumnWidth(1, 0)
        layout.Cells(0, 0).DataField = "KeyTekiyoKey"
        layout.Cells(1, 0).DataField = "KeyTekiyoNaibuID"
        Me.shtKeyList.ColumnHeaders.Visible = False
        Me.shtKeyList.Template = layout
    End Sub

    ''' <summary>摘要内容の一覧のテンプレートを1行10列(5列×2段)で始めます</summary>
    Private Sub SetKeyTekiyoTemplate()
        Dim layout As New Template()
        Dim fields As String() = {"Number", "Name", "SyohizeiKbn", "SeikyuKbn", "KeyTekiyoNumber"}
        Dim widths As Integer() = {28, 241, 87, 40, 0}
        For block As Integer = 1 To 2
            For i As Integer = 0 To ColCount - 1
                Dim column As Integer = (block - 1) * ColCount + i
                layout.Cells.SetColumnWidth(column, widths(i))
                layout.Cells(column, 0).DataField = fields(i) & block
            Next
        Next
        Me.shtKeyTekiyo.ColumnHeaders.Visible = False
        Me.shtKeyTekiyo.Template = layout
    End Sub

End Class
