''' <summary>
''' Answers Yes on each question box as soon as the UI thread handles a message, before the shared thread's
''' watch (which answers No) gets to it, and notes the box's caption. Added with Application.AddMessageFilter
''' on the UI thread around the key press that asks.
''' </summary>
Friend Class CYesToBoxes
    Implements IMessageFilter

    Public ReadOnly Asked As New List(Of String)()
    Private ReadOnly seen As New HashSet(Of Form)()

    Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not f.Modal OrElse f.IsDisposed OrElse seen.Contains(f) Then Continue For
            Dim yes As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text = "Yes")
            If yes Is Nothing Then Continue For
            seen.Add(f)
            Asked.Add(f.Text)
            yes.PerformClick()
        Next
        Return False
    End Function

End Class
