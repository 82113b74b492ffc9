' Combines a code text editor and an overlay label into one input control. While focus is outside,
' the label shows the name of the Zeiritsu row whose input number is typed in the editor; on entry
' the label is hidden so the editor can be typed into. Every code lookup goes through the
' ShohizeiGuide of the hosting form, which is captured on Load, so the label refresh, DBValue,
' GetZeiRitsu and guide display all depend on that form being a frmZaiFwShiwakeInputBase. The
' editor holds the input number, while DBValue converts to and from the row's ZeiritsuKbn. Child
' events are re-raised with the wrapper as sender, and error colouring covers both children, with
' the label's previous colours saved so ClearError can restore them.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwSwZeiRitsuKbnTextEditor
    Inherits ZaiFwUserControlBase
    Implements IZaiFwSwControlInterface, IJalnorexErrorControl

    ''' <summary>
    ''' Hosting form captured on Load. SetLabel skips its work while this is Nothing, but Leave,
    ''' DBValue, GetZeiRitsu and the editor's Enter handler use it directly, so they need Load to
    ''' have run first.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase
    ''' <summary>
    ''' When True, SetInputState keeps the label hidden in every state, so the editor is always the
    ''' visible part.
    ''' </summary>
    Private m_AlwaysEdit As Boolean = False
    ''' <summary>
    ''' Label colours saved by SetErrorColorForLabel just before it paints the error colours, and
    ''' written back by ClearError.
    ''' </summary>
    Private holdLabelBackColor As Color
    Private holdLabelForeColor As Color
    ''' <summary>
    ''' Backs IsShowGuide; starts as True.
    ''' </summary>
    Private m_IsShowGuide As Boolean = True

    Public Sub New()
        ' コントロール デザイナーまたは初期設定での使用をサポートします。
        Me.InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#Region "入力欄"

    ''' <summary>
    ''' These Shadows events are raised from the inner editor and label handlers with Me as sender,
    ''' so subscribers see this wrapper rather than its children.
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
    ''' Raised by SelectGuide after the text and label are updated, carrying the code exactly as it
    ''' was passed in.
    ''' </summary>
    Public Event GuideSelected(ByVal SelectCode As Object)

    ''' <summary>
    ''' Skipped in the designer, where there is no hosting form. At runtime the label is shown
    ''' first, then the parent form is cast; CType throws if the parent form is of another type.
    ''' </summary>
    Private Sub ZaiFwSwInputKbnTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode = True Then
            Exit Sub
        End If

        ' 画面コントロールの状態を変更（必須）
        SetInputState(False)
        ' Must be set before any lookup through ShohizeiGuide; SetLabel returns early until it is.
        m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)
    End Sub
    ''' <summary>
    ''' Focus entering anywhere in the wrapper hides the label, unless AlwaysEdit already keeps it
    ''' hidden.
    ''' </summary>
    Private Sub ZaiFwSwInputKbnTextEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        ' 画面コントロールの状態を変更（必須）
        SetInputState(True)
    End Sub
    Private Sub ZaiFwSwInputKbnTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' 画面コントロールの状態を変更（必須）
        SetInputState(False)
        ' The guide's target is dropped only when focus did not move into the guide itself, so
        ' clicking into the guide keeps it bound to this control.
        If m_ParentForm.ShohizeiGuide.ContainsFocus = False Then
            m_ParentForm.ShohizeiGuide.TargetControl = Nothing
        End If
        ' Called on every leave, whether or not the target was cleared just above.
        m_ParentForm.ShohizeiGuide.BindBackAfterLeave(Me)
    End Sub

    Private Sub txtZeiRitsuKbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.Click
        RaiseEvent Click(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub
    ''' <summary>
    ''' Enter is re-raised first, then the hosting form is asked to show the Shohizei guide for this
    ''' control.
    ''' </summary>
    Private Sub txtZeiRitsuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.Enter
        RaiseEvent Enter(Me, e)

		' 消費税ガイド表示
		m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.Shohizei, Me, False)
	End Sub
    Private Sub txtZeiRitsuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtZeiRitsuKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZeiRitsuKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtZeiRitsuKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZeiRitsuKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZeiRitsuKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
	End Sub
	Private Sub txtZeiRitsuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.Leave
        RaiseEvent Leave(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtZeiRitsuKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtZeiRitsuKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtZeiRitsuKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtZeiRitsuKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtZeiRitsuKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
	End Sub

    ' ラベル値設定
	Private Sub txtZeiRitsuKbn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.TextChanged
        ' Every text change, typed or set from code, refreshes the label before listeners hear of
        ' it. SetLabel may blank the text when the code has no row, so this handler can run again
        ' with an empty box.
        SetLabel()

        RaiseEvent TextChanged(Me, e)
    End Sub

    ' 入力画面の場合、変更前にエラークリアする
    Private Sub txtZeiRitsuKbn_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtZeiRitsuKbn.TextChanging
        ' The outer TextChanging is raised first so a subscriber can set e.Cancel; the error is
        ' cleared only for changes that go through.
        RaiseEvent TextChanging(Me, e)

		' イベントキャンセル
		If e.Cancel = False Then
            ' エラークリア
            Me.ClearError()
        End If
    End Sub
    Private Sub txtZeiRitsuKbn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtZeiRitsuKbn.Validating
        RaiseEvent Validating(Me, e)
    End Sub
    Private Sub txtZeiRitsuKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiRitsuKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub
#End Region

#Region "表示ラベル"
    Private Sub lblZeiRitsuKbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZeiRitsuKbn.Click
        RaiseEvent Click(Me, e)
    End Sub
    Private Sub lblZeiRitsuKbn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblZeiRitsuKbn.MouseDown
        ' ボタンで左クリックの場合にフォーカスがない場合は、表示部を非表示にして入力部にフォーカスを当てる
        If e.Button = Windows.Forms.MouseButtons.Left OrElse e.Button = Windows.Forms.MouseButtons.Right Then
            ' Left or right click moves focus to the editor, which fires Enter and hides the label
            ' through SetInputState, so the user lands in the input box.
            txtZeiRitsuKbn.Focus()
        End If
		' Re-raised for every button, including ones that did not move focus.
		RaiseEvent MouseDown(Me, e)
	End Sub
	Private Sub lblZeiRitsuKbn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZeiRitsuKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub
    Private Sub lblZeiRitsuKbn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZeiRitsuKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub
    Private Sub lblZeiRitsuKbn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZeiRitsuKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub
    Private Sub lblZeiRitsuKbn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblZeiRitsuKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub
#End Region

#Region "動作定義"

    ''' <summary>
    ''' Looks up through the hosting form's guide, so Load must have run; returns the row's Decimal
    ''' Zeiritsu column, not the input number or the ZeiritsuKbn.
    ''' </summary>
    Public Function GetZeiRitsu() As Decimal
        Dim Zeiritsu As Decimal = -1

        ' Text must hold a number here. An empty box looks up -1 instead of parsing. A code with no
        ' row returns -1.
        Dim ZeiritsuListRow As ZaiFwZeiritsuListData = m_ParentForm.ShohizeiGuide.GetZeiritsuInputNoSelectRow(If(txtZeiRitsuKbn.Text = "", -1, CInt(txtZeiRitsuKbn.Text)))

        If ZeiritsuListRow IsNot Nothing Then
            Zeiritsu = ZeiritsuListRow.Zeiritsu
        End If

        Return Zeiritsu
    End Function

    ' ガイドで選択された時の処理
    Friend Sub SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        ' 操作出来ない状態なら、何もしない
        If [ReadOnly] = True Or Me.Enabled = False Then Exit Sub

        ' 選択されたデータをコントロールへ設定
        txtZeiRitsuKbn.Text = CStr(SelectCode)

        ' 選択された入力コードに対するラベル値を変更
        SetLabel()

        ' Reached only when the code was accepted; a read-only or disabled control returns earlier
        ' without raising it. Setting Text has already fired TextChanged, so the label was
        ' refreshed once before the explicit SetLabel.
        RaiseEvent GuideSelected(SelectCode)
    End Sub

    ' 入力中非表示、未入力時表示
    Private Sub SetInputState(ByVal TextEditorVisible As Boolean)
        ' TextEditorVisible True means editing and hides the label; False shows the label over the
        ' editor. Example: in normal mode, Leave passes False and the label becomes visible; in
        ' AlwaysEdit mode either value leaves it hidden.
        If m_AlwaysEdit = True Then
            ' コード固定モード時
            lblZeiRitsuKbn.Visible = False
        Else
            ' 通常モード時
            lblZeiRitsuKbn.Visible = Not TextEditorVisible
        End If
    End Sub

	' 選択されコードに対してラベルテキストを設定
	Private Sub SetLabel()
		' The designer has no hosting form or guide data, so the label is left as it is.
		If Me.DesignMode = True Then
			Exit Sub
		End If
		' Covers calls that arrive before Load has captured the hosting form.
		If m_ParentForm Is Nothing = True Then
			Exit Sub
		End If

		Dim ZeiritsuRow As ZaiFwZeiritsuListData
		' -1 stands for an empty box, the same convention GetZeiRitsu uses.
		Dim siireNo As Integer = -1
		If txtZeiRitsuKbn.Text <> "" Then
			siireNo = NullReplace.NInt(txtZeiRitsuKbn.Text)
		End If

		ZeiritsuRow = m_ParentForm.ShohizeiGuide.GetZeiritsuInputNoSelectRow(siireNo)
		' A code with no matching row is rejected: both the typed text and the label are cleared,
		' and clearing the text fires TextChanged, which re-enters this method with an empty box.
		If ZeiritsuRow Is Nothing = True Then
			txtZeiRitsuKbn.Text = ""
			lblZeiRitsuKbn.Text = ""
		Else
			' Trailing zeros before the percent sign are trimmed, "0%" being replaced first and
			' then ".0%". Example: "8.00%" becomes "8.0%", then "8%".
			lblZeiRitsuKbn.Text = ZeiritsuRow.ZeiritsuName.Replace("0%", "%").Replace(".0%", "%")
		End If
	End Sub

#End Region

#Region "サイズ・色"

#End Region

#Region "プロパティ定義"

#Region "フォント・色・文字位置"
    ''' <summary>入力時にテキストで表示するフォントです。</summary>
    <Browsable(False)> _
     <Category("Jalnorex")> _
     <DefaultValue(GetType(Font), "ＭＳ ゴシック, 11.25pt")> _
     <Description("入力時にテキストで表示するフォントです。")> _
    Public Property TextFont() As Font
        Get
            ' Hidden from the property grid by Browsable(False); it styles only the editor, while
            ' LabelFont styles the label shown when not editing.
            Return txtZeiRitsuKbn.Font
        End Get
        Set(ByVal value As Font)
            txtZeiRitsuKbn.Font = value
        End Set
    End Property
    ''' <summary>未入力時にテキストで表示するフォントです。</summary>
    <Browsable(False)> _
     <Category("Jalnorex")> _
     <DefaultValue(GetType(Font), "MS UI Gothic, 11.25pt")> _
     <Description("未入力時にテキストで表示するフォントです。")> _
    Public Property LabelFont() As Font
        Get
            Return lblZeiRitsuKbn.Font
        End Get
        Set(ByVal value As Font)
            lblZeiRitsuKbn.Font = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "WindowText")> _
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            ' The base colour is set first and then copied to both children, so the editor and
            ' label match the wrapper.
            MyBase.ForeColor = value
            txtZeiRitsuKbn.ForeColor = MyBase.ForeColor
            lblZeiRitsuKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property
    <DefaultValue(GetType(Color), "Window")> _
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            ' エラーの時、背景色を変更すると色変更されない
            ' よって、エラーの時はエラークリアする
            If IsError() = True Then
                Me.ClearError()
            End If

            MyBase.BackColor = value
            ' Children take the colour only after any error state has been cleared above, so the
            ' error colours do not cover it.
            txtZeiRitsuKbn.BackColor = MyBase.BackColor
            lblZeiRitsuKbn.BackColor = MyBase.BackColor
        End Set
    End Property
    ''' <summary>コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。</summary>
    <Category("Jalnorex")> _
     <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"), DefaultValue(False)> _
     Public Shadows Property [ReadOnly]() As Boolean
        Get
            ' Reflects only the editor; SelectGuide checks it and ignores guide picks while it is
            ' True.
            Return txtZeiRitsuKbn.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            txtZeiRitsuKbn.ReadOnly = value
        End Set
    End Property
