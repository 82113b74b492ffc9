' Written for this build: what the designer's template of dgdKazeiKbn (the .resx entry
' "dgdKazeiKbn.Data", which the ElTabelle stand-in can't read) gave the list, as far as the screen's
' code names it: one row of two cells per category, its code (column 0) and name (column 1) (Load
' writes MPosition(row, 0, 0) and (row, 1, 0); MoveControls copies MRange(row, 0, 0, row, 1, 0)).
Partial Public Class frmZaiMsKazeiKubunSortSettei

    ''' <summary>課税区分一覧のテンプレートを1行2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdKazeiKbn.Template.Cells.MaxColumns = 2
        Me.dgdKazeiKbn.ColumnHeaders(0).Caption = "コード"
        Me.dgdKazeiKbn.ColumnHeaders(1).Caption = "課税区分名"
        MyBase.OnLoad(e)
    End Sub

End Class
