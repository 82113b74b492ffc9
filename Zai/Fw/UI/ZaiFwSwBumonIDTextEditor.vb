' Wraps one inner code text box in a composite control for entering a department code on a
' journal-entry form. Appearance and state properties forward to the inner box. Its events are
' re-raised through shadowed events that carry this control as sender. The control works with the
' parent form's BumonGuide: entering the box makes the form show the guide, an IME reading starts
' a guide search, and the guide hands its choice back through SelectGuide, which raises
' GuideSelected. Code-to-internal-ID lookups also go through the guide with the current
' DisplayMode, using -1 as the not-found value.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiFwSwBumonIDTextEditor
    Inherits ZaiFwUserControlBase
    Implements IZaiFwSwControlInterface, IJalnorexErrorControl

#Region " 変数宣言 "

    ''' <summary>
    ''' Cached parent input form. Every guide call in this class reads it through m_ParentForm, so
    ''' it must resolve before Enter, Leave or any lookup method runs.
    ''' </summary>
    Private _ParentForm As frmZaiFwShiwakeInputBase

#End Region

#Region " プロパティ "

#Region " POST互換用 "

    ''' <summary>
    ''' Lazily casts ParentForm on first read. If the control is not yet on a form, the cache stays
    ''' Nothing and the next read tries again. A host form of another type makes CType throw
    ''' InvalidCastException.
    ''' </summary>
    Private Property m_ParentForm() As frmZaiFwShiwakeInputBase
        Get
            If _ParentForm Is Nothing Then
                Me._ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)
            End If
            Return Me._ParentForm
        End Get
        Set(ByVal value As frmZaiFwShiwakeInputBase)
            Me._ParentForm = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' フォントを取得または設定します。
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            ' The inner box is not docked to the base font automatically, so the new base font is
            ' copied to it. Reading always returns the base value.
            MyBase.Font = Value
            Me.txtBumonCode.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' コントロールに関連付けられているテキストを取得または設定します。。
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            ' Text reads and writes the inner box rather than the base control. The attributes
            ' above make it visible and serialized in the designer even though it is overridden.
            Return Me.txtBumonCode.Text
        End Get
        Set(ByVal value As String)
            Me.txtBumonCode.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 前景色を取得または設定します。。
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Same copy-through pattern as Font: the base value is set first and the inner box
            ' takes that value.
            MyBase.ForeColor = Value
            Me.txtBumonCode.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' 背景色を取得または設定します。
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.BackColor = Value
            Me.txtBumonCode.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。
    ''' </summary>
    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    <DefaultValue(False)> _
    <Category("Jalnorex")> _
    Public Property [ReadOnly] As Boolean
        Get
            ' This flag also gates ImeEndComposition and SelectGuide, so a read-only control
            ' ignores both IME searches and guide selections.
            Return Me.txtBumonCode.ReadOnly
        End Get
        Set(value As Boolean)
            Me.txtBumonCode.ReadOnly = value
        End Set
    End Property


    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue("")> _
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.Description("ガイド内のデータセットを取得または設定します")> _
    Public Property DBValue() As Object
        Get
            ' Holds the department code as the inner box stores it, not the internal ID.
            ' SetNaibuIDDBValue writes codes here after an ID lookup.
            Return Me.txtBumonCode.DBValue
        End Get
        Set(ByVal value As Object)
            Me.txtBumonCode.DBValue = value
        End Set
    End Property

    <Category("表示")> _
    <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    <DefaultValue(GetType(Color), "WindowFrame")> _
    Public Property SingleBorderColor() As Color
        Get
            Return Me.txtBumonCode.SingleBorderColor
        End Get
        Set(ByVal value As Color)
            Me.txtBumonCode.SingleBorderColor = value
            ' Only a value equal to Color.SteelBlue turns on the border-color effect. Any other
            ' value, including the WindowFrame default, sets None. Color.Equals also compares
            ' named-color state, so a color built from the same ARGB numbers is unequal and gets
            ' None.
            If value.Equals(Color.SteelBlue) Then
                Me.txtBumonCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.BorderColor
            Else
                Me.txtBumonCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
            End If
        End Set
    End Property


    ''' <summary>
    ''' コントロールの境界線の種類を取得または設定します。
    ''' </summary>
    <Category("表示")> _
    <DefaultValue(GetType(BorderStyle), "FixedSingle")> _
    <Description("コントロールの境界線の種類を取得または設定します。")> _
    Public Property BorderStyle() As BorderStyle
        Get
            Return Me.txtBumonCode.BorderStyle
        End Get
        Set(ByVal Value As BorderStyle)
            Me.txtBumonCode.BorderStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' コントロールの内容が変更されていることを示す値を取得または設定します。
    ''' </summary>
    <Browsable(False)> _
    Public Property Modified As Boolean
        Get
            ' Passes straight through to the inner box and is hidden from the property grid.
            Return txtBumonCode.Modified
        End Get
        Set(ByVal value As Boolean)
            txtBumonCode.Modified = value
        End Set
    End Property


