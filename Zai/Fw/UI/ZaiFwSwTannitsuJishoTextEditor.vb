' A composite input control that wraps an inner GrapeCity text box and a label. It copies
' appearance and state settings onto the inner box and re-raises the box's events with itself as
' sender. It links the box to the parent form's TannitsuJishoGuide: entering shows the guide, and
' a finished IME composition searches the guide by the captured reading. It also converts between
' the box's text and a dictionary ID through that guide. Load must run first, because it stores
' the parent form that most handlers and the ID methods use. When the parent's "VerR07" flag is
' true, the label toggles between two numbering texts by click or by the Up/Down keys.
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class ZaiFwSwTannitsuJishoTextEditor
    Implements IZaiFwSwControlInterface
    Implements Framework.UI.IJalnorexErrorControl
    ''' <summary>
    ''' Set only in Load, and only outside design mode. Every member that uses it except
    ''' txtShiwakeJisho_KeyDown assumes it is already set.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase
    Private m_IsShowGuide As Boolean = True
    ''' <summary>
    ''' Reading string from the latest IME result, stored by Furigana_ResultString.
    ''' txtShiwakeJisho_ImeEndComposition uses it and then resets it in its Finally block, so one
    ''' reading is used for one composition at most.
    ''' </summary>
    Private ReadString As String = String.Empty

#Region "コントロールデリゲート"

    ''' <summary>
    ''' Font, ForeColor and BackColor store the value on the base control first and then copy it to
    ''' the inner box. The getters return the base value, so a value set directly on txtShiwakeJisho
    ''' is not reflected here.
    ''' </summary>
    Public Overrides Property Font As Font
        Set(ByVal Value As Font)
            MyBase.Font = value
            Me.txtShiwakeJisho.Font = Me.Font
        End Set
        Get
            Return MyBase.Font
        End Get
    End Property

    <System.ComponentModel.DefaultValue(GetType(Color), "WindowText")> _
    Public Overrides Property ForeColor() As Color
        Set(ByVal Value As Color)
            MyBase.ForeColor = Value
            txtShiwakeJisho.ForeColor = Me.ForeColor
        End Set
        Get
            Return MyBase.ForeColor
        End Get
    End Property

    <System.ComponentModel.DefaultValue(GetType(Color), "Window")> _
    Public Overrides Property BackColor As Color
        Set(ByVal Value As Color)
            MyBase.BackColor = Value
            txtShiwakeJisho.BackColor = Me.BackColor
        End Set
        Get
            Return MyBase.BackColor
        End Get
    End Property

    ''' <summary>
    ''' Has no backing field: it reads and writes the inner box's ReadOnly. SelectGuide and the IME
    ''' end handler check it before changing the text.
    ''' </summary>
    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.DefaultValue(False)> _
    Public Property [ReadOnly]() As Boolean
        Set(ByVal Value As Boolean)
            Me.txtShiwakeJisho.ReadOnly = Value
        End Set
        Get
            Return Me.txtShiwakeJisho.ReadOnly
        End Get
    End Property

    ''' <summary>
    ''' Proxies the inner box's text. GetJishoID resolves a dictionary ID from this text.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.[Visible])> _
    Overrides Property Text As String
        Set(value As String)
            txtShiwakeJisho.Text = value
        End Set
        Get
            Return txtShiwakeJisho.Text
        End Get
    End Property

    ''' <summary>
    ''' Forwards to the inner box's DBValue. SetJishoIDDBValue writes a looked-up code here rather
    ''' than the numeric ID.
    ''' </summary>
    <System.ComponentModel.DefaultValue("")> _
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.Description("ガイド内のデータセットを取得または設定します")> _
    Public Property DBValue() As Object
        Set(ByVal Value As Object)
            Me.txtShiwakeJisho.DBValue = Value
        End Set
        Get
            Return txtShiwakeJisho.DBValue
        End Get
    End Property

    <System.ComponentModel.DefaultValue(GetType(Color), "WindowFrame")> _
    <System.ComponentModel.Category("表示")> _
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.[Visible])> _
    Public Property SingleBorderColor() As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            Me.txtShiwakeJisho.SingleBorderColor = Value
            ' Only SteelBlue turns on the red control effect. Any other colour, for example
            ' Color.Red, sets ControlEffect.None, so the effect follows the border colour on each
            ' set.
            If Value.Equals(System.Drawing.Color.SteelBlue) Then
                Me.txtShiwakeJisho.ControlEffect = Global.GrapeCity.Win.Input.ControlEffect.Red
            Else
                Me.txtShiwakeJisho.ControlEffect = Global.GrapeCity.Win.Input.ControlEffect.None
            End If
        End Set
        Get
            Return txtShiwakeJisho.SingleBorderColor
        End Get
    End Property

    <System.ComponentModel.Category("表示")> _
    <System.ComponentModel.DefaultValue(GetType(System.Windows.Forms.BorderStyle), "FixedSingle")> _
    <System.ComponentModel.Description("コントロールの境界線の種類を取得または設定します。")> _
    Public Property BorderStyle() As System.Windows.Forms.BorderStyle
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            Me.txtShiwakeJisho.BorderStyle = Value
        End Set
        Get
            Return Me.txtShiwakeJisho.BorderStyle
        End Get
    End Property

    ''' <summary>
    ''' Declared Shadows, so code holding this control through a base-typed reference reaches the
    ''' base Modified and not the inner box's flag.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Shadows Property Modified() As Boolean
        Set(ByVal Value As Boolean)
            Me.txtShiwakeJisho.Modified = value
        End Set
        Get
            Return Me.txtShiwakeJisho.Modified
        End Get
    End Property

