' Written for this build: the template of dgdIjyoRestore is the designer's .resx entry "dgdIjyoRestore.Data",
' which frmZaiSpIjyoRestoreShori.resx doesn't hold. This gives the plainest template the screen's code reads: one
' row of the three cells it fills and reads by position (Load: user name, confirmed count, pending count,
' .vb:101-103; F10 reads column 2, .vb:160), made before Load so that Load's active cell lands on a cell.
Partial Public Class frmZaiSpIjyoRestoreShori

    ''' <summary>テンプレートのセルを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdIjyoRestore.Template.Cells.MaxColumns = 3
        MyBase.OnLoad(e)
    End Sub

End Class
