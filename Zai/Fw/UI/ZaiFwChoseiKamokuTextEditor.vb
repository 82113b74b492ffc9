' Wraps an inner text box (txtChoseiKamoku) and a guide component (m_ChoseiKamokuGuide) so that a
' code can be typed or picked from a list, then checked against the guide's data. On Load, the
' guide gets its position and parent form and is initialized. Entering the box can show the guide,
' and leaving it removes the guide and copies any selected "Code" into the text. Validating
' rejects non-empty text that the guide cannot resolve. Every other inner event is re-raised with
' the control itself as sender, and the properties store their values in either the text box or
' the guide.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

Public Class ZaiFwChoseiKamokuTextEditor
    Inherits ZaiFwUserControlBase
    Implements Framework.UI.IJalnorexErrorControl

    ''' <summary>
    ''' Read only in the Enter handler, so setting it to False while the guide is already showing
    ''' does not hide it.
    ''' </summary>
    Dim m_IsDrawGuideFlg As Boolean = True
    ''' <summary>
    ''' When False, Validating skips the lookup and lets any text through to the outer Validating
    ''' event.
    ''' </summary>
    Dim m_UseValid As Boolean = True
    ''' <summary>
    ''' Matches the DefaultValue on MessageID, so the designer only serializes it when it has been
    ''' changed.
    ''' </summary>
    Dim m_MessageID As String = "Zai_Err_ChoseiKamokuCode"

    Private Sub ZaiFwChoseiKamokuTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The guide is only set up at run time; in the designer the handler returns before
        ' touching it.
        If DesignMode Then Exit Sub
        ' Both values are assigned before InitializeGuide is called, so they are already in place
        ' when the guide initializes.
        Me.m_ChoseiKamokuGuide.GuidePositionID = Me.GuidePositionID
        Me.m_ChoseiKamokuGuide.ParentForm = Me.ParentForm
        Me.m_ChoseiKamokuGuide.InitializeGuide()
    End Sub
    Private Sub m_ChoseiKbnGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles m_ChoseiKamokuGuide.GuideClose
        ' A read-only or disabled control ignores the guide's result, so closing the guide never
        ' changes the text in those states.
        If Me.ReadOnly Or Me.Enabled = False Then Exit Sub
        If IsOKClose Then
            ' Only the first row of the first table is read, and its "Code" column goes into the
            ' text box.
            Me.txtChoseiKamoku.Text = SelectData.Tables(0).Rows(0)("Code")
            ' Raised after the text is updated, so GuideSelected handlers already see the chosen
            ' code in Text.
            RaiseEvent GuideSelected(SelectData)
        End If
    End Sub

    Private Sub ZaiFwChoseiKamokuTextEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.Enter
        ' The outer Enter event fires before the guide is shown.
        RaiseEvent Enter(Me, e)
        If m_IsDrawGuideFlg Then
            Me.m_ChoseiKamokuGuide.DisplayGuide()
        End If
    End Sub

    Private Sub ZaiFwChoseiKamokuTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.Leave
        Dim selectDs As DataSet
        ' DeleteGuide is called on every leave, even when read-only or disabled; its result is
        ' either Nothing or a dataset holding the pending selection.
        selectDs = Me.m_ChoseiKamokuGuide.DeleteGuide()
        If selectDs IsNot Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            ' The value passes through NullReplace.NStr here, whereas the GuideClose path assigns
            ' the "Code" value directly.
            Me.txtChoseiKamoku.Text = NullReplace.NStr(selectDs.Tables(0).Rows(0).Item("Code"))
            ' Modified is set explicitly after the assignment, so callers that test Modified treat
            ' a code taken from the guide as an edit.
            Me.txtChoseiKamoku.Modified = True
        End If
        ' Leave is raised last, after any selected code has been written, so outer handlers see
        ' the final text.
        RaiseEvent Leave(Me, e)
    End Sub
