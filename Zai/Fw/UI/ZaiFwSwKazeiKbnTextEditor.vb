' Wraps one input box, txtKazeiKbn, in a user control: appearance, value and error-state
' properties are passed through to the box, and the box's events are raised again with this
' control as sender. On load the control keeps its parent form, cast to frmZaiFwShiwakeInputBase.
' Entering the box asks that form to show the Kaze guide. Leaving the control detaches the form's
' ShohizeiGuide unless focus has moved into the guide. The typed code is converted to an Integer
' and looked up through that guide to get the selected row or its name. SelectGuide writes a
' chosen code into the box and raises GuideSelected, but does nothing when the control is
' read-only or disabled.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class ZaiFwSwKazeiKbnTextEditor
    Implements IZaiFwSwControlInterface, IJalnorexErrorControl

#Region "  プロパティ"
    ''' <summary>
    ''' The getter returns the base control's font, and the setter copies that same value into the
    ''' inner box so the text it shows matches the font set on this control.
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            MyBase.Font = value
            txtKazeiKbn.Font = MyBase.Font
        End Set
    End Property

    <DefaultValue(GetType(Color), "WindowText")> _
       Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            ' The base colour is stored first and then copied to the inner box, so both report the
            ' same foreground.
            MyBase.ForeColor = value
            txtKazeiKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property

    <DefaultValue(GetType(Color), "Window")> _
      Overrides Property BackColor() As Color
        Get
            ' Assigning to the property name sets the getter's return value. The getter reports
            ' the base control's colour, not the inner box's colour.
            BackColor = MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            ' Setting any back colour first drops an active error state held by the inner box,
            ' then stores the new colour on both the base control and the box.
            If Me.IsError Then
                Me.ClearError()
            End If
            MyBase.BackColor = Value
            txtKazeiKbn.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' No field backs this property; the read-only state exists only on the inner box.
    ''' </summary>
    <Category("Jalnorex"), DefaultValue(False), Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            Return txtKazeiKbn.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            txtKazeiKbn.ReadOnly = Value
        End Set

    End Property

    ''' <summary>
    ''' Text is read from and written to the inner box alone. The attributes keep it visible in the
    ''' designer and serialized, which the base Text property does not otherwise guarantee for a
    ''' user control.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible), _
    Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            Return txtKazeiKbn.Text
        End Get
        Set(ByVal Value As String)
            txtKazeiKbn.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' DBValue is a direct pass-through to the inner box, which holds the value.
    ''' </summary>
    <Description("ガイド内のデータセットを取得または設定します"), _
    Category("Jalnorex"), _
    DefaultValue("")> _
Public Property DBValue() As Object
        Get
            Return txtKazeiKbn.DBValue
        End Get
        Set(ByVal Value As Object)
            txtKazeiKbn.DBValue = Value
        End Set
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible), _
     BrowsableAttribute(True), _
     CategoryAttribute("表示"), _
     DefaultValue(GetType(System.Drawing.Color), "WindowFrame")> _
    Public Property SingleBorderColor() As System.Drawing.Color
        Get
            Return txtKazeiKbn.SingleBorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            txtKazeiKbn.SingleBorderColor = Value
            ' Only SteelBlue selects the single-line effect. Any other colour, including the
            ' WindowFrame default, switches the box to the double effect, so setting Red after
            ' SteelBlue goes back to Double.
            If Equals(Value, Color.SteelBlue) Then
                txtKazeiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Single
            Else
                txtKazeiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Double]
            End If
        End Set
    End Property

    <Category("表示"), Description("コントロールの境界線の種類を取得または設定します。"), DefaultValue(GetType(System.Windows.Forms.BorderStyle), "FixedSingle")> _
    Public Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            Return txtKazeiKbn.BorderStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            txtKazeiKbn.BorderStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid; it reports and resets the inner box's own modified flag.
    ''' </summary>
    <Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            Return txtKazeiKbn.Modified
        End Get
        Set(ByVal value As Boolean)
            txtKazeiKbn.Modified = value
        End Set
    End Property

