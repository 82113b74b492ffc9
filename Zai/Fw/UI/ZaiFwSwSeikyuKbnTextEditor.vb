' Combines a code editor (txtSeikyuKbn) and a name label laid over it (lblSeikyuKbn) into one
' input. The label shows the resolved name while the control is idle and is hidden on Enter so the
' editor can be typed into. Every code lookup goes through the parent form's ShohizeiGuide, which
' is captured at Load, so Text, Code, DBValue and GetSeikyuKbnData need Load to have run first.
' Whenever the editor text changes, SetLabel resolves the code and either shows the row's name or
' blanks both editor and label. Child events are re-raised with this control as sender, guide
' picks arrive through SelectGuide, and the error state sits on the editor while the label is
' recolored and later restored from saved colors.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Public Class ZaiFwSwSeikyuKbnTextEditor
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    Implements IZaiFwSwControlInterface
    Implements Framework.UI.IJalnorexErrorControl

    ''' <summary>
    ''' Parent input form, taken from ParentForm at Load; its ShohizeiGuide serves every lookup and
    ''' the guide display. It stays Nothing in the designer and before Load.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase
    ''' <summary>
    ''' Read by SetInputState: while True the label is hidden whatever the focus state.
    ''' </summary>
    Private m_AlwaysEdit As Boolean = False 'コード固定モード(常に入力可能状態) True:固定, False:マウス移動とフォーカスでのモード切り替え
    ''' <summary>
    ''' Label colors saved by SetErrorColorForLabel just before it paints the error colors, and
    ''' written back by ClearError; they only hold meaningful values while IsError is True.
    ''' </summary>
    Private holdLabelBackColor As System.Drawing.Color
    Private holdLabelForeColor As System.Drawing.Color
    ''' <summary>
    ''' Backs the IsShowGuide interface property; it starts True and this class only stores and
    ''' returns it.
    ''' </summary>
    Private m_IsShowGuide As Boolean = True

    ''' <summary>
    ''' When True, SetLabel shows the row's MasterHyojiName instead of HyojiName.
    ''' </summary>
    Private _IsSeikyuKbnMaster As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "イベント宣言"
    ''' <summary>
    ''' These events mirror those of the inner editor and label; the handlers below re-raise them
    ''' with this control as sender, so subscribers see one control instead of its two parts.
    ''' </summary>
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ''' <summary>
    ''' KeyExit is a GrapeCity input event and is forwarded with its arguments unchanged.
    ''' </summary>
    Public Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Public Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' ロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSwSeikyuKbnTextEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The designer has no parent input form, so the state setup and the cast are skipped
        ' there.
        If Me.DesignMode = True Then Exit Sub
        ' Starts idle, with the label shown over the editor unless AlwaysEdit is set.
        SetInputState(False)
        ' CType throws if the host form is not a frmZaiFwShiwakeInputBase or a type derived from
        ' it.
        Me.m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)
    End Sub

    ''' <summary>
    ''' Enterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSwSeikyuKbnTextEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        ' Focus entering any part of the control hides the label, so the editor is reachable for
        ' typing.
        SetInputState(True)

    End Sub

    ''' <summary>
    ''' Leaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSwSeikyuKbnTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' Back to idle, so the label shows the resolved name again.
        SetInputState(False)
        ' If focus moved into the guide itself, the guide keeps this control as TargetControl;
        ' otherwise that link is cleared.
        If Me.m_ParentForm.ShohizeiGuide.ContainsFocus = False Then
            Me.m_ParentForm.ShohizeiGuide.TargetControl = Nothing
        End If
        ' Called on every leave, whether or not the target was cleared above.
        Me.m_ParentForm.ShohizeiGuide.BindBackAfterLeave(Me)

    End Sub

#End Region