#Region "イベントシンク"

    '2008/09/24 クリックイベント追加
    Private Sub txtChoseiKamoku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.Click
        ' This handler and the ones below re-raise the inner box's event with Me as sender, so
        ' outside handlers receive this user control rather than txtChoseiKamoku; the event args
        ' object is passed through unchanged.
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtChoseiKamoku.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChoseiKamoku.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtChoseiKamoku.KeyExit
        ' The GrapeCity KeyExitEventArgs object is handed on as is, so outer handlers read the
        ' same key-exit information the inner box produced.
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChoseiKamoku.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChoseiKamoku.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKamoku.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKamoku.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKamoku.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKamoku.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtChoseiKamoku.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtChoseiKamoku.TextChanging
        ' The same TextChangingEventArgs object is shared with outer handlers, so anything they
        ' set on it is visible to the inner box's event.
        RaiseEvent TextChanging(Me, e)
    End Sub


    Private Sub txtChoseiKamoku_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtChoseiKamoku.Validating
        ' Empty text always passes, and UseValid = False skips the check; for example, "" goes
        ' straight to the outer Validating event with no lookup.
        If Me.txtChoseiKamoku.Text <> "" AndAlso m_UseValid Then
            ' A lookup result of -1 means the guide found no matching entry; for example, a code
            ' absent from the guide data returns -1 and takes this branch.
            If m_ChoseiKamokuGuide.GetChoseiKamokuNaibuID(Me.txtChoseiKamoku.Text) = -1 Then
                ' エラーが発生している場合、JalnorexError を呼び、エラーメッセージを表示
                Me.SetError()
                ' Focus is put back on the control and the caret is moved to the start before the
                ' message box appears.
                Me.Select()
                Me.txtChoseiKamoku.SelectionStart = 0
                ' The message is looked up by m_MessageID, which MessageID can change, and all six
                ' message parameters are passed as empty strings.
                UIUtil.ShowMessage(Me.UserContext, m_MessageID, "", "", "", "", "", "")
                ' Cancelling keeps focus in the control, and the early exit means the outer
                ' Validating event is not raised for rejected input.
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Reached only when the check passed or was skipped; an outer handler can still set
        ' e.Cancel on the shared args to cancel the inner box's validation.
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtChoseiKamoku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKamoku.Validated
        RaiseEvent Validated(Me, e)
    End Sub
#End Region


    ' この UserControl で InvalidInput イベントを公開する
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で KeyExit イベントを公開する
    Public Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    ' この UserControl で ReadOnlyChanged イベントを公開する
    Public Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で TextChanged イベントを公開する
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で TextChanging イベントを公開する
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    '2008/09/24 クリックイベント追加-->
    ' この UserControl で Click イベントを公開する
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    '<--
    ' この UserControl で DoubleClick イベントを公開する
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で Enter イベントを公開する
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で GotFocus イベントを公開する
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で Invalidated イベントを公開する
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    ' この UserControl で KeyDown イベントを公開する
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ' この UserControl で KeyPress イベントを公開する
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    ' この UserControl で KeyUp イベントを公開する
    Public Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ' この UserControl で Leave イベントを公開する
    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で LostFocus イベントを公開する
    Public Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で MouseDown イベントを公開する
    Public Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ' この UserControl で MouseEnter イベントを公開する
    Public Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で MouseHover イベントを公開する
    Public Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で MouseLeave イベントを公開する
    Public Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で MouseMove イベントを公開する
    Public Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ' この UserControl で MouseUp イベントを公開する
    Public Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ' この UserControl で MouseWheel イベントを公開する
    Public Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ' この UserControl で Paint イベントを公開する
    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    ' この UserControl で Validating イベントを公開する
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    ' この UserControl で Validated イベントを公開する
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)
    ' この UserControl で GuideSelected イベントを公開する
    Public Event GuideSelected(ByVal SelectData As DataSet)

