' A month-entry control: an inner editor, txtTsukiAppoint, holds the typed month, and a guide
' object, m_ShiwakeGuide, supplies a pick list and the per-period month table used for checking.
' Font, colours, value, read-only and error state pass straight through to the editor, while
' GuideData, KiKbn, ShiwakeStartCheck and ShowDeleteCount are stored on the guide. At Load the
' guide gets its position and parent form and is initialized; on Enter it is shown, and on Leave
' or on an OK close its Code value is copied into the editor. Each event declared here except
' GuideSelected is re-raised from the matching editor event with Me as sender, but Validating is
' passed on only when InputErrCheck accepts the month. GetTsukisu turns the month into a month
' count through a service gateway, and GetSelectRow hands that count to the guide.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexControl.FWComponent
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwTsukiAppointTextEditor
    Inherits ZaiFwUserControlBase
    Implements IJalnorexErrorControl

#Region "宣言"
    ''' <summary>
    ''' Read only in the Enter handler; when False the guide is not shown on Enter, though the
    ''' public DisplayGuide still shows it.
    ''' </summary>
    Private m_IsDrawGuideFlg As Boolean = True  'ガイド表示フォーム
    ''' <summary>
    ''' Drives both the zero format applied by ZeroValidOrDelete and InputErrCheck, where a value of
    ''' 0 is accepted only while this is True; otherwise 0 falls below 1 and fails the range check.
    ''' </summary>
    Private m_ZeroValid As Boolean = False  '0入力を許容するか
    ''' <summary>
    ''' When False, InputErrCheck returns False at once, so Validating is never cancelled by this
    ''' control and no message is shown.
    ''' </summary>
    Private m_UseValid As Boolean = True    'ユーザーコントロール内でエラーチェックを行うかを指定する
    ''' <summary>
    ''' Message ID shown when the month is outside 1 to 13, and also in the Toki period when
    ''' ShiwakeStartCheck finds a month row whose ShiwakeInputUmu is False.
    ''' </summary>
    Private m_HanniMessageID As String = "Zai_Err_TsukiHanni" '月範囲のエラーメッセージID
    ''' <summary>
    ''' Message ID shown when the matching month row has YukoKbn False, or when no row matches in
    ''' the Yokki or Toki period.
    ''' </summary>
    Private m_JigyonendoMessageID As String = "Zai_Err_JigyonendoHanni" '事業年度のエラーメッセージID
#End Region

#Region "イベント宣言"
    ''' <summary>
    ''' These events mirror the inner editor's events; the handlers below raise them with Me instead
    ''' of the editor as sender, so subscribers see this control.
    ''' </summary>
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event InvalidRange(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.InvalidEventArgs)
    Public Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Event ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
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
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Raised only after an OK close of the guide has already copied the selected Code into the
    ''' editor; it carries the guide's DataSet unchanged.
    ''' </summary>
    Public Event GuideSelected(ByVal SelectData As System.Data.DataSet)

#End Region

#Region "初期処理"
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "プロパティ"
#Region "Fontプロパティ"
    Public Overrides Property Font() As System.Drawing.Font
        Get
            ' The getter returns the base value; the setter below copies the base result into the
            ' inner editor so both always render with the same font.
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value
            Me.txtTsukiAppoint.Font = MyBase.Font
        End Set
    End Property
#End Region

#Region "ForeColorプロパティ"
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Same pattern as Font: the base keeps the value and the inner editor is given a copy
            ' on every set.
            MyBase.ForeColor = Value
            Me.txtTsukiAppoint.ForeColor = MyBase.ForeColor
        End Set
    End Property
#End Region

#Region "BackColorプロパティ"
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Same pattern as Font and ForeColor, so the editor's background follows this
            ' control's BackColor.
            MyBase.BackColor = Value
            Me.txtTsukiAppoint.BackColor = MyBase.BackColor
        End Set
    End Property
