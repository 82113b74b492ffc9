' A user control that pairs a code text box (txtInputKbn) with a label (lblInputKbn) showing the
' name that belongs to the entered code. Every path that changes the code ends in SetLabel.
' SetLabel looks the code up through the parent form's ShohizeiGuide and then either shows the
' row's name or clears both controls. On focus the label is hidden and the parent form opens the
' InputKbn guide. On leave the label returns and the guide is detached or bound back. Events from
' both inner controls are re-raised with this control as sender, and error display is delegated to
' the text box while the label is recoloured with its previous colours saved. m_ParentForm is only
' set in Load, so the lookup and the focus handlers depend on Load having run first.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input



Public Class ZaiFwSwInputKbnTextEditor
    Implements IZaiFwSwControlInterface, IJalnorexErrorControl


    ''' <summary>
    ''' Captured from ParentForm in Load. Until then it is Nothing, so SetLabel does nothing, and
    ''' the Enter and Leave handlers that dereference it assume Load has already run.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase
    ''' <summary>
    ''' When True, SetInputState keeps the label hidden whatever the focus state, so the text box
    ''' stays exposed permanently.
    ''' </summary>
    Private m_AlwaysEdit As Boolean = False
    ''' <summary>
    ''' Written by SetErrorColorForLabel immediately before the label turns red, and read back by
    ''' ClearError to restore the pre-error colours.
    ''' </summary>
    Private holdLabelBackColor As System.Drawing.Color
    Private holdLabelForeColor As System.Drawing.Color
    ''' <summary>
    ''' Only stored and returned by IsShowGuide; nothing in this class reads it to decide behaviour.
    ''' </summary>
    Private m_IsShowGuide As Boolean = True


#Region " デフォルト実装追加分 "

    ''' <summary>
    ''' Font of the editing text box, kept separate from LabelFont so the edit and display states
    ''' can use different faces; hidden from the property grid.
    ''' </summary>
    <Browsable(False)>
    <Description("入力時にテキストで表示するフォントです。")>
    <Category("Jalnorex")>
    <DefaultValue(GetType(Font), "ＭＳ ゴシック, 11.25pt")>
    Public Overloads Property TextFont As Font
        Get
            Return txtInputKbn.Font
        End Get
        Set(value As Font)
            txtInputKbn.Font = value
        End Set
    End Property

    <Browsable(False)>
    <Description("未入力時にテキストで表示するフォントです。")>
    <Category("Jalnorex")>
    <DefaultValue(GetType(Font), "MS UI Gothic, 11.25pt")>
    Public Overloads Property LabelFont As Font
        Get
            Return lblInputKbn.Font
        End Get
        Set(value As Font)
            lblInputKbn.Font = value
        End Set
    End Property


    ''' <summary>
    ''' Pushes the same colour into both child controls, so the label and text box always match the
    ''' container after this setter runs.
    ''' </summary>
    <DefaultValue(GetType(Color), "WindowText")>
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.ForeColor = value
            txtInputKbn.ForeColor = MyBase.ForeColor
            lblInputKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property


    ''' <summary>
    ''' Same propagation as ForeColor: the container, text box and label share one background
    ''' colour.
    ''' </summary>
    <DefaultValue(GetType(Color), "Window")>
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
            txtInputKbn.BackColor = MyBase.BackColor
            lblInputKbn.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' Affects only the text box. SelectGuide also checks it, so guide picks are ignored while
    ''' read-only.
    ''' </summary>
    <DefaultValue(False)>
    <Category("Jalnorex")>
    <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")>
    Public Property [ReadOnly] As Boolean
        Get
            Return txtInputKbn.ReadOnly
        End Get
        Set(value As Boolean)
            txtInputKbn.ReadOnly = value
        End Set
    End Property

#End Region

