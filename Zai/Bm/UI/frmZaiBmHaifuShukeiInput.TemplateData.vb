' Written for this build: the templates of dgdBumonInfo and dgdBumonHaifuShukei are the designer's .resx entries
' "dgdBumonInfo.Data" and "dgdBumonHaifuShukei.Data", which the ElTabelle stand-in can't read. This gives the
' plainest templates the screen's own code reads: the department list's one row of four cells (ColDgdBumonInfo:
' code, name, reading and the 設定 button whose press, CellNotify, opens the target dialog) and the target list's
' two (ColDgdBumonHaifuShukei: code, name; SetDataHaifuShukeiSheet). The screens set the rows.
Partial Public Class frmZaiBmHaifuShukeiInput

    ''' <summary>部門一覧(コード・部門名・フリガナ・設定ボタン)と配賦先・集計先一覧(コード・部門名)のテンプレートで始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdBumonInfo.Template.Cells.MaxColumns = ColDgdBumonInfo.Shukeisaki + 1
        Me.dgdBumonHaifuShukei.Template.Cells.MaxColumns = ColDgdBumonHaifuShukei.Name + 1
        Dim captions() As String = {"コード", "部門名", "フリガナ", "設定"}
        Dim widths() As Integer = {60, 150, 110, 50}
        For column As Integer = 0 To ColDgdBumonInfo.Shukeisaki
            Me.dgdBumonInfo.Template.ColumnHeaders(column, 0).Text = captions(column)
            Me.dgdBumonInfo.Columns(column).Width = widths(column)
            If column <= ColDgdBumonHaifuShukei.Name Then
                Me.dgdBumonHaifuShukei.Template.ColumnHeaders(column, 0).Text = captions(column)
                Me.dgdBumonHaifuShukei.Columns(column).Width = widths(column)
            End If
        Next
        Me.dgdBumonInfo.Template.Cells(ColDgdBumonInfo.Shukeisaki, 0).Editor = New GrapeCity.Win.ElTabelle.Editors.ButtonEditor() With {.Caption = "設定"}
        MyBase.OnLoad(e)
    End Sub

End Class
