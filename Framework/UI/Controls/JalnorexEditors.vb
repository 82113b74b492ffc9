' Implements the framework's input boxes on top of GrapeCity input controls: a text box, a numeric
' box built on it in two layers, and a selection combo, with EditorSupport holding their shared
' exit-key rules. An exit key (Enter, Tab, an arrow at the edge of the text, and their Shift
' forms) is caught in ProcessDialogKey, stored, and used to move the focus with SelectNextControl.
' The key is then reported through KeyExit as the box loses the focus, or right after the move if
' that has not happened. Each box keeps its own error flag and saved back color, so SetError can
' paint it pink and ClearError can restore it, and focus colors are swapped on Enter and Leave.
' The numeric box keeps its value as a nullable Decimal and rewrites its text between an input
' format while focused and a display format otherwise.
Imports System.ComponentModel
Imports GrapeCity.Win.Input

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 入力欄に共通の処理:Enter/Tab/矢印キーで欄を抜けるとき(検証の後、次の欄がフォーカスを得る前)の KeyExit イベントとショートカット、
    ''' フォーカス時の色、エラー表示。
    ''' </summary>
    Friend NotInheritable Class EditorSupport

        ''' <summary>
        ''' The private constructor leaves only the shared members for use.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>キーから欄を抜けるキーを判定します(抜けない場合 None)</summary>
        Public Shared Function GetExitKey(ByVal keyData As Keys, ByVal atStart As Boolean, ByVal atEnd As Boolean, ByVal multiline As Boolean) As ExitKeys
            ' keyData carries the modifiers, so only the exact combinations listed count;
            ' Ctrl+Enter, for example, returns None. In a multiline box, Enter, Up and Down stay
            ' in the box while Shift+Enter and the Tab keys still leave it. Left and Right leave
            ' only when the caller reports the caret at the start or at the end.
            Select Case keyData
                Case Keys.Enter : Return If(multiline, ExitKeys.None, ExitKeys.Enter)
                Case Keys.Shift Or Keys.Enter : Return ExitKeys.ShiftEnter
                Case Keys.Tab : Return ExitKeys.Tab
                Case Keys.Shift Or Keys.Tab : Return ExitKeys.ShiftTab
                Case Keys.Up : Return If(multiline, ExitKeys.None, ExitKeys.Up)
                Case Keys.Down : Return If(multiline, ExitKeys.None, ExitKeys.Down)
                Case Keys.Left : Return If(atStart, ExitKeys.Left, ExitKeys.None)
                Case Keys.Right : Return If(atEnd, ExitKeys.Right, ExitKeys.None)
            End Select
            Return ExitKeys.None
        End Function

        ''' <summary>欄を抜けるキーでフォーカスを移します</summary>
        Public Shared Sub MoveFocus(ByVal ctl As Control, ByVal key As ExitKeys, ByVal shortcuts As ShortcutCollection, ByVal keyData As Keys)
            ' A shortcut mapped to NextControl or PreviousControl sets the direction even against
            ' the key, so Enter mapped to PreviousControl moves back. Any other action falls back
            ' to the key's own direction.
            Dim action As KeyActions = If(shortcuts Is Nothing, KeyActions.None, shortcuts.GetAction(keyData))
            Dim forward As Boolean
            Select Case action
                Case KeyActions.NextControl : forward = True
                Case KeyActions.PreviousControl : forward = False
                Case Else
                    Select Case key
                        Case ExitKeys.Enter, ExitKeys.Tab, ExitKeys.Down, ExitKeys.Right : forward = True
                        Case ExitKeys.ShiftEnter, ExitKeys.ShiftTab, ExitKeys.Up, ExitKeys.Left : forward = False
                        ' A key with no direction moves nothing.
                        Case Else : Return
                    End Select
            End Select
            Dim container As Control = If(ctl.FindForm(), ctl.Parent)
            ' Starts from ctl within the form, or within the parent when the box is not on a form,
            ' and selects the next tab stop with nested containers and wrap-around. With neither a
            ' form nor a parent, the focus stays put.
            If container IsNot Nothing Then container.SelectNextControl(ctl, forward, True, True, True)
        End Sub

    End Class

    ''' <summary>
    ''' 文字入力欄
    ''' </summary>
    Public Class JalnorexTextEditor
        Inherits GrapeCity.Win.Input.Number
        Implements IJalnorexErrorControl, ISupportInitialize

        ''' <summary>デザイナーの初期化の開始・終了(することはありません)</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>文字の折り返し(NoWrap 以外で折り返す)</summary>
        Public Property WrapMode As GrapeCity.Win.Input.WrapMode
            Get
                ' Maps onto the base WordWrap: any mode other than NoWrap turns wrapping on, and
                ' reading it back gives only WordWrap or NoWrap.
                Return If(Me.WordWrap, GrapeCity.Win.Input.WrapMode.WordWrap, GrapeCity.Win.Input.WrapMode.NoWrap)
            End Get
            Set(value As GrapeCity.Win.Input.WrapMode)
                Me.WordWrap = (value <> GrapeCity.Win.Input.WrapMode.NoWrap)
            End Set
        End Property

        ''' <summary>
        ''' Raised by RaiseKeyExit, at most once per exit key.
        ''' </summary>
        Public Event KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs)
        Public Event TextChanging(ByVal sender As Object, ByVal e As TextChangingEventArgs)
        Public Event InvalidInput(ByVal sender As Object, ByVal e As EventArgs)
        Public Event ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs)
        Public Event ImeEndComposition(ByVal sender As Object, ByVal e As EventArgs)
        Public Event DropDownOpen(ByVal sender As Object, ByVal e As EventArgs)
        Public Event DropDownClose(ByVal sender As Object, ByVal e As EventArgs)
        Public Event UndoEvent(ByVal sender As Object, ByVal e As EventArgs)
        Public Event PasteEvent(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CutEvent(ByVal sender As Object, ByVal e As EventArgs)
        Public Event InvalidRange(ByVal sender As Object, ByVal e As InvalidEventArgs)

        Private m_IsError As Boolean
        ''' <summary>
        ''' Back color saved before the first error mark, or on Enter when FocusBackColor is set;
        ''' ClearError and OnLeave restore it.
        ''' </summary>
        Private m_NormalBackColor As Color = Color.Empty
        Private m_ErrorTip As ToolTip
        ''' <summary>
        ''' Text last accepted through TextChanging; a cancelled change puts it back.
        ''' </summary>
        Private m_LastText As String = ""

        ''' <summary>
        ''' Maps keys to actions. GetExitKey and MoveFocus consult it, and a key that has an action
        ''' leaves even a multiline box.
        ''' </summary>
        Public Property Shortcuts As ShortcutCollection
        Public Property DropDown As GrapeCity.Win.Input.DropDown
        Public Property ControlEffect As ControlEffect
        Public Property AllowSpace As AllowSpace
        Public Property Format As String = ""
        Public Property MaxHistoryCount As Integer
        Public Property MenuRightEnabled As Boolean = True
        Public Property OverflowTip As Boolean
        Public Property HighlightText As Boolean = True
        Public Property TextHAlign As AlignHorizontal
        Public Property TextVAlign As AlignVertical
        Public Property SingleBorderColor As Color = Color.Empty
        Public Property FocusBackColor As Color = Color.Empty
        Public Property FocusForeColor As Color = Color.Empty
        Public Property DisabledBackColor As Color = Color.Empty
        Public Property DisabledForeColor As Color = Color.Empty
        Public Property TipInfo As TipInfo
        Public Property ImeSentenceMode As ImeSentenceMode
        ''' <summary>入力欄で選んだ特例(インボイス特例)の内部ID(選んでいなければ Nothing)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property NInvoiceTokureiNaibuID As Integer?

        ''' <summary>高さを文字の大きさに合わせるか(False で設計時の高さのまま)</summary>
        Public Property AutoHeight As Boolean
            Get
                Return Me.AutoSize
            End Get
            Set(value As Boolean)
                Me.AutoSize = value
            End Set
        End Property

        ''' <summary>データベースの値(空の欄は DBNull。設定の Nothing/DBNull は空文字)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property DBValue As Object
            Get
                ' Empty text reads as DBNull; any other text, spaces included, is returned as it
                ' is.
                Return If(Me.Text = "", CObj(DBNull.Value), Me.Text)
            End Get
            Set(value As Object)
                Me.Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        ''' <summary>値(文字)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Shadows Property Value As String
            Get
                Return Me.Text
            End Get
            Set(value As String)
                Me.Text = value
            End Set
        End Property

        ''' <summary>The key that leaves the box (None for a key the box keeps)</summary>
        Private Function GetExitKey(keyData As Keys) As ExitKeys
            ' atStart needs the caret at 0 with no selection, while atEnd needs only the caret at
            ' or past the end. The box counts as multiline for Enter, Up and Down only when the
            ' shortcuts have no action for the key.
            Return EditorSupport.GetExitKey(keyData, Me.SelectionStart = 0 AndAlso Me.SelectionLength = 0,
                                            Me.SelectionStart >= Me.TextLength,
                                            Me.Multiline AndAlso (Shortcuts Is Nothing OrElse Shortcuts.GetAction(keyData) = KeyActions.None))
        End Function

        ''' <summary>An arrow key that leaves the box goes to ProcessDialogKey, not to the text box's caret</summary>
        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If GetExitKey(keyData) <> ExitKeys.None Then Return False
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Dim key As ExitKeys = GetExitKey(keyData)
            If key <> ExitKeys.None Then
                ' The key is stored before the move, so OnLostFocus, which runs inside MoveFocus
                ' when the focus actually leaves, can raise KeyExit at that point.
                m_ExitKey = key
                m_Moving = True
                Try
                    EditorSupport.MoveFocus(Me, key, Shortcuts, keyData)
                Finally
                    ' Cleared whether or not the move threw, so a later, unrelated validation is
                    ' not refused.
                    m_Moving = False
                    m_Refused = False
                End Try
                ' Raises KeyExit only if OnLostFocus has not already done so, for example when no
                ' other control took the focus. After a refusal, OnValidating has already dropped
                ' the key, so nothing is raised.
                RaiseKeyExit()
                ' True swallows the key so that neither the base box nor the form handles it
                ' again.
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>The exit key moving the focus on: KeyExit comes as the box loses the focus (after its Validated, before the next box's GotFocus), else after the move; none when the box's checks refuse the entry and keep the focus</summary>
        Private m_ExitKey As ExitKeys

        ''' <summary>True while an exit key moves the focus on; m_Refused once the box's checks refused the entry in that move: Mono sends the focus back to a refused box inside a user control, which validates it again, and that second time is refused without running the checks (and their message) again</summary>
        Private m_Moving As Boolean
        Private m_Refused As Boolean

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            ' A second validation of a box already refused during this move is cancelled straight
            ' away.
            If m_Refused Then
                e.Cancel = True
                Return
            End If
            ' held back while the checks run (a message they show takes the focus away)
            Dim key As ExitKeys = m_ExitKey
            m_ExitKey = ExitKeys.None
            MyBase.OnValidating(e)
            ' A passed check restores the key for OnLostFocus, and a refusal drops it. m_Refused
            ' is set only during an exit-key move, so refusals during other focus changes run the
            ' checks again each time.
            If Not e.Cancel Then m_ExitKey = key Else m_Refused = m_Moving
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            ' KeyExit is raised before the base raises LostFocus.
            RaiseKeyExit()
            MyBase.OnLostFocus(e)
        End Sub

        ''' <summary>True while the box's KeyExit runs: a handler taking the focus back to the box (Focus) keeps it there, as if it had not left (the box is not entered again)</summary>
        Private m_InKeyExit As Boolean

        Private Sub RaiseKeyExit()
            ' The key is read and cleared before raising, so a handler that moves the focus again
            ' cannot raise KeyExit a second time.
            Dim key As ExitKeys = m_ExitKey
            m_ExitKey = ExitKeys.None
            If key = ExitKeys.None Then Return
            ' Lets OnEnter see that a handler sent the focus back here; the Finally clears it even
            ' if a handler throws.
            m_InKeyExit = True
            Try
                RaiseEvent KeyExit(Me, New KeyExitEventArgs(key))
            Finally
                m_InKeyExit = False
            End Try
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' Handlers see the new text and set Cancel to reject it.
            Dim args As New TextChangingEventArgs(Me.Text)
            RaiseEvent TextChanging(Me, args)
            If args.Cancel Then
                ' Putting the old text back raises TextChanged again and runs this method with it.
                ' For example, with last text 'ab', typing 'abc' and cancelling returns the text
                ' to 'ab'; if that nested pass is accepted, it records 'ab' and notifies. The
                ' rejected text never reaches the base TextChanged.
                Me.Text = m_LastText
                Return
            End If
            m_LastText = Me.Text
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            ' The focus color is skipped while the box shows an error, so the pink stays visible.
            If Not FocusBackColor.IsEmpty AndAlso Not m_IsError Then
                m_NormalBackColor = Me.BackColor
                Me.BackColor = FocusBackColor
            End If
            ' Selecting happens before the re-entry check, so a box that a KeyExit handler sent
            ' the focus back to also has its text selected.
            If HighlightText Then Me.SelectAll()
            ' When a KeyExit handler returns the focus here, the base is skipped, so the box's
            ' Enter event does not fire again.
            If m_InKeyExit Then Return
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            ' Restores only when a focus color was applied and a color was saved, and never over
            ' an error mark.
            If Not FocusBackColor.IsEmpty AndAlso Not m_NormalBackColor.IsEmpty AndAlso Not m_IsError Then Me.BackColor = m_NormalBackColor
            MyBase.OnLeave(e)
        End Sub

        Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
            Get
                Return m_IsError
            End Get
        End Property

        Public Sub SetError() Implements IJalnorexErrorControl.SetError
            SetError("", "")
        End Sub

        Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
            ' The normal color is saved only on the first mark, so repeated marks keep the color
            ' from before the error.
            If Not m_IsError Then m_NormalBackColor = Me.BackColor
            m_IsError = True
            Me.BackColor = Color.MistyRose
            ' Here the message appears only on hover, and CloseTip hides it; without a message,
            ' only the color changes.
            If Not String.IsNullOrEmpty(ErrorText) Then
                If m_ErrorTip Is Nothing Then m_ErrorTip = New ToolTip()
                m_ErrorTip.ToolTipTitle = ErrorCaption
                m_ErrorTip.SetToolTip(Me, ErrorText)
            End If
        End Sub

        Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
            If m_IsError AndAlso Not m_NormalBackColor.IsEmpty Then Me.BackColor = m_NormalBackColor
            m_IsError = False
            ' Detaching the text ends the hover tip.
            If m_ErrorTip IsNot Nothing Then m_ErrorTip.SetToolTip(Me, "")
        End Sub

        ''' <summary>An entry that passed its checks (an emptied one too, as the code editors' checks say) keeps no error mark</summary>
        Protected Overrides Sub OnValidated(e As EventArgs)
            ' Cleared before the base raises Validated, so Validated handlers see the box unmarked
            ' and may mark it again.
            ClearError()
            MyBase.OnValidated(e)
        End Sub

        Public Sub CloseTip()
            If m_ErrorTip IsNot Nothing Then m_ErrorTip.Hide(Me)
        End Sub

        ''' <summary>
        ''' Shadowed as Overridable so a derived box can replace the clipboard and undo actions;
        ''' each of these only calls the base.
        ''' </summary>
        Public Overridable Shadows Sub Copy()
            MyBase.Copy()
        End Sub

        Public Overridable Shadows Sub Cut()
            MyBase.Cut()
        End Sub

        Public Overridable Shadows Sub Paste()
            MyBase.Paste()
        End Sub

        Public Overridable Shadows Sub Undo()
            MyBase.Undo()
        End Sub

    End Class

    ''' <summary>
    ''' 数値入力欄。Value は Decimal(未入力は Nothing)で、フォーカスがないときは表示書式で表示します。
    ''' </summary>
    ''' <summary>
    ''' フォーカスのある間の色を別に持つ数値入力欄。フォーカスを得たときの色を holdForeColor/holdBackColor に控え、
    ''' 離れるときにその色へ戻します(フォーカス中に控えの色を変えれば、離れたときにその色になります)。
    ''' </summary>
    Public Class ActivateNumericEditor
        Inherits JalnorexTextEditor

        ''' <summary>フォーカスが離れたときに戻す文字色</summary>
        Public holdForeColor As Color
        ''' <summary>フォーカスが離れたときに戻す背景色</summary>
        Public holdBackColor As Color

        ''' <summary>
        ''' True from OnEnter until OnLeave; read through IsActived.
        ''' </summary>
        Private m_IsActived As Boolean

        ''' <summary>フォーカスがあるか</summary>
        <Browsable(False)>
        Public ReadOnly Property IsActived As Boolean
            Get
                Return m_IsActived
            End Get
        End Property

        Protected Overrides Sub OnEnter(e As EventArgs)
            ' Captured before the base OnEnter applies any FocusBackColor, so the held colors are
            ' the ones from before the focus.
            holdForeColor = Me.ForeColor
            holdBackColor = Me.BackColor
            m_IsActived = True
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            ' The base runs first and the held colors are put back last, so whatever was stored in
            ' holdForeColor or holdBackColor while focused wins over the base's own restore.
            MyBase.OnLeave(e)
            m_IsActived = False
            Me.ForeColor = holdForeColor
            Me.BackColor = holdBackColor
        End Sub

    End Class

    Public Class JalnorexNumericEditor
        Inherits ActivateNumericEditor

        Public Event ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Public Event SpinUp(ByVal sender As Object, ByVal e As EventArgs)
        Public Event SpinDown(ByVal sender As Object, ByVal e As EventArgs)

        ''' <summary>
        ''' Nothing means empty. Typed text, the Value setter and Leave each keep it in step with
        ''' the text.
        ''' </summary>
        Private m_Value As Decimal?
        ''' <summary>
        ''' True while ShowValue writes Text, so OnTextChanged neither parses the formatted text
        ''' back into m_Value nor raises ValueChanged a second time.
        ''' </summary>
        Private m_Showing As Boolean

        Public Sub New()
            MyBase.New()
            Me.TextAlign = HorizontalAlignment.Right
        End Sub

        Public Property DisplayFormat As NumberDisplayFormat
        ''' <summary>入力補助の電卓の設定</summary>
        Public ReadOnly Property DropDownCalculator As New GrapeCity.Win.Input.Calculator()
        Public Shadows Property Format As NumberFormat
        Public Property Spin As GrapeCity.Win.Input.Spin
        Public Property TextMargins As Margins
        Public Property ClearAction As ClearAction
        Public Property ValueSign As ValueSign
        ''' <summary>
        ''' Limits used for clamping, both by the Value setter and on Leave; typed text is not
        ''' clamped until the box loses the focus.
        ''' </summary>
        Public Property MaxValue As Decimal = Decimal.MaxValue
        Public Property MinValue As Decimal = Decimal.MinValue
        ''' <summary>値の数値(未入力は 0)。0 以外を設定すると Value になります(デザイナーの 0 の設定は未入力のままにします)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property CalculateValue As Decimal
            Get
                Return If(m_Value.HasValue, m_Value.Value, 0D)
            End Get
            Set(value As Decimal)
                ' 0 is ignored, so this property can neither clear the box nor store an actual 0;
                ' Value does both.
                If value <> 0D Then Me.Value = value
            End Set
        End Property
        Public Property NegativeColor As Color = Color.Empty
        Public Property FocusNegativeColor As Color = Color.Empty
        Public Property IsUseTenKeyDecimalReplace As Boolean

        ''' <summary>値(未入力は Nothing)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Shadows Property Value As Object
            Get
                If m_Value.HasValue Then Return m_Value.Value
                Return Nothing
            End Get
            Set(value As Object)
                Dim d As Decimal
                ' Any value is parsed through its string form with Decimal.TryParse. Null, DBNull
                ' or text that does not parse empties the value instead of throwing.
                If value Is Nothing OrElse IsDBNull(value) OrElse Not Decimal.TryParse(value.ToString(), d) Then
                    m_Value = Nothing
                Else
                    ' Clamped into MinValue to MaxValue; with MaxValue 99, for example, setting
                    ' 150 stores 99.
                    m_Value = Math.Max(MinValue, Math.Min(MaxValue, d))
                End If
                ShowValue()
                ' Raised on every set, even when the value has not changed; the text change that
                ' ShowValue makes raises nothing because m_Showing is set.
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>数値の入力欄(Number)として読み書きされる値は Value です</summary>
        Protected Overrides Function GetNumberValue() As Object
            Return Me.Value
        End Function
        Protected Overrides Sub SetNumberValue(ByVal value As Object)
            Me.Value = value
        End Sub

        ''' <summary>フォーカスがないときに表示される文字(書式つき、未入力は空)</summary>
        <Browsable(False)>
        Public ReadOnly Property DisplayText As String
            Get
                If Not m_Value.HasValue Then Return String.Empty
                ' Without a DisplayFormat, the plain Decimal string is shown.
                If DisplayFormat Is Nothing Then Return m_Value.Value.ToString()
                Return DisplayFormat.FormatValue(Me.Value)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Shadows Property DBValue As Object
            Get
                If m_Value.HasValue Then Return m_Value.Value
                Return DBNull.Value
            End Get
            Set(value As Object)
                Me.Value = value
            End Set
        End Property

        Private Sub ShowValue()
            m_Showing = True
            Try
                ' While focused, or when there is no DisplayFormat, the input Format is used, or
                ' the plain number when there is no Format; otherwise the display format is used.
                If Me.Focused OrElse DisplayFormat Is Nothing Then
                    ' 入力中は入力の書式(Format)で表示します(書式 "00" の区分 1 は "01")
                    Me.Text = If(m_Value.HasValue, If(Format IsNot Nothing, Format.FormatValue(Me.Value), m_Value.Value.ToString()), "")
                Else
                    Me.Text = DisplayFormat.FormatValue(Me.Value)
                End If
            Finally
                ' The Finally keeps m_Showing from staying True if formatting throws.
                m_Showing = False
            End Try
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Only control keys, digits, '.' and '-' get through; every other character is
            ' swallowed before the base sees it.
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
                Return
            End If
            ' 整数部は入力の書式(Format)の桁(# と 0)の数まで入ります(書式 "##" の日に 3 桁目は入りません)
            Dim places As Integer = If(Format Is Nothing, 0, Format.Pattern.Split("."c)(0).Count(Function(c) c = "#"c OrElse c = "0"c))
            If Char.IsDigit(e.KeyChar) AndAlso places > 0 Then
                ' Builds the text as it would be after the key, replacing any selection. For
                ' example, text '1234' with the caret at the end and pattern '#,##0.00' gives
                ' '12345', five digits against four places, so the key is refused; signs and
                ' separators do not count.
                Dim t As String = Me.Text.Remove(Me.SelectionStart, Me.SelectionLength).Insert(Me.SelectionStart, e.KeyChar)
                e.Handled = t.Split("."c)(0).Count(Function(c) Char.IsDigit(c)) > places
                If e.Handled Then Return
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' 入力された文字も、画面が設定した文字(Text)も値になります
            If Not m_Showing Then
                Dim d As Decimal
                ' Commas are removed before parsing, so a displayed '1,234' reads as 1234.
                Dim t As String = Me.Text.Replace(",", "")
                ' Empty text or a lone minus sign clears the value. Text that does not parse, such
                ' as '1.2.3', keeps the previous value, yet ValueChanged is still raised.
                If t = "" OrElse t = "-" Then
                    m_Value = Nothing
                ElseIf Decimal.TryParse(t, d) Then
                    m_Value = d
                End If
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            ' The base first saves the colors and, when HighlightText is set, selects all.
            ' ShowValue then swaps in the input-format text, so the text is selected again.
            MyBase.OnEnter(e)
            ShowValue()
            Me.SelectAll()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            ' Typed values are clamped here. This change raises no ValueChanged, and the text
            ' change from ShowValue is muted by m_Showing.
            If m_Value.HasValue Then m_Value = Math.Max(MinValue, Math.Min(MaxValue, m_Value.Value))
            ShowValue()
        End Sub

    End Class

    ''' <summary>
    ''' 選択入力欄(コンボボックス)。項目は ComboItem、Value は選択項目の値です。
    ''' </summary>
    Public Class JalnorexComboEditor
        Inherits GrapeCity.Win.Input.Combo
        Implements IJalnorexErrorControl, ISupportInitialize

        ''' <summary>選択項目(値)が変わった</summary>
        Public Event ValueChanged As EventHandler

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            ' デザイナーの初期化中(BeginInit～EndInit)に設定された選択は通知しません(画面のデータはまだありません)
            If m_Initializing Then Return
            ' Outside initialization, the base runs first and ValueChanged follows each selection
            ' change.
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        ''' <summary>
        ''' True between BeginInit and EndInit; selection changes in that span raise neither
        ''' SelectedIndexChanged nor ValueChanged.
        ''' </summary>
        Private m_Initializing As Boolean
        Private m_DropDown As New GrapeCity.Win.Input.DropDown()

        ''' <summary>ドロップダウンボタンの設定(Enabled が False なら一覧を開きません)</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows Property DropDown As GrapeCity.Win.Input.DropDown
            Get
                Return m_DropDown
            End Get
            Set(value As GrapeCity.Win.Input.DropDown)
                ' Nothing is replaced with a new DropDown, so m_DropDown is never Nothing.
                m_DropDown = If(value, New GrapeCity.Win.Input.DropDown())
            End Set
        End Property

        ''' <summary>デザイナーの初期化の開始・終了(その間の選択の変更は通知しません)</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_Initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_Initializing = False
        End Sub

        Public Event KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs)
        Public Event TextChanging(ByVal sender As Object, ByVal e As TextChangingEventArgs)
        Public Event DropDownOpen(ByVal sender As Object, ByVal e As EventArgs)
        Public Event DropDownClose(ByVal sender As Object, ByVal e As EventArgs)
        Public Event InvalidInput(ByVal sender As Object, ByVal e As EventArgs)
        Public Event SpinUp(ByVal sender As Object, ByVal e As EventArgs)
        Public Event SpinDown(ByVal sender As Object, ByVal e As EventArgs)

        Private m_IsError As Boolean
        Private m_NormalBackColor As Color = Color.Empty

        Public Property Shortcuts As ShortcutCollection
        Public Property ControlEffect As ControlEffect
        Public Property ListBoxStyle As ListBoxStyle
        Public Property TextBoxStyle As TextBoxStyle
        Public Property ScrollBarMode As ScrollBarMode
        Public Property DescriptionAutoFit As Boolean = True
        ''' <summary>データ元の項目の説明に使う列名(設定値として保持します)</summary>
        Public Property DescriptionMember As String = ""
        Public Property DescriptionWidth As Integer
        Public Property ImageWidth As Integer
        Public Property ImageList As ImageList
        Public Property ShowScrollBar As Boolean = True
        Public Property SingleBorderColor As Color = Color.Empty
        Public Property MenuCenterEnabled As Boolean = True
        Public Property MenuLeftEnabled As Boolean = True
        Public Property MenuRightEnabled As Boolean = True
        Public Property AutoSelect As Boolean
        Public Property TextHAlign As AlignHorizontal
        Public Property TextVAlign As AlignVertical
        Public Property BorderStyle As BorderStyle

        ''' <summary>表示されている文字(選択項目の表示文字。Designer も画面も表示文字で読み書きします)。値または表示文字の同じ項目を選ばせます</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Overrides Property Value As Object
            Get
                Return Me.Text
            End Get
            Set(value As Object)
                ' Each item's Value is compared as a string, and its Content too when the text is
                ' not empty; the first match is selected. For example, an item with Value 3 and
                ' Content 'B' is selected by 3, '3' or 'B'.
                Dim s As String = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
                For i As Integer = 0 To Me.Items.Count - 1
                    Dim item As ComboItem = TryCast(Me.Items(i), ComboItem)
                    If item IsNot Nothing AndAlso ((item.Value IsNot Nothing AndAlso item.Value.ToString() = s) OrElse (s <> "" AndAlso item.Content = s)) Then
                        Me.SelectedIndex = i
                        Return
                    End If
                Next
                ' With no match, an empty value clears the selection. Other text is typed into the
                ' box unless the style is DropDownList, where the current selection stays.
                If s = "" Then
                    Me.SelectedIndex = -1
                ElseIf Me.DropDownStyle <> ComboBoxStyle.DropDownList Then
                    Me.Text = s
                End If
            End Set
        End Property

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            ' While the list is open, every key goes to the list.
            If Not Me.DroppedDown Then
                ' atStart and atEnd are passed as False, so Left and Right never leave. Up and
                ' Down are dropped as well so that they step through the items, which leaves only
                ' Enter, Tab and their Shift forms as exit keys.
                Dim key As ExitKeys = EditorSupport.GetExitKey(keyData, False, False, False)
                If key = ExitKeys.Up OrElse key = ExitKeys.Down Then key = ExitKeys.None
                If key <> ExitKeys.None Then
                    ' Follows the same order as the text box: store the key, move the focus, then
                    ' raise KeyExit if OnLostFocus has not already.
                    m_ExitKey = key
                    EditorSupport.MoveFocus(Me, key, Shortcuts, keyData)
                    RaiseKeyExit()
                    Return True
                End If
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>The exit key moving the focus on (KeyExit comes as the box loses the focus, as the text editor's)</summary>
        Private m_ExitKey As ExitKeys

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            ' KeyExit is raised before the base raises LostFocus.
            RaiseKeyExit()
            MyBase.OnLostFocus(e)
        End Sub

        Private Sub RaiseKeyExit()
            Dim key As ExitKeys = m_ExitKey
            m_ExitKey = ExitKeys.None
            ' The key is cleared first, so the event fires only once per exit key.
            If key <> ExitKeys.None Then RaiseEvent KeyExit(Me, New KeyExitEventArgs(key))
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            ' With the drop-down disabled, the opening list is closed by a posted call, and
            ' DropDownOpen is not raised.
            If m_DropDown IsNot Nothing AndAlso Not m_DropDown.Enabled Then
                Me.BeginInvoke(New MethodInvoker(Sub() Me.DroppedDown = False))
                Return
            End If
            MyBase.OnDropDown(e)
            ' DropDownOpen follows the base's own drop-down handling.
            RaiseEvent DropDownOpen(Me, e)
        End Sub

        Protected Overrides Sub OnDropDownClosed(e As EventArgs)
            MyBase.OnDropDownClosed(e)
            RaiseEvent DropDownClose(Me, e)
        End Sub

        Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
            Get
                Return m_IsError
            End Get
        End Property

        Public Sub SetError() Implements IJalnorexErrorControl.SetError
            SetError("", "")
        End Sub

        Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
            ' Only the color marks an error here; the caption and text are not shown.
            If Not m_IsError Then m_NormalBackColor = Me.BackColor
            m_IsError = True
            Me.BackColor = Color.MistyRose
        End Sub

        Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
            If m_IsError AndAlso Not m_NormalBackColor.IsEmpty Then Me.BackColor = m_NormalBackColor
            m_IsError = False
        End Sub


        ''' <summary>表示されている文字(選択項目の文字、なければ入力された文字)</summary>
        <Browsable(False)>
        Public ReadOnly Property DisplayText As String
            Get
                ' Falls back to Text when nothing is selected, as with text typed into a
                ' DropDown-style box.
                Return If(Me.SelectedItem IsNot Nothing, Me.SelectedItem.ToString(), Me.Text)
            End Get
        End Property

        ''' <summary>項目をすべて消します</summary>
        Public Sub Clear()
            ' Removes the items only; the other settings stay.
            Me.Items.Clear()
        End Sub

        ''' <summary>利用者が選択を変えたか</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Modified As Boolean

        ''' <summary>選択項目の値。選択がなければ DBNull</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property DBValue As Object
            Get
                ' DBNull only when nothing is selected and no text was typed; otherwise the result
                ' is Value, which is the shown text.
                If Me.SelectedIndex < 0 AndAlso Me.Text = "" Then Return DBNull.Value
                Dim v As Object = Me.Value
                Return If(v Is Nothing, DBNull.Value, v)
            End Get
            Set(value As Object)
                ' DBNull becomes Nothing, which the Value setter treats as empty, so the selection
                ' is cleared.
                Me.Value = If(IsDBNull(value), Nothing, value)
            End Set
        End Property

        ''' <summary>フォーカスがあるときの色</summary>
        Public Property FocusBackColor As Color = Color.Empty
        Public Property FocusForeColor As Color = Color.Empty
        ''' <summary>使用不可のときの色</summary>
        Public Property DisabledBackColor As Color = SystemColors.Control
        Public Property DisabledForeColor As Color = SystemColors.GrayText
        ''' <summary>リテラル文字の色</summary>
        Public Property LiteralColor As Color = Color.Empty
        Public Property FocusLiteralColor As Color = Color.Empty

        Private m_LeaveBackColor As Color
        Private m_LeaveForeColor As Color

        Protected Overrides Sub OnEnter(e As EventArgs)
            ' The colors are saved on every Enter so Leave can put them back; the back color is
            ' left alone while an error is marked.
            m_LeaveBackColor = Me.BackColor
            m_LeaveForeColor = Me.ForeColor
            If Not FocusBackColor.IsEmpty AndAlso Not m_IsError Then Me.BackColor = FocusBackColor
            If Not FocusForeColor.IsEmpty Then Me.ForeColor = FocusForeColor
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            ' Restores only what OnEnter replaced: the back color when the box is not marked, and
            ' the fore color when a focus fore color is set.
            If Not FocusBackColor.IsEmpty AndAlso Not m_IsError Then Me.BackColor = m_LeaveBackColor
            If Not FocusForeColor.IsEmpty Then Me.ForeColor = m_LeaveForeColor
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnSelectionChangeCommitted(e As EventArgs)
            ' Set before the base handler runs, so its handlers already see Modified as True.
            Modified = True
            MyBase.OnSelectionChangeCommitted(e)
        End Sub

        Private Function ItemMember(ByVal item As Object, ByVal target As TargetMember) As String
            Dim ci As ComboItem = TryCast(item, ComboItem)
            ' Plain items that are not ComboItem are compared by their string form for every
            ' target, and null counts as empty.
            If ci Is Nothing Then Return If(item Is Nothing, "", item.ToString())
            Select Case target
                ' Value and InternalCode both read the item's Value.
                Case TargetMember.Value, TargetMember.InternalCode : Return If(ci.Value Is Nothing, "", ci.Value.ToString())
                Case TargetMember.Description : Return If(ci.Description, "")
                Case Else : Return ci.ToString()
            End Select
        End Function

        ''' <summary>startIndex の次の項目から末尾、続けて先頭から探します(startIndex が -1 なら先頭から)</summary>
        Private Function FindIndex(ByVal s As String, ByVal startIndex As Integer, ByVal target As TargetMember, ByVal exact As Boolean) As Integer
            Dim count As Integer = Me.Items.Count
            For n As Integer = 1 To count
                ' Visits each item once, starting after startIndex and wrapping around: 5 items
                ' with startIndex 2 give 3, 4, 0, 1, 2, while startIndex -1 or less gives 0 to 4.
                ' With no items the loop does not run, so there is no Mod by zero and the result
                ' is -1.
                Dim i As Integer = ((Math.Max(startIndex, -1) + n) Mod count + count) Mod count
                Dim m As String = ItemMember(Me.Items(i), target)
                ' Either an exact match or an ordinal, case-sensitive prefix match; an empty s
                ' prefix-matches every item.
                If If(exact, m = s, m.StartsWith(s, StringComparison.Ordinal)) Then Return i
            Next
            Return -1
        End Function

        Private Function FindAll(ByVal s As String, ByVal target As TargetMember, ByVal exact As Boolean) As MatchedComboItemCollection
            Dim result As New MatchedComboItemCollection()
            For i As Integer = 0 To Me.Items.Count - 1
                Dim m As String = ItemMember(Me.Items(i), target)
                If If(exact, m = s, m.StartsWith(s, StringComparison.Ordinal)) Then
                    Dim ci As ComboItem = TryCast(Me.Items(i), ComboItem)
                    ' A plain item is wrapped in a new ComboItem built from its text, so the
                    ' result holds a new object rather than the list's own item.
                    result.Add(If(ci, New ComboItem(m)))
                End If
            Next
            Return result
        End Function

        ''' <summary>値(または文字)が一致する項目の添字(startIndex の次から、見つからなければ -1)</summary>
        Public Overloads Function FindObject(ByVal obj As Object, Optional ByVal startIndex As Integer = -1, Optional ByVal findTarget As TargetMember = TargetMember.Value) As Integer
            ' Nothing searches for the empty string; the match is exact on the chosen member,
            ' which is Value by default.
            Return FindIndex(If(obj Is Nothing, "", obj.ToString()), startIndex, findTarget, True)
        End Function

        ''' <summary>値(または文字)が一致する項目の一覧</summary>
        Public Overloads Function FindObject(ByVal obj As Object, ByVal findTarget As TargetMember) As MatchedComboItemCollection
            Return FindAll(If(obj Is Nothing, "", obj.ToString()), findTarget, True)
        End Function

        ''' <summary>前方一致する項目の添字(startIndex の次から、見つからなければ -1)</summary>
        Public Overloads Function FindString(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As TargetMember) As Integer
            ' Nothing becomes an empty prefix, which matches the first item after startIndex.
            Return FindIndex(If(s, ""), startIndex, findTarget, False)
        End Function

        ''' <summary>前方一致する項目の一覧</summary>
        Public Overloads Function FindString(ByVal s As String, ByVal findTarget As TargetMember) As MatchedComboItemCollection
            Return FindAll(If(s, ""), findTarget, False)
        End Function

        ''' <summary>完全一致する項目の添字(startIndex の次から、見つからなければ -1)</summary>
        Public Overloads Function FindStringExact(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As TargetMember) As Integer
            Return FindIndex(If(s, ""), startIndex, findTarget, True)
        End Function

        ''' <summary>完全一致する項目の一覧</summary>
        Public Overloads Function FindStringExact(ByVal s As String, ByVal findTarget As TargetMember) As MatchedComboItemCollection
            Return FindAll(If(s, ""), findTarget, True)
        End Function

    End Class

End Namespace
