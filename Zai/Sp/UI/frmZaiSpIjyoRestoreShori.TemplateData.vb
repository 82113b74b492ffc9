' Written for this build: the template of dgdIjyoRestore is the designer's .resx entry "dgdIjyoRestore.Data",
' which frmZaiSpIjyoRestoreShori.resx doesn't hold. This gives the plainest template the screen's code reads: one
' row of the three cells it fills and reads by position (Load: user name, confirmed count, pending count,
' .vb:101-103; F10 reads column 2, .vb:160), made before Load so that Load's active cell lands on a cell, headed
' with the words of its comment.
Partial Public Class frmZaiSpIjyoRestoreShori

    ''' <summary>テンプレートのセルを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdIjyoRestore.Template.Cells.MaxColumns = 3
        Me.dgdIjyoRestore.Template.ColumnHeaders(0, 0).Text = "ユーザー名"
        Me.dgdIjyoRestore.Template.ColumnHeaders(1, 0).Text = "確定伝票数"
        Me.dgdIjyoRestore.Template.ColumnHeaders(2, 0).Text = "未反映伝票数"
        MyBase.OnLoad(e)
    End Sub

End Class
