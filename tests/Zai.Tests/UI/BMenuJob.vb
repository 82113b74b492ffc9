Imports System.Reflection
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Runs a menu job as its user does, on the shared UI thread: starts the menu, presses the job's own button on
''' its page (a button the menu's checks leave disabled or hidden is noted in Errors as not offered), answers each modal dialog or message box the job shows through
''' the given answer (a message box it leaves is answered Yes, or OK), hands the opened screen to the work (a press
''' that opens none is noted in Errors), then closes screen and menu (and so their locks).
''' </summary>
Friend Class BMenuJob

    ''' <summary>Exceptions the program reported (thread exceptions and traced errors).</summary>
    Public ReadOnly Errors As New List(Of String)()
    ''' <summary>Texts of the message boxes shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)()

    Private ReadOnly answer As Func(Of Form, Boolean)
    Private ReadOnly answered As New Dictionary(Of Form, Date)()
    Private menu As frmZaiFwMenu
    Private ReadOnly screens As New List(Of Form)()

    ''' <param name="answer">Answers a modal form (dialog or message box); False leaves a box to the default answer.</param>
    Public Sub New(answer As Func(Of Form, Boolean))
        Me.answer = answer
    End Sub

    ''' <summary>Presses the MenuID's button; the work gets the screen it opened (behind a check, Nothing if none stayed open).</summary>
    ''' <param name="started">Runs once the menu has started, before the button is pressed.</param>
    ''' <param name="behindCheck">The job is behind a licence check the seed doesn't grant: its screen is opened as the
    ''' menu opens it once the check has passed (OpenBehindCheck) instead of by its own button.</param>
    Public Sub Run(menuID As String, work As Action(Of Form), Optional started As Action = Nothing, Optional behindCheck As Boolean = False)
        Dim listener As New Recorder(Errors)
        UiThread.Run(Sub()
                         Dim onError As ThreadExceptionEventHandler = Sub(s, e) Errors.Add(e.Exception.ToString())
                         AddHandler Application.ThreadException, onError
                         Trace.Listeners.Add(listener)
                         ' The shared thread closes, unanswered, every modal form its timer sees; Mono fires timers
                         ' straight from the queue, ahead of any Idle handler, so it is held while the job's answers run.
                         Dim closer As System.Windows.Forms.Timer = SharedCloser()
                         If closer IsNot Nothing Then closer.Enabled = False
                         Dim timer As New System.Windows.Forms.Timer() With {.Interval = 1}
                         AddHandler timer.Tick, AddressOf AnswerAll
                         AddHandler Application.Idle, AddressOf AnswerAll
                         timer.Start()
                         menu = Program.CreateMenu()
                         Try
                             Try
                                 menu.Show()
                             Catch ex As ObjectDisposedException When menu.IsDisposed
                                 ' The menu's Load closed it (Show then touches the disposed form): noted below.
                             End Try
                             Application.DoEvents()
                             If menu.IsDisposed Then
                                 Errors.Add("the menu closed while starting; messages: " & String.Join(" | ", Messages) & "; open forms: " &
                                            String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name & If(f.Visible, "", " (hidden)"))))
                                 Return
                             End If
                             If started IsNot Nothing Then started()
                             Dim opened As Form = If(behindCheck, OpenBehindCheck(menuID), Open(menuID))
                             If opened Is Nothing AndAlso behindCheck Then
                                 ' A job whose screen does its work in Load and closes (or only shows a dialog): the work reads what it left.
                                 work(Nothing)
                             ElseIf opened Is Nothing Then
                                 If Not Errors.Any(Function(x) x.StartsWith(menuID & " not offered")) Then Errors.Add(menuID & " opened no screen; messages: " & String.Join(" | ", Messages))
                             Else
                                 work(opened)
                             End If
                         Finally
                             For Each opened As Form In Enumerable.Reverse(screens)
                                 If Not opened.IsDisposed Then opened.Close()
                                 Application.DoEvents()
                                 If Not opened.IsDisposed Then
                                     ' A screen that refused to close: its lock goes the way its own close releases it.
                                     TryCast(opened, frmZaiFwFormBase)?.ReleaseExclusion()
                                     opened.Dispose()
                                 End If
                             Next
                             screens.Clear()
                             ' The menu's close aborts its fintech thread; a reachability check still under way logs that abort.
                             Trace.Listeners.Remove(listener)
                             ' As MenuJobTests.MenuThread.CloseMenu: a menu that still counts a screen as open only hides itself.
                             If Not menu.IsDisposed Then menu.Close()
                             If Not menu.IsDisposed Then
                                 menu.ReleaseExclusion()
                                 menu.Dispose()
                             End If
                             Application.DoEvents()
                             timer.Stop()
                             RemoveHandler Application.Idle, AddressOf AnswerAll
                             If closer IsNot Nothing Then closer.Enabled = True
                             RemoveHandler Application.ThreadException, onError
                         End Try
                     End Sub)
    End Sub

    ''' <summary>
    ''' Presses the MenuID's button on the menu Run started (the work may press one again, as its user does);
    ''' returns the screen it opened (closed with the menu at the end), or Nothing if none stayed open.
    ''' </summary>
    Public Function Open(menuID As String) As Form
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim notOffered As String = Nothing
        Dim button As ZaiFwMenuButton = OwnButton(menu, menuID, notOffered)
        If button Is Nothing Then
            Errors.Add(menuID & " " & notOffered)
            Return Nothing
        End If
        button.PerformClick()
        Application.DoEvents()
        Dim opened As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso Not f.IsDisposed AndAlso f.Visible)
        If opened IsNot Nothing Then screens.Add(opened)
        Return opened
    End Function

    ''' <summary>
    ''' Opens the MenuID's screen the way the menu opens it once its check has passed: the menu's own ButtonClick with a
    ''' button of that MenuID, which opens the FormID of its M_ZaiMenuControl row or calls its &lt;MenuID&gt;_Click handler
    ''' (with the holder that handler builds). Returns the screen it opened (closed with the menu at the end), or Nothing.
    ''' </summary>
    Public Function OpenBehindCheck(menuID As String) As Form
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = menuID}, EventArgs.Empty)
        Application.DoEvents()
        Dim opened As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso Not f.IsDisposed AndAlso f.Visible)
        If opened IsNot Nothing Then screens.Add(opened)
        Return opened
    End Function

    ''' <summary>
    ''' The MenuID's own button as its user finds it once the menu's checks, its fintech check thread included, have
    ''' ended: each page button (btnMenuNN) shows its page, and the first button with the MenuID that is offered (its
    ''' page button and itself visible and enabled) is returned; Nothing, with the reason in notOffered, when none is.
    ''' </summary>
    Friend Shared Function OwnButton(menu As frmZaiFwMenu, menuID As String, ByRef notOffered As String) As ZaiFwMenuButton
        Dim check As FieldInfo = GetType(frmZaiFwMenu).GetField("thread", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim started As Date = Date.Now
        Do
            Application.DoEvents()
            Dim t As Thread = DirectCast(check.GetValue(menu), Thread)
            If t Is Nothing OrElse Not t.IsAlive Then Exit Do
            Thread.Sleep(50)
        Loop While (Date.Now - started).TotalSeconds < 60
        notOffered = "not offered: no button on any page"
        For n As Integer = 0 To 15
            Dim pageButton As Control = menu.Controls.Find("btnMenu" & n, True).FirstOrDefault()
            Dim show As MethodInfo = GetType(frmZaiFwMenu).GetMethod("btnMenu" & n & "_Click", BindingFlags.NonPublic Or BindingFlags.Instance)
            If pageButton Is Nothing OrElse show Is Nothing Then Continue For
            show.Invoke(menu, New Object() {pageButton, EventArgs.Empty})
            Application.DoEvents()
            For Each b As ZaiFwMenuButton In MenuButtons(menu.Controls.Find("pnlPage", True).Single()).Where(Function(x) x.MenuID = menuID)
                If pageButton.Visible AndAlso pageButton.Enabled AndAlso b.Visible AndAlso b.Enabled Then Return b
                notOffered = "not offered: " & If(Not pageButton.Enabled OrElse Not b.Enabled, "button disabled", "button hidden") &
                             " (" & pageButton.Name & If(pageButton.Visible AndAlso pageButton.Enabled, "", " itself not offered") & ")"
            Next
        Next
        Return Nothing
    End Function

    Private Shared Function MenuButtons(parent As Control) As IEnumerable(Of ZaiFwMenuButton)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is ZaiFwMenuButton, {DirectCast(c, ZaiFwMenuButton)}, MenuButtons(c)))
    End Function

    ''' <summary>Presses a function key of the screen (on its function-key bar), with Shift when shift is True.</summary>
    Public Shared Sub Press(screen As Form, key As Integer, Optional shift As Boolean = False)
        FunctionBar(screen).PerformFunctionKey(key, shift)
        Application.DoEvents()
    End Sub

    ''' <summary>Types text into a box key by key, as the keyboard does: each character reaches the box as its own WM_CHAR message.</summary>
    Public Shared Sub Type(box As Control, text As String)
        box.Focus()
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each ch As Char In text
            wndProc.Invoke(box, New Object() {Message.Create(box.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)})
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>The grid's own view (the control the user sees and clicks).</summary>
    Public Shared Function GridView(grid As Control) As DataGridView
        Return DirectCast(GetType(GrapeCity.Win.ElTabelle.GridBase).GetProperty("View", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(grid), DataGridView)
    End Function

    ''' <summary>Clicks the middle of a grid cell with the left mouse button (a press and a release over the cell).</summary>
    Public Shared Sub Click(grid As Control, column As Integer, row As Integer)
        Dim view As DataGridView = GridView(grid)
        Dim cell As System.Drawing.Rectangle = view.GetCellDisplayRectangle(column, row, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2, 0)
        GetType(DataGridView).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(view, New Object() {at})
        GetType(DataGridView).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(view, New Object() {at})
        Application.DoEvents()
    End Sub

    Private Shared Function FunctionBar(parent As Control) As JalnorexFunctionControl
        For Each c As Control In parent.Controls
            Dim bar As JalnorexFunctionControl = If(TryCast(c, JalnorexFunctionControl), FunctionBar(c))
            If bar IsNot Nothing Then Return bar
        Next
        Return Nothing
    End Function

    ''' <summary>The shared UI thread's timer that closes modal forms (MenuJobTests.MenuThread), from Mono's timer list of this thread.</summary>
    Private Shared Function SharedCloser() As System.Windows.Forms.Timer
        Dim x11 As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11")
        Dim queues As Hashtable = If(x11 Is Nothing, Nothing, TryCast(x11.GetField("MessageQueues", BindingFlags.NonPublic Or BindingFlags.Static)?.GetValue(Nothing), Hashtable))
        Dim queue As Object = queues?(Thread.CurrentThread)
        Dim timers As ArrayList = If(queue Is Nothing, Nothing, TryCast(queue.GetType().GetField("timer_list", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(queue), ArrayList))
        Dim tick As FieldInfo = GetType(System.Windows.Forms.Timer).GetField("Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        If timers Is Nothing OrElse tick Is Nothing Then Return Nothing
        Return timers.OfType(Of System.Windows.Forms.Timer)().FirstOrDefault(
            Function(t) If(TryCast(tick.GetValue(t), EventHandler)?.GetInvocationList().Any(Function(d) d.Target Is UiThread.Common), False))
    End Function

    Private Sub AnswerAll(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not f.Modal OrElse f.IsDisposed Then Continue For
            If answered.ContainsKey(f) Then
                ' A form its answer left open (a refused OK) is closed, as the shared thread would have done.
                If (Date.Now - answered(f)).TotalSeconds > 10 Then
                    answered(f) = Date.MaxValue.AddDays(-1)
                    f.Close()
                End If
                Continue For
            End If
            answered(f) = Date.Now
            If TypeOf f Is FormBase Then
                If Not answer(f) Then f.Close()
            Else
                Messages.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text).Concat(
                    f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                    Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))).Where(Function(t) Not String.IsNullOrEmpty(t))))
                If Not answer(f) AndAlso Not Yes(f) Then f.Close()
            End If
        Next
    End Sub

    ''' <summary>Presses Yes (or, in a box without it, OK) on a message box.</summary>
    Public Shared Function Yes(f As Form) As Boolean
        Return Click(f, DialogResult.Yes, "Yes") OrElse Click(f, DialogResult.OK, "OK")
    End Function

    ''' <summary>Presses No on a message box.</summary>
    Public Shared Function No(f As Form) As Boolean
        Return Click(f, DialogResult.No, "No")
    End Function

    Private Shared Function Click(f As Form, result As DialogResult, text As String) As Boolean
        Dim button As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = result OrElse b.Text = text)
        If button Is Nothing Then Return False
        button.PerformClick()
        Return True
    End Function

    Private Class Recorder
        Inherits TraceListener
        Private ReadOnly lines As List(Of String)
        Public Sub New(lines As List(Of String))
            Me.lines = lines
        End Sub
        Public Overrides Sub Write(message As String)
            WriteLine(message)
        End Sub
        Public Overrides Sub WriteLine(message As String)
            If message IsNot Nothing AndAlso message.Contains("Exception") Then lines.Add(message)
        End Sub
    End Class

End Class
