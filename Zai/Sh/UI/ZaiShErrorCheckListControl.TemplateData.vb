' Written for this build: the template of dgdShiwakeErrorList is the designer's .resx entry
' "dgdShiwakeErrorList.Data", which the ElTabelle stand-in can't read (without it the list bound every column of the
' data under its raw name, ErrPatternID, GyoKbn, ShiwakeSerialNumber and on, and its height, which Load sums from the
' template's row headers, left no room for a record). This gives the list the eleven columns of two rows of its Kc twin,
' which lists the same data (ZaiKcErrorCheckListControl.SetTemplate): the voucher's fields bound by name, and the debit
' and credit account names (4, 0) and (7, 0) that Load writes itself; two header rows a record (40 pixels); shown as
' the base lays the list out (ZaiFw2ErrorCheckListControl.LayOutList).
Partial Public Class ZaiShErrorCheckListControl

    ''' <summary>一覧のテンプレートを11列2行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim template As GrapeCity.Win.ElTabelle.Template = Me.dgdShiwakeErrorList.Template
        template.Cells(0, 0).DataField = "DenpyoNumber"
        template.Cells(1, 0).DataField = "Tsuki"
        template.Cells(2, 0).DataField = "Hi"
        template.Cells(3, 0).DataField = "KariKamokuCode"
        template.Cells(3, 1).DataField = "KariHojoCode"
        template.Cells(4, 1).DataField = "KariHojoHyojiName"
        template.Cells(5, 0).DataField = "KariJodanInputKazeiKbnName"
        template.Cells(5, 1).DataField = "KariGedanZeiritsuKbnName"
        template.Cells(6, 0).DataField = "KashiKamokuCode"
        template.Cells(6, 1).DataField = "KashiHojoCode"
        template.Cells(7, 1).DataField = "KashiHojoHyojiName"
        template.Cells(8, 0).DataField = "KashiJodanInputKazeiKbnName"
        template.Cells(8, 1).DataField = "KashiGedanZeiritsuKbnName"
        template.Cells(9, 0).DataField = "Kingaku"
        template.Cells(10, 0).DataField = "Tekiyo"
        template.RowHeaders.MaxRows = 2
        Me.dgdShiwakeErrorList.Template = template
        Me.LayOutList()
        MyBase.OnLoad(e)
    End Sub

End Class
