' A user control that wraps a single inner input editor, txtShiwakeStacker, and a clickable label,
' lblSelectDenpyoNumber, and presents them to forms as one control. Appearance, text, value and
' error members forward to the inner editor, so it holds that state. Its events are re-raised with
' this control as the sender. The Load handler caches the parent form as frmZaiFwShiwakeInputBase;
' the focus handlers and GetSelectRow then use that form's ShiwakeStackerGuide, so Load must run
' first. A boolean numbering mode is switched by the Up and Down keys or by clicking the label,
' and the label text shows the current mode.
Imports System.ComponentModel

Public Partial Class ZaiFwSwShiwakeStackerTextEditor
    Implements IZaiFwSwControlInterface
    Implements Framework.UI.IJalnorexErrorControl

#Region " 変数定義 "
    ''' <summary>親フォーム</summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase
    ''' <summary>ガイド連動フラグ</summary>
    Private m_IsShowGuide As Boolean = True
#End Region

#Region " プロパティ定義 "
    ''' <summary>
    ''' フォント
    ''' </summary>
    Public Overrides Property Font() As Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            MyBase.Font = value
            ' The inner editor gets MyBase.Font after assignment, not the raw argument. If the
            ' base control normalizes the value (for example Nothing reverting to the inherited
            ' font), the editor still receives the effective font.
            Me.txtShiwakeStacker.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' 前景色
    ''' </summary>
    <DefaultValue(GetType(Color), "WindowText")>
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            MyBase.ForeColor = value
            ' As with Font, the editor copies the colour the base control actually stored, so both
            ' always paint with the same foreground.
            Me.txtShiwakeStacker.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' 背景色
    ''' </summary>
    <DefaultValue(GetType(Color), "Window")>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
            ' The editor takes the stored base value, so the wrapper and the inner editor keep one
            ' background colour.
            Me.txtShiwakeStacker.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' 読み取り専用
    ''' </summary>
    <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")>
    <DefaultValue(False)>
    <Category("Jalnorex")>
    Public Property [ReadOnly]() As Boolean
        Get
            ' No field backs this flag; the inner editor alone holds it. SelectGuide checks it
            ' before accepting a selection, and the editor's own ReadOnlyChanged event is relayed
            ' when it changes.
            Return Me.txtShiwakeStacker.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.txtShiwakeStacker.ReadOnly = value
        End Set
    End Property

    ''' <summary>
    ''' テキスト
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    <Browsable(True)>
    Public Overrides Property Text() As String
        Get
            ' Both the getter and the setter go to the inner editor and never to the base
            ' control's text. Setting this therefore fires the editor's TextChanged, which is
            ' relayed as this control's TextChanged.
            Return Me.txtShiwakeStacker.Text
        End Get
        Set(ByVal value As String)
            Me.txtShiwakeStacker.Text = value
        End Set
    End Property

    ''' <summary>
    ''' DB値
    ''' </summary>
    <Category("Jalnorex")>
    <DefaultValue("")>
    <Description("ガイド内のデータセットを取得または設定します")>
    Public Property DBValue() As Object
        Get
            ' The value is passed through unchanged in both directions; any conversion or
            ' validation happens inside the inner editor.
            Return Me.txtShiwakeStacker.DBValue
        End Get
        Set(ByVal value As Object)
            Me.txtShiwakeStacker.DBValue = value
        End Set
    End Property

    ''' <summary>
    ''' 境界線の色
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    <Category("表示")>
    <DefaultValue(GetType(Color), "WindowFrame")>
    <Browsable(True)>
    Public Property SingleBorderColor() As Color
        Get
            Return Me.txtShiwakeStacker.SingleBorderColor
        End Get
        Set(ByVal value As Color)
            Me.txtShiwakeStacker.SingleBorderColor = value
            ' Only exactly Color.SteelBlue selects effect value 2; every other colour resets it to
            ' 0. Color equality also compares the named-colour identity, so a FromArgb colour with
            ' SteelBlue's ARGB does not match.
            If Object.Equals(value, Color.SteelBlue) Then
                Me.txtShiwakeStacker.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
            Else
                Me.txtShiwakeStacker.ControlEffect = CType(0, GrapeCity.Win.Input.ControlEffect)
            End If
        End Set
    End Property

    ''' <summary>
    ''' 境界線の種類
    ''' </summary>
    <DefaultValue(GetType(System.Windows.Forms.BorderStyle), "FixedSingle")>
    <Category("表示")>
    <Description("コントロールの境界線の種類を取得または設定します。")>
    Public Shadows Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            ' Declared Shadows, so callers holding this control as a plain Control or UserControl
            ' get the base border, not the editor's. Only references typed as this class reach the
            ' inner editor.
            Return Me.txtShiwakeStacker.BorderStyle
        End Get
        Set(ByVal value As System.Windows.Forms.BorderStyle)
            Me.txtShiwakeStacker.BorderStyle = value
        End Set
    End Property

    ''' <summary>
    ''' 変更フラグ
    ''' </summary>
    <Browsable(False)>
    Public Property Modified() As Boolean
        Get
            ' The change flag belongs to the inner editor; resetting it here resets the editor's
            ' own tracking.
            Return Me.txtShiwakeStacker.Modified
        End Get
        Set(ByVal value As Boolean)
            Me.txtShiwakeStacker.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' エラー状態
    ''' </summary>
    Public ReadOnly Property IsError As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            ' This reflects the state set by SetError and cleared by ClearError below, all kept in
            ' the inner editor.
            Return Me.txtShiwakeStacker.IsError
        End Get
    End Property

    ''' <summary>ガイド連動フラグ</summary>
    <Browsable(False)>
    Public Property IsShowGuide As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            ' The flag is stored here for callers through IZaiFwSwControlInterface; this class
            ' itself only stores and returns it.
            Return m_IsShowGuide
        End Get
        Set(ByVal Value As Boolean)
            m_IsShowGuide = Value
        End Set
    End Property

    ''' <summary>
    ''' コントロールがフォーカスを得た時の背景色
    ''' </summary>
    <DefaultValue(GetType(Color), "Window")>
    Public Property FocusBackColor() As Color
        Get
            Return Me.txtShiwakeStacker.FocusBackColor
        End Get
        Set(ByVal value As Color)
            Me.txtShiwakeStacker.FocusBackColor = value
        End Set
    End Property

    ''' <summary>
    ''' コントロールがフォーカスを得た時の前景色
    ''' </summary>
    <DefaultValue(GetType(Color), "Black")>
    Public Property FocusForeColor() As Color
        Get
            Return txtShiwakeStacker.FocusForeColor
        End Get
        Set(ByVal value As Color)
            Me.txtShiwakeStacker.FocusForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' 読み取り専用状態の時のコントロールの背景色
    ''' </summary>
    <DefaultValue(GetType(Color), "Control")>
    Public Property DisabledBackColor() As Color
        Get
            Return Me.txtShiwakeStacker.DisabledBackColor
        End Get
        Set(ByVal value As Color)
            Me.txtShiwakeStacker.DisabledBackColor = value
        End Set
    End Property

    ''' <summary>
    ''' 読み取り専用状態の時のコントロールの前景色
    ''' </summary>
    <DefaultValue(GetType(Color), "GrayText")>
    Public Property DisabledForeColor() As Color
        Get
            Return Me.txtShiwakeStacker.DisabledForeColor
        End Get
        Set(ByVal value As Color)
            Me.txtShiwakeStacker.DisabledForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the numbering mode. It starts False, and Load assigns False again through
    ''' the property so the label text gets set as well.
    ''' </summary>
    Private _DenpyoNumberNumbering As Boolean = False

    ''' <summary>
    ''' The setter rewrites the label on every assignment, even when the value is unchanged. That is
    ''' why Load can assign False just to initialise the caption.
    ''' </summary>
    Public Property DenpyoNumberNumbering() As Boolean
        Get
            Return _DenpyoNumberNumbering
        End Get
        Set(ByVal value As Boolean)
            Me._DenpyoNumberNumbering = value

            Dim displayText As String
            ' True shows "同一番号" and False shows "連番"; the label is the only visible sign of the
            ' current mode.
            If (Me._DenpyoNumberNumbering = True) Then
                displayText = "同一番号"
            Else
                displayText = "連番"
            End If
            Me.lblSelectDenpyoNumber.Text = displayText
        End Set
    End Property

    ''' <summary>採番部分表示フラグ</summary>
    <DefaultValue(True)>
    Public Property IsNumberingShow As Boolean
        Get
            ' The value is held in m_IsNumberingShow, declared after this property, and drives the
            ' label's Visible state.
            Return Me.m_IsNumberingShow
        End Get
        Set(value As Boolean)
            ' Assigning the current value returns early, so the label's visibility is only written
            ' on a real change.
            If (Me.m_IsNumberingShow = value) Then
                Exit Property
            End If
            Me.m_IsNumberingShow = value
            Me.lblSelectDenpyoNumber.Visible = Me.m_IsNumberingShow
        End Set
    End Property
    ''' <summary>
    ''' Starts True to match the DefaultValue attribute; the label's actual visibility stays as the
    ''' designer set it until a different value is assigned.
    ''' </summary>
    Private m_IsNumberingShow As Boolean = True

