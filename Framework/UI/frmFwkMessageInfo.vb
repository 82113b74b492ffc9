' Builds a fixed-size modal message dialog entirely in code. A label shows the message, and one
' button is added for each result that the MessageBoxButtons value maps to. Each button carries
' its DialogResult, so clicking it closes a ShowDialog call with that result.
Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 見出しと文言とボタンを出すメッセージ画面(ShowDialog で表示し、押したボタンの DialogResult を返します)
    ''' </summary>
    Public Class frmFwkMessageInfo
        Inherits Form

        Public Sub New(ByVal title As String, ByVal message As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal writeLog As Boolean)
            MyBase.New()
            Me.Text = If(title, "")
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterParent
            Me.MinimizeBox = False : Me.MaximizeBox = False
            Me.ShowInTaskbar = False
            Dim lbl As New Label() With {.Name = "lblMessage", .Text = If(message, ""), .AutoSize = False}
            lbl.SetBounds(12, 12, 420, 80)
            Me.Controls.Add(lbl)
            Dim results As DialogResult()
            ' OK, and any value not listed, falls to the single-OK case.
            Select Case buttons
                Case MessageBoxButtons.OKCancel : results = {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : results = {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.YesNoCancel : results = {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.RetryCancel : results = {DialogResult.Retry, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : results = {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case Else : results = {DialogResult.OK}
            End Select
            Dim x As Integer = 12
            For Each r As DialogResult In results
                ' The caption is the enum name, for example "Cancel" or "Retry".
                Dim b As New Button() With {.Text = r.ToString(), .DialogResult = r}
                b.SetBounds(x, 100, 100, 28)
                Me.Controls.Add(b)
                x += 106
            Next
            ' Index 1 is the first button, because the label was added first at index 0, so Enter
            ' presses OK, Yes or Abort.
            Me.AcceptButton = DirectCast(Me.Controls(1), Button)
            ' x ends at 12 + 106 × buttons, so three buttons give 336 and the width stays at the
            ' 444 minimum.
            Me.ClientSize = New Size(Math.Max(444, x + 6), 140)
        End Sub

    End Class

End Namespace
