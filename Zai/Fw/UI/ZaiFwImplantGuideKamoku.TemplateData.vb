Imports GrapeCity.Win.ElTabelle

' Written for this build: the template of shtKamoku (the account guide, 勘定科目一覧) is the designer's .resx entry
' "shtKamoku.Data", which ZaiFwImplantGuideKamoku.resx doesn't hold; InitializeComponent takes this piece where it
' loads that entry. It is the plainest template the guide's own code reads and writes: one row, five groups of three
' columns (code, the "*" of an account with sub-accounts, name; the code of group k at column 3 * (k - 1), which its
' double-click, SelectHeader and SelectFurigana read) bound to the DispTable columns InitializeGuide names (Code1-5,
' Flg1-5, Name1-5), each group 195 pixels wide under its designer label (資産科目 … 製造科目 at 0, 195, 390, 585, 780).
' Those labels head the groups: the sheet shows no header row of its own (it sits right under them, and GridViewCount
' takes its whole height for rows).
Partial Public Class ZaiFwImplantGuideKamoku

    ''' <summary>勘定科目一覧のテンプレートを1行15列(コード・補助・名称×5)で始めます</summary>
    Private Sub SetKamokuTemplate()
        Dim layout As New Template()
        Dim fields As String() = {"Code", "Flg", "Name"}
        Dim widths As Integer() = {40, 12, 143}
        For group As Integer = 1 To 5
            For i As Integer = 0 To fields.Length - 1
                Dim column As Integer = (group - 1) * fields.Length + i
                layout.Cells.SetColumnWidth(column, widths(i))
                layout.Cells(column, 0).DataField = fields(i) & group
            Next
        Next
        Me.shtKamoku.ColumnHeaders.Visible = False
        Me.shtKamoku.Template = layout
    End Sub

End Class
