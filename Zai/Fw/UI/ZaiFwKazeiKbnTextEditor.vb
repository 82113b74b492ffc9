Imports System.ComponentModel
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst


''' <summary>
''' 消費税課税区分テキストクラス
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiFwKazeiKbnTextEditor : Implements IJalnorexErrorControl
#Region "Instance Variables"
    ''' <summary>
    ''' ガイドを表示するか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsDrawGuideFlg As Boolean = True

    ''' <summary>ユーザコントロール内でエラーチェックを行うか</summary>
    Private m_UseValid As Boolean = True

    ''' <summary>メッセージID</summary>
    Private m_MessageID As String = "Zai_Err_SyohizeiKazeiKbn"

#End Region


    ''' <summary>
    ''' InitializeComponent creates the inner numeric box, fixed to the range 0 to 99. It also
    ''' creates the guide, whose target control is that box.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#Region "Interface Events"

    ''' <summary>
    ''' OnInvalidInput
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event InvalidInput(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnInvalidRange
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event InvalidRange(ByVal sender As Object, ByVal e As InvalidEventArgs)

    ''' <summary>
    ''' OnKeyExit
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs)

    ''' <summary>
    ''' OnReadOnlyChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event ReadOnlyChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnTextChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnTextChanging
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event TextChanging(ByVal sender As Object, ByVal e As TextChangingEventArgs)

    ''' <summary>
    ''' OnValueChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event ValueChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Click(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnDoubleClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event DoubleClick(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Enter(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnGotFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event GotFocus(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnInvalidated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)

    ''' <summary>
    ''' OnKeyDown
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)

    ''' <summary>
    ''' OnKeyPress
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

    ''' <summary>
    ''' OnKeyUp
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)

    ''' <summary>
    ''' OnLeave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Leave(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnLostFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event LostFocus(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnMouseDown
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)

    ''' <summary>
    ''' OnMouseEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event MouseEnter(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnMouseHover
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event MouseHover(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnMouseLeave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event MouseLeave(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' OnMouseMove
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)

    ''' <summary>
    ''' OnMouseUp
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)

    ''' <summary>
    ''' OnMouseWheel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs)

    ''' <summary>
    ''' OnPaint
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Paint(ByVal sender As Object, ByVal e As PaintEventArgs)

    ''' <summary>
    ''' OnValidating
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Validating(ByVal sender As Object, ByVal e As CancelEventArgs)

    ''' <summary>
    ''' OnValidated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Validated(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>ガイドで選択したらイベントを発生</summary>
    Public Event GuideSelected(ByVal SelectData As DataSet)

#End Region


    ''' <summary>
    ''' The guide is not set up in the designer, because it needs the hosting form, which does not
    ''' exist at design time.
    ''' </summary>
    Private Sub ZaiFwKazeiKbnTextEditor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If Me.DesignMode Then
            Exit Sub
        End If

        ' The position ID and the parent form must be set before InitializeGuide, which runs last.
        Me.m_KazeiKbnGuide.GuidePositionID = Me.GuidePositionID
        ' CType throws InvalidCastException if the hosting form is not a FormBase. A control with
        ' no form yet passes Nothing.
        Me.m_KazeiKbnGuide.ParentForm = CType(Me.ParentForm, FormBase)
        Me.m_KazeiKbnGuide.InitializeGuide()
    End Sub


    ''' <summary>
    ''' ガイドのクローズ
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <remarks></remarks>
    Private Sub m_KazeiKbnGuide_GuideClose(ByVal SelectData As System.Data.DataSet, _
            ByVal IsOKClose As Boolean) Handles m_KazeiKbnGuide.GuideClose
        ' A selection that arrives while the control is read-only or disabled is dropped, and
        ' GuideSelected is not raised.
        If Me.ReadOnly Or Not Me.Enabled Then Exit Sub

        ' A cancelled guide leaves the text unchanged. An OK close must supply a DataSet with at
        ' least one row carrying a Code column.
        If IsOKClose Then
            ' The text is set before GuideSelected is raised, so handlers of that event read the
            ' new code through Value or Text.
            Me.txtKazeiKbn.Text = CStr(SelectData.Tables(0).Rows(0)("Code"))

            '選択イベントを発生
            RaiseEvent GuideSelected(SelectData)
        End If
    End Sub

#Region "Control Events"

#Region "Interface Event Methods"


    ''' <summary>
    ''' OnClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.Click
        ' Every forwarded event passes Me as the sender instead of the inner box, so host handlers
        ' see this control. Event arguments are passed through unchanged.
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' OnDoubleClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' OnEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.Enter
        ' The host's Enter handler runs before the guide opens, so it can still change
        ' IsDrawGuideFlg or the guide settings for this entry.
        RaiseEvent Enter(Me, e)
        If Me.m_IsDrawGuideFlg Then
            Me.m_KazeiKbnGuide.DisplayGuide()
        End If
    End Sub

    ''' <summary>
    ''' OnGotFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    ''' <summary>
    ''' OnInvalidated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtKazeiKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    ''' <summary>
    ''' OnInvalidInput
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_InvalidInput(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    ''' <summary>
    ''' OnInvalidRange
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_InvalidRange(ByVal sender As Object, ByVal e As InvalidEventArgs) Handles txtKazeiKbn.InvalidRange
        RaiseEvent InvalidRange(Me, e)
    End Sub

    ''' <summary>
    ''' OnKeyDown
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtKazeiKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    ''' <summary>
    ''' OnKeyExit
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKazeiKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    ''' <summary>
    ''' OnKeyPress
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtKazeiKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    ''' <summary>
    ''' OnKeyUp
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtKazeiKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    ''' <summary>
    ''' OnLeave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.Leave
        ' DeleteGuide closes the guide and returns the row picked there, or Nothing when no pick
        ' is pending. A returned DataSet must hold at least one table with one row, because only
        ' Tables(0).Rows(0) is read.
        Dim ds As DataSet = Me.m_KazeiKbnGuide.DeleteGuide()
        If Not ds Is Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            Me.txtKazeiKbn.Text = NStr(ds.Tables(0).Rows(0)("Code"))
            ' Setting Text from code does not count as a user edit, so Modified is raised by hand.
            ' This lets the host treat a guide pick the same as typing.
            Me.txtKazeiKbn.Modified = True
        End If

        ' Leave is raised only after the picked code is written, so the host's Leave handler
        ' already sees the new value.
        RaiseEvent Leave(Me, e)
    End Sub

    ''' <summary>
    ''' OnLostFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    ''' <summary>
    ''' OnMouseDown
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtKazeiKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    ''' <summary>
    ''' OnMouseEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    ''' <summary>
    ''' OnMouseHover
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    ''' <summary>
    ''' OnMouseLeave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    ''' <summary>
    ''' OnMouseMove
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtKazeiKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    ''' <summary>
    ''' OnMouseUp
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtKazeiKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    ''' <summary>
    ''' OnMouseWheel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtKazeiKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    ''' <summary>
    ''' OnPaint
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles txtKazeiKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    ''' <summary>
    ''' OnReadOnlyChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_ReadOnlyChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    ''' <summary>
    ''' OnTextChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    ''' <summary>
    ''' OnTextChanging
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_TextChanging(ByVal sender As Object, ByVal e As TextChangingEventArgs) Handles txtKazeiKbn.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    ''' <summary>
    ''' OnValidating
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtKazeiKbn.Validating
        ' Empty text always passes, and so does any code when UseValid is False. Otherwise the
        ' typed code must match a guide row, or the box is flagged and focus stays put. The host's
        ' Validating event is raised only when the check passes or is skipped, so the host never
        ' sees a rejected code.
        If Me.txtKazeiKbn.Text <> "" AndAlso _
           Me.m_UseValid AndAlso _
           Me.m_KazeiKbnGuide.GetSelectRow(CInt(Me.txtKazeiKbn.Text)) Is Nothing Then
            Me.SetError()
            ' Select moves focus back to this control. SelectAll then highlights the bad code, so
            ' the next keystroke replaces it instead of appending to it.
            Me.Select()
            Me.txtKazeiKbn.SelectAll()
            ' The message comes from MessageID, which defaults to Zai_Err_SyohizeiKazeiKbn and can
            ' be replaced per screen. All substitution arguments are passed as empty strings.
            UIUtil.ShowMessage(Me.UserContext, Me.m_MessageID, "", "", "", "", "", "")
            ' Cancelling keeps focus in the box, so the user cannot tab past an unknown code until
            ' it is corrected or cleared.
            e.Cancel = True
        Else
            RaiseEvent Validating(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' OnValidated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    ''' <summary>
    ''' OnValueChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKazeiKbn_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtKazeiKbn.ValueChanged
        RaiseEvent ValueChanged(Me, e)
    End Sub


#End Region




#End Region

    Public Overrides Property Font() As Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            ' The base value is stored first and then copied back from MyBase. This way the inner
            ' box gets whatever the base keeps, including the inherited value when Nothing is
            ' assigned.
            MyBase.Font = value
            Me.txtKazeiKbn.Font = MyBase.Font
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' The inner box fills the whole control, so its colors must follow the outer ones, or
            ' the outer setting would not be visible.
            MyBase.ForeColor = value
            Me.txtKazeiKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' The default Window color matches the designer setting, so only a changed background
            ' is serialized.
            MyBase.BackColor = value
            Me.txtKazeiKbn.BackColor = MyBase.BackColor
        End Set
    End Property

#Region "Interface Properties"

    <Category("Jalnorex"), _
    DefaultValue(False), _
    Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            ' ReadOnly lives only on the inner box. Changing it raises ReadOnlyChanged through the
            ' forwarded handler, and GuideClose checks it before accepting a pick.
            Return Me.txtKazeiKbn.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.txtKazeiKbn.ReadOnly = value
        End Set
    End Property

    ''' <summary>
    ''' This flag only controls whether the guide opens automatically on Enter. DisplayGuide opens
    ''' it regardless.
    ''' </summary>
    <Category("Jalnorex"), _
    DefaultValue(True), _
    Description("ガイドを表示するか取得または設定します")> _
    Public Property IsDrawGuideFlg() As Boolean
        Get
            Return Me.m_IsDrawGuideFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_IsDrawGuideFlg = value
        End Set
    End Property

    ''' <summary>
    ''' The array is handed straight to the guide. Validation and the name lookups both search it
    ''' through the guide.
    ''' </summary>
    <Category("Jalnorex"), _
    Description("ガイド内のデータセットを取得または設定します")> _
    Public Property GuideData() As ZaiFwKazeiKbnData()
        Get
            Return Me.m_KazeiKbnGuide.GuideData
        End Get
        Set(ByVal value As ZaiFwKazeiKbnData())
            Me.m_KazeiKbnGuide.GuideData = value
        End Set
    End Property

    <Category("Jalnorex"), _
    Description("値を取得する場合に使用する")> _
    Public Property Value() As Object
        Get
            Return Me.txtKazeiKbn.Value
        End Get
        Set(ByVal value As Object)
            Me.txtKazeiKbn.Value = value
        End Set
    End Property

    <CategoryAttribute("Jalnorex"), _
    DescriptionAttribute("DBから値を取得する場合に使用する")> _
    Public Property [DBValue]() As Object
        Get
            Return Me.txtKazeiKbn.DBValue
        End Get
        Set(ByVal value As Object)
            Me.txtKazeiKbn.DBValue = value
        End Set
    End Property

    <Category("Jalnorex"), _
    DefaultValue("")> _
    Public Property CalculateValue() As Decimal
        Get
            Return Me.txtKazeiKbn.CalculateValue()
        End Get
        Set(ByVal value As Decimal)
            Me.txtKazeiKbn.CalculateValue = value
        End Set
    End Property

    <CategoryAttribute("Jalnorex"), _
    DescriptionAttribute("ガイドタイプを取得または設定します"), _
    DefaultValue("")> _
    Public Property GuideType() As String
        Get
            Return Me.m_KazeiKbnGuide.GuideType
        End Get
        Set(ByVal value As String)
            Me.m_KazeiKbnGuide.GuideType = value
        End Set
    End Property

    <CategoryAttribute("表示"), _
    BrowsableAttribute(True), _
    DefaultValueAttribute(GetType(System.Drawing.Color), "SteelBlue"), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Visible)> _
    Public Property SingleBorderColor() As System.Drawing.Color
        Get
            Return txtKazeiKbn.SingleBorderColor
        End Get
        Set(ByVal value As Color)
            txtKazeiKbn.SingleBorderColor = value
            ' Color equality also compares names. A color built by FromArgb with the same ARGB
            ' values as SteelBlue is not equal to Color.SteelBlue and therefore selects the Single
            ' effect. Only the named SteelBlue, which is the designer default, keeps Flat.
            If Object.Equals(value, Color.SteelBlue) Then
                txtKazeiKbn.ControlEffect = ControlEffect.Flat
            Else
                txtKazeiKbn.ControlEffect = ControlEffect.Single
            End If
        End Set
    End Property

    <Category("Jalnorex"), _
    Description("課税タイプを取得または設定します"), _
    DefaultValue("")> _
    Public Property KazeiType() As String
        Get
            Return Me.m_KazeiKbnGuide.KazeiType
        End Get
        Set(ByVal value As String)
            Me.m_KazeiKbnGuide.KazeiType = value
        End Set
    End Property

    <Category("Jalnorex"), _
    Description("事業分類タイプを取得または設定します"), _
    DefaultValue(False)> _
    Public Property JigyoBunnruiType() As Boolean
        Get
            Return Me.m_KazeiKbnGuide.JigyobunruiType
        End Get
        Set(ByVal value As Boolean)
            Me.m_KazeiKbnGuide.JigyobunruiType = value
        End Set
    End Property

    ''' <summary>
    ''' Toki is the default period passed to the guide.
    ''' </summary>
    <Category("Jalnorex"), _
    Description("翌期・当期・当期未満を設定します"), _
    DefaultValue(GetType(ZaiFwConst.KiKbn), "Toki")> _
    Public Property KiKbn() As KiKbn
        Get
            Return Me.m_KazeiKbnGuide.KiKbn
        End Get
        Set(ByVal value As KiKbn)
            Me.m_KazeiKbnGuide.KiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' When this is False, any code from 0 to 99 is accepted, and the host's Validating handler
    ''' alone decides.
    ''' </summary>
    <Category("Jalnorex"), _
    DefaultValue(True), _
    Description("ユーザコントロール内でエラーチェックを行うかを取得または設定します")> _
    Public Property UseValid() As Boolean
        Get
            Return Me.m_UseValid
        End Get
        Set(ByVal value As Boolean)
            Me.m_UseValid = value
        End Set
    End Property

    <Category("Jalnorex"), _
    DefaultValue("Zai_Err_SyohizeiKazeiKbn"), _
    Description("メッセージIDを取得または設定します")> _
    Public Property MessageID() As String
        Get
            Return Me.m_MessageID
        End Get
        Set(ByVal value As String)
            Me.m_MessageID = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer because it reflects runtime edit state. Leave sets it after a guide
    ''' pick.
    ''' </summary>
    <Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            Return Me.txtKazeiKbn.Modified
        End Get
        Set(ByVal value As Boolean)
            Me.txtKazeiKbn.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' This reflects the inner box's error state, which SetError and ClearError change.
    ''' </summary>
    Public ReadOnly Property IsError() As Boolean Implements IJalnorexErrorControl.IsError
        Get
            Return Me.txtKazeiKbn.IsError
        End Get
    End Property

    ''' <summary>
    ''' Empty text is looked up as -1. That code lies below the box's minimum of 0, so it can never
    ''' be typed, and the guide decides what to return for it.
    ''' </summary>
    Public Function GetKazeiKbnName() As String
        Dim cd As Integer
        If Me.txtKazeiKbn.Text = "" Then
            cd = -1
        Else
            ' CInt is safe here only because the inner box accepts whole numbers from 0 to 99 in
            ' the "##" format.
            cd = CInt(Me.txtKazeiKbn.Text)
        End If
        Return Me.m_KazeiKbnGuide.GetKazeiKbnName(cd)
    End Function


    ''' <summary>
    ''' The code is mapped the same way as in GetKazeiKbnName: empty text becomes -1, anything else
    ''' is the typed number.
    ''' </summary>
    Public Function GetSelectRow() As ZaiFwKazeiKbnData
        Dim cd As Integer
        If Me.txtKazeiKbn.Text = "" Then
            cd = -1
        Else
            cd = CInt(Me.txtKazeiKbn.Text)
        End If
        Return Me.m_KazeiKbnGuide.GetSelectRow(cd)
    End Function

    ''' <summary>
    ''' This opens the guide even when IsDrawGuideFlg is False.
    ''' </summary>
    Public Sub DisplayGuide()
        Me.m_KazeiKbnGuide.DisplayGuide()
    End Sub

    ''' <summary>
    ''' ガイドをページスクロールする
    ''' </summary>
    ''' <param name="Value">スクロールする値</param>
    ''' <remarks></remarks>
    Public Sub PageScroll(ByVal Value As Boolean)
        Me.m_KazeiKbnGuide.PageScroll(Value)
    End Sub

    ''' <summary>
    ''' ガイドセット処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData()
        ' This loads the guide's rows through the guide itself. The lookups used by validation
        ' depend on those rows.
        m_KazeiKbnGuide.GetDBtoGuideData()
    End Sub

#Region "Interface Methods"

    ''' <summary>
    ''' エラーに設定しメッセージを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Validating calls this overload before showing its own message.
        Me.txtKazeiKbn.SetError()
    End Sub
    ''' <summary>
    ''' エラーに設定しメッセージを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        Me.txtKazeiKbn.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' エラーを削除する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        Me.txtKazeiKbn.ClearError()
    End Sub

    ''' <summary>
    ''' Tipをクローズする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CloseTip()
        Me.txtKazeiKbn.CloseTip()
    End Sub

#End Region


#End Region

End Class