#Region " 既存編集テキストコントロールと同機能追加分 "

    ''' <summary>
    ''' After assigning, SetLabel re-validates the code, so a code the guide cannot resolve is wiped
    ''' back to an empty string. The text box's TextChanged handler also calls SetLabel, so one
    ''' assignment can run the lookup more than once.
    ''' </summary>
    <Browsable(True)>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    Public Overrides Property Text As String
        Get
            Return txtInputKbn.Text
        End Get
        Set(Value As String)
            txtInputKbn.Text = Value
            SetLabel()
        End Set
    End Property


    ''' <summary>
    ''' The name produced by the last SetLabel lookup; it returns the same value as GetInputKbnName.
    ''' </summary>
    <Description("ラベルテキストを取得します。")>
    <DefaultValue("")>
    <Category("Jalnorex")>
    Public ReadOnly Property DisplayText As String
        Get
            Return lblInputKbn.Text
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Setting the value re-runs SetLabel, so the label and any unresolvable code are refreshed
    ''' just as with Text.
    ''' </summary>
    <Description("ガイド内のデータセットを取得または設定します")>
    <DefaultValue("")>
    <Category("Jalnorex")>
    Public Property DBValue() As Object
        Get
            Return txtInputKbn.DBValue
        End Get
        Set(ByVal value As Object)
            txtInputKbn.DBValue = value
            SetLabel()
        End Set
    End Property

    ''' <summary>
    ''' Mirrors the colour onto the label border. Exactly SteelBlue switches the text box to
    ''' ModernBorder; any other colour, e.g. WindowFrame, resets ControlEffect to None.
    ''' </summary>
    <Browsable(True)>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    <DefaultValue(GetType(Color), "WindowFrame")>
    <Category("表示")>
    Public Property SingleBorderColor As System.Drawing.Color
        Get
            Return txtInputKbn.SingleBorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtInputKbn.SingleBorderColor = value
            lblInputKbn.Appearance.BorderColor = value
            If Object.Equals(value, Color.SteelBlue) Then
                txtInputKbn.ControlEffect = ControlEffect.ModernBorder
            Else
                txtInputKbn.ControlEffect = ControlEffect.None
            End If
        End Set
    End Property

    ''' <summary>
    ''' Applies to the text box only; the label's border is driven through SingleBorderColor
    ''' instead.
    ''' </summary>
    <Description("コントロールの境界線の種類を取得または設定します。")>
    <DefaultValue(GetType(BorderStyle), "FixedSingle")>
    <Category("表示")>
    Public Property BorderStyle As BorderStyle
        Get
            Return txtInputKbn.BorderStyle
        End Get
        Set(value As BorderStyle)
            txtInputKbn.BorderStyle = value
        End Set
    End Property

    ''' <summary>
    ''' Outside the designer the setter immediately reapplies the unfocused state, so label
    ''' visibility reflects the new mode without waiting for a focus change.
    ''' </summary>
    <Category("Jalnorex")>
    <DefaultValue(False)>
    <Description("コード固定モード(常に入力可能状態)かどうかを取得または設定します。")>
    Public Property AlwaysEdit As Boolean
        Get
            Return m_AlwaysEdit
        End Get
        Set(value As Boolean)
            m_AlwaysEdit = value
            If Not DesignMode Then
                SetInputState(False)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Pass-through of the text box's Modified flag, hidden from the property grid.
    ''' </summary>
    <Browsable(False)>
    Public Property Modified As Boolean
        Get
            Return txtInputKbn.Modified
        End Get
        Set(value As Boolean)
            txtInputKbn.Modified = value
        End Set
    End Property

#Region " ガイドがチェックするデフォルトプロパティ "

    ''' <summary>
    ''' Error state lives in the text box; SetError and ClearError use this as their guard.
    ''' </summary>
    Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
        Get
            Return txtInputKbn.IsError
        End Get
    End Property

    ''' <summary>
    ''' Plain stored flag exposed through the guide interface; default True.
    ''' </summary>
    Public Property IsShowGuide As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            Return m_IsShowGuide
        End Get
        Set(ByVal Value As Boolean)
            m_IsShowGuide = Value
        End Set
    End Property


    ''' <summary>
    ''' Focus colours are applied only to the text box, since the label is hidden while focused.
    ''' </summary>
    <DefaultValue(GetType(Color), "Window")>
    Public Property FocusBackColor As System.Drawing.Color
        Get
            Return txtInputKbn.FocusBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtInputKbn.FocusBackColor = value
        End Set
    End Property

    ''' <summary>
    ''' Text box only, like FocusBackColor.
    ''' </summary>
    <DefaultValue(GetType(Color), "Black")>
    Public Property FocusForeColor As System.Drawing.Color
        Get
            Return txtInputKbn.FocusForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtInputKbn.FocusForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Both of the label's disabled back-colour settings receive the same value, so a disabled
    ''' label matches the disabled text box.
    ''' </summary>
    <DefaultValue(GetType(Color), "Control")>
    Public Property DisabledBackColor As System.Drawing.Color
        Get
            Return txtInputKbn.DisabledBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtInputKbn.DisabledBackColor = value
            lblInputKbn.Appearance.BackColorDisabled = value
            lblInputKbn.Appearance.BackColorDisabled2 = value
        End Set
    End Property

    ''' <summary>
    ''' Shared by the text box and the label's disabled fore colour.
    ''' </summary>
    <DefaultValue(GetType(Color), "GrayText")>
    Public Property DisabledForeColor As System.Drawing.Color
        Get
            Return txtInputKbn.DisabledForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtInputKbn.DisabledForeColor = value
            lblInputKbn.Appearance.ForeColorDisabled = value
        End Set
    End Property

