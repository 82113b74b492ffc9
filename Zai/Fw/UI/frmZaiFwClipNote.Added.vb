' Records the title-relative point where the left button went down, the anchor for dragging the
' form.
Partial Public Class frmZaiFwClipNote

    ''' <summary>
    ''' タイトルを左ボタンで押したときの位置を覚えます(ドラッグでの移動 FormMove の基点)。
    ''' </summary>
    Private Sub lblTitle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The bit mask also accepts presses where other buttons are held with the left one.
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            mousePoint = New Point(e.X, e.Y)
        End If
    End Sub

End Class
