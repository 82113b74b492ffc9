Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdZenkiZenzenkiShohizei is the designer's .resx entry
' "dgdZenkiZenzenkiShohizei.Data", which the ElTabelle stand-in can't read. This gives the plainest template the
' screen's own code reads: one record of the 21 rows of SheetRow, named by its comments, and four columns, the
' item (0, 1) and the amounts of the previous period (ColumnZenki, 2) and the one before (ColumnZenzenki, 3),
' which SetZenkiZenzenkiShohizei writes and the save reads as numbers (GetDBValue).
Partial Public Class frmZaiShZenkiZenzenkiInput

    Private Shared ReadOnly ItemNames() As String = {
        "課税標準額", "課税標準額に対する消費税額", "課税売上割合に準ずる(A)", "課税売上割合に準ずる(B)", "課税売上割合に準ずる(C)",
        "課税仕入高", "返還等対価に係る税額", "貸倒れに係る税額", "控除対象消費税額", "返還等対価に相当する消費税額",
        "貸倒れに相当する消費税額", "消費税額(本則課税)", "消費税額(簡易課税)", "地方消費税額(本則課税)", "地方消費税額(簡易課税)",
        "消費税額 本則課税 合計", "消費税額 簡易課税 合計", "課税売上割合の分母", "輸出売上高", "非課税資産の輸出等の金額", "非課税売上高"}

    ''' <summary>前期・前々期消費税額の一覧を1件21行4列(項目・前期・前々期)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim cells = Me.dgdZenkiZenzenkiShohizei.Template.Cells
        cells.MaxColumns = ColumnZenzenki + 1
        cells.MaxRows = ItemNames.Length
        For r As Integer = 0 To ItemNames.Length - 1
            cells(0, r).Lock = True
            ' the item is no stop of the keys: the first cell they reach is the previous period's (the KeyDown's ring)
            cells(0, r).CanActivate = False
            cells(1, r).Lock = True
            cells(ColumnZenki, r).Editor = New NumberEditor()
            cells(ColumnZenzenki, r).Editor = New NumberEditor()
        Next
        Me.dgdZenkiZenzenkiShohizei.ColumnHeaders(0).Caption = "項目"
        Me.dgdZenkiZenzenkiShohizei.ColumnHeaders(ColumnZenki).Caption = "前期"
        Me.dgdZenkiZenzenkiShohizei.ColumnHeaders(ColumnZenzenki).Caption = "前々期"
        Me.dgdZenkiZenzenkiShohizei.ColumnHeaders.SetColumnWidth(0, 260)
        Me.dgdZenkiZenzenkiShohizei.ColumnHeaders.SetColumnWidth(1, 0)
        MyBase.OnLoad(e)
        For r As Integer = 0 To ItemNames.Length - 1
            Me.dgdZenkiZenzenkiShohizei(0, 0, r).Value = ItemNames(r)
        Next
    End Sub

End Class
