Imports GrapeCity.Win.ElTabelle

' Written for this build: the template of shtShohizei (the tax guide, 消費税区分一覧表) is the designer's .resx entry
' "shtShohizei.Data", which ZaiFwImplantGuideShohizei.resx doesn't hold; InitializeComponent takes this piece where it
' loads that entry. It is the plainest template the guide's own code reads and writes: one row, five code/name column
' pairs (the code of pair k at column 2 * (k - 1), which its double-click and SelectHeader read) bound to the DispTable
' columns InitializeGuide names (Code1-5, Name1-5): input kind, tax rate, two of tax category, invoice kind; laid under
' the designer's labels over them (入力区分 91, 税率区分 91, 課税区分 607 and 請求書等有無区分 209 pixels wide), which head
' them: the sheet shows no header row of its own (it sits right under them, and GridViewCount takes its whole height
' for rows).
Partial Public Class ZaiFwImplantGuideShohizei

    ''' <summary>消費税区分一覧のテンプレートを1行10列(コードと名称×5)で始めます</summary>
    Private Sub SetShohizeiTemplate()
        Dim layout As New Template()
        Dim nameWidths As Integer() = {50, 50, 263, 263, 144}
        For pair As Integer = 1 To nameWidths.Length
            Dim column As Integer = 2 * (pair - 1)
            layout.Cells.SetColumnWidth(column, 40)
            layout.Cells.SetColumnWidth(column + 1, nameWidths(pair - 1))
            layout.Cells(column, 0).DataField = "Code" & pair
            layout.Cells(column + 1, 0).DataField = "Name" & pair
        Next
        Me.shtShohizei.ColumnHeaders.Visible = False
        Me.shtShohizei.Template = layout
    End Sub

End Class
