Imports GrapeCity.Win.ElTabelle

' Written for this build: the template of shtBumon (the department guide, 部門一覧) is the designer's .resx entry
' "shtBumon.Data", which ZaiFwImplantGuideBumon.resx doesn't hold; InitializeComponent takes this piece where it loads
' that entry. It is the plainest template the guide's own code reads and writes: one row, four code/name column pairs
' (the code of pair k at column 2 * (k - 1), which its double-click and SelectHeader read) bound to the DispTable
' columns InitializeGuide names (Code1-4, Name1-4), a pair 244 pixels wide (GuideSetting puts the project label at the
' first pair's width, as the designer's lblTitleProject at 244). The label 部門一覧 over them heads the list: the sheet
' shows no header row of its own (it sits right under it, and GridViewCount takes its whole height for rows).
Partial Public Class ZaiFwImplantGuideBumon

    ''' <summary>部門一覧のテンプレートを1行8列(コードと名称×4)で始めます</summary>
    Private Sub SetBumonTemplate()
        Dim layout As New Template()
        For pair As Integer = 1 To 4
            Dim column As Integer = 2 * (pair - 1)
            layout.Cells.SetColumnWidth(column, 40)
            layout.Cells.SetColumnWidth(column + 1, 204)
            layout.Cells(column, 0).DataField = "Code" & pair
            layout.Cells(column + 1, 0).DataField = "Name" & pair
        Next
        Me.shtBumon.ColumnHeaders.Visible = False
        Me.shtBumon.Template = layout
    End Sub

End Class