#Region "プロパティ"
    Public Overrides Property Font() As System.Drawing.Font
        Get
            ' The font is stored on the base control; the setter below copies it to the inner box.
            Return MyBase.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            MyBase.Font = value
            ' The inner box takes MyBase.Font as read back after the assignment rather than the
            ' raw value, so both controls end up with whatever font the base control actually
            ' holds.
            Me.txtChoseiKamoku.Font = MyBase.Font

        End Set
    End Property

    ''' <summary>
    ''' Browsable and Visible serialization expose Text in the property grid and save it in designer
    ''' code; the value lives only in the inner box.
    ''' </summary>
    <System.ComponentModel.Browsable(True), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property Text() As String
        Get
            Return Me.txtChoseiKamoku.Text
        End Get
        Set(ByVal value As String)
            Me.txtChoseiKamoku.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The DefaultValue "WindowText" controls whether the designer serializes ForeColor; the setter
    ''' mirrors the stored color onto the inner box.
    ''' </summary>
    <System.ComponentModel.DefaultValueAttribute(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.ForeColor = value
            Me.txtChoseiKamoku.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' The DefaultValue "Window" controls whether the designer serializes BackColor; the setter
    ''' copies the color to the inner box the same way ForeColor does.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
            Me.txtChoseiKamoku.BackColor = MyBase.BackColor
        End Set
    End Property

    '読み込み専用モード
    <System.ComponentModel.DefaultValue(False), _
    System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"), _
    System.ComponentModel.Category("Jalnorex")> _
    Public Property [ReadOnly]() As Boolean
        Get
            ' No separate field holds this flag; GuideClose and Leave read it from the inner box
            ' to decide whether a guide selection may change the text.
            Return Me.txtChoseiKamoku.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Me.txtChoseiKamoku.ReadOnly = Value
        End Set
    End Property

    'ガイドを表示するかを表す
    <ComponentModel.DefaultValue(True), _
    ComponentModel.Description("ガイドを表示するか取得または設定します"), _
    ComponentModel.Category("Jalnorex")> _
    Public Property IsDrawGuideFlg() As Boolean
        Get
            Return m_IsDrawGuideFlg
        End Get
        Set(ByVal Value As Boolean)
            m_IsDrawGuideFlg = Value
        End Set
    End Property


    ' 調整入力区分
    <ComponentModel.Category("Jalnorex"), _
    ComponentModel.Description("調整入力区分を取得または設定します")> _
    Public Property ChoseiInputKbn() As String
        Get
            ' The value is kept in the guide, not in this control, so it can be read only after
            ' the guide component exists.
            Return Me.m_ChoseiKamokuGuide.ChoseiInputKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ChoseiKamokuGuide.ChoseiInputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' ガイドのテーブルデータを取得
    ''' </summary>
    <ComponentModel.Category("Jalnorex"), _
    ComponentModel.Description("ガイド内のデータセットを取得または設定します")> _
    Public Property GuideData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFChoseiKamokuData
        Get
            ' Both get and set go straight to the guide, which holds the list of entries the
            ' lookups and validation run against.
            Return Me.m_ChoseiKamokuGuide.GuideData
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFChoseiKamokuData)
            Me.m_ChoseiKamokuGuide.GuideData = Value
        End Set
    End Property

    ''' <summary>
    ''' DBに格納する値の取得または設定
    ''' </summary>
    <ComponentModel.Category("Jalnorex"), _
    ComponentModel.Description("DBから値を取得する場合に使用する")> _
    Public Property DBValue() As Object
        Get
            ' DBValue is forwarded to the inner box without any conversion in this control.
            Return Me.txtChoseiKamoku.DBValue
        End Get
        Set(ByVal Value As Object)
            Me.txtChoseiKamoku.DBValue = Value
        End Set
    End Property

    ''' <summary>
    ''' ユーザコントロール内でエラーチェックを行うかを示すフラグの取得または設定
    ''' </summary>
    <ComponentModel.Category("Jalnorex"), _
    ComponentModel.DefaultValue(True), _
    ComponentModel.Description("ユーザコントロール内でエラーチェックを行うかを取得または設定します")> _
    Public Property UseValid() As Boolean
        Get
            Return m_UseValid
        End Get
        Set(ByVal Value As Boolean)
            m_UseValid = Value
        End Set
    End Property

    ''' <summary>
    ''' メッセージIDを取得または設定
    ''' </summary>
    <ComponentModel.Category("Jalnorex"), _
    ComponentModel.DefaultValue("Zai_Err_ChoseiKamokuCode"), _
    ComponentModel.Description("メッセージIDを取得または設定します")> _
    Public Property MessageID() As String
        Get
            Return m_MessageID
        End Get
        Set(ByVal Value As String)
            m_MessageID = Value
        End Set
    End Property

#Region "プロパティ(追加)"
    <System.ComponentModel.Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            ' Hidden from the property grid; the Leave handler sets it to True after copying a
            ' code from the guide.
            Return Me.txtChoseiKamoku.Modified
        End Get
        Set(ByVal Value As Boolean)
            Me.txtChoseiKamoku.Modified = Value
        End Set
    End Property
    Public ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            ' Reflects the inner box's error state, which SetError and ClearError below change.
            Return Me.txtChoseiKamoku.IsError
        End Get
    End Property

#End Region
#End Region


#Region "メソッド"

    ''' <summary>
    ''' 内部採番のIDを返す
    ''' </summary>
    Public Function GetChoseiKamokuNaibuID() As Integer

        ' Resolves the current text through the guide; Validating relies on -1 as the "not found"
        ' result.
        Return Me.m_ChoseiKamokuGuide.GetChoseiKamokuNaibuID(Me.txtChoseiKamoku.Text)

    End Function

    ''' <summary>
    ''' 名称を返す
    ''' </summary>
    ''' <returns>名称</returns>
    Public Function GetChoseiKamokuName() As String

        ' Looks up the ID for the current text first and then asks the guide for that ID's name,
        ' so text that does not resolve passes -1 to the guide.
        Return Me.m_ChoseiKamokuGuide.GetChoseiKamokuName(Me.GetChoseiKamokuNaibuID)

    End Function

    ''' <summary>
    ''' フォーカスのある行の行内容を返す
    ''' </summary>
    Public Function GetSelectRow() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow

        ' Uses the same two-step lookup as GetChoseiKamokuName: text to ID, then ID to the guide's
        ' row.
        Return Me.m_ChoseiKamokuGuide.GetSelectRow(Me.GetChoseiKamokuNaibuID)

    End Function

    Public Sub DisplayGuide()
        ' Shows the guide directly, without checking IsDrawGuideFlg, unlike the Enter handler.
        Me.m_ChoseiKamokuGuide.DisplayGuide()
    End Sub

    ''' <summary>
    ''' ページスクロール
    ''' </summary>
    Public Sub PageScroll(ByVal Value As Boolean)
        ' Value is passed straight through to the guide's PageScroll.
        Me.m_ChoseiKamokuGuide.PageScroll(Value)
    End Sub

    Public Sub GetDBtoGuideData()
        ' Delegates to the guide, which loads into its own data what the lookups and validation
        ' use.
        Me.m_ChoseiKamokuGuide.GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' エラーを示すパラメーターを設定します
    ''' </summary>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        ' Called by Validating before the error message is shown; the error state is kept in the
        ' inner box, which IsError reads.
        Me.txtChoseiKamoku.SetError()
    End Sub

    ''' <summary>
    ''' エラーを示すパラメータを設定します
    ''' </summary>
    ''' <param name="ErrorCaption">エラーキャプション</param>
    ''' <param name="ErrorText">エラーテキスト</param>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        ' Forwards the caption and text to the inner box's own SetError overload without checking
        ' them.
        Me.txtChoseiKamoku.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' エラーをクリアする
    ''' </summary>
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        ' Clears the error state held by the inner box, which IsError then reports.
        Me.txtChoseiKamoku.ClearError()
    End Sub


#End Region

End Class
