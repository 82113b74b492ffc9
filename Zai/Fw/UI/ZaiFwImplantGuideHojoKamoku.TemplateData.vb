Imports GrapeCity.Win.ElTabelle

' Written for this build: the templates of shtHojoCode and shtHojoName (the sub-account guide, 補助科目一覧: the list in
' code order and the list by reading) are the designer's .resx entries "shtHojoCode.Data" / "shtHojoName.Data", which
' ZaiFwImplantGuideHojoKamoku.resx doesn't hold; InitializeComponent takes this piece where it loads those entries. They
' are the plainest templates the guide's own code reads and writes: shtHojoCode one row, code and name bound to the
' columns GuideSetting names (Code, Name; the code at column 0, which SelectHeader and its double-click read), under the
' designer's label 補助コード順; shtHojoName one row, four code/name pairs bound to the columns GetSheet2DrawData names
' (Code1-4, Name1-4; the code of pair k at column 2 * (k - 1), which its double-click and SelectFurigana read), under the
' reading buttons あ … その他. Each fills its sheet's width less the scroll bar; the labels head them: the sheets show no
' header row of their own (they sit right under them, and GridViewCount takes the whole height for rows).
Partial Public Class ZaiFwImplantGuideHojoKamoku

    ''' <summary>補助コード順の一覧のテンプレートを1行2列(コードと名称)で始めます</summary>
    Private Sub SetHojoCodeTemplate()
        Dim layout As New Template()
        layout.Cells.SetColumnWidth(0, 40)
        layout.Cells.SetColumnWidth(1, 198)
        layout.Cells(0, 0).DataField = "Code"
        layout.Cells(1, 0).DataField = "Name"
        Me.shtHojoCode.ColumnHeaders.Visible = False
        Me.shtHojoCode.Template = layout
    End Sub

    ''' <summary>フリガナ順の一覧のテンプレートを1行8列(コードと名称×4)で始めます</summary>
    Private Sub SetHojoNameTemplate()
        Dim layout As New Template()
        For pair As Integer = 1 To 4
            Dim column As Integer = 2 * (pair - 1)
            layout.Cells.SetColumnWidth(column, 40)
            layout.Cells.SetColumnWidth(column + 1, 140)
            layout.Cells(column, 0).DataField = "Code" & pair
            layout.Cells(column + 1, 0).DataField = "Name" & pair
        Next
        Me.shtHojoName.ColumnHeaders.Visible = False
        Me.shtHojoName.Template = layout
    End Sub

End Class