#End Region

#Region " イベント "
    ''' <summary>
    ''' These Shadows events hide the base control's events of the same names. Handlers attached
    ''' through a Control-typed reference do not receive them; only subscribers typed as this class
    ''' do. Each one is raised from a relay handler below with Me as the sender.
    ''' </summary>
    Public Shadows Event Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event Invalidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Shadows Event InvalidInput(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Shadows Event KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Shadows Event KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Public Shadows Event ReadOnlyChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event TextChanging(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Shadows Event Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Shadows Event Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Raised by SelectGuide with the value taken from the guide, after the editor's text has been
    ''' set from it.
    ''' </summary>
    Public Event GuideSelected(ByVal SelectCode As Object)
    ''' <summary>
    ''' Carries a list of integers for callers of this control.
    ''' </summary>
    Public Event GuideShiwakeStackerQuote(ByVal selects As List(Of Integer))
#End Region

#Region " デザイナー上で隠蔽している部品上のイベント "
    ''' <summary>ロード時処理</summary>
    Private Sub ZaiFwSwShiwakeStackerTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load caches the parent form and initialises the editor; any exception is shown as a
        ' message rather than propagated.
        Try
            'デザイン時判定
            If (Me.DesignMode) Then
                ' At design time the parent is the designer surface, not frmZaiFwShiwakeInputBase,
                ' so the cast and setup below are skipped.
                Exit Sub
            End If

            'フォーム設定
            Me.m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)
            ' Input method entry is turned off for the inner editor.
            Me.txtShiwakeStacker.ImeMode = ImeMode.Disable
            ' Assigning through the property, not the field, also writes the "連番" caption to the
            ' label.
            Me.DenpyoNumberNumbering = False
        Catch ex As Exception
            ' A parent form of another type makes the CType above throw, and m_ParentForm is then
            ' left unset.
            Framework.UI.UIUtil.ShowErrorMessage("コピー仕訳入力コントロールのロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>フォーカスを得た時の処理</summary>
    Private Sub ZaiFwSwShiwakeStackerTextEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        Try
            ' Handles Me.Enter resolves to the Shadows Enter event of this class, so this runs
            ' when txtShiwakeStacker_Enter raises it. It sets the editor's DataMaxNumber to the
            ' guide's GuideView.Count (for example, 12 rows gives 12). A missing m_ParentForm or
            ' guide is caught here and shown as a message.
            Me.txtShiwakeStacker.DataMaxNumber = m_ParentForm.ShiwakeStackerGuide.GuideView.Count
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("コピー仕訳入力コントロールにフォーカスした際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>フォーカスを失う際の処理</summary>
    Private Sub ZaiFwSwShiwakeStackerTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            ' Bound to MyBase.Leave, so it fires when focus leaves the whole user control. If
            ' focus moved into the guide itself, the guide keeps this control as its target;
            ' otherwise the link is cleared.
            If (m_ParentForm.ShiwakeStackerGuide.ContainsFocus = False) Then
                m_ParentForm.ShiwakeStackerGuide.TargetControl = Nothing
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("仕訳コピー入力コントロールからフォーカスが外れる際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>キーを押下時の処理</summary>
    Private Sub txtShiwakeStacker_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShiwakeStacker.KeyDown
        Try
            ' Down switches the mode to True and Up switches it to False, each only if it differs.
            ' Both set Handled, so the inner editor does not process these arrow keys; every other
            ' key passes through untouched.
            If (e.KeyData = Keys.Down) Then
                If (Me.DenpyoNumberNumbering = False) Then
                    Me.DenpyoNumberNumbering = True
                End If
                e.Handled = True
            ElseIf (e.KeyData = Keys.Up) Then
                If (Me.DenpyoNumberNumbering = True) Then
                    Me.DenpyoNumberNumbering = False
                End If
                e.Handled = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("コピー仕訳入力コントロールのキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>連番表示クリック時の処理</summary>
    Private Sub lblSelectDenpyoNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelectDenpyoNumber.Click
        Try
            ' A click flips the mode, so the label toggles between its two captions with each
            ' click.
            Me.DenpyoNumberNumbering = Not Me.DenpyoNumberNumbering
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("仕訳辞書入力コントロールの伝票番号採番方法クリック時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#Region "標準イベントの中継"

    ''' <summary>
    ''' Every relay from here on re-raises the inner editor's event with Me as the sender, so
    ''' subscribers see this wrapper rather than txtShiwakeStacker.
    ''' </summary>
    Private Sub txtShiwakeStacker_Click(sender As Object, e As EventArgs) Handles txtShiwakeStacker.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_DoubleClick(sender As Object, e As EventArgs) Handles txtShiwakeStacker.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_Enter(sender As Object, e As EventArgs) Handles txtShiwakeStacker.Enter
        ' Raising Enter first runs this control's own Enter handler (Handles Me.Enter). Only then
        ' is the guide displayed.
        RaiseEvent Enter(Me, e)
        ' This asks the parent form to show the ShiwakeStacker guide bound to this control. It is
        ' outside any Try, so a missing m_ParentForm raises an exception straight to the caller.
        m_ParentForm.DisplayGuide(Data.ZaiFwConst.ImplantGuideNumber.ShiwakeStacker, Me, False)
        ' The maximum is refreshed again after the guide is displayed, so it matches whatever
        ' GuideView holds once DisplayGuide has run.
        Me.txtShiwakeStacker.DataMaxNumber = m_ParentForm.ShiwakeStackerGuide.GuideView.Count
    End Sub

    Private Sub txtShiwakeStacker_GotFocus(sender As Object, e As EventArgs) Handles txtShiwakeStacker.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_Invalidated(sender As Object, e As InvalidateEventArgs) Handles txtShiwakeStacker.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_InvalidInput(sender As Object, e As EventArgs) Handles txtShiwakeStacker.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShiwakeStacker.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtShiwakeStacker.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_KeyUp(sender As Object, e As KeyEventArgs) Handles txtShiwakeStacker.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_Leave(sender As Object, e As EventArgs) Handles txtShiwakeStacker.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_LostFocus(sender As Object, e As EventArgs) Handles txtShiwakeStacker.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_MouseDown(sender As Object, e As MouseEventArgs) Handles txtShiwakeStacker.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_MouseEnter(sender As Object, e As EventArgs) Handles txtShiwakeStacker.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_MouseHover(sender As Object, e As EventArgs) Handles txtShiwakeStacker.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_MouseLeave(sender As Object, e As EventArgs) Handles txtShiwakeStacker.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_MouseMove(sender As Object, e As MouseEventArgs) Handles txtShiwakeStacker.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_MouseUp(sender As Object, e As MouseEventArgs) Handles txtShiwakeStacker.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_MouseWheel(sender As Object, e As MouseEventArgs) Handles txtShiwakeStacker.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_Paint(sender As Object, e As PaintEventArgs) Handles txtShiwakeStacker.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_ReadOnlyChanged(sender As Object, e As EventArgs) Handles txtShiwakeStacker.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_TextChanged(sender As Object, e As EventArgs) Handles txtShiwakeStacker.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtShiwakeStacker.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_Validating(sender As Object, e As CancelEventArgs) Handles txtShiwakeStacker.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtShiwakeStacker_Validated(sender As Object, e As EventArgs) Handles txtShiwakeStacker.Validated
        RaiseEvent Validated(Me, e)
    End Sub

#End Region

#End Region

#Region "| ユーザーコントロール制御関数 |"

    ''' <summary>コピー元となる仕訳辞書番号へコンバート</summary>
    Public Function GetNumber() As List(Of Integer)
        ' The inner editor turns its text into the integer list; this control adds nothing to that
        ' conversion.
        Return Me.txtShiwakeStacker.GetNumber
    End Function

    ''' <summary>番号から現在選択されている仕訳辞書行を返します</summary>
    Public Function GetSelectRow() As List(Of Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
        ' The inner editor's numbers are handed to the guide, which returns the matching rows.
        ' This needs m_ParentForm cached by Load.
        Return Me.m_ParentForm.ShiwakeStackerGuide.GetSelectRow(Me.txtShiwakeStacker.GetNumber)
    End Function

    ''' <summary>ガイドからコードを選択した時の処理</summary>
    Public Sub SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        ' Or evaluates both operands. A selection arriving while the control is read-only or
        ' disabled is dropped silently, and GuideSelected is not raised.
        If (Me.ReadOnly = True Or Me.Enabled = False) Then
            Exit Sub
        End If

        'テキストボックスに値を設定する
        Me.txtShiwakeStacker.Text = CType(SelectCode, String)

        'イベントをコールする
        RaiseEvent GuideSelected(SelectCode)
    End Sub

#End Region

#Region " エラー表示 "
    ''' <summary>
    ''' エラー状態に設定します。
    ''' メソッド呼び出し前にErrorCaption、ErrorTextプロパティを設定してください。
    ''' </summary>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        ' This delegates to the inner editor, which then holds the error state that IsError
        ' reports.
        Me.txtShiwakeStacker.SetError()
    End Sub

    ''' <summary>
    ''' エラー状態に設定します。
    ''' </summary>
    ''' <param name="ErrorCaption">エラー表示タイトル</param>
    ''' <param name="ErrorText">エラー表示文言</param>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        ' The caption and text are passed straight to the inner editor, which keeps the state that
        ' IsError reads.
        Me.txtShiwakeStacker.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' エラー状態を解除します。
    ''' </summary>
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        ' Clearing happens in the inner editor, so IsError returns False afterwards through the
        ' same editor.
        Me.txtShiwakeStacker.ClearError()
    End Sub

#End Region
End Class
