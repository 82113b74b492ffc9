' Serves as the base for business screens. It holds the user context taken at construction, the
' data passed in, and the screen ID, and turns F1 to F12 (with or without Shift) into events.
' ProcessCmdKey catches those keys before dialog-key handling and sends them through OnKeyDown.
' OnKeyDown either raises the events directly, or hands the key to the first function-key area
' that HookFunctionControls found at load; that area's events are relayed back as the screen's
' events. Validation walks outward from the focused control using ContainerControl's non-public
' ValidateControl. When a modal window ends or the screen closes, focus is put back into the
' active control of this screen or of its nearest open opener, and FormController is told of the
' close.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 業務画面の基底フォーム。
    ''' ユーザーコンテキスト・受け渡しデータ・画面ID を持ち、F1～F12 / Shift+F1～F12 の押下を
    ''' xxKeyDown イベントとして通知します(画面にファンクションキー領域があるときは、その領域の
    ''' 使用可否に従い、領域のボタンのクリックも同じイベントになります)。
    ''' 画面の開閉は FormController が管理し、子画面が閉じると親画面の ChildFormClosed が呼ばれます。
    ''' </summary>
    Public Class FormBase
        Inherits System.Windows.Forms.Form

        Public Event F1KeyDown()
        Public Event F2KeyDown()
        Public Event F3KeyDown()
        Public Event F4KeyDown()
        Public Event F5KeyDown()
        Public Event F6KeyDown()
        Public Event F7KeyDown()
        Public Event F8KeyDown()
        Public Event F9KeyDown()
        Public Event F10KeyDown()
        Public Event F11KeyDown()
        Public Event F12KeyDown()
        Public Event SF1KeyDown()
        Public Event SF2KeyDown()
        Public Event SF3KeyDown()
        Public Event SF4KeyDown()
        Public Event SF5KeyDown()
        Public Event SF6KeyDown()
        Public Event SF7KeyDown()
        Public Event SF8KeyDown()
        Public Event SF9KeyDown()
        Public Event SF10KeyDown()
        Public Event SF11KeyDown()
        Public Event SF12KeyDown()

        Private m_UserContext As UserContextData
        Private m_DataHolder As DataHolder
        ''' <summary>
        ''' Filled once in OnLoad without duplicates, in depth-first control order. Every area gets
        ''' the Shift state, but only index 0 receives key presses.
        ''' </summary>
        Private m_FunctionControls As New List(Of JalnorexFunctionControl)()

        Public Sub New()
            MyBase.New()
            ' With KeyPreview on, the screen's KeyDown and KeyUp see keys before the focused
            ' control. OnKeyDown and OnKeyUp rely on this to track Shift for the function areas.
            Me.KeyPreview = True
            ' FormController で開く画面は開く元の画面の、New で生成する画面はプログラムの今の画面のユーザーコンテキストを生成時から持ちます
            m_UserContext = If(FormController.OpeningUserContext, FormController.Instance.CurrentUserContext())
        End Sub

        ''' <summary>ログイン中のユーザー・顧問先の情報</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property UserContext As UserContextData
            Get
                Return m_UserContext
            End Get
            Set(value As UserContextData)
                m_UserContext = value
            End Set
        End Property

        ''' <summary>画面を開いたときに渡されたデータ</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property DataHolder As DataHolder
            Get
                Return m_DataHolder
            End Get
            Set(value As DataHolder)
                m_DataHolder = value
            End Set
        End Property

        ''' <summary>画面ID(既定はクラス名)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property FormID As String = ""

        ''' <summary>ヘルプの表示に使用するID</summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property HelpID As String = ""

        ''' <summary>この画面を開いた画面</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ParentFormBase As FormBase

        ''' <summary>モーダルの子画面として使う画面か</summary>
        <DefaultValue(False), Category("Jalnorex")>
        Public Property IsModalDialog As Boolean

        ''' <summary>例外のエラーメッセージを表示します(UIUtil.ShowErrorMessage)</summary>
        Protected Function ShowErrorMessage(ByVal message As String, ByVal ex As Exception,
                                            Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                            Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Error,
                                            Optional ByVal writeLog As Boolean = True) As DialogResult
            ' These overloads only pass through to UIUtil, but their writeLog defaults differ.
            ' Error messages and warnings with an exception log by default, while information
            ' messages and plain warnings do not.
            Return UIUtil.ShowErrorMessage(message, ex, buttons, icon, writeLog)
        End Function

        ''' <summary>エラーメッセージを表示します(UIUtil.ShowErrorMessage)</summary>
        Protected Function ShowErrorMessage(ByVal message As String,
                                            Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                            Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Error,
                                            Optional ByVal writeLog As Boolean = True) As DialogResult
            Return UIUtil.ShowErrorMessage(message, buttons, icon, writeLog)
        End Function

        ''' <summary>情報メッセージを表示します(UIUtil.ShowInfomationMessage)</summary>
        Protected Function ShowInfomationMessage(ByVal message As String,
                                                 Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                                 Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Information,
                                                 Optional ByVal writeLog As Boolean = False) As DialogResult
            Return UIUtil.ShowInfomationMessage(message, buttons, icon, writeLog)
        End Function

        ''' <summary>例外の警告メッセージを表示します(UIUtil.ShowWarningMessage)</summary>
        Protected Function ShowWarningMessage(ByVal message As String, ByVal ex As Exception,
                                              Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                              Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Warning,
                                              Optional ByVal writeLog As Boolean = True) As DialogResult
            Return UIUtil.ShowWarningMessage(message, ex, buttons, icon, writeLog)
        End Function

        ''' <summary>警告メッセージを表示します(UIUtil.ShowWarningMessage)</summary>
        Protected Function ShowWarningMessage(ByVal message As String,
                                              Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                              Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Warning,
                                              Optional ByVal writeLog As Boolean = False) As DialogResult
            Return UIUtil.ShowWarningMessage(message, buttons, icon, writeLog)
        End Function

        ''' <summary>デザイナー上で表示されているか(実行時に生成された画面では False)</summary>
        Public Function BaseDesignMode() As Boolean
            ' DesignMode is False inside constructors and for nested controls, so the license
            ' usage mode is checked as a second test.
            If Me.DesignMode Then Return True
            Return System.ComponentModel.LicenseManager.UsageMode = LicenseUsageMode.Designtime
        End Function

        ''' <summary>画面を閉じます</summary>
        Public Overridable Sub CloseMe()
            Me.Close()
        End Sub

        ''' <summary>
        ''' 画面を閉じるときの検証。Mono の Form は閉じるとき(WM_CLOSE)ここですべての子コントロールを検証します。
        ''' .NET Framework の Form と同じく、モードレスの画面はフォーカスのあるコントロールとそれを含むコントロールだけを
        ''' (内側から、AutoValidate が Disable でなければ)検証し、モーダルの画面は検証しません(Load の中で閉じる画面は、
        ''' まだ入力していない欄の検証で止まりません)。Mono の Validate は何も検証しないため、フォーカスが移るときと同じ
        ''' ContainerControl の ValidateControl(Validating、取り消されなければ Validated)で検証します(ValidateActiveControl)
        ''' </summary>
        Public Overrides Function ValidateChildren() As Boolean
            ' Modal screens, and screens whose AutoValidate is Disable, report success without
            ' validating, so closing them is never stopped here.
            If Me.Modal OrElse Me.AutoValidate = AutoValidate.Disable Then Return True
            Return ValidateActiveControl(Me)
        End Function

        ''' <summary>
        ''' フォーカスのあるコントロールとそれを含むコントロールを(内側から)検証します。.NET Framework の Validate と同じく、
        ''' モーダルの画面も検証します(Mono の Validate は何も検証せず True を返します)
        ''' </summary>
        Public Shadows Function Validate() As Boolean
            Return ValidateActiveControl(Me)
        End Function

        ''' <summary>Mono の ContainerControl の ValidateControl(フォーカスが移るときの検証)</summary>
        Private Shared ReadOnly ValidateControlMethod As Reflection.MethodInfo = GetType(ContainerControl).GetMethod("ValidateControl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        ''' <summary>container の中でフォーカスのあるコントロールから container の手前までを ValidateControl で検証します</summary>
        Friend Shared Function ValidateActiveControl(ByVal container As ContainerControl) As Boolean
            ' Starts from the control UIUtil.InnermostActiveControl returns and follows Parent up
            ' to, but not including, the container. For example, a text box in a group box on the
            ' screen is validated first, then the group box. Controls with CausesValidation False
            ' are skipped, but their parents are still validated.
            Dim c As Control = UIUtil.InnermostActiveControl(container.ActiveControl)
            While c IsNot Nothing AndAlso c IsNot container
                ' ValidateControl is non-public, so it is called by reflection. The first False
                ' stops the walk and the result.
                If c.CausesValidation AndAlso Not CBool(ValidateControlMethod.Invoke(container, New Object() {c})) Then Return False
                c = c.Parent
            End While
            ' Also reached with no active control at all, which counts as valid.
            Return True
        End Function

        ''' <summary>FormController から画面が開かれた後に呼ばれます</summary>
        Public Overridable Sub FormOpend()
        End Sub

        ''' <summary>この画面から開いた子画面が閉じられたときに呼ばれます</summary>
        ''' <param name="ChildFormName">閉じた子画面の名前(画面ID)</param>
        Public Overridable Sub ChildFormClosed(ByVal ChildFormName As String)
        End Sub

        ''' <summary>利用者の拡大(文字の大きさ・自動倍率)の対象になる画面か(設定値として保持します)</summary>
        <DefaultValue(False), Category("Jalnorex")>
        Public Property IsExpansion As Boolean

        ''' <summary>
        ''' Empty until the first OnLoad records the size. Until then, DesignSize reports the
        ''' current size.
        ''' </summary>
        Private m_DesignSize As Size = Size.Empty

        ''' <summary>設計時の画面の大きさ(拡大する前、ロードの前の大きさ)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property DesignSize As Size
            Get
                Return If(m_DesignSize.IsEmpty, Me.Size, m_DesignSize)
            End Get
        End Property

        ''' <summary>
        ''' 画面をフォントに合わせて拡大します。Mono の Form は拡大した大きさを Size に設定し、ClientSize で最後に設定された
        ''' 大きさ(Designer の大きさ)を覚えたままにして、後でメニューバーを付けると(Menu)その大きさに戻します(中のコントロールは
        ''' 拡大したまま画面の外に出ます)。拡大したクライアントの大きさを ClientSize として設定し直します
        ''' </summary>
        Protected Overrides Sub ScaleCore(ByVal dx As Single, ByVal dy As Single)
            MyBase.ScaleCore(dx, dy)
            Me.ClientSize = Me.ClientSize
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            ' Recorded only on the first load, and before MyBase.OnLoad raises Load, so resizing
            ' in Load handlers does not change it.
            If m_DesignSize.IsEmpty Then m_DesignSize = Me.Size
            ' Uses the runtime type, so a derived screen defaults to its own class name. An ID set
            ' before load is kept.
            If String.IsNullOrEmpty(FormID) Then FormID = Me.GetType().Name
            ' Hooked before the Load handlers run. Function-key areas added after load are not
            ' relayed.
            HookFunctionControls(Me)
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>画面上のファンクションキー領域のイベントを画面のイベントにつなぎます</summary>
        Private Sub HookFunctionControls(ByVal parent As Control)
            For Each c As Control In parent.Controls
                Dim fc As JalnorexFunctionControl = TryCast(c, JalnorexFunctionControl)
                ' The Contains check keeps an area from being relayed twice if it is met again, so
                ' each press raises the screen event only once.
                If fc IsNot Nothing AndAlso Not m_FunctionControls.Contains(fc) Then
                    m_FunctionControls.Add(fc)
                    ' Each of the area's 24 events is relayed to the screen event with the same
                    ' name, so clicking an area button looks the same to handlers as pressing the
                    ' key.
                    AddHandler fc.F1KeyDown, Sub() RaiseEvent F1KeyDown()
                    AddHandler fc.F2KeyDown, Sub() RaiseEvent F2KeyDown()
                    AddHandler fc.F3KeyDown, Sub() RaiseEvent F3KeyDown()
                    AddHandler fc.F4KeyDown, Sub() RaiseEvent F4KeyDown()
                    AddHandler fc.F5KeyDown, Sub() RaiseEvent F5KeyDown()
                    AddHandler fc.F6KeyDown, Sub() RaiseEvent F6KeyDown()
                    AddHandler fc.F7KeyDown, Sub() RaiseEvent F7KeyDown()
                    AddHandler fc.F8KeyDown, Sub() RaiseEvent F8KeyDown()
                    AddHandler fc.F9KeyDown, Sub() RaiseEvent F9KeyDown()
                    AddHandler fc.F10KeyDown, Sub() RaiseEvent F10KeyDown()
                    AddHandler fc.F11KeyDown, Sub() RaiseEvent F11KeyDown()
                    AddHandler fc.F12KeyDown, Sub() RaiseEvent F12KeyDown()
                    AddHandler fc.SF1KeyDown, Sub() RaiseEvent SF1KeyDown()
                    AddHandler fc.SF2KeyDown, Sub() RaiseEvent SF2KeyDown()
                    AddHandler fc.SF3KeyDown, Sub() RaiseEvent SF3KeyDown()
                    AddHandler fc.SF4KeyDown, Sub() RaiseEvent SF4KeyDown()
                    AddHandler fc.SF5KeyDown, Sub() RaiseEvent SF5KeyDown()
                    AddHandler fc.SF6KeyDown, Sub() RaiseEvent SF6KeyDown()
                    AddHandler fc.SF7KeyDown, Sub() RaiseEvent SF7KeyDown()
                    AddHandler fc.SF8KeyDown, Sub() RaiseEvent SF8KeyDown()
                    AddHandler fc.SF9KeyDown, Sub() RaiseEvent SF9KeyDown()
                    AddHandler fc.SF10KeyDown, Sub() RaiseEvent SF10KeyDown()
                    AddHandler fc.SF11KeyDown, Sub() RaiseEvent SF11KeyDown()
                    AddHandler fc.SF12KeyDown, Sub() RaiseEvent SF12KeyDown()
                End If
                ' The walk does not descend into a function-key area, so areas nested inside it
                ' are not collected.
                If c.HasChildren AndAlso Not TypeOf c Is JalnorexFunctionControl Then HookFunctionControls(c)
            Next
        End Sub

        ''' <summary>ファンクションキー(番号・Shift)に当たる画面のイベントを発生させます</summary>
        Protected Sub RaiseFunctionKey(ByVal number As Integer, ByVal shift As Boolean)
            ' Same mapping as on the tree page: (7, False) gives "F7", and numbers outside 1 to 12
            ' raise nothing.
            Select Case If(shift, "SF", "F") & number.ToString()
                Case "F1" : RaiseEvent F1KeyDown()
                Case "F2" : RaiseEvent F2KeyDown()
                Case "F3" : RaiseEvent F3KeyDown()
                Case "F4" : RaiseEvent F4KeyDown()
                Case "F5" : RaiseEvent F5KeyDown()
                Case "F6" : RaiseEvent F6KeyDown()
                Case "F7" : RaiseEvent F7KeyDown()
                Case "F8" : RaiseEvent F8KeyDown()
                Case "F9" : RaiseEvent F9KeyDown()
                Case "F10" : RaiseEvent F10KeyDown()
                Case "F11" : RaiseEvent F11KeyDown()
                Case "F12" : RaiseEvent F12KeyDown()
                Case "SF1" : RaiseEvent SF1KeyDown()
                Case "SF2" : RaiseEvent SF2KeyDown()
                Case "SF3" : RaiseEvent SF3KeyDown()
                Case "SF4" : RaiseEvent SF4KeyDown()
                Case "SF5" : RaiseEvent SF5KeyDown()
                Case "SF6" : RaiseEvent SF6KeyDown()
                Case "SF7" : RaiseEvent SF7KeyDown()
                Case "SF8" : RaiseEvent SF8KeyDown()
                Case "SF9" : RaiseEvent SF9KeyDown()
                Case "SF10" : RaiseEvent SF10KeyDown()
                Case "SF11" : RaiseEvent SF11KeyDown()
                Case "SF12" : RaiseEvent SF12KeyDown()
            End Select
        End Sub

        ''' <summary>Control の OnKeyDown(コントロールの KeyDown を発生させます)</summary>
        Private Shared ReadOnly OnKeyDownMethod As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        ''' <summary>
        ''' ファンクションキーは、フォーカスのあるコントロールとその親が処理しなければ、ダイアログキーの処理(ProcessDialogKey。
        ''' フォーカスの位置によってすべてのキーを処理済みにする画面があります)より前に、画面の KeyDown(KeyPreview)へ、そこで
        ''' 処理済みにならなければフォーカスのあるコントロールの KeyDown へ渡します
        ''' </summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            ' KeyCode strips the modifier bits, so Shift+F5 gives KeyCode F5 with Shift True.
            ' Control and Alt combinations such as Alt+F4 go to the base unchanged.
            Dim e As New KeyEventArgs(keyData)
            If e.KeyCode >= Keys.F1 AndAlso e.KeyCode <= Keys.F12 AndAlso Not e.Control AndAlso Not e.Alt Then
                ' Calls the screen's OnKeyDown directly so its KeyDown handlers and the
                ' function-key handling run first. The focused control's KeyDown is reached only
                ' if they leave the key unhandled.
                OnKeyDown(e)
                Dim target As Control = Control.FromHandle(msg.HWnd)
                ' OnKeyDown is protected on Control, so it is invoked by reflection. It is skipped
                ' when the message's handle maps to no managed control, to the screen itself, or
                ' to a disposed control.
                If Not e.Handled AndAlso target IsNot Nothing AndAlso target IsNot Me AndAlso Not target.IsDisposed Then OnKeyDownMethod.Invoke(target, New Object() {e})
                ' Returning True ends processing for every plain or Shift function key, so the
                ' base ProcessCmdKey and dialog-key handling never see these keys.
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>
        ''' 画面の KeyDown が処理済みにしなかったファンクションキーを、画面のファンクションキーとして処理します。ファンクションキー
        ''' 領域のある画面では処理済みにします(フォーカスのあるコントロールの KeyDown には渡りません)
        ''' </summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            ' Pressing Shift switches every collected function area to its Shift state, and
            ' OnKeyUp switches it back.
            If e.KeyCode = Keys.ShiftKey Then
                For Each fc As JalnorexFunctionControl In m_FunctionControls
                    fc.IsShift = True
                Next
            End If
            MyBase.OnKeyDown(e)
            ' Runs after the KeyDown handlers, so a handler that sets Handled takes the key away
            ' from the function-key handling.
            If Not e.Handled AndAlso e.KeyCode >= Keys.F1 AndAlso e.KeyCode <= Keys.F12 AndAlso Not e.Control AndAlso Not e.Alt Then
                ' F1 to F12 are consecutive key codes, so F1 gives 1 and F7 gives 7.
                Dim number As Integer = e.KeyCode - Keys.F1 + 1
                If m_FunctionControls.Count > 0 Then
                    ' 画面にファンクションキー領域がある場合は、その使用可否に従います
                    m_FunctionControls(0).PerformFunctionKey(number, e.Shift)
                    e.Handled = True
                Else
                    ' Without an area, the events are raised directly and Handled is left False,
                    ' so ProcessCmdKey then also passes the key to the focused control's KeyDown.
                    RaiseFunctionKey(number, e.Shift)
                End If
            End If
        End Sub

        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            If e.KeyCode = Keys.ShiftKey Then
                For Each fc As JalnorexFunctionControl In m_FunctionControls
                    fc.IsShift = False
                Next
            End If
            MyBase.OnKeyUp(e)
        End Sub

        ''' <summary>閉じるときの確認をせずに閉じるか(派生画面が閉じる処理で参照します)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property IsSilentClose As Boolean

        ''' <summary>画面が閉じられたか</summary>
        <Browsable(False)>
        Public ReadOnly Property IsClosed As Boolean

        ''' <summary>Whether the screen (or a window it owns, as its progress window) held the focus when a modal window disabled it</summary>
        Private m_FocusedWhenDisabled As Boolean

        ''' <summary>
        ''' Mono disables the open forms while a modal window is shown and enables them again as it closes, but gives the focus
        ''' back to no control (it activates the owner only through a window manager), so the screen's keys (F12 ...) reached
        ''' nothing until a click. The screen that held the focus (itself or a window it owns, as its progress window, which keeps
        ''' the focus when hidden) gives it to its active control once the modal window is gone,
        ''' as Windows does on activation; a screen closed, hidden or disabled by then, or a focus taken meanwhile, is left.
        ''' </summary>
        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            If Not Me.Enabled Then
                ' Owned windows are included, so a screen whose owned window had the focus still
                ' gets it back.
                m_FocusedWhenDisabled = Me.ContainsFocus OrElse Me.OwnedForms.Any(Function(f) f.ContainsFocus)
            ElseIf m_FocusedWhenDisabled Then
                ' Cleared so that one disable gives at most one focus restore.
                m_FocusedWhenDisabled = False
                ' Deferred with BeginInvoke so the restore runs after the enabling and the modal
                ' window's closing have finished. A screen without a handle is not restored.
                If Me.IsHandleCreated Then Me.BeginInvoke(New MethodInvoker(AddressOf FocusActiveControl))
            End If
            MyBase.OnEnabledChanged(e)
        End Sub

        Private Sub FocusActiveControl()
            ' Checked again when the deferred call runs, since the screen may have closed, hidden
            ' or been disabled in the meantime.
            If Me.IsDisposed OrElse Me.Disposing OrElse Me.IsClosed OrElse Not Me.Visible OrElse Not Me.Enabled Then Return
            ' If any visible form already holds the focus, it is left there.
            If Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Visible AndAlso f.ContainsFocus) Then Return
            Dim target As Control = UIUtil.InnermostActiveControl(Me.ActiveControl)
            ' A null or unfocusable active control is left alone.
            If target IsNot Nothing AndAlso target.CanFocus Then target.Focus()
        End Sub

        ''' <summary>
        ''' A screen closed while it held the focus: Windows activates another window, and so the nearest screen up the chain
        ''' of openers still open (the opener, or the one under it where CloseAt closed the opener first) gets the focus back
        ''' in its active control; Mono does so only through a window manager and left the focus with no control, so that
        ''' screen's keys (F10, F12 ...) reached nothing until a click. It is given back here.
        ''' </summary>
        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            ' Marked closed first, so the opener walk below and other screens already see this
            ' screen as closed.
            _IsClosed = True
            ' Focus is handed back only when this screen held it as it closed.
            Dim back As FormBase = If(Me.ContainsFocus, Me.ParentFormBase, Nothing)
            ' Skips openers that are already closed. For example, A opens B and B opens C; if B
            ' closed first and C closes with the focus, focus goes to A.
            Do While back IsNot Nothing AndAlso back.IsClosed
                back = back.ParentFormBase
            Loop
            MyBase.OnFormClosed(e)
            ' FormController is told only after the base FormClosed handlers have run.
            FormController.Instance.NotifyClosed(Me)
            ' Deferred onto the opener's message queue so it runs after this close completes.
            ' FocusActiveControl then rechecks the opener's state.
            If back IsNot Nothing AndAlso back.IsHandleCreated AndAlso Not back.IsDisposed Then back.BeginInvoke(New MethodInvoker(AddressOf back.FocusActiveControl))
        End Sub

    End Class

End Namespace