#End Region

    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False)> _
    Public Overloads Property [ReadOnly]() As Boolean
        Get
            ' No field of its own: read-only state lives on the inner editor, and GuideClose and
            ' Leave check it before writing a guide value into the text.
            Return txtTsukiAppoint.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            txtTsukiAppoint.ReadOnly = Value
        End Set
    End Property

    ''' <summary>
    ''' ガイドを表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("ガイドを表示するか取得または設定します"), _
    System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.DefaultValue(True)> _
    Public Property IsDrawGuideFlg() As Boolean
        Get
            ' Plain store for m_IsDrawGuideFlg; it takes effect at the next Enter, not
            ' immediately.
            Return m_IsDrawGuideFlg
        End Get
        Set(ByVal Value As Boolean)
            m_IsDrawGuideFlg = Value
        End Set
    End Property


    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("ガイド内のデータセットを取得または設定します"), _
    System.ComponentModel.DefaultValue("")> _
    Public Property GuideData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData()
        Get
            ' Kept on the guide object rather than in this control, so the guide owns the data it
            ' lists.
            Return m_ShiwakeGuide.GuideData
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData())
            m_ShiwakeGuide.GuideData = Value
        End Set
    End Property

    ''' <summary>
    ''' 翌期・当期・当期未満を設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("翌期・当期・当期未満を設定します"), _
    System.ComponentModel.DefaultValue(GetType(ZaiFwConst.KiKbn), "Toki")> _
    Public Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' Held by the guide. Enter skips the guide when this is Mikai, InputErrCheck checks
            ' the month table only for Yokki and Toki, and GetTsukisu maps it to 0, 1 or 2.
            Return m_ShiwakeGuide.KiKbn
        End Get
        Set(ByVal Value As ZaiFwConst.KiKbn)
            m_ShiwakeGuide.KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 値を取得する場合に使用する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("値を取得する場合に使用する"), _
    System.ComponentModel.Category("Jalnorex")> _
    Public Property Value() As Object
        Get
            ' Pass-through to the editor's Value; the checks and GetTsukisu read CalculateValue
            ' instead.
            Return txtTsukiAppoint.Value
        End Get
        Set(ByVal Value As Object)
            txtTsukiAppoint.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' DBから値を取得する場合に使用する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("DBから値を取得する場合に使用する"), _
    System.ComponentModel.Category("Jalnorex")> _
    Public Property DBValue() As Object
        Get
            ' Pass-through to the editor's DBValue; this class adds no conversion of its own.
            Return txtTsukiAppoint.DBValue
        End Get
        Set(ByVal Value As Object)
            txtTsukiAppoint.DBValue = Value
        End Set
    End Property


    ''' <summary>
    ''' 0入力を許容するかど指定する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("0入力を許容するかどうか指定する"), _
        System.ComponentModel.DefaultValue(False)> _
    Public Property ZeroValid() As Boolean
        Get
            Return m_ZeroValid
        End Get
        Set(ByVal Value As Boolean)
            ' The setter reapplies the zero format at once, so a runtime change is visible without
            ' waiting for Load.
            m_ZeroValid = Value
            ZeroValidOrDelete()
        End Set
    End Property
    ''' <summary>
    ''' ユーザーコントロール内でエラーチェックを行うかを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("ユーザーコントロール内でエラーチェックを行うかを取得または設定します"),
    System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.DefaultValue(True)>
    Public Property UseValid() As Boolean
        Get
            ' Only InputErrCheck reads this flag.
            Return m_UseValid
        End Get
        Set(ByVal Value As Boolean)
            m_UseValid = Value
        End Set
    End Property
    ''' <summary>
    ''' メッセージIDを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("メッセージIDを取得または設定します"), _
    System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.DefaultValue("Zai_Err_TsukiHanni")> _
    Public Property TsukiHanniMessageID() As String
        Get
            ' Stored as given; InputErrCheck passes it to UIUtil.ShowMessage without checking it.
            Return m_HanniMessageID
        End Get
        Set(ByVal Value As String)
            m_HanniMessageID = Value
        End Set
    End Property
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("メッセージIDを取得または設定します"), _
        System.ComponentModel.DefaultValue("Zai_Err_JigyonendoHanni")>
    Public Property JigyonendoHanniMessageID() As String
        Get
            ' Stored as given and used by every fiscal-year failure in InputErrCheck.
            Return m_JigyonendoMessageID
        End Get
        Set(ByVal Value As String)
            m_JigyonendoMessageID = Value
        End Set
    End Property
    <System.ComponentModel.Description("ユーザーコントロール内でエラーチェックを行うかを取得または設定します"), System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.DefaultValue(False)>
    Public Property ShiwakeStartCheck() As Boolean
        Get
            ' Held by the guide. When True, Toki-period validation also rejects a month whose row
            ' has ShiwakeInputUmu False, reported with the range message ID, not the fiscal-year
            ' one.
            Return m_ShiwakeGuide.ShiwakeStartCheck
        End Get
        Set(ByVal Value As Boolean)
            m_ShiwakeGuide.ShiwakeStartCheck = Value
        End Set
    End Property

    ''' <summary>
    ''' 削除枚数を表示または非表示にします
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("削除枚数を表示または非表示にします"), _
        System.ComponentModel.DefaultValue(False)> _
    Public Property ShowDeleteCount() As Boolean
        Get
            ' Only forwarded to the guide; nothing in this class reads it back.
            Return m_ShiwakeGuide.ShowDeleteCount
        End Get
        Set(ByVal Value As Boolean)
            m_ShiwakeGuide.ShowDeleteCount = Value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)>
    Public Overloads Property Modified As Boolean
        Get
            ' Leave sets this True after copying a guide value, so a value chosen from the guide
            ' counts as an edit.
            Return Me.txtTsukiAppoint.Modified
        End Get
        Set(ByVal Value As Boolean)
            Me.txtTsukiAppoint.Modified = Value
        End Set
    End Property
    Public Overloads ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
        Get
            ' Reflects the inner editor's state, which SetError marks whenever InputErrCheck finds
            ' a failure.
            Return Me.txtTsukiAppoint.IsError
        End Get
    End Property