#End Region

    '============================================================================
    ' PROPERTY  : IsError
    ' PURPOSE   : エラーかどうかを取得します
    '============================================================================
    Public ReadOnly Property IsError() As Boolean Implements IJalnorexErrorControl.IsError
        Get
            ' Error state is kept only by the inner box, so this property, SetError and ClearError
            ' all act on the same flag.
            Return txtKazeiKbn.IsError
        End Get
    End Property

    '============================================================================
    ' PROPERTY  : IsShowGuide
    ' PURPOSE   : ガイドボタンを表示するかどうか
    ' 　　　　  : 設定項目に関わらず表示しない事も出来る。
    ' 　　　　  :
    '============================================================================
    Private m_IsShowGuide As Boolean = True
    ''' <summary>
    ''' The value is held in m_IsShowGuide, which defaults to True, and is exposed through
    ''' IZaiFwSwControlInterface.
    ''' </summary>
    Public Property IsShowGuide() As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            Return m_IsShowGuide
        End Get
        Set(ByVal Value As Boolean)
            m_IsShowGuide = Value
        End Set
    End Property

    ''' <summary>
    ''' The focus and disabled colour properties from here on keep no state of their own. Each one
    ''' reads and writes the matching property of the inner box.
    ''' </summary>
    <DefaultValue(GetType(Color), "Window")> _
      Public Property FocusBackColor() As Color
        Get
            FocusBackColor = txtKazeiKbn.FocusBackColor
        End Get
        Set(ByVal Value As Color)
            txtKazeiKbn.FocusBackColor = Value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Black")> _
     Public Property FocusForeColor() As Color
        Get
            Return txtKazeiKbn.FocusForeColor
        End Get
        Set(ByVal Value As Color)
            txtKazeiKbn.FocusForeColor = Value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Control")> _
      Public Property DisabledBackColor() As Color
        Get
            Return txtKazeiKbn.DisabledBackColor
        End Get
        Set(ByVal Value As Color)
            txtKazeiKbn.DisabledBackColor = Value
        End Set
    End Property

    <DefaultValue(GetType(Color), "GrayText")> _
     Public Property DisabledForeColor() As Color
        Get
            Return txtKazeiKbn.DisabledForeColor
        End Get
        Set(ByVal Value As Color)
            txtKazeiKbn.DisabledForeColor = Value
        End Set
    End Property


#Region "関数"

    ''' <summary> 
    ''' txtKazeiKbnに係る全てのイベントを再定義する
    ''' </summary>
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' These events take the names of the base control's events, so a handler attached to this
    ''' control receives the inner box's events, re-raised below, rather than events from the user
    ''' control surface.
    ''' </summary>
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    ''' <summary>
    ''' InvalidInput, KeyExit and TextChanging come from the inner input box's type and carry its
    ''' own event-argument classes.
    ''' </summary>
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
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
    Public Event Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' This field is set only in the Load handler and stays Nothing in design mode. The Leave and
    ''' Enter handlers, GetSelectRow and GetKazeiKbnName use it without a check, so they need the
    ''' control to have loaded on such a form.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase

    Private Sub ZaiFwSwKazeiKbnTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' In the designer the parent form is not the runtime form type, so the cast below is
        ' skipped there. At run time, a parent of another form type makes CType throw
        ' InvalidCastException.
        If Me.DesignMode Then
            Exit Sub
        End If
        m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)
    End Sub

    Private Sub ZaiFwSwKazeiTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' If focus moved into the guide itself, the binding is kept so the guide can still deliver
        ' a choice. Otherwise the guide's target is cleared first and then this control is handed
        ' to BindBackAfterLeave.
        If m_ParentForm.ShohizeiGuide.ContainsFocus Then Exit Sub
        m_ParentForm.ShohizeiGuide.TargetControl = Nothing
        m_ParentForm.ShohizeiGuide.BindBackAfterLeave(Me)
    End Sub

    Private Sub txtKazeiKbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.Click
        ' Every handler below passes the original event arguments on unchanged and substitutes
        ' only the sender. A subscriber that sets Handled or Cancel therefore changes the inner
        ' box's event.
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtKazeiKbn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.Enter
        RaiseEvent Enter(Me, e)
        ' Subscribers to Enter run before the form displays the Kaze guide for this control.
        m_ParentForm.DisplayGuide(Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ImplantGuideNumber.Kaze, Me, False)
    End Sub

    Private Sub txtKazeiKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtKazeiKbn_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtKazeiKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtKazeiKbn_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtKazeiKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKazeiKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKazeiKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtKazeiKbn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKazeiKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtKazeiKbn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKazeiKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtKazeiKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.Leave
        '２バイト文字入力防止
        txtKazeiKbn.ImeMode = Windows.Forms.ImeMode.Disable
        ' Subscribers to Leave run after the IME has been switched off, so they already see
        ' ImeMode.Disable.
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub txtKazeiKbn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtKazeiKbn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKazeiKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtKazeiKbn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtKazeiKbn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtKazeiKbn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtKazeiKbn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKazeiKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtKazeiKbn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKazeiKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtKazeiKbn_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKazeiKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtKazeiKbn_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtKazeiKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtKazeiKbn_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtKazeiKbn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtKazeiKbn_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtKazeiKbn.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub txtKazeiKbn_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKazeiKbn.Validating
        ' A subscriber that sets e.Cancel here cancels validation of the inner box, because the
        ' same CancelEventArgs instance is shared.
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtKazeiKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKazeiKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub


    ''' <summary>
    ''' 選択された行を返す
    ''' </summary>
    Public Function GetSelectRow() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwKazeiKbnData

        ' Empty text returns Nothing without a lookup. Otherwise the text is converted with CType,
        ' so "05" becomes 5 before GetKazeiSelectRow is called, and non-numeric text such as "A"
        ' raises InvalidCastException.
        If txtKazeiKbn.Text.Length = 0 Then Return Nothing
        Return m_ParentForm.ShohizeiGuide.GetKazeiSelectRow(CType(txtKazeiKbn.Text, Integer))

    End Function

    ''' <summary>
    ''' 選択された課税区分の名称を返す
    ''' </summary>
    Public Function GetKazeiKbnName() As String
        ' The value -1 survives only when the text is empty, and that path returns Nothing without
        ' using it.
        Dim txtCode As Integer = -1

        ' For text "3", the guide is asked for code 3 and that row's Name is returned. An unknown
        ' code yields no row and gives Nothing, the same result as empty text.
        If Not txtKazeiKbn.Text = "" Then
            txtCode = CType(txtKazeiKbn.Text, Integer)

            Dim dr As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwKazeiKbnData = m_ParentForm.ShohizeiGuide.GetKazeiSelectRow(txtCode)

            If dr Is Nothing Then
                Return Nothing
            Else
                Return dr.Name
            End If
        End If

        Return Nothing
    End Function