#End Region

#Region " プロパティ実装 "

    Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
        Get
            ' Reports the inner box's error state, which SetError and ClearError below set and
            ' reset.
            Return txtBumonCode.IsError
        End Get
    End Property

    ''' <summary>
    ''' Defaults to True. Within this class it is only stored and returned through IsShowGuide.
    ''' </summary>
    Private m_IsShowGuide As Boolean = True

    ''' <summary>
    ''' ガイドを表示するかどうかを取得または設定します。
    ''' </summary>
    Public Property IsShowGuide() As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            Return Me.m_IsShowGuide
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsShowGuide = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent to the guide on Enter and to every code/ID lookup below. Changing it changes which
    ''' guide data a given code resolves against.
    ''' </summary>
    Private m_DisplayMode As ZaiFwConst.BumonGuideType = ZaiFwConst.BumonGuideType.Bumon

    <System.ComponentModel.DefaultValue(GetType(ZaiFwConst.BumonGuideType), "Bumon")> _
    <System.ComponentModel.Description("ガイド内に表示するデータの内容を取得または設定します。")> _
    <System.ComponentModel.Category("Jalnorex")> _
    Public Property DisplayMode() As ZaiFwConst.BumonGuideType
        Get
            Return Me.m_DisplayMode
        End Get
        Set(ByVal value As ZaiFwConst.BumonGuideType)
            Me.m_DisplayMode = value
        End Set
    End Property

    ''' <summary>
    ''' The focus and disabled color properties pass straight through. Their DefaultValue attributes
    ''' only steer designer serialization; they do not set the inner box's starting value.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(Color), "Window")> _
    Public Property FocusBackColor() As Color
        Get
            Return Me.txtBumonCode.FocusBackColor
        End Get
        Set(value As Color)
            Me.txtBumonCode.FocusBackColor = value
        End Set
    End Property


    <System.ComponentModel.DefaultValue(GetType(Color), "Black")> _
    Public Property FocusForeColor() As Color
        Get
            Return Me.txtBumonCode.FocusForeColor
        End Get
        Set(value As Color)
            Me.txtBumonCode.FocusForeColor = value
        End Set
    End Property


    <System.ComponentModel.DefaultValue(GetType(Color), "Control")> _
    Public Property DisabledBackColor() As Color
        Get
            Return Me.txtBumonCode.DisabledBackColor
        End Get
        Set(value As Color)
            Me.txtBumonCode.DisabledBackColor = value
        End Set
    End Property


    <System.ComponentModel.DefaultValue(GetType(Color), "GrayText")> _
    Public Property DisabledForeColor() As Color
        Get
            Return Me.txtBumonCode.DisabledForeColor
        End Get
        Set(value As Color)
            Me.txtBumonCode.DisabledForeColor = value
        End Set
    End Property

#End Region

#Region " イベント "

    ''' <summary>
    ''' Each event is shadowed so that subscribers receive this composite control as sender instead
    ''' of the inner box. The handlers in the control-events region re-raise each one with Me.
    ''' </summary>
    Public Delegate Sub ClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event Click As ClickEventHandler

    Public Delegate Sub DoubleClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event DoubleClick As DoubleClickEventHandler

    Public Delegate Sub EnterEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event Enter As EnterEventHandler

    Public Delegate Sub GotFocusEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event GotFocus As GotFocusEventHandler

    Public Delegate Sub InvalidatedEventHandler(ByVal sender As Object, ByVal e As InvalidateEventArgs)
    Public Shadows Event Invalidated As InvalidatedEventHandler

    Public Delegate Sub InvalidInputEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event InvalidInput As InvalidInputEventHandler

    Public Delegate Sub KeyDownEventHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Shadows Event KeyDown As KeyDownEventHandler

    Public Delegate Sub KeyExitEventHandler(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Shadows Event KeyExit As KeyExitEventHandler

    Public Delegate Sub KeyPressEventHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    Public Shadows Event KeyPress As KeyPressEventHandler

    Public Delegate Sub KeyUpEventHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Shadows Event KeyUp As KeyUpEventHandler

    Public Delegate Sub LeaveEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event Leave As LeaveEventHandler

    Public Delegate Sub LostFocusEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event LostFocus As LostFocusEventHandler

    Public Delegate Sub MouseDownEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Shadows Event MouseDown As MouseDownEventHandler

    Public Delegate Sub MouseEnterEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event MouseEnter As MouseEnterEventHandler

    Public Delegate Sub MouseHoverEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event MouseHover As MouseHoverEventHandler

    Public Delegate Sub MouseLeaveEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event MouseLeave As MouseLeaveEventHandler

    Public Delegate Sub MouseMoveEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Shadows Event MouseMove As MouseMoveEventHandler

    Public Delegate Sub MouseUpEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Shadows Event MouseUp As MouseUpEventHandler

    Public Delegate Sub MouseWheelEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Shadows Event MouseWheel As MouseWheelEventHandler

    Public Delegate Sub PaintEventHandler(ByVal sender As Object, ByVal e As PaintEventArgs)
    Public Shadows Event Paint As PaintEventHandler

    Public Delegate Sub ReadOnlyChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event ReadOnlyChanged As ReadOnlyChangedEventHandler

    Public Delegate Sub TextChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event TextChanged As TextChangedEventHandler

    Public Delegate Sub TextChangingEventHandler(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Shadows Event TextChanging As TextChangingEventHandler

    Public Delegate Sub ValidatingEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Shadows Event Validating As ValidatingEventHandler

    Public Delegate Sub ValidatedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event Validated As ValidatedEventHandler

    ''' <summary>
    ''' Carries only the chosen code. It is raised after SelectGuide has already written that code
    ''' into the box.
    ''' </summary>
    Public Delegate Sub GuideSelectedEventHandler(ByVal SelectCode As Object)
    Public Event GuideSelected As GuideSelectedEventHandler

#End Region

    ''' <summary>
    ''' IME helper. Load switches on its events for the inner box, and ResultString supplies the
    ''' reading used for guide searches.
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.Ime