#Region "テキストエディットイベント"

    ''' <summary>
    ''' テキストエディットのClickイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.Click
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのDoubleClickイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.Enter
        ' Outer Enter handlers run first, then the guide for this input is shown through the
        ' parent form.
        RaiseEvent Enter(Me, e)

        'ガイド表示
        Me.m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.SeikyuKbn, Me, False)

    End Sub

    ''' <summary>
    ''' テキストエディットのGotFocusイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのInvalidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtSeikyuKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのInvalidInputイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのKeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSeikyuKbn.KeyDown
        ' The same KeyEventArgs object is passed on, so an outer handler that sets Handled changes
        ' what the editor sees.
        RaiseEvent KeyDown(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtSeikyuKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのKeyPressイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSeikyuKbn.KeyPress
        ' The same KeyPressEventArgs object is passed on, so setting Handled in an outer handler
        ' applies to the editor's key press.
        RaiseEvent KeyPress(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのKeyUpイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSeikyuKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのLostFocusイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのMouseDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSeikyuKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのMouseEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのMouseHoverイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのMouseLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのMouseMoveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSeikyuKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのMouseUpイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSeikyuKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのMouseWheelイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSeikyuKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのPaintイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtSeikyuKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのReadOnlyChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのTextChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.TextChanged
        ' The label is refreshed before outer TextChanged handlers run, so they already see the
        ' new DisplayText; SetLabel may also blank the editor when the code has no row.
        Me.SetLabel()
        RaiseEvent TextChanged(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのTextChangingイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtSeikyuKbn.TextChanging
        ' Outer handlers get the first chance to cancel. A cancelled change keeps the current
        ' error mark, and any other change clears it, so editing removes the error display.
        RaiseEvent TextChanging(Me, e)
        If (e.Cancel) Then
            Return
        End If
        Me.ClearError()
    End Sub

    ''' <summary>
    ''' テキストエディットのValidatingイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSeikyuKbn.Validating
        ' The same CancelEventArgs is passed on, so an outer handler that sets Cancel cancels the
        ' editor's validation.
        RaiseEvent Validating(Me, e)
    End Sub

    ''' <summary>
    ''' テキストエディットのValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSeikyuKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeikyuKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub

#End Region

#Region "ラベルイベント"
    ''' <summary>
    ''' ラベルのClickイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblSeikyuKbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSeikyuKbn.Click
        ' A click on the label is reported as the same Click event as a click on the editor.
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' ラベルのMouseDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblSeikyuKbn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSeikyuKbn.MouseDown
        ' A left or right press on the label moves focus to the editor, which raises Enter and
        ' hides the label; other buttons only pass the event on.
        If (e.Button = MouseButtons.Left OrElse e.Button = MouseButtons.Right) Then
            Me.txtSeikyuKbn.Focus()
        End If
        RaiseEvent MouseDown(Me, e)
    End Sub

    ''' <summary>
    ''' ラベルのMouseEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblSeikyuKbn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSeikyuKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    ''' <summary>
    ''' ラベルのMouseHoverイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblSeikyuKbn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSeikyuKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    ''' <summary>
    ''' ラベルのMouseLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblSeikyuKbn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSeikyuKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    ''' <summary>
    ''' ラベルのMouseMoveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblSeikyuKbn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSeikyuKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

#End Region

#Region "コントロールプロパティ"

    ''' <summary>
    ''' Font of the editor, which is visible while the control is in input state; LabelFont covers
    ''' the idle label.
    ''' </summary>
    <DefaultValue(GetType(System.Drawing.Font), "ＭＳ ゴシック, 11.25pt")> _
    <Description("入力時にテキストで表示するフォントです。")> _
    <Browsable(False)> _
    <Category("Jalnorex")> _
    Public Property TextFont() As Font
        Get
            Return Me.txtSeikyuKbn.Font
        End Get
        Set(ByVal Value As Font)
            Me.txtSeikyuKbn.Font = Value
        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue(GetType(System.Drawing.Font), "MS UI Gothic, 11.25pt")> _
    <Description("未入力時にテキストで表示するフォントです。")> _
    <Browsable(False)> _
    Public Property LabelFont() As Font
        Get
            Return Me.lblSeikyuKbn.Font
        End Get
        Set(ByVal Value As Font)
            Me.lblSeikyuKbn.Font = Value
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.ForeColor = Value
            ' Applied to both children, so the editor and the label share the color whichever one
            ' is showing.
            Me.txtSeikyuKbn.ForeColor = MyBase.ForeColor
            Me.lblSeikyuKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.BackColor = Value
            ' Applied to both children for the same reason as ForeColor.
            Me.txtSeikyuKbn.BackColor = MyBase.BackColor
            Me.lblSeikyuKbn.BackColor = MyBase.BackColor
        End Set
    End Property

    <DefaultValue(False)> _
    <Category("Jalnorex")> _
    <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            ' Only the editor's ReadOnly is used; SelectGuide checks it too and ignores guide
            ' picks while it is True.
            Return Me.txtSeikyuKbn.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Me.txtSeikyuKbn.ReadOnly = Value
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    <Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            ' Blank or whitespace-only editor text gives an empty string without a lookup.
            If Me.txtSeikyuKbn.Text.Trim = String.Empty Then Return String.Empty
            ' Text returns the row's SeikyuKbn, not the digits in the editor. For editor text "3"
            ' it returns the SeikyuKbn of the row that the code lookup finds for "3", or an empty
            ' string when there is none.
            Dim tmpSeikyuCodeRow As Data.ZaiFwSeikyuKbnData = Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(Me.txtSeikyuKbn.Text)
            If tmpSeikyuCodeRow Is Nothing Then
                Return String.Empty
            Else
                Return tmpSeikyuCodeRow.SeikyuKbn
            End If
        End Get
        Set(ByVal Value As String)
            ' The setter resolves Value through the same code lookup, then writes the row's Code
            ' back to the editor, or empties the editor when no row is found.
            Dim tmpSeikyuCodeRow As Data.ZaiFwSeikyuKbnData = Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(Value)
            If tmpSeikyuCodeRow Is Nothing Then
                Me.txtSeikyuKbn.Text = String.Empty
            Else
                Me.txtSeikyuKbn.Text = tmpSeikyuCodeRow.Code.ToString
            End If
            ' The label is refreshed explicitly; the text assignment above may already have
            ' triggered it through TextChanged.
            Me.SetLabel()
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public Property Code() As Integer?
        Get
            ' Returns Nothing when the lookup finds no row for the editor text.
            Dim tmpSeikyuCodeRow As Data.ZaiFwSeikyuKbnData = Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(Me.txtSeikyuKbn.Text)
            If tmpSeikyuCodeRow Is Nothing Then
                Return Nothing
            Else
                Return tmpSeikyuCodeRow.Code
            End If
        End Get
        Set(ByVal Value As Integer?)
            ' A Nothing value becomes an empty string through Nullable ToString, so it reaches the
            ' lookup as empty text.
            Dim tmpSeikyuCodeRow As Data.ZaiFwSeikyuKbnData = Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(Value.ToString)
            If tmpSeikyuCodeRow Is Nothing Then
                Me.txtSeikyuKbn.Text = String.Empty
            Else
                Me.txtSeikyuKbn.Text = tmpSeikyuCodeRow.Code.ToString
            End If
            Me.SetLabel()
        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue("")> _
    <Description("ラベルテキストを取得します。")> _
    Public ReadOnly Property DisplayText() As String
        Get
            ' The name resolved by the last SetLabel; it is the same value as GetSeikyuKbnName.
            Return Me.lblSeikyuKbn.Text
        End Get
    End Property

    <Description("ガイド内のデータセットを取得または設定します")> _
    <Category("Jalnorex")> _
    <DefaultValue("")> _
    Public Property DBValue() As Object
        Get
            ' The getter checks in this order: an editor already holding DBNull returns that,
            ' blank text returns DBNull, and otherwise the row's SeikyuKbn is returned, or DBNull
            ' when the code has no row.
            If Me.txtSeikyuKbn.DBValue Is DBNull.Value Then Return Me.txtSeikyuKbn.DBValue
            If Me.txtSeikyuKbn.Text.Trim = String.Empty Then Return DBNull.Value
            Dim tmpSeikyuCodeRow As Data.ZaiFwSeikyuKbnData = Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(Me.txtSeikyuKbn.Text)
            If tmpSeikyuCodeRow Is Nothing Then
                Return DBNull.Value
            Else
                Return tmpSeikyuCodeRow.SeikyuKbn
            End If
        End Get
        Set(ByVal Value As Object)
            ' The setter takes a SeikyuKbn, not a code. It finds the row with
            ' GetSeikyuKbnSelectRow and shows that row's Code in the editor, while DBNull goes to
            ' the editor unchanged.
            If Value Is DBNull.Value Then
                Me.txtSeikyuKbn.DBValue = Value
            Else
                ' CStr needs Value to be convertible to String, otherwise it throws.
                Dim tmpSeikyuKbnRow As Data.ZaiFwSeikyuKbnData = Me.m_ParentForm.ShohizeiGuide.GetSeikyuKbnSelectRow(CStr(Value))
                If tmpSeikyuKbnRow Is Nothing Then
                    Me.txtSeikyuKbn.Text = String.Empty
                Else
                    Me.txtSeikyuKbn.Text = tmpSeikyuKbnRow.Code.ToString
                End If
            End If

            ' Runs on the DBNull path too, so the label follows the editor in every branch.
            Me.SetLabel()
        End Set
    End Property

    <Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    <Category("表示")> _
    <DefaultValue(GetType(System.Drawing.Color), "WindowFrame")> _
    Public Property SingleBorderColor() As Color
        Get
            Return Me.txtSeikyuKbn.SingleBorderColor
        End Get
        Set(ByVal Value As Color)
            Me.txtSeikyuKbn.SingleBorderColor = Value
            ' The label border follows the editor border color.
            Me.lblSeikyuKbn.Appearance.BorderColor = Value
            ' SteelBlue is the one color that switches the editor to the FlatSingle effect; any
            ' other color gives Single.
            If Value = Color.SteelBlue Then
                Me.txtSeikyuKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatSingle
            Else
                Me.txtSeikyuKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Single
            End If
        End Set
    End Property

    <Category("表示")> _
    <Description("コントロールの境界線の種類を取得または設定します。")> _
    <DefaultValue(GetType(System.Windows.Forms.BorderStyle), "FixedSingle")> _
    Public Property BorderStyle() As BorderStyle
        Get
            Return Me.txtSeikyuKbn.BorderStyle
        End Get
        Set(ByVal Value As BorderStyle)
            ' Only the editor's border style changes; the label keeps its own.
            Me.txtSeikyuKbn.BorderStyle = Value
        End Set
    End Property

    <DefaultValue(False)> _
    <Category("Jalnorex")> _
    <Description("コード固定モード(常に入力可能状態)かどうかを取得または設定します。")> _
    Public Property AlwaysEdit() As Boolean
        Get
            Return m_AlwaysEdit
        End Get
        Set(ByVal Value As Boolean)
            m_AlwaysEdit = Value
            ' The value is kept in design mode, but label visibility is only updated at run time.
            ' SetInputState(False) then gives the idle state: the label is hidden when the new
            ' value is True and shown when it is False.
            If Me.DesignMode = True Then Exit Property
            ' ラベル表示の場合には入力可能状態にするために非表示にする
            SetInputState(False)
        End Set
    End Property

    <Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            ' This is the editor's flag; the label never affects it.
            Return Me.txtSeikyuKbn.Modified
        End Get
        Set(ByVal Value As Boolean)
            Me.txtSeikyuKbn.Modified = Value
        End Set
    End Property

    <Browsable(False)> _
    ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            ' The error state lives on the editor, and SetError and ClearError use it as their
            ' guard.
            Return Me.txtSeikyuKbn.IsError
        End Get
    End Property

    Public Property IsShowGuide() As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            Return Me.m_IsShowGuide
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsShowGuide = Value
        End Set
    End Property

#Region "入力状態中に色を変えるかどうか"
    <DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Property FocusBackColor() As System.Drawing.Color
        Get
            ' The focus colors apply to the editor only, since the label is hidden while the
            ' control has focus.
            Return Me.txtSeikyuKbn.FocusBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtSeikyuKbn.FocusBackColor = Value
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Color), "Black")> _
    Public Property FocusForeColor() As System.Drawing.Color
        Get
            Return Me.txtSeikyuKbn.FocusForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtSeikyuKbn.FocusForeColor = Value
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Color), "Control")> _
    Public Property DisabledBackColor() As System.Drawing.Color
        Get
            Return Me.txtSeikyuKbn.DisabledBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtSeikyuKbn.DisabledBackColor = Value
            ' The disabled background goes to the editor and to both disabled back-color entries
            ' of the label, so a disabled control looks the same in either state.
            Me.lblSeikyuKbn.Appearance.BackColorDisabled = Value
            Me.lblSeikyuKbn.Appearance.BackColorDisabled2 = Value
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Color), "GrayText")> _
    Public Property DisabledForeColor() As System.Drawing.Color
        Get
            Return Me.txtSeikyuKbn.DisabledForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtSeikyuKbn.DisabledForeColor = Value
            ' The label also gets the disabled fore color.
            Me.lblSeikyuKbn.Appearance.ForeColorDisabled = Value
        End Set
    End Property


