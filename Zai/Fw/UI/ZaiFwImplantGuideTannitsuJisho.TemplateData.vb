Imports GrapeCity.Win.ElTabelle

' Written for this build: the templates of shtShiwakeJisho and shtShiwakeJishoMeisai (the journal-dictionary guide,
' 仕訳辞書一覧: the entries and the lines of the chosen entry) are the designer's .resx entries "shtShiwakeJisho.Data" /
' "shtShiwakeJishoMeisai.Data", which ZaiFwImplantGuideTannitsuJisho.resx doesn't hold; InitializeComponent takes this
' piece where it loads those entries. They are the plainest templates the guide's own code reads and writes:
' shtShiwakeJisho one row bound to the entries (M_ZaiShiwakeJisho): the hidden JishoID at column 0, which
' GuideSetting_Meisai reads to filter the lines, the code (JishoCode) at column 1, which its double-click and searches
' read, and the entry's summary (TorihikiTekiyoName), under the reading buttons すべて あ … 他; shtShiwakeJishoMeisai
' two rows a line (ChangeColor draws the line's top at rows 0 and 1 of column 0 and the bottom of column 2's first row;
' GridViewCount_Meisai adds the rows' heights) bound to the lines (V_ZaiShiwakeJishoMeisai): each side's account and,
' under it, its sub-account, and the line's summary, under the designer's labels 借方科目, 貸方科目 and 摘要 and as wide
' as they are. The labels head them: the sheets show no header row of their own (they sit right under them, and
' GridViewCount takes the whole height for rows).
Partial Public Class ZaiFwImplantGuideTannitsuJisho

    ''' <summary>仕訳辞書の一覧のテンプレートを1行3列(隠れた辞書ID・コード・摘要)で始めます</summary>
    Private Sub SetShiwakeJishoTemplate()
        Dim layout As New Template()
        Dim fields As String() = {"JishoID", "JishoCode", "TorihikiTekiyoName"}
        Dim widths As Integer() = {0, 40, 328}
        For column As Integer = 0 To fields.Length - 1
            layout.Cells.SetColumnWidth(column, widths(column))
            layout.Cells(column, 0).DataField = fields(column)
        Next
        Me.shtShiwakeJisho.ColumnHeaders.Visible = False
        Me.shtShiwakeJisho.Template = layout
    End Sub

    ''' <summary>仕訳辞書の明細のテンプレートを2行3列(借方科目・貸方科目・摘要)で始めます</summary>
    Private Sub SetShiwakeJishoMeisaiTemplate()
        Dim layout As New Template()
        Dim widths As Integer() = {145, 145, 303}
        For column As Integer = 0 To widths.Length - 1
            layout.Cells.SetColumnWidth(column, widths(column))
        Next
        layout.Cells(0, 0).DataField = "KariKamokuName"
        layout.Cells(1, 0).DataField = "KashiKamokuName"
        layout.Cells(2, 0).DataField = "Tekiyo"
        layout.Cells(0, 1).DataField = "KariHojoName"
        layout.Cells(1, 1).DataField = "KashiHojoName"
        Me.shtShiwakeJishoMeisai.ColumnHeaders.Visible = False
        Me.shtShiwakeJishoMeisai.Template = layout
    End Sub

End Class
