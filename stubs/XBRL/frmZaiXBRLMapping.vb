' Stand-in written for this project: the XBRL mapping dialog of the closing-statement program (DSS), which no part
' holds. It only opens and closes (閉じる): which account goes to which XBRL item is that program's own work.
Namespace UI

    ''' <summary>XBRL引用設定</summary>
    Public Class frmZaiXBRLMapping
        Inherits Form

        Public Sub New()
            Me.Text = "XBRL引用設定"
            Me.ClientSize = New System.Drawing.Size(360, 120)
            Me.StartPosition = FormStartPosition.CenterParent
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Dim label As New Label() With {.Text = "XBRL決算書の科目の引用設定", .AutoSize = True, .Location = New System.Drawing.Point(16, 20)}
            Dim close As New Button() With {.Text = "閉じる", .DialogResult = DialogResult.OK, .Location = New System.Drawing.Point(264, 76)}
            Me.Controls.Add(label)
            Me.Controls.Add(close)
            Me.AcceptButton = close
            Me.CancelButton = close
        End Sub

    End Class

End Namespace
