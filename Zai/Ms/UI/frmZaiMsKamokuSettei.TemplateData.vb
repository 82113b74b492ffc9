' Written for this build: the templates of dgdKanjoKamokuList and dgdUchiwakekamokuList are the designer's
' resource entries "dgdKanjoKamokuList.Data" and "dgdUchiwakekamokuList.Data", which the ElTabelle stand-in can't
' read. This gives each list the plainest template the screen's own code reads: one row of the two cells
' SheetColumn names, the account code (column 0) and its display name (column 1), bound to the columns of that
' name in the views SetKanjoKamokuList and SetUchiwakekamokuList bind (btnTsuika, btnDelete and LeaveEdit read the
' code from cell 0; LeaveEdit writes HyojiName to cell 1). The headers are the words of the code's comments.
Partial Public Class frmZaiMsKamokuSettei

    ''' <summary>科目一覧と内訳書科目一覧のテンプレートを1行2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        For Each sheet As GrapeCity.Win.ElTabelle.MultiRowSheet In New GrapeCity.Win.ElTabelle.MultiRowSheet() {dgdKanjoKamokuList, dgdUchiwakekamokuList}
            sheet.Template.Cells.MaxColumns = 2
            sheet.Template.Cells(SheetColumn.KamokuCode, 0).DataField = "KamokuCode"
            sheet.Template.Cells(SheetColumn.HyojiName, 0).DataField = "HyojiName"
            sheet.ColumnHeaders(SheetColumn.KamokuCode).Caption = "科目コード"
            sheet.ColumnHeaders(SheetColumn.HyojiName).Caption = "表示名称"
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