#End Region

#Region "プロフィールデリゲート"

    ''' <summary>
    ''' Error state is held entirely by the inner box, as are SetError and ClearError below.
    ''' </summary>
    Public ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            Return txtShiwakeJisho.IsError
        End Get
    End Property

#End Region

#Region "プロフィールデリゲート"
    ''' <summary>
    ''' Stored only in this class's own field and not passed to the inner box.
    ''' </summary>
    Public Property IsShowGuide As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Set(ByVal Value As Boolean)
            m_IsShowGuide = Value
        End Set
        Get
            Return m_IsShowGuide
        End Get
    End Property

    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Property FocusBackColor() As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            Me.txtShiwakeJisho.FocusBackColor = Value
        End Set
        Get
            Return Me.txtShiwakeJisho.FocusBackColor
        End Get
    End Property

    <System.ComponentModel.DefaultValue(GetType(Color), "Black")> _
    Public Property FocusForeColor() As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            Me.txtShiwakeJisho.FocusForeColor = Value
        End Set
        Get
            Return Me.txtShiwakeJisho.FocusForeColor
        End Get
    End Property

    <System.ComponentModel.DefaultValue(GetType(Color), "Control")> _
    Public Property DisabledBackColor() As Color
        Set(ByVal Value As Color)
            Me.txtShiwakeJisho.DisabledBackColor = Value
        End Set
        Get
            Return Me.txtShiwakeJisho.DisabledBackColor
        End Get
    End Property

    <System.ComponentModel.DefaultValue(GetType(Color), "GrayText")> _
    Public Property DisabledForeColor() As Color
        Set(ByVal Value As Color)
            Me.txtShiwakeJisho.DisabledForeColor = Value
        End Set
        Get
            Return Me.txtShiwakeJisho.DisabledForeColor
        End Get
    End Property

    ''' <summary>
    ''' False by default, and Load sets it to False again, so the label starts as "連番".
    ''' </summary>
    Private _DenpyoNumberNumbering As Boolean = False
    Public Property DenpyoNumberNumbering As Boolean
        Set(ByVal Value As Boolean)
            _DenpyoNumberNumbering = Value
            ' Writes the label on every set, even when the value is unchanged. True shows "同一番号"
            ' and False shows "連番".
            Me.lblSelectDenpyoNumber.Text = If(_DenpyoNumberNumbering, "同一番号", "連番")
        End Set
        Get
            Return _DenpyoNumberNumbering
        End Get
    End Property

    Private m_IsNumberingShow As Boolean = True
    <System.ComponentModel.DefaultValue(True)>
    Public Property IsNumberingShow As Boolean
        Set(Value As Boolean)
            ' The label's visibility changes only when the value actually changes. Load can hide
            ' the label directly without touching this field, so the field may read True while the
            ' label is hidden.
            If m_IsNumberingShow <> Value Then
                m_IsNumberingShow = Value
                lblSelectDenpyoNumber.Visible = m_IsNumberingShow

            End If
        End Set
        Get
            Return m_IsNumberingShow
        End Get
    End Property
#End Region

    ''' <summary>
    ''' These events are declared again on this control and raised from the inner box's handlers
    ''' below with Me as sender. Subscribers therefore see this control rather than txtShiwakeJisho.
    ''' </summary>
    Public Event Click(sender As Object, e As EventArgs)
    Public Event DoubleClick(sender As Object, e As EventArgs)
    Public Event Enter(sender As Object, e As EventArgs)
    Public Event GotFocus(sender As Object, e As EventArgs)
    Public Event Invalidated(sender As Object, e As InvalidateEventArgs)
    Public Event InvalidInput(sender As Object, e As EventArgs)
    Public Event KeyDown(sender As Object, e As KeyEventArgs)
    Public Event KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Event KeyPress(sender As Object, e As KeyPressEventArgs)
    Public Event KeyUp(sender As Object, e As KeyEventArgs)
    Public Event Leave(sender As Object, e As EventArgs)
    Public Event LostFocus(sender As Object, e As EventArgs)
    Public Event MouseDown(sender As Object, e As MouseEventArgs)
    Public Event MouseEnter(sender As Object, e As EventArgs)
    Public Event MouseHover(sender As Object, e As EventArgs)
    Public Event MouseLeave(sender As Object, e As EventArgs)
    Public Event MouseMove(sender As Object, e As MouseEventArgs)
    Public Event MouseUp(sender As Object, e As MouseEventArgs)
    Public Event MouseWheel(sender As Object, e As MouseEventArgs)
    Public Event Paint(sender As Object, e As PaintEventArgs)
    Public Event ReadOnlyChanged(sender As Object, e As EventArgs)
    Public Event TextChanged(sender As Object, e As EventArgs)
    Public Event TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Event Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
    Public Event Validated(sender As Object, e As EventArgs)

    ''' <summary>
    ''' Raised by SelectGuide after the selected code has been written into the box.
    ''' </summary>
    Public Event GuideSelected(ByVal SelectCode As Object)

    ''' <summary>
    ''' IME helper: Load registers the inner box with it, so composing in the box fires
    ''' ResultString.
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.Ime()

    Private Sub ZaiFwSwTannitsuJishoTextEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' At design time there is no real parent form, so all setup below is skipped.
            If Me.DesignMode = True Then Exit Sub

            ' Implicit conversion of the hosting form to frmZaiFwShiwakeInputBase. A host of
            ' another type makes this throw, and the Catch below reports it.
            m_ParentForm = Me.ParentForm

            Furigana.SetCausesImeEvent(Me.txtShiwakeJisho, True)
            DenpyoNumberNumbering = False

            ' The parent's default indexer is read as a Boolean flag. When it is false, the
            ' numbering label is hidden, the box is anchored to stretch sideways, and the control
            ' shrinks to the box's height so no empty label area remains.
            If Not m_ParentForm("VerR07") Then
                Me.lblSelectDenpyoNumber.Visible = False
                Me.txtShiwakeJisho.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                Me.Height = Me.txtShiwakeJisho.Height
            End If

        Catch EX As Exception
            Framework.UI.UIUtil.ShowErrorMessage("仕訳辞書入力コントロールのロード時の処理で例外が発生しました。", EX, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Stores only the reading. The search happens when composition ends, in
    ''' txtShiwakeJisho_ImeEndComposition.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ReadString = e.ReadString
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Rethrows after showing the message, so the IME caller also sees the failure.
            Throw
        End Try
    End Sub

    Private Sub txtShiwakeJisho_ImeEndComposition() Handles txtShiwakeJisho.ImeEndComposition
        Try
            ' Pumps pending window messages before ReadString is checked. The checks below rely on
            ' ResultString having already stored the reading.
            Application.DoEvents()
            ' Skips the search when the control is read-only, disabled, or has no reading. The
            ' Finally block still clears ReadString in each of these cases.
            If Not Me.ReadOnly Then
                If Me.Enabled = False Then Return
                If ReadString = String.Empty Then Return
            Else
                Return
            End If
            ' The typed text is cleared and the guide is searched by the reading. The lookup
            ' therefore uses the kana reading, not the characters the IME produced.
            Me.txtShiwakeJisho.Text = ""
            m_ParentForm.TannitsuJishoGuide.SearchGuide(ReadString)
        Finally
            ReadString = String.Empty
        End Try
    End Sub

    Private Sub ZaiFwSwTannitsuJishoTextEditor_Leave(sender As Object, e As EventArgs) Handles MyBase.Leave
        ' If focus has moved into the guide itself, the guide keeps this control as its target.
        ' Otherwise the target is detached. BindBackAfterLeave runs in both cases.
        If m_ParentForm.TannitsuJishoGuide.ContainsFocus = False Then
            m_ParentForm.TannitsuJishoGuide.TargetControl = Nothing
        End If
        m_ParentForm.TannitsuJishoGuide.BindBackAfterLeave(Me)
    End Sub

    Private Sub txtShiwakeJisho_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtShiwakeJisho.KeyDown
        Try
            ' The key handler can fire while the parent form is closing or not yet created, so
            ' each of these states exits before the form is used.
            If m_ParentForm Is Nothing Then Return
            If m_ParentForm.Disposing Then Return
            If m_ParentForm.IsDisposed Then Return
            If Not m_ParentForm.IsHandleCreated Then Return

            ' KeyData includes modifiers, so only a bare Down or Up matches; Shift+Down, for
            ' example, is ignored. Down selects True and Up selects False, and both are marked
            ' handled so the arrow does not also reach the box.
            If m_ParentForm("VerR07") Then
                If e.KeyData = Keys.Down Then
                    If Me.DenpyoNumberNumbering = False Then
                        Me.DenpyoNumberNumbering = True
                    End If
                    e.Handled = True
                End If

                If e.KeyData = Keys.Up Then
                    If Me.DenpyoNumberNumbering = True Then
                        Me.DenpyoNumberNumbering = False
                    End If
                    e.Handled = True
                End If
            End If

        Catch EX As Exception
            Framework.UI.UIUtil.ShowErrorMessage("仕訳辞書入力コントロールのキー押下時の処理で例外が発生しました。", EX, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub lblSelectDenpyoNumber_Click(sender As Object, e As EventArgs) Handles lblSelectDenpyoNumber.Click
        Try
            ' Toggles, so each click flips the label between its two texts.
            DenpyoNumberNumbering = Not DenpyoNumberNumbering
        Catch EX As Exception
            Framework.UI.UIUtil.ShowErrorMessage("仕訳辞書入力コントロールの伝票番号採番方法クリック時の処理で例外が発生しました。", EX, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtShiwakeJisho_SizeChanged(sender As Object, e As EventArgs) Handles txtShiwakeJisho.SizeChanged
        Try
            ' Keeps the inner box no wider than this control. Any exception during resizing is
            ' swallowed.
            If txtShiwakeJisho.Width > Me.Width Then
                txtShiwakeJisho.Width = Me.Width
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same width clamp for the label.
    ''' </summary>
    Private Sub lblSelectDenpyoNumber_SizeChanged(sender As Object, e As EventArgs) Handles lblSelectDenpyoNumber.SizeChanged
        Try
            If lblSelectDenpyoNumber.Width > Me.Width Then
                lblSelectDenpyoNumber.Width = Me.Width
            End If
        Catch ex As Exception

        End Try
    End Sub

#Region "イベント"
    Private Sub txtShiwakeJisho_Click(sender As Object, e As EventArgs) Handles txtShiwakeJisho.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_DoubleClick(sender As Object, e As EventArgs) Handles txtShiwakeJisho.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_Enter(sender As Object, e As EventArgs) Handles txtShiwakeJisho.Enter
        RaiseEvent Enter(Me, e)
        ' Shows the dictionary guide bound to this control. The IME mode then comes from the first
        ' BasicInfo row: ShiwakeJishoKbn True allows half-width katakana input, and any other
        ' value disables the IME. This assumes that row exists.
        m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.TannitsuJishoGuide, Me, False)
        If m_ParentForm.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn = True Then
            Me.txtShiwakeJisho.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
        Else
            Me.txtShiwakeJisho.ImeMode = Windows.Forms.ImeMode.Disable
        End If
    End Sub

    Private Sub txtShiwakeJisho_GotFocus(sender As Object, e As EventArgs) Handles txtShiwakeJisho.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_Invalidated(sender As Object, e As InvalidateEventArgs) Handles txtShiwakeJisho.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_InvalidInput(sender As Object, e As EventArgs) Handles txtShiwakeJisho.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShiwakeJisho.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtShiwakeJisho.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_KeyUp(sender As Object, e As KeyEventArgs) Handles txtShiwakeJisho.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_Leave(sender As Object, e As EventArgs) Handles txtShiwakeJisho.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_LostFocus(sender As Object, e As EventArgs) Handles txtShiwakeJisho.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_MouseDown(sender As Object, e As MouseEventArgs) Handles txtShiwakeJisho.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_MouseEnter(sender As Object, e As EventArgs) Handles txtShiwakeJisho.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_MouseHover(sender As Object, e As EventArgs) Handles txtShiwakeJisho.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_MouseLeave(sender As Object, e As EventArgs) Handles txtShiwakeJisho.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_MouseMove(sender As Object, e As MouseEventArgs) Handles txtShiwakeJisho.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_MouseUp(sender As Object, e As MouseEventArgs) Handles txtShiwakeJisho.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_MouseWheel(sender As Object, e As MouseEventArgs) Handles txtShiwakeJisho.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_Paint(sender As Object, e As PaintEventArgs) Handles txtShiwakeJisho.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_ReadOnlyChanged(sender As Object, e As EventArgs) Handles txtShiwakeJisho.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_TextChanged(sender As Object, e As EventArgs) Handles txtShiwakeJisho.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtShiwakeJisho.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtShiwakeJisho.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtShiwakeJisho_Validated(sender As Object, e As EventArgs) Handles txtShiwakeJisho.Validated
        RaiseEvent Validated(Me, e)
    End Sub
#End Region

    ''' <summary>
    ''' Maps the -1 sentinel from GetJishoID to DBNull. For example, an empty box gives DBNull, and
    ''' text the guide resolves to 12 gives the boxed Integer 12.
    ''' </summary>
    Public Function GetJishoIDDBValue() As Object
        Dim JishoID As Integer

        JishoID = GetJishoID()

        If JishoID = -1 Then
            Return DBNull.Value
        Else
            Return JishoID
        End If

    End Function

    ''' <summary>
    ''' DBNull, non-numeric input and an ID the guide cannot find all leave the box holding DBNull.
    ''' A found row puts its NJishoCode, not the ID, into the box.
    ''' </summary>
    Public Sub SetJishoIDDBValue(ByVal JishoID As Object)
        Dim JishoRow As ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow

        If JishoID Is DBNull.Value Then
            txtShiwakeJisho.DBValue = DBNull.Value
            Return
        End If

        If Not IsNumeric(JishoID) Then
            txtShiwakeJisho.DBValue = DBNull.Value
            Return
        End If

        JishoRow = m_ParentForm.TannitsuJishoGuide.GetSelectRow(JishoID)

        If JishoRow Is Nothing Then
            txtShiwakeJisho.DBValue = DBNull.Value
        Else
            txtShiwakeJisho.DBValue = JishoRow.NJishoCode
        End If

    End Sub

    ''' <summary>
    ''' An empty box returns -1 without consulting the guide. Otherwise the result comes entirely
    ''' from the guide's GetJishoID for the current text.
    ''' </summary>
    Public Function GetJishoID() As Integer

        '単一仕訳辞書登録済みかどうかを調べる

        If txtShiwakeJisho.Text = String.Empty Then
            Return -1
        Else
            Return m_ParentForm.TannitsuJishoGuide.GetJishoID(txtShiwakeJisho.Text)
        End If

    End Function

    Public Function GetSelectRow() As Data.ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow

        ' An empty box passes -1 to the guide, so the row returned then depends on how the guide
        ' treats -1.
        Return m_ParentForm.TannitsuJishoGuide.GetSelectRow(GetJishoID)

    End Function

    ''' <summary>
    ''' Same ID resolution as GetSelectRow, but returns the detail rows as an array.
    ''' </summary>
    Public Function GetSelectRow_Meisai() As Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow()
        Return m_ParentForm.TannitsuJishoGuide.GetSelectRow_Meisai(GetJishoID)
    End Function

    ''' <summary>
    ''' Called by the guide when an entry is picked.
    ''' </summary>
    Public Sub SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        ' A read-only or disabled control ignores the selection, so neither the text nor
        ' GuideSelected changes.
        If Me.ReadOnly = True Or Me.Enabled = False Then Exit Sub

        ' SelectCode is converted implicitly to String when assigned to the text.
        txtShiwakeJisho.Text = SelectCode

        RaiseEvent GuideSelected(SelectCode)
    End Sub

    ''' <summary>
    ''' Marks the error on the inner box, which is also where IsError reads it.
    ''' </summary>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        txtShiwakeJisho.SetError()
    End Sub

    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        txtShiwakeJisho.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' Clears the inner box's error state, so IsError then reflects the inner box again.
    ''' </summary>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        txtShiwakeJisho.ClearError()
    End Sub

End Class
