' A user control for entering a summary account code: an inner GrapeCity text box, txtGokeiKamoku,
' holds the typed code, and a guide component, m_GokeiGuide, lists the codes and maps them to
' internal IDs. On Load the guide gets its position and parent form and is initialized. Entering
' the box shows the guide. Leaving closes it, adopts any row still selected, and normalizes the
' text. Validating rejects non-empty text the guide cannot map, and the ID helpers convert between
' the shown code and the internal ID, using -1 or DBNull for no match. Appearance, text, error
' state and the text box's events are forwarded so the host sees one control.
Imports System.ComponentModel

Public Class ZaiFwGokeiKamokuIDTextEditor
    Implements Framework.UI.IJalnorexErrorControl

#Region "メンバー"

    ''' <summary>科目ガイド表示フラグ</summary>
    Private m_IsDrawGuideFlg As Boolean = True
    ''' <summary>エラーチェックフラグ</summary>
    Private m_UseValid As Boolean = True
    ''' <summary>メッセージID</summary>
    Private m_MessageID As String = "Zai_Err_GokeiKamokuCode"

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロパティ"

#Region "イベント(ブラウザエミュレート)"

    ''' <summary>
    ''' The setter copies the stored font down to the inner box, so the text box follows the
    ''' control; the getter reads the base, not the inner box.
    ''' </summary>
    Public Overrides Property Font() As Font
        Get
            Return MyBase.Font()
        End Get
        Set(ByVal value As Font)
            MyBase.Font() = value
            Me.txtGokeiKamoku.Font() = MyBase.Font()
        End Set
    End Property
    ''' <summary>
    ''' Same mirroring as Font; DefaultValue lets the designer skip serializing WindowText.
    ''' </summary>
    <DefaultValueAttribute(GetType(Color), "WindowText")> _
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor()
        End Get
        Set(ByVal value As Color)
            MyBase.ForeColor() = value
            Me.txtGokeiKamoku.ForeColor() = MyBase.ForeColor()
        End Set
    End Property
    <DefaultValueAttribute(GetType(Color), "Window")> _
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor()
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor() = value
            Me.txtGokeiKamoku.BackColor() = MyBase.BackColor()
        End Set
    End Property
    ''' <summary>
    ''' No field of its own: the inner box's ReadOnly is the single source, and GuideClose and Leave
    ''' check it to refuse codes coming from the guide.
    ''' </summary>
    <DefaultValueAttribute(False)> _
    <Category("Jalnorex")> _
    <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            Return txtGokeiKamoku.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            txtGokeiKamoku.ReadOnly = value
        End Set
    End Property
#End Region

