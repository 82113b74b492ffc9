' Reports the border width as FormBorder(False) and, on each drag step, shows the docking area
' unless isMove is set, then records the cursor position.
Partial Public Class frmZaiFwZandakaGuideform

    ''' <summary>枠の幅(左右それぞれ)</summary>
    Friend ReadOnly Property BorderWidth() As Integer
        Get
            Return FormBorder(False)
        End Get
    End Property

    ''' <summary>
    ''' 移動中(WM_MOVING)。最初の移動でドッキング先を表示し、マウスの位置を覚えます
    ''' (移動を終えたとき ResizeEnd がその位置でドッキング先を判定します)。
    ''' </summary>
    Private Sub FormMove()
        If Not isMove Then ShowDockingArea()
        beforeMousePosition = Cursor.Position
    End Sub

End Class