#End Region
    ''' <summary>
    ''' Only SetLabel reads this flag, and changing it does not refresh the label until the next
    ''' SetLabel.
    ''' </summary>
    <Description("請求区分をマスタ用の名称で表示するかを設定します。")> _
    <Category("Jalnorex")> _
    Public Property IsSeikyuKbnMaster() As Boolean
        Get
            Return Me._IsSeikyuKbnMaster
        End Get
        Set(ByVal value As Boolean)
            Me._IsSeikyuKbnMaster = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' 請求区分名称を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetSeikyuKbnName() As String
        ' Returns the label text, so it is empty until SetLabel has resolved a row.
        Return Me.lblSeikyuKbn.Text
    End Function

#Region "コントロールデリゲート"

    ''' <summary>
    ''' ガイドから選択時に発生するデリゲート
    ''' </summary>
    ''' <param name="SelectCode">選択されたコードオブジェクト</param>
    ''' <remarks></remarks>
    Public Event GuideSelected(ByVal SelectCode As Object)

    ''' <summary>
    ''' Guide引数選択時の処理
    ''' </summary>
    ''' <param name="SelectCode">選択されたコードオブジェクト</param>
    ''' <remarks></remarks>
    Friend Sub SelectGuide(ByVal SelectCode As Object)
        ' Picks are ignored while the control is read-only or disabled; the text, the label and
        ' GuideSelected all stay unchanged then.
        If Me.ReadOnly = True Or Me.Enabled = False Then
            Exit Sub
        End If
        ' 引数選択
        Me.txtSeikyuKbn.Text = CStr(SelectCode)
        ' ラベルセット
        Me.SetLabel()
        ' Raised after the text and label are updated, carrying the unconverted selection object;
        ' the text assignment above also triggers TextChanged, so SetLabel runs there as well.
        RaiseEvent GuideSelected(SelectCode)
    End Sub
    ''' <summary>
    ''' Interface entry point for the guide; it forwards to SelectGuide so both paths share the same
    ''' checks.
    ''' </summary>
    Private Sub SelectGuideImplements(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        Me.SelectGuide(SelectCode)
    End Sub
#End Region

    ''' <summary>
    ''' 入力状態にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInputState(ByVal TextEditorVisible As Boolean)
        ' Only the label's visibility is switched and the editor stays underneath. With AlwaysEdit
        ' False, True hides the label to expose the editor and False shows the label; with
        ' AlwaysEdit True the label stays hidden either way.
        If (Me.m_AlwaysEdit) Then
            ' 入力可能状態にするために非表示にする
            Me.lblSeikyuKbn.Visible = False
        Else
            Me.lblSeikyuKbn.Visible = Not TextEditorVisible
        End If
    End Sub


    ''' <summary>
    ''' ラベルセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetLabel()

        ' SetLabel is called from property setters and TextChanged, which can run in the designer
        ' or before Load has set m_ParentForm; both cases exit without touching the text.
        If Me.DesignMode = True Then Exit Sub
        If Me.m_ParentForm Is Nothing Then Exit Sub

        ' -1 is the code looked up when the editor is empty.
        Dim ninCode As Integer = -1
        Dim mySeikyuRow As ZaiFwSeikyuKbnData


        If Not Me.txtSeikyuKbn.Text = "" Then
            ' The editor text passes through NullReplace.NInt and back to a string before the
            ' lookup, so the key is the integer form held in ninCode.
            ninCode = NullReplace.NInt(Me.txtSeikyuKbn.Text)
        End If
        mySeikyuRow = Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(ninCode.ToString)

        ' With no row, both editor and label are blanked, so a code without a row never stays in
        ' the editor. Clearing a non-empty editor raises TextChanged, and this method then runs
        ' once more with empty text.
        If mySeikyuRow Is Nothing Then
            Me.txtSeikyuKbn.Text = ""
            Me.lblSeikyuKbn.Text = ""
        Else
            ' The label name depends on IsSeikyuKbnMaster: MasterHyojiName when True and HyojiName
            ' otherwise.
            If Me.IsSeikyuKbnMaster Then
                Me.lblSeikyuKbn.Text = mySeikyuRow.MasterHyojiName
            Else
                Me.lblSeikyuKbn.Text = mySeikyuRow.HyojiName
            End If
        End If

    End Sub

#Region "エラーコントロール"
    ''' <summary>
    ''' ErrorProviderにエラーマーク表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        ' The IsError guard stops a second SetError from saving the error colors as the colors to
        ' restore.
        If Me.IsError = False Then
            Me.txtSeikyuKbn.SetError()
            SetErrorColorForLabel(Me.lblSeikyuKbn)
        End If
    End Sub

    ''' <summary>
    ''' エラーメッセージ表示
    ''' </summary>
    ''' <param name="ErrorCaption"></param>
    ''' <param name="ErrorText"></param>
    ''' <remarks></remarks>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        ' Same guard as the parameterless overload; the caption and the text are handed to the
        ' editor's SetError.
        If Me.IsError = False Then
            Me.txtSeikyuKbn.SetError(ErrorCaption, ErrorText)
            SetErrorColorForLabel(Me.lblSeikyuKbn)
        End If
    End Sub

    ''' <summary>
    ''' エラークリア（ラベルの色を戻す）
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        ' Acts only while in error, restoring the label colors saved by SetErrorColorForLabel;
        ' every uncancelled TextChanging reaches it.
        If Me.IsError = True Then
            Me.txtSeikyuKbn.ClearError()
            Me.lblSeikyuKbn.BackColor = holdLabelBackColor
            Me.lblSeikyuKbn.ForeColor = holdLabelForeColor
        End If
    End Sub

    ''' <summary>
    ''' ラベルに赤出力でエラーを表す
    ''' </summary>
    ''' <param name="myLabel"></param>
    ''' <remarks></remarks>
    Private Sub SetErrorColorForLabel(ByVal myLabel As Framework.UI.JalnorexLabel)
        ' The colors are saved before being overwritten so ClearError can put them back; this must
        ' happen only once per error, which the callers' IsError check ensures.
        holdLabelBackColor = myLabel.BackColor
        holdLabelForeColor = myLabel.ForeColor

        ' Error look is a red background with white text.
        myLabel.BackColor = Color.FromArgb(255, 48, 48)
        myLabel.ForeColor = Color.White
    End Sub
#End Region

    ''' <summary>
    ''' Looks up the raw editor text, unlike SetLabel, which converts it through NInt first. It
    ''' returns whatever row the guide finds, or Nothing, and needs m_ParentForm to be set.
    ''' </summary>
    Public Function GetSeikyuKbnData() As ZaiFwSeikyuKbnData
        Return Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(Me.txtSeikyuKbn.Text)
    End Function


End Class