#End Region


    ''' <summary>ユーザーがコントロールを選択操作したときに発生するイベント</summary>
    ''' <remarks>このイベント内で外部で選択されたコードを使うことは出来ません。
    ''' その後の処理は<see cref="SelectGuide"/>メソッドをオーバーライドして記述します。</remarks>
    Public Event GuideSelected(ByVal SelectCode As Object)
    ''' <summary>ユーザー、あるいはプログラムによる読み込み条件の設定</summary>
    ''' <param name="SelectCode">選択されたコード</param>
    Public Sub SelectGuide(ByVal SelectCode As Object) Implements Jalnorex.Ixvorio.Zai.Fw.UI.IZaiFwSwControlInterface.SelectGuide
        ' In the read-only or disabled case the method returns before touching the text, so
        ' GuideSelected is not raised either.
        If Me.[ReadOnly] Or Not Me.Enabled Then Return
        ' CType turns an Integer code such as 5 into "5". Assigning the text can raise the
        ' re-raised TextChanged before GuideSelected, so TextChanged subscribers run first.
        txtKazeiKbn.Text = CType(SelectCode, String)
        RaiseEvent GuideSelected(SelectCode)
    End Sub


    ''' <summary>
    ''' エラー状態にする
    ''' </summary>
    ''' <remarks>
    ''' エラーアイコンは表示されません
    ''' </remarks>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' This overload marks the inner box as in error without showing an icon; IsError then
        ' reads True.
        txtKazeiKbn.SetError()
    End Sub

    ''' <summary>
    ''' エラー状態にする
    ''' </summary>
    ''' <param name="ErrorCaption">エラーメッセージのタイトル</param>
    ''' <param name="ErrorText">エラーメッセージの本文</param>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        ' The caption and text are passed to the inner box, which keeps this error state.
        txtKazeiKbn.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' エラー状態を解除する
    ''' </summary>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Clears the flag that IsError reads. The BackColor setter also calls this before it
        ' applies a colour.
        txtKazeiKbn.ClearError()
    End Sub

    ''' <summary>
    ''' コントロール内のすべてが選択されます
    ''' </summary>
    Public Sub SelectAll()
        ' Selects the inner box's text, which holds the code shown by this control.
        txtKazeiKbn.SelectAll()
    End Sub


End Class