#End Region

#Region " デフォルトイベント "

    ''' <summary>
    ''' These Shadows declarations let subscribers receive inner-control events with this user
    ''' control as sender; the handlers below re-raise them.
    ''' </summary>
    Public Shadows Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Shadows Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Shadows Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Public Shadows Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Shadows Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Shadows Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Raised by SelectGuide after the picked code has been applied and looked up; carries the code
    ''' exactly as the guide passed it.
    ''' </summary>
    Public Event GuideSelected(ByVal SelectCode As Object)

#End Region

    ''' <summary>
    ''' The designer skips setup. At run time the label starts visible (unless AlwaysEdit) and the
    ''' parent form is captured. Text or DBValue assigned before this point gets no name lookup
    ''' until the next change.
    ''' </summary>
    Private Sub ZaiFwSwInputKbnTextEditor_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        If DesignMode Then
            Exit Sub
        End If
        SetInputState(False)
        m_ParentForm = Me.ParentForm
    End Sub

    ''' <summary>
    ''' Entering the control hides the label so the text box can be edited.
    ''' </summary>
    Private Sub ZaiFwSwInputKbnTextEditor_Enter(sender As Object, e As System.EventArgs) Handles MyBase.Enter
        SetInputState(True)
    End Sub

    ''' <summary>
    ''' The label is shown again first. The guide's target is cleared only when focus has not moved
    ''' into the guide itself, so clicking into the guide keeps it attached. BindBackAfterLeave runs
    ''' in both cases.
    ''' </summary>
    Private Sub ZaiFwSwInputKbnTextEditor_Leave(sender As Object, e As System.EventArgs) Handles MyBase.Leave
        SetInputState(False)

        If m_ParentForm.ShohizeiGuide.ContainsFocus = False Then
            m_ParentForm.ShohizeiGuide.TargetControl = Nothing
        End If
        m_ParentForm.ShohizeiGuide.BindBackAfterLeave(Me)
    End Sub

    Private Sub txtInputKbn_Click(sender As Object, e As System.EventArgs) Handles txtInputKbn.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtInputKbn_DoubleClick(sender As Object, e As System.EventArgs) Handles txtInputKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' After forwarding Enter, asks the parent form to display the InputKbn guide for this control.
    ''' </summary>
    Private Sub txtInputKbn_Enter(sender As Object, e As System.EventArgs) Handles txtInputKbn.Enter
        RaiseEvent Enter(Me, e)
        m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.InputKbn, Me, False)
    End Sub

    Private Sub txtInputKbn_GotFocus(sender As Object, e As System.EventArgs) Handles txtInputKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtInputKbn_Invalidated(sender As Object, e As System.Windows.Forms.InvalidateEventArgs) Handles txtInputKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtInputKbn_InvalidInput(sender As Object, e As System.EventArgs) Handles txtInputKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtInputKbn_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtInputKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub


    Private Sub txtInputKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtInputKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtInputKbn_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtInputKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtInputKbn_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtInputKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtInputKbn_Leave(sender As Object, e As System.EventArgs) Handles txtInputKbn.Leave
        RaiseEvent Leave(Me, e)
    End Sub


    Private Sub txtInputKbn_LostFocus(sender As Object, e As System.EventArgs) Handles txtInputKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtInputKbn_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtInputKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub


    Private Sub txtInputKbn_MouseEnter(sender As Object, e As System.EventArgs) Handles txtInputKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtInputKbn_MouseHover(sender As Object, e As System.EventArgs) Handles txtInputKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtInputKbn_MouseLeave(sender As Object, e As System.EventArgs) Handles txtInputKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtInputKbn_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtInputKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtInputKbn_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtInputKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtInputKbn_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtInputKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtInputKbn_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles txtInputKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtInputKbn_ReadOnlyChanged(sender As Object, e As System.EventArgs) Handles txtInputKbn.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    ''' <summary>
    ''' SetLabel runs before TextChanged is re-raised, so subscribers already see the updated
    ''' DisplayText. When SetLabel blanks an unresolvable code, the text changes again and this
    ''' handler can be re-entered.
    ''' </summary>
    Private Sub txtInputKbn_TextChanged(sender As Object, e As System.EventArgs) Handles txtInputKbn.TextChanged
        SetLabel()
        RaiseEvent TextChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Subscribers may cancel the change. Only an uncancelled edit clears the error state, so
    ''' typing removes the red highlight.
    ''' </summary>
    Private Sub txtInputKbn_TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtInputKbn.TextChanging
        RaiseEvent TextChanging(Me, e)
        If (e.Cancel = False) Then
            Me.ClearError()
        End If
    End Sub

    Private Sub txtInputKbn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtInputKbn.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtInputKbn_Validated(sender As Object, e As System.EventArgs) Handles txtInputKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub


    ''' <summary>
    ''' Label clicks are forwarded as the control's own Click, so callers need not distinguish which
    ''' child was hit.
    ''' </summary>
    Private Sub lblInputKbn_Click(sender As Object, e As System.EventArgs) Handles lblInputKbn.Click
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' Left or right presses on the label move focus into the text box, which triggers Enter and
    ''' hides the label; other buttons only forward the event.
    ''' </summary>
    Private Sub lblInputKbn_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblInputKbn.MouseDown

        If (e.Button = Windows.Forms.MouseButtons.Left OrElse _
            e.Button = Windows.Forms.MouseButtons.Right) Then
            txtInputKbn.Focus()
        End If

        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub lblInputKbn_MouseEnter(sender As Object, e As System.EventArgs) Handles lblInputKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub lblInputKbn_MouseHover(sender As Object, e As System.EventArgs) Handles lblInputKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub lblInputKbn_MouseLeave(sender As Object, e As System.EventArgs) Handles lblInputKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub lblInputKbn_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblInputKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    ''' <summary>
    ''' Returns the currently displayed name, i.e. the result of the last successful lookup.
    ''' </summary>
    Public Function GetInputKbnName() As String
        Return lblInputKbn.Text
    End Function

