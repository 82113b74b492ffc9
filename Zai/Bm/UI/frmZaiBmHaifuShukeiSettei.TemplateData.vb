' Written for this build: the template of dgdBumonHaifuShukei is the designer's .resx entry "dgdBumonHaifuShukei.Data",
' which the ElTabelle stand-in can't read. This gives the plainest template the screen's own code reads: one row of
' the two cells ColDgdBumonHaifuShukei names, the department code typed or chosen from the guide (0) and its name (1),
' which CellValueChanged writes; Enter moves from code to code (KeyDown: "From the last row's code cell, Enter or Tab
' goes to the confirm button"), so the name cell is not entered.
Partial Public Class frmZaiBmHaifuShukeiSettei

    ''' <summary>配賦先・集計元部門一覧のテンプレートを1行2列(コード・部門名)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdBumonHaifuShukei.Template.Cells.MaxColumns = ColDgdBumonHaifuShukei.Name + 1
        Me.dgdBumonHaifuShukei.Template.ColumnHeaders(ColDgdBumonHaifuShukei.Code, 0).Text = "コード"
        Me.dgdBumonHaifuShukei.Template.ColumnHeaders(ColDgdBumonHaifuShukei.Name, 0).Text = "部門名"
        Me.dgdBumonHaifuShukei.Columns(ColDgdBumonHaifuShukei.Code).Width = 60
        Me.dgdBumonHaifuShukei.Columns(ColDgdBumonHaifuShukei.Name).Width = 150
        Me.dgdBumonHaifuShukei.Template.Cells(ColDgdBumonHaifuShukei.Name, 0).CanActivate = False
        MyBase.OnLoad(e)
    End Sub

End Class