#End Region

#Region "データ"
    <Browsable(True)> _
     <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
     Public Overrides Property Text() As String
        Get
            ' Returns the raw input number in the editor, not the label name or the DBValue
            ' category.
            Return txtZeiRitsuKbn.Text
        End Get
        Set(ByVal value As String)
            txtZeiRitsuKbn.Text = value
            ' The label is refreshed for the new value; a code with no row blanks the Text just
            ' set.
            SetLabel()
        End Set
    End Property

    ''' <summary>ラベルに設定されているテキストを取得します。</summary>
    <Category("Jalnorex")> _
     <DefaultValue(""), Description("ラベルテキストを取得します。")> _
    Public ReadOnly Property DisplayText() As String
        Get
            ' Holds the trimmed name written by SetLabel, or empty when the code has no row.
            Return lblZeiRitsuKbn.Text
        End Get
    End Property

    ''' <summary>ガイド内のデータセットを取得または設定します</summary>
    <Category("Jalnorex")> _
    <DefaultValue(""), Description("ガイド内のデータセットを取得または設定します")> _
   Public Property DBValue() As Object
        Get
            ' The getter turns the editor's input number into the matching row's ZeiritsuKbn,
            ' returning DBNull when the editor's value is DBNull or no row matches.
            If IsDBNull(txtZeiRitsuKbn.DBValue) = True Then
                Return DBNull.Value
            End If

            Dim ZeiritsuRow As ZaiFwZeiritsuListData = m_ParentForm.ShohizeiGuide.GetZeiritsuInputNoSelectRow(NullReplace.NInt(txtZeiRitsuKbn.Text))
            If ZeiritsuRow Is Nothing Then
                Return DBNull.Value
            Else
                Return ZeiritsuRow.ZeiritsuKbn
            End If
        End Get
        Set(ByVal value As Object)
            ' The setter goes the other way: it takes a ZeiritsuKbn, finds its row with
            ' GetZeiritsuSelectRow and stores that row's ZeiritsuInputNo in the editor. Example: a
            ' value whose row has input number n leaves n in the box. DBNull or an unknown value
            ' leaves the box empty.
            If IsDBNull(value) = True Then
                txtZeiRitsuKbn.DBValue = String.Empty
            Else
                Dim ZeiritsuRow As ZaiFwZeiritsuListData = m_ParentForm.ShohizeiGuide.GetZeiritsuSelectRow(NullReplace.NInt(value))
                If ZeiritsuRow Is Nothing Then
                    txtZeiRitsuKbn.DBValue = String.Empty
                Else
                    txtZeiRitsuKbn.DBValue = ZeiritsuRow.ZeiritsuInputNo
                End If
            End If

            ' Refreshes the label for the stored input number, or clears it when the box was
            ' emptied.
            SetLabel()
        End Set
    End Property

    ''' <summary>
    ''' 単一境界線の色を取得または設定します。
    ''' </summary>
    <Category("表示")> _
     <DefaultValue(GetType(Color), "WindowFrame")> _
     <Browsable(True)> _
     <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
     Public Shadows Property SingleBorderColor() As Color
        Get
            Return txtZeiRitsuKbn.SingleBorderColor
        End Get
        Set(ByVal value As Color)
            txtZeiRitsuKbn.SingleBorderColor = value
            lblZeiRitsuKbn.Appearance.BorderColor = value
            ' Only a colour equal to Color.SteelBlue turns on the editor's focus effect; any other
            ' colour turns it off. Color.Equals also compares how a colour was created, so a
            ' SteelBlue built from ARGB values does not count as equal.
            If value.Equals(Color.SteelBlue) Then
                txtZeiRitsuKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Focus
            Else
                txtZeiRitsuKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
            End If
        End Set
    End Property

    ''' <summary>コントロールの境界線の種類を取得または設定します。</summary>
    <DefaultValue(GetType(BorderStyle), "FixedSingle")> _
    <Category("表示")> _
    <Description("コントロールの境界線の種類を取得または設定します。")> _
    Public Shadows Property BorderStyle() As BorderStyle
        Get
            Return txtZeiRitsuKbn.BorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            ' Applies only to the editor; the label's border follows SingleBorderColor.
            txtZeiRitsuKbn.BorderStyle = value
        End Set
    End Property
    ''' <summary>コード固定モード(常に入力可能状態)かどうかを取得または設定します。</summary>
    <Category("Jalnorex")> _
     <DefaultValue(False), Description("コード固定モード(常に入力可能状態)かどうかを取得または設定します。")> _
    Public Property AlwaysEdit() As Boolean
        Get
            Return m_AlwaysEdit
        End Get
        Set(ByVal value As Boolean)
            ' Always stored. Label visibility is applied only at runtime, resetting to the
            ' not-editing state.
            m_AlwaysEdit = value

            ' ランタイム時のみ
            If Me.DesignMode = False Then
                ' 画面コントロールの状態を変更
                SetInputState(False)
            End If
        End Set
    End Property

    ''' <summary>TextEditのModifiedを設定/取得する</summary>
    <Browsable(False)> _
    Public Shadows Property Modified() As Boolean
        Get
            Return txtZeiRitsuKbn.Modified
        End Get
        Set(ByVal value As Boolean)
            txtZeiRitsuKbn.Modified = value
        End Set
    End Property