#Region " コントロールイベント "

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Private Sub ZaiFwSwBumonIDTextEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' In the designer the host is not the input form, so the cast and IME hookup are skipped.
        If Me.DesignMode Then Exit Sub

        ' Resolves the parent form at load time, overwriting anything the lazy getter cached
        ' earlier.
        Me.m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)

        Me.Furigana.SetCausesImeEvent(Me.txtBumonCode, True)
    End Sub

    ''' <summary>
    ''' フォーカス消失時の処理
    ''' </summary>
    Private Sub ZaiFwSwBumonIDTextEditor_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Leave

        ' When focus has moved into the guide itself, the guide keeps this control as its target
        ' so a selection can still come back here. Otherwise the target is cleared.
        ' BindBackAfterLeave runs in both cases.
        If Me.m_ParentForm.BumonGuide.ContainsFocus = False Then
            Me.m_ParentForm.BumonGuide.TargetControl = Nothing
        End If
        Me.m_ParentForm.BumonGuide.BindBackAfterLeave(Me)

    End Sub
    
    ''' <summary>
    ''' Reading from the last IME result. It is kept until ImeEndComposition uses it, and that
    ''' method's Finally always resets it to empty.
    ''' </summary>
    Private ReadString As String = String.Empty

    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString

        Try

            ' The reading is stored without being acted on; ImeEndComposition decides whether to
            ' search.
            ReadString = e.ReadString

        Catch ex As Exception
            ' The message is shown to the user first, then the exception is rethrown to the
            ' caller.
            UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Throw
        End Try
    End Sub

    Private Sub txtBumonCode_ImeEndComposition() Handles txtBumonCode.ImeEndComposition
        Try
            ' Pending window messages are processed before ReadString is inspected.
            Application.DoEvents()
            ' Exits when read-only or disabled. The Finally block still clears ReadString, so a
            ' stale reading cannot trigger a later search.
            If Me.ReadOnly = False Then
                If Me.Enabled = False Then Exit Sub
            Else
                Exit Sub
            End If
            ' An empty reading does nothing. Otherwise the composed text is removed from the box
            ' and the reading is passed to the guide search instead of staying as a typed code.
            If ReadString <> String.Empty Then
                Me.txtBumonCode.Text = ""
                Me.m_ParentForm.BumonGuide.SearchGuide(Me.ReadString)
            End If
        Finally
            ReadString = String.Empty
        End Try
    End Sub

    Private Sub txtBumonCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtBumonCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.Enter
        ' The Enter event is re-raised to subscribers before the guide is touched.
        RaiseEvent Enter(Me, e)

        ' The display mode is pushed to the guide before it is shown, so the guide opens with data
        ' for this control's mode. This control is passed as the guide's target.
        Me.m_ParentForm.BumonGuide.DisplayMode = Me.m_DisplayMode
        Me.m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.Bumon, Me, False)

    End Sub

    Private Sub txtBumonCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtBumonCode_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtBumonCode.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtBumonCode_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBumonCode.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtBumonCode.KeyExit

        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBumonCode.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBumonCode.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub txtBumonCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtBumonCode_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtBumonCode.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtBumonCode_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtBumonCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtBumonCode_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtBumonCode.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub txtBumonCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBumonCode.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBumonCode.Validated
        RaiseEvent Validated(Me, e)
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' データソースにバインドするための内部IDを取得します
    ''' </summary>
    Public Function GetNaibuIDDBValue() As Object
        ' Converts the guide's -1 not-found value to DBNull for data binding. For example, an
        ' unknown code yields DBNull and a code found with ID 12 yields a boxed 12. Empty text is
        ' still sent to the guide here, unlike in GetBumonNaibuID.
        Dim IDValue As Integer = -1
        IDValue = Me.m_ParentForm.BumonGuide.GetBumonNaibuID(txtBumonCode.Text, Me.m_DisplayMode)
        If IDValue = -1 Then
            Return DBNull.Value
        Else
            Return IDValue
        End If
    End Function

    ''' <summary>
    ''' データソースからセットされる内部コードに対応するコードをテキストボックスにセットします
    ''' </summary>
    Public Sub SetNaibuIDDBValue(ByVal BumonNaibuID As Object)
        ' DBNull, Nothing and non-numeric input all clear the box, since IsNumeric(Nothing) is
        ' False.
        If BumonNaibuID Is DBNull.Value Then
            Me.txtBumonCode.DBValue = DBNull.Value
        Else
            If IsNumeric(BumonNaibuID) = False Then
                Me.txtBumonCode.DBValue = DBNull.Value
            Else
                Dim BumonInputRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
                ' CInt rounds to even, so 7.5 becomes 8 and 6.5 becomes 6 before the row lookup.
                Dim IDValue As Integer = CInt(BumonNaibuID)
                BumonInputRow = m_ParentForm.BumonGuide.GetSelectRow(IDValue, Me.m_DisplayMode)
                ' No matching row clears the box. A match shows that row's NBumonCode, the reverse
                ' of GetNaibuIDDBValue.
                If BumonInputRow Is Nothing Then
                    Me.txtBumonCode.DBValue = DBNull.Value
                Else
                    Me.txtBumonCode.DBValue = BumonInputRow.NBumonCode
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 部門コードに対応する部門内部IDを取得します
    ''' </summary>
    Public Function GetBumonNaibuID() As Integer
        ' Empty text returns -1 without asking the guide. Any other text returns whatever the
        ' guide reports for the current mode.
        If Me.Text.Length = 0 Then Return -1
        Return Me.m_ParentForm.BumonGuide.GetBumonNaibuID(txtBumonCode.Text, Me.m_DisplayMode)
    End Function

    ''' <summary>
    ''' 選択されている行を取得します。
    ''' </summary>
    Public Function GetSelectRow() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        ' Uses GetBumonNaibuID, so empty text sends -1 to the guide's row lookup.
        Return Me.m_ParentForm.BumonGuide.GetSelectRow(GetBumonNaibuID, Me.m_DisplayMode)
    End Function

    ''' <summary>
    ''' 外部ソース（戻り値）
    ''' </summary>
    Public Sub SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        ' Called by the guide with the chosen code. It is ignored when the control is read-only or
        ' disabled, so no text change and no GuideSelected event happen.
        If Me.ReadOnly = True Or Me.Enabled = False Then Exit Sub
        ' SelectCode is an Object, so it is converted to String implicitly when assigned to the
        ' box.
        Me.txtBumonCode.Text = SelectCode
        RaiseEvent GuideSelected(SelectCode)
    End Sub

    ''' <summary>
    ''' Both SetError overloads and ClearError delegate to the inner box, which owns the state
    ''' reported by IsError.
    ''' </summary>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        txtBumonCode.SetError()
    End Sub

    Public Sub SetError(ErrorCaption As String, ErrorText As String) Implements IJalnorexErrorControl.SetError
        txtBumonCode.SetError(ErrorCaption, ErrorText)
    End Sub

    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        txtBumonCode.ClearError()
    End Sub

    ''' <summary>
    ''' Selects the inner box's text, since the composite control itself holds no text of its own.
    ''' </summary>
    Public Sub SelectAll()
        Me.txtBumonCode.SelectAll()
    End Sub

#End Region

End Class