#Region "フィールドプロパティ"
    <Category("Jalnorex")> _
    <DefaultValue(True)> _
    <Description("科目ガイドを表示するか取得または設定します")> _
    Public Property IsDrawGuideFlg() As Boolean
        Get
            Return Me.m_IsDrawGuideFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_IsDrawGuideFlg = value
        End Set
    End Property

    ''' <summary>
    ''' Stored on m_GokeiGuide, not here, so it is only meaningful once the guide exists and takes
    ''' effect in the guide's own listing.
    ''' </summary>
    <Category("Jalnorex")> _
    <DefaultValue(False)> _
    <Description("部門使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseBumonOnlyFlg() As Boolean
        Get
            Return Me.m_GokeiGuide.IsUseBumonOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_GokeiGuide.IsUseBumonOnlyFlg = value
        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue(False)> _
    <Description("使用科目のみ表示するか取得または設定します")> _
    Public Property IsPLKamokuOnlyFlg() As Boolean
        Get
            Return Me.m_GokeiGuide.IsPLKamokuOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_GokeiGuide.IsPLKamokuOnlyFlg = value
        End Set
    End Property

    ''' <summary>
    ''' Forwarded to the guide; the code-to-ID lookups in this control all go through the guide,
    ''' which holds this data.
    ''' </summary>
    <Category("Jalnorex")> _
    <DefaultValue("")> _
    <Description("ガイド内のデータセットを取得または設定します")> _
    Public Property GuideData() As Data.ZaiGokeiKamokuData
        Get
            Return Me.m_GokeiGuide.GuideData
        End Get
        Set(ByVal value As Data.ZaiGokeiKamokuData)
            Me.m_GokeiGuide.GuideData = value
        End Set
    End Property
    ''' <summary>
    ''' UserControl hides Text from the designer by default; these attributes expose and save it,
    ''' and both accessors go straight to the inner box.
    ''' </summary>
    <Browsable(True)> _
<DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    Public Overrides Property Text() As String
        Get
            Return txtGokeiKamoku.Text
        End Get
        Set(ByVal value As String)
            txtGokeiKamoku.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Raw value of the inner box, the displayed code; for the internal ID use GetNaibuIDDBValue
    ''' and SetNaibuIDDBValue instead.
    ''' </summary>
    <Category("Jalnorex")> _
    <DefaultValue("")> _
    <Description("ガイド内のデータセットを取得または設定します")> _
    Public Property DBValue() As Object
        Get
            Return Me.txtGokeiKamoku.DBValue
        End Get
        Set(ByVal value As Object)
            Me.txtGokeiKamoku.DBValue = value
        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue(True)> _
    <Description("ユーザコントロール内でエラーチェックを行うかを取得または設定します")> _
    Public Property UseValid() As Boolean
        Get
            Return Me.m_UseValid
        End Get
        Set(ByVal value As Boolean)
            Me.m_UseValid = value
        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue("Zai_Err_GokeiKamokuCode")> _
    <Description("メッセージIDを取得または設定します")> _
    Public Property MessageID() As String
        Get
            Return Me.m_MessageID
        End Get
        Set(ByVal value As String)
            Me.m_MessageID = value
        End Set
    End Property

    ''' <summary>
    ''' Leave sets this True when it adopts a guide row, so a host checking Modified sees that as a
    ''' user edit.
    ''' </summary>
    <Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            Return Me.txtGokeiKamoku.Modified
        End Get
        Set(ByVal value As Boolean)
            Me.txtGokeiKamoku.Modified = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Error state lives on the inner box, set by SetError and by a failed Validating.
    ''' </summary>
    Public ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            Return Me.txtGokeiKamoku.IsError
        End Get
    End Property

#End Region

#Region "デリゲート"
    ''' <summary>
    ''' Shadows hides UserControl's events of the same names, so subscribers receive only what this
    ''' control forwards from the inner box, with this control as sender.
    ''' </summary>
    Public Shadows Delegate Sub InvalidInputEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub KeyExitEventHandler(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Shadows Delegate Sub ReadOnlyChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub TextChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub TextChangingEventHandler(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Shadows Delegate Sub ClickEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub DoubleClickEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub EnterEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub GotFocusEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub InvalidatedEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Shadows Delegate Sub KeyDownEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Delegate Sub KeyPressEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Shadows Delegate Sub KeyUpEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Delegate Sub LeaveEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub LostFocusEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub MouseDownEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Delegate Sub MouseEnterEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub MouseHoverEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub MouseLeaveEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Delegate Sub MouseMoveEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Delegate Sub MouseUpEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Delegate Sub MouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Delegate Sub PaintEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Public Shadows Delegate Sub ValidatingEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Shadows Delegate Sub ValidatedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Unlike the others it carries no sender, only the DataSet the guide returned.
    ''' </summary>
    Public Delegate Sub GuideSelectedEventHandler(ByVal SelectData As System.Data.DataSet)
#End Region

#Region "イベント"

    Public Shadows Event InvalidInput As InvalidInputEventHandler
    Public Shadows Event KeyExit As KeyExitEventHandler
    Public Shadows Event ReadOnlyChanged As ReadOnlyChangedEventHandler
    Public Shadows Event TextChanged As TextChangedEventHandler
    Public Shadows Event TextChanging As TextChangingEventHandler
    Public Shadows Event Click As ClickEventHandler
    Public Shadows Event DoubleClick As DoubleClickEventHandler
    Public Shadows Event Enter As EnterEventHandler
    Public Shadows Event GotFocus As GotFocusEventHandler
    Public Shadows Event Invalidated As InvalidatedEventHandler
    Public Shadows Event KeyDown As KeyDownEventHandler
    Public Shadows Event KeyPress As KeyPressEventHandler
    Public Shadows Event KeyUp As KeyUpEventHandler
    Public Shadows Event Leave As LeaveEventHandler
    Public Shadows Event LostFocus As LostFocusEventHandler
    Public Shadows Event MouseDown As MouseDownEventHandler
    Public Shadows Event MouseEnter As MouseEnterEventHandler
    Public Shadows Event MouseHover As MouseHoverEventHandler
    Public Shadows Event MouseLeave As MouseLeaveEventHandler
    Public Shadows Event MouseMove As MouseMoveEventHandler
    Public Shadows Event MouseUp As MouseUpEventHandler
    Public Shadows Event MouseWheel As MouseWheelEventHandler
    Public Shadows Event Paint As PaintEventHandler
    Public Shadows Event Validating As ValidatingEventHandler
    Public Shadows Event Validated As ValidatedEventHandler
    ''' <summary>
    ''' Raised only from a guide close with OK, after Text has already been set, and never while
    ''' ReadOnly or disabled.
    ''' </summary>
    Public Event GuideSelected As GuideSelectedEventHandler
#End Region

    ''' <summary>
    ''' Skipped in the designer, where the guide is not initialized; position and parent form are
    ''' assigned before InitializeGuide so it can use them.
    ''' </summary>
    Private Sub ZaiFwKamokuIDTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode Then
            Return
        End If
        Me.m_GokeiGuide.GuidePositionID = Me.GuidePositionID
        Me.m_GokeiGuide.ParentForm = Me.ParentForm
        Me.m_GokeiGuide.InitializeGuide()
    End Sub
    ''' <summary>
    ''' Guide selections are ignored while ReadOnly or disabled. On an OK close, the code is taken
    ''' from Tables(0).Rows(0) without a check, so the guide must hand back at least one row. Text
    ''' is set before GuideSelected, so handlers already see the new code.
    ''' </summary>
    Private Sub m_KamokuGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles m_GokeiGuide.GuideClose
        If Me.ReadOnly Or Not Me.Enabled Then
            Return
        End If
        If IsOKClose Then
            txtGokeiKamoku.Text = SelectData.Tables(0).Rows(0)("Code")
            RaiseEvent GuideSelected(SelectData)
        End If
    End Sub

    ''' <summary>
    ''' Enter is raised before the guide opens, so host handlers run first; with m_IsDrawGuideFlg
    ''' False only the event fires.
    ''' </summary>
    Private Sub txtGokeiKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.Enter
        RaiseEvent Enter(Me, e)
        If Me.m_IsDrawGuideFlg Then
            Me.m_GokeiGuide.DisplayGuide()
        End If
    End Sub

    ''' <summary>
    ''' If the guide is still open on leaving, DeleteGuide returns its current row. Unless ReadOnly
    ''' or disabled, that code is taken as typed input and Modified is set so the host treats it as
    ''' a user edit.
    ''' </summary>
    Private Sub txtGokeiKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.Leave
        ' Called whatever the display flag is; Nothing means the guide had no row to adopt.
        Dim DrawData As DataSet = Me.m_GokeiGuide.DeleteGuide()
        If Not DrawData Is Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            Me.txtGokeiKamoku.Text = Framework.Library.NullReplace.NStr(DrawData.Tables(0).Rows(0)("Code"))
            Me.txtGokeiKamoku.Modified = True
        End If
        ' Normalizes non-empty text through GetZeroDel: " 0012" becomes "12", while "12A" is not
        ' numeric and clears the box, which Validating then lets pass as blank.
        If Me.txtGokeiKamoku.Text <> "" Then
            Me.txtGokeiKamoku.Text = Me.GetZeroDel(Me.txtGokeiKamoku.Text)
        End If
        ' Raised last, so Leave handlers see the adopted and normalized code.
        RaiseEvent Leave(Me, e)
    End Sub

#Region "4.タブオーダー関係で使用するイベント"

    ''' <summary>
    ''' Each handler in this region re-raises the inner event with this control as sender and the
    ''' same event-args object, so flags a host sets on those args, such as Handled on key events,
    ''' reach the inner box.
    ''' </summary>
    Private Sub txtGokeiKamoku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtGokeiKamoku.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGokeiKamoku.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGokeiKamoku.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGokeiKamoku.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGokeiKamoku.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtGokeiKamoku.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtGokeiKamoku.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtGokeiKamoku.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtGokeiKamoku.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtGokeiKamoku.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtGokeiKamoku.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    ''' <summary>
    ''' Blank text always passes. Otherwise, with UseValid on, the code must map to an ID. On
    ''' failure the error mark is set, focus returns to the control, the caret moves to 0, the
    ''' message is shown and focus is kept by Cancel. The host's Validating is then not raised.
    ''' </summary>
    Private Sub txtGokeiKamoku_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGokeiKamoku.Validating
        If Me.txtGokeiKamoku.Text <> "" AndAlso Me.m_UseValid AndAlso Me.GetKamokuNaibuID() = -1 Then
            Me.SetError()
            Me.Select()
            Me.txtGokeiKamoku.SelectionStart = 0
            Framework.UI.UIUtil.ShowMessage(Me.UserContext, Me.m_MessageID, "", "", "", "", "", "")
            e.Cancel = True
            Return
        End If
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtGokeiKamoku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGokeiKamoku.Validated
        RaiseEvent Validated(Me, e)
    End Sub

#End Region

#Region "IDのDB用プロパティ操作"

    ''' <summary>
    ''' Converts the lookup's -1 into DBNull for storage; for example, text "abc" gives DBNull, and
    ''' a mapped code gives its Integer ID.
    ''' </summary>
    Public Function GetNaibuIDDBValue() As Object
        Dim GokeiNaibuID As Integer = Me.GetKamokuNaibuID
        If GokeiNaibuID = -1 Then
            Return DBNull.Value
        Else
            Return GokeiNaibuID
        End If
    End Function

    ''' <summary>
    ''' DBNull, a non-numeric value such as "x", and an ID the guide has no row for all clear the
    ''' box to DBNull. Otherwise the row's NGokeiCode is shown; for example, "7" is numeric, CInt
    ''' gives 7, and row 7's code is displayed.
    ''' </summary>
    Public Sub SetNaibuIDDBValue(ByVal GokeiKamokuNaibuID As Object)
        If GokeiKamokuNaibuID Is DBNull.Value Then
            txtGokeiKamoku.DBValue = DBNull.Value
            Return
        End If
        If Not IsNumeric(GokeiKamokuNaibuID) Then
            txtGokeiKamoku.DBValue = DBNull.Value
            Return
        End If
        Dim i As Integer = CInt(GokeiKamokuNaibuID)
        Dim drKamoku As Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = Me.m_GokeiGuide.GetSelectRow(i)
        If drKamoku Is Nothing Then
            txtGokeiKamoku.DBValue = DBNull.Value: Return
        End If
        txtGokeiKamoku.DBValue = drKamoku.NGokeiCode
    End Sub

    ''' <summary>
    ''' Empty or non-numeric text returns -1 before the guide is asked. Numeric text goes through
    ''' CInt first, so "012" looks up 12 and "1.5" rounds to 2. Numeric text beyond the Integer
    ''' range makes CInt throw.
    ''' </summary>
    Public Function GetKamokuNaibuID() As Integer
        If Not IsNumeric(Me.txtGokeiKamoku.Text) Then : Return -1
        End If
        Return Me.m_GokeiGuide.GetKamokuNaibuID(CInt(Me.txtGokeiKamoku.Text))
    End Function

    ''' <summary>
    ''' Passes -1 through when the text does not map, so the result for unmatched text is whatever
    ''' the guide returns for -1.
    ''' </summary>
    Public Function GetKamokuName() As String
        Return Me.m_GokeiGuide.GetKamokuName(Me.GetKamokuNaibuID)
    End Function

    ''' <summary>
    ''' Same lookup as GetKamokuName, returning the guide's row for the current text's ID.
    ''' </summary>
    Public Function GetSelectRow() As Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
        Return Me.m_GokeiGuide.GetSelectRow(Me.GetKamokuNaibuID)
    End Function

#End Region

#Region "2.スクロール機能"
    ''' <summary>
    ''' Shows the guide regardless of IsDrawGuideFlg, for hosts that open it themselves.
    ''' </summary>
    Public Sub DisplayGuide()
        Me.m_GokeiGuide.DisplayGuide()
    End Sub

    Public Sub PageScroll(ByVal GuideScroll As Boolean)
        Me.m_GokeiGuide.PageScroll(GuideScroll)
    End Sub

    Public Sub GetDBtoGuideData()
        Me.m_GokeiGuide.GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' The parameter shadows the inner box's name and is only a local string. Half-width and
    ''' full-width spaces are removed, then numeric text goes through CInt, which drops leading
    ''' zeros and rounds decimals, and is converted back to String on return: " 00 5" gives "5" and
    ''' "1.5" gives "2". Anything else gives "".
    ''' </summary>
    Private Function GetZeroDel(ByVal txtGokeiKamoku As String) As String
        txtGokeiKamoku = Replace(txtGokeiKamoku, " ", "")
        txtGokeiKamoku = Replace(txtGokeiKamoku, "　", "")
        If IsNumeric(txtGokeiKamoku) Then
            Return CInt(txtGokeiKamoku)
        Else
            Return ""
        End If
    End Function

#End Region

#Region "5.エラー設定・解除関係"

    ''' <summary>
    ''' Also used by Validating on a failed lookup; the mark is kept on the inner box, which IsError
    ''' reads.
    ''' </summary>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        Me.txtGokeiKamoku.SetError()
    End Sub

    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        Me.txtGokeiKamoku.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' Nothing in this control clears the error after a later successful validation, so the host
    ''' calls this.
    ''' </summary>
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        Me.txtGokeiKamoku.ClearError()
    End Sub

#End Region

End Class