#Region " IZaiFwSwControlInterface "

    ''' <summary>
    ''' Called by the guide when an entry is picked. It is ignored while read-only or disabled, so
    ''' the guide cannot change a locked control.
    ''' </summary>
    Friend Sub SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide

        If Me.ReadOnly = True Or Me.Enabled = False Then
            Exit Sub
        End If

        ' Assigning Text fires TextChanged, which runs SetLabel; the explicit SetLabel call below
        ' repeats the lookup.
        txtInputKbn.Text = SelectCode
        SetLabel()
        RaiseEvent GuideSelected(SelectCode)
    End Sub

#End Region

#Region "        処理用メソッド"

    ''' <summary>
    ''' True means editing. With AlwaysEdit off, the label is visible exactly when not editing
    ''' (False → shown, True → hidden). With AlwaysEdit on, it is hidden for both values.
    ''' </summary>
    Private Sub SetInputState(ByVal TextEditorVisible As Boolean)
        If m_AlwaysEdit Then
            lblInputKbn.Visible = False
        Else
            lblInputKbn.Visible = Not TextEditorVisible
        End If
    End Sub

    ''' <summary>
    ''' Resolves the typed code to a name row. For example, text "12" becomes KbnCode 12 through
    ''' NullReplace.NInt, and an empty text keeps -1. A found row's name goes to the label; no row
    ''' clears both controls.
    ''' </summary>
    Private Sub SetLabel()
        If DesignMode Then
            Exit Sub
        End If
        ' Without the parent form there is no guide to query, so the lookup is skipped and the
        ' label keeps its old text.
        If m_ParentForm Is Nothing Then
            Exit Sub
        End If

        Dim SelectRecord As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim KbnCode As Integer = -1

        ' Empty text is not converted; the -1 initial value is passed to the lookup instead.
        If txtInputKbn.Text <> "" Then
            KbnCode = NullReplace.NInt(txtInputKbn.Text)
        End If

        SelectRecord = m_ParentForm.ShohizeiGuide.GetInputSelectRow(KbnCode)

        ' An unresolved code is removed from the text box, so only codes the guide recognises
        ' survive this method.
        If SelectRecord Is Nothing Then
            txtInputKbn.Text = ""
            lblInputKbn.Text = ""
        Else
            ' The label shows the row's KbnNameItemName3 column.
            lblInputKbn.Text = SelectRecord.KbnNameItemName3
        End If

    End Sub
#End Region

#Region "        IJalnorexErrorControl Interface"

    ''' <summary>
    ''' The guard keeps a second call from saving the already-red colours as the originals, which
    ''' would stop ClearError from restoring the real ones.
    ''' </summary>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        If IsError = True Then
            Exit Sub
        End If

        txtInputKbn.SetError()
        SetErrorColorForLabel(lblInputKbn)
    End Sub

    ''' <summary>
    ''' Same flow as the parameterless overload; the caption and text go to the text box's own
    ''' SetError.
    ''' </summary>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        If IsError Then
            Exit Sub
        End If

        txtInputKbn.SetError(ErrorCaption, ErrorText)
        SetErrorColorForLabel(lblInputKbn)
    End Sub

    ''' <summary>
    ''' Restoring only when an error is set guarantees the saved colours were captured by
    ''' SetErrorColorForLabel before they are written back.
    ''' </summary>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        If IsError = False Then
            Exit Sub
        End If

        txtInputKbn.ClearError()
        lblInputKbn.BackColor = holdLabelBackColor
        lblInputKbn.ForeColor = holdLabelForeColor
    End Sub
    ''' <summary>
    ''' Saves the current colours before painting red on white; reversing these steps would save the
    ''' error colours instead.
    ''' </summary>
    Private Sub SetErrorColorForLabel(ByVal myLabel As JalnorexLabel)
        holdLabelBackColor = myLabel.BackColor
        holdLabelForeColor = myLabel.ForeColor

        myLabel.BackColor = Color.FromArgb(255, 48, 48)
        myLabel.ForeColor = Color.White
    End Sub

#End Region
End Class