#End Region

#Region "IJalnorexErrorControlの実装"

    ''' <summary>エラー状態かどうかを返します。</summary>
    Public ReadOnly Property IsError() As Boolean Implements IJalnorexErrorControl.IsError
        Get
            ' Error state is taken from the editor alone; the label's colours follow it through
            ' SetError and ClearError.
            Return txtZeiRitsuKbn.IsError
        End Get
    End Property

    Public Property IsShowGuide As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            Return m_IsShowGuide
        End Get
        Set(Value As Boolean)
            m_IsShowGuide = Value
        End Set
    End Property

    ''' <summary>エラー時、フォーカスがある場合の背景色を取得または設定します。</summary>
    <DefaultValue(GetType(Color), "Window")> _
    Public Property FocusBackColor() As Color
        Get
            Return txtZeiRitsuKbn.FocusBackColor
        End Get
        Set(ByVal value As Color)
            txtZeiRitsuKbn.FocusBackColor = value
        End Set
    End Property

    ''' <summary>エラー時、フォーカスがある場合の前景色を取得または設定します。</summary>
    <DefaultValue(GetType(Color), "Black")> _
    Public Property FocusForeColor() As Color
        Get
            Return txtZeiRitsuKbn.FocusForeColor
        End Get
        Set(ByVal value As Color)
            txtZeiRitsuKbn.FocusForeColor = value
        End Set
    End Property

    ''' <summary>コントロールが無効な状態の時の背景色を取得または設定します。</summary>
    <DefaultValue(GetType(Color), "Control")> _
    Public Property DisabledBackColor() As Color
        Get
            Return txtZeiRitsuKbn.DisabledBackColor
        End Get
        Set(ByVal value As Color)
            txtZeiRitsuKbn.DisabledBackColor = value
            ' Both of the label's disabled back colour properties receive the same value as the
            ' editor's.
            lblZeiRitsuKbn.Appearance.BackColorDisabled = value
            lblZeiRitsuKbn.Appearance.BackColorDisabled2 = value
        End Set
    End Property

    ''' <summary>コントロールが無効な状態の時の前景色を取得または設定します。</summary>
    <DefaultValue(GetType(Color), "GrayText")> _
    Public Property DisabledForeColor() As Color
        Get
            Return txtZeiRitsuKbn.DisabledForeColor
        End Get
        Set(ByVal value As Color)
            txtZeiRitsuKbn.DisabledForeColor = value
            ' Disabled text colour is applied to the editor and the label alike.
            lblZeiRitsuKbn.Appearance.ForeColorDisabled = value
        End Set
    End Property

    ''' <summary>エラー時の状態にします。</summary>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' The guard stops a second SetError from saving the red error colours as the label's held
        ' colours, which ClearError would then restore.
        If Me.IsError() = False Then
            ' TextEditor エラー設定
            txtZeiRitsuKbn.SetError()
            ' Label エラー設定
            SetErrorColorForLabel(lblZeiRitsuKbn)
        End If
    End Sub

    ''' <summary>エラー時の状態にします。</summary>
    ''' <param name="ErrorText">エラー時のツールチップテキスト</param>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) _
        Implements IJalnorexErrorControl.SetError

        ' Same guard as the overload without text. Caption and tooltip text go only to the editor;
        ' the label only changes colour.
        If Me.IsError() = False Then
            ' TextEditor エラー設定
            txtZeiRitsuKbn.SetError(ErrorCaption, ErrorText)
            ' Label エラー設定
            SetErrorColorForLabel(lblZeiRitsuKbn)
        End If
    End Sub

    ''' <summary>エラー状態を解除します。</summary>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Runs only in error state, so held colours that were never saved cannot overwrite the
        ' label. The editor is cleared first, and IsError reads it alone.
        If Me.IsError() = True Then
            ' TextEditor エラー解除
            txtZeiRitsuKbn.ClearError()
            ' Label エラー解除
            lblZeiRitsuKbn.BackColor = holdLabelBackColor
            ' Puts back whatever SetErrorColorForLabel saved most recently.
            lblZeiRitsuKbn.ForeColor = holdLabelForeColor
        End If
    End Sub

    ''' <summary>
    ''' Saves the label's current colours before painting it white on red. It must run only when the
    ''' control is not already in error, and both SetError overloads check this.
    ''' </summary>
    Private Sub SetErrorColorForLabel(ByVal myLabel As Framework.UI.JalnorexLabel)
        Me.holdLabelBackColor = myLabel.BackColor
        Me.holdLabelForeColor = myLabel.ForeColor
        ' A fixed error colour, independent of FocusBackColor or any other colour property of the
        ' control.
        myLabel.BackColor = Color.FromArgb(255, 48, 48)
        myLabel.ForeColor = Color.White
    End Sub

#End Region

#End Region

End Class