#End Region

#Region "Loadイベント"
    ''' <summary>
    ''' Load時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwChoseiKbnTextEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' At design time the guide is neither configured nor initialized and Load does not touch
        ' the zero format, although the ZeroValid setter still applies it.
        If DesignMode Then Return

        ' GuidePositionID and ParentForm are handed to the guide before InitializeGuide runs, so
        ' initialization sees them; ZeroValidOrDelete then reapplies the zero format for whatever
        ' ZeroValid was set before Load.
        m_ShiwakeGuide.GuidePositionID = Me.GuidePositionID
        m_ShiwakeGuide.ParentForm = Me.ParentForm
        '
        '   ガイドオブジェクトの初期化
        '
        m_ShiwakeGuide.InitializeGuide()
        '
        '   ズニによる0表示　または　削除
        '
        ZeroValidOrDelete()
    End Sub
#End Region

#Region "Disposedイベント"
    ''' <summary>
    ''' Disposed時の内部処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwTsukiAppointTextEditor_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Disposed
        ' Exceptions from the guide's Dispose are swallowed; if Dispose throws, the assignment of
        ' Nothing is skipped and the field keeps its reference.
        Try
            If (m_ShiwakeGuide IsNot Nothing) Then
                m_ShiwakeGuide.Dispose()
            End If
            m_ShiwakeGuide = Nothing

        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Handles the guide closing: IsOKClose False means the pick was abandoned, and nothing is
    ''' copied or raised.
    ''' </summary>
    Private Sub m_ShiwakeGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles m_ShiwakeGuide.GuideClose
        ' A read-only or disabled control never takes a value from the guide, matching the same
        ' check in the Leave handler.
        If [ReadOnly] Or Not Me.Enabled Then Return
        If Not IsOKClose Then Return
        '
        '   選択行の値を反映する
        '
        Me.txtTsukiAppoint.Text = SelectData.Tables(0).Rows(0).Item("Code")
        ' After a pick the editor's IME mode is set to Disable, so further typing goes in without
        ' IME conversion.
        Me.txtTsukiAppoint.ImeMode = Windows.Forms.ImeMode.Disable
        ' Raised after the text is set, so GuideSelected handlers already see the new month in the
        ' editor.
        RaiseEvent GuideSelected(SelectData)
    End Sub
    ''' <summary>
    ''' クリックイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.Click
        ' Pattern for all pass-through handlers below: the editor's EventArgs are reused, but the
        ' sender becomes this control.
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' ダブルクリックイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' Enterイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.Enter
        ' The outer Enter is raised first, then the guide opens only when m_IsDrawGuideFlg is True
        ' and the period is not Mikai, so a Mikai field never shows the guide on Enter.
        RaiseEvent Enter(Me, e)
        '
        '   ガイドを表示する
        If (m_IsDrawGuideFlg = True AndAlso Me.KiKbn <> ZaiFwConst.KiKbn.Mikai) Then
            m_ShiwakeGuide.DisplayGuide()
        End If
    End Sub

    ''' <summary>
    ''' GotFocusイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.GotFocus
        ' Pass-through; sender replaced by Me.
        RaiseEvent GotFocus(Me, e)
    End Sub

    ''' <summary>
    ''' Invalidatedイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtTsukiAppoint.Invalidated
        ' Pass-through; the InvalidateEventArgs still describe the editor's invalid area, not a
        ' rectangle in this control.
        RaiseEvent Invalidated(Me, e)
    End Sub
    ''' <summary>
    ''' InvalidInputイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.InvalidInput
        ' Raised from the editor's own input rejection, separate from the month checks in
        ' InputErrCheck.
        RaiseEvent InvalidInput(Me, e)
    End Sub
    ''' <summary>
    ''' InvalidRangeイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_InvalidRange(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.InvalidEventArgs) Handles txtTsukiAppoint.InvalidRange
        ' Carries the editor's GrapeCity InvalidEventArgs unchanged.
        RaiseEvent InvalidRange(Me, e)
    End Sub
    ''' <summary>
    ''' KeyDownイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTsukiAppoint.KeyDown
        ' The same KeyEventArgs instance is passed on, so a subscriber that sets Handled or
        ' SuppressKeyPress affects the editor.
        RaiseEvent KeyDown(Me, e)
    End Sub
    ''' <summary>
    ''' KeyExitイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTsukiAppoint.KeyExit
        ' Passes GrapeCity's KeyExitEventArgs straight through.
        RaiseEvent KeyExit(Me, e)
    End Sub
    ''' <summary>
    ''' KeyPressイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTsukiAppoint.KeyPress
        ' The same KeyPressEventArgs is shared, so Handled set by a subscriber reaches the editor.
        RaiseEvent KeyPress(Me, e)
    End Sub
    ''' <summary>
    ''' KeyUpイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTsukiAppoint.KeyUp
        ' Pass-through; sender replaced by Me.
        RaiseEvent KeyUp(Me, e)
    End Sub
    ''' <summary>
    ''' Leaveイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.Leave
        '
        '   選択行の値を反映する
        '
        Dim ReturnData As System.Data.DataSet
        ' DeleteGuide closes the guide and returns its pending selection, or Nothing when there is
        ' none to apply.
        ReturnData = m_ShiwakeGuide.DeleteGuide()

        ' A value is copied only when there is a selection and the control is editable and
        ' enabled, the same rule GuideClose uses.
        If ReturnData IsNot Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            Me.txtTsukiAppoint.Text = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(ReturnData.Tables(0).Rows(0).Item("Code"))
            ' The text was set by code rather than typed, so Modified is set explicitly to record
            ' it as a change.
            Me.txtTsukiAppoint.Modified = True
        End If

        ' Leave is raised after any guide value is written, so handlers read the final text.
        RaiseEvent Leave(Me, e)

    End Sub
    ''' <summary>
    ''' LostFocusイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.LostFocus
        ' Pass-through; sender replaced by Me.
        RaiseEvent LostFocus(Me, e)
    End Sub
    ''' <summary>
    ''' MouseDownイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTsukiAppoint.MouseDown
        ' Mouse coordinates in e are relative to the inner editor, not to this control.
        RaiseEvent MouseDown(Me, e)
    End Sub
    ''' <summary>
    ''' MouseEnterイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.MouseEnter
        ' Pass-through; sender replaced by Me.
        RaiseEvent MouseEnter(Me, e)
    End Sub
    ''' <summary>
    ''' MouseHoverイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.MouseHover
        ' Pass-through; sender replaced by Me.
        RaiseEvent MouseHover(Me, e)
    End Sub
    ''' <summary>
    ''' MouseLeaveイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.MouseLeave
        ' Pass-through; sender replaced by Me.
        RaiseEvent MouseLeave(Me, e)
    End Sub
    ''' <summary>
    ''' MouseMoveイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTsukiAppoint.MouseMove
        ' Coordinates stay relative to the inner editor.
        RaiseEvent MouseMove(Me, e)
    End Sub
    ''' <summary>
    ''' MouseUpイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTsukiAppoint.MouseUp
        ' Coordinates stay relative to the inner editor.
        RaiseEvent MouseUp(Me, e)
    End Sub
    ''' <summary>
    ''' MouseWheelイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTsukiAppoint.MouseWheel
        ' Coordinates stay relative to the inner editor.
        RaiseEvent MouseWheel(Me, e)
    End Sub
    ''' <summary>
    ''' Paintイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtTsukiAppoint.Paint
        ' Painting arguments are the editor's, so the Graphics and clip rectangle belong to the
        ' editor's surface.
        RaiseEvent Paint(Me, e)
    End Sub
    ''' <summary>
    ''' ReadOnlyChangedイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.ReadOnlyChanged
        ' Raised when the editor's ReadOnly changes, which is also what setting this control's
        ' ReadOnly property does.
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub
    ''' <summary>
    ''' TextChangedイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.TextChanged
        ' Fires for typed changes and for the text writes made by GuideClose and Leave.
        RaiseEvent TextChanged(Me, e)
    End Sub
    ''' <summary>
    ''' TextChangingイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtTsukiAppoint.TextChanging
        ' The shared TextChangingEventArgs lets a subscriber act on the pending change before it
        ' is applied.
        RaiseEvent TextChanging(Me, e)
    End Sub
    ''' <summary>
    ''' Validatingイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTsukiAppoint.Validating
        ' InputErrCheck returns True on failure, which cancels validation and keeps focus in the
        ' editor; its own SetError, Select and message have already run.
        e.Cancel = InputErrCheck()
        If e.Cancel Then
            Exit Sub
        End If
        ' Subscribers see Validating only for months that passed, and since e is shared they can
        ' still cancel.
        RaiseEvent Validating(Me, e)
    End Sub
    ''' <summary>
    ''' Validatedイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.Validated
        ' Raised only once validation was not cancelled.
        RaiseEvent Validated(Me, e)
    End Sub
    ''' <summary>
    ''' ValueChangedイベントのオーバーライド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTsukiAppoint_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiAppoint.ValueChanged
        ' Pass-through; sender replaced by Me.
        RaiseEvent ValueChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Returns True when the month is rejected, after marking the error, refocusing, selecting all
    ''' text and showing a message; returns False to accept. Checks run in order: UseValid, empty
    ''' text, allowed zero, the 1 to 13 range, then the guide's month table for the current period.
    ''' </summary>
    Private Function InputErrCheck() As Boolean
        '
        '   エラーチェックをしない場合
        If m_UseValid = False Then
            ' With checking off, every input is accepted, including values outside 1 to 13.
            Return False
        End If
        '
        '   未入力状態の場合(エラーチェックをクリアする)
        '
        If txtTsukiAppoint.Text.Equals("") Then
            ' An empty field always passes, so clearing the month is never blocked here.
            Return False
        End If

        ' With ZeroValid True an entry of 0 returns False here and never reaches the range check
        ' below.
        If m_ZeroValid = True AndAlso (txtTsukiAppoint.CalculateValue = 0) Then
            Return False
        End If

        ' The range is inclusive 1 to 13: 13 passes this step, 14 fails, and 0 fails whenever
        ' ZeroValid is False.
        If txtTsukiAppoint.CalculateValue < 1 Or txtTsukiAppoint.CalculateValue > 13 Then
            SetError()
            Me.Select()
            txtTsukiAppoint.SelectAll()
            ' Message shown with the range ID and six empty strings as its remaining arguments.
            UIUtil.ShowMessage(Me.UserContext, m_HanniMessageID, "", "", "", "", "", "")

            Return True
        End If

        '
        '   月範囲の事業年度指定日付を超えていたばあい
        '
        Select Case Me.KiKbn

            ' Yokki: scan the guide's month table for the first row whose KiKbn and Tsuki both
            ' match; that row alone decides.
            Case ZaiFwConst.KiKbn.Yokki
                For Each dr As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow In m_ShiwakeGuide.TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Rows
                    If (dr.KiKbn = Me.KiKbn AndAlso dr.Tsuki = txtTsukiAppoint.CalculateValue) Then
                        ' A matching row with YukoKbn False is outside the fiscal year and
                        ' rejected; True accepts the month at once.
                        If dr.YukoKbn = False Then
                            SetError()
                            Me.Select()
                            txtTsukiAppoint.SelectAll()
                            UIUtil.ShowMessage(Me.UserContext, m_JigyonendoMessageID, "", "", "", "", "", "")
                            Return True
                        Else
                            Return False
                        End If

                    End If
                Next
                ' No row for this month and period is treated as outside the fiscal year, so a
                ' missing month is rejected, not accepted.
                SetError()
                Me.Select()
                txtTsukiAppoint.SelectAll()
                UIUtil.ShowMessage(Me.UserContext, m_JigyonendoMessageID, "", "", "", "", "", "")
                Return True
            ' Toki: same scan as Yokki, but ShiwakeStartCheck can add a stricter test on the
            ' matching row.
            Case ZaiFwConst.KiKbn.Toki
                For Each dr As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow In m_ShiwakeGuide.TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Rows
                    If (dr.KiKbn = Me.KiKbn AndAlso dr.Tsuki = txtTsukiAppoint.CalculateValue) Then
                        ' With ShiwakeStartCheck on, ShiwakeInputUmu is tested first and its
                        ' failure uses the range message; only then is YukoKbn checked.
                        If ShiwakeStartCheck = True Then
                            If dr.ShiwakeInputUmu = False Then
                                SetError()
                                Me.Select()
                                txtTsukiAppoint.SelectAll()
                                UIUtil.ShowMessage(Me.UserContext, m_HanniMessageID, "", "", "", "", "", "")
                                Return True
                            Else
                                If dr.YukoKbn = False Then
                                    SetError()
                                    Me.Select()
                                    txtTsukiAppoint.SelectAll()
                                    UIUtil.ShowMessage(Me.UserContext, m_JigyonendoMessageID, "", "", "", "", "", "")
                                    Return True
                                Else
                                    Return False
                                End If
                            End If
                        Else
                            ' Without ShiwakeStartCheck only YukoKbn matters, exactly as in the
                            ' Yokki branch.
                            If dr.YukoKbn = False Then
                                SetError()
                                Me.Select()
                                txtTsukiAppoint.SelectAll()
                                UIUtil.ShowMessage(Me.UserContext, m_JigyonendoMessageID, "", "", "", "", "", "")
                                Return True
                            Else
                                Return False
                            End If
                        End If

                    End If
                Next
                ' As in Yokki, a month with no matching row is rejected with the fiscal-year
                ' message.
                SetError()
                Me.Select()
                txtTsukiAppoint.SelectAll()
                UIUtil.ShowMessage(Me.UserContext, m_JigyonendoMessageID, "", "", "", "", "", "")
                Return True
            ' Mikai and any other period value get no table check, so any month from 1 to 13 is
            ' accepted.
            Case Else
                Return False

        End Select

    End Function

    '----------------------------------------------------------------------------------
    '   名称：   ZeroValidOrDelete
    '   機能：   0表示の設定
    '   備考：   0入力時反映設定
    '  (例外)：
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' ズニによる0表示　または　削除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ZeroValidOrDelete()
        ' Called from the ZeroValid setter and from Load; it sets the Zero pattern of both
        ' DisplayFormat and Format, so shown and edited text follow the same rule.
        If m_ZeroValid = True Then
            Me.txtTsukiAppoint.DisplayFormat.Zero = "0"
            Me.txtTsukiAppoint.Format.Zero = "0"
        Else
            Me.txtTsukiAppoint.DisplayFormat.Zero = ""
            Me.txtTsukiAppoint.Format.Zero = ""
        End If
    End Sub

    '----------------------------------------------------------------------------------
    '   名称：   GetTsukisu
    '   機能：   月数を取得する
    '   備考：
    '  (例外)：
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' 月数を取得します
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetTsukisu() As Integer
        ' -1 is the result for a zero entry and for a month with no matching row.
        Dim RetValue As Integer = -1
        ' A zero or empty entry returns -1 without calling the service.
        If Me.txtTsukiAppoint.CalculateValue = 0 Then
            Return RetValue
        End If
        ' A new gateway is created per call, and the table is fetched from it rather than read
        ' from the guide's TsukisuExpansionData used by InputErrCheck.
        Dim TsukiInfoClass As New ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim ReturnData As ZaiFwTsukisuExpansionData
        Dim KiKbn As Integer
        ' Yokki maps to 0, Toki to 1 and Mikai to 2; any other value leaves the Integer at its
        ' default 0, the same as Yokki.
        Select Case Me.KiKbn
            Case ZaiFwConst.KiKbn.Yokki
                KiKbn = 0
            Case ZaiFwConst.KiKbn.Toki
                KiKbn = 1
            Case ZaiFwConst.KiKbn.Mikai
                KiKbn = 2
        End Select
        ' The fetched table is searched with the same integer code used for the request.
        ReturnData = TsukiInfoClass.GetTsukiInfoEx(UserContext, KiKbn)
        '
        For Each Data As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow In ReturnData.TsukisuExpansionDs.C_ZaiTsukisuExpansion
            '
            '   月と月数の比較による検索
            '
            If Data.Tsuki = Me.txtTsukiAppoint.CalculateValue And Data.KiKbn = KiKbn Then
                ' The first row whose Tsuki equals the entered month and whose KiKbn equals the
                ' code gives the result: for Toki (code 1) and month 4, the Tsukisu of row KiKbn
                ' 1, Tsuki 4 is returned.
                RetValue = Data.Tsukisu
                Exit For
            End If
        Next
        '
        Return RetValue
    End Function

    '----------------------------------------------------------------------------------
    '   名称：   DisplayGuide
    '   機能：   指定期種別のガイドを表示する
    '   備考：
    '  (例外)：
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' 指定期種別のガイドを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DisplayGuide()
        ' Shows the guide unconditionally, ignoring IsDrawGuideFlg and the Mikai check applied on
        ' Enter.
        m_ShiwakeGuide.DisplayGuide()
    End Sub


    '----------------------------------------------------------------------------------
    '   名称：    PageScroll
    '   機能：    上下ページ切り替え
    '   備考：   上・下スクロールカーソルのクリック時処理
    '  (例外)：　なし
    '----------------------------------------------------------------------------------

    ''' <summary>
    ''' ページスクロールを行う
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    Public Sub PageScroll(ByVal Value As Boolean)

        ' The Boolean is passed to the guide unchanged; its meaning is whatever the guide's
        ' PageScroll gives it.
        m_ShiwakeGuide.PageScroll(Value)

    End Sub
    '----------------------------------------------------------------------------------
    '   名称：       GetSelectRow
    '   機能：       選択されている行を取得する
    '   備考：
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' 選択されている行を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData
        ' Stays Nothing only if the guide's GetSelectRow itself returns Nothing.
        Dim RetValue As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData = Nothing

        ' GetTsukisu runs a service lookup on every call, and its -1 for no month is passed on as
        ' text through NStr, so the guide receives "-1" style input in that case.
        RetValue = m_ShiwakeGuide.GetSelectRow(Me.KiKbn, Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.GetTsukisu()))
        '
        Return RetValue
    End Function

    '----------------------------------------------------------------------------------
    '   名称：   SetError
    '   機能：   エラープロバインダーを設定する
    '   備考：
    '  (例外)：
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' エラープロバインダーを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Marks the inner editor as in error; InputErrCheck calls this before each rejection
        ' message, and IsError then reads True.
        Me.txtTsukiAppoint.SetError()
    End Sub
    '----------------------------------------------------------------------------------
    '   名称：   SetError
    '   機能：   エラープロバインダーを設定する
    '   備考：
    '  (例外)：
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' エラープロバインダーを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        ' Overload that forwards a caption and text to the inner editor's own SetError.
        Me.txtTsukiAppoint.SetError(ErrorCaption, ErrorText)
    End Sub
    '----------------------------------------------------------------------------------
    '   名称：   ClearError
    '   機能：   エラープロバインダーを解除する
    '   備考：
    '  (例外)：
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' エラープロバインダーを解除する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Clears the inner editor's error state; InputErrCheck never clears it, so it stays set
        ' until a caller calls this.
        Me.txtTsukiAppoint.ClearError()
    End Sub

    ''' <summary>
    ''' DBからガイドデータを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData()
        ' Forwards to the guide, which loads its own data; this control keeps no copy.
        m_ShiwakeGuide.GetDBtoGuideData()
    End Sub
End Class
