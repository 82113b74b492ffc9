' A user control that wraps the input box txtChoseiKbn and the guide component m_ChoseiKbnGuide,
' and exposes them to forms as a single control. On Load, outside design mode, the guide is set
' up. When the box gets focus the guide is shown. On Leave, the row the guide returns is written
' back into the box as its Code. Validating checks the typed text against the guide rows when
' UseValid is on. Nearly every event of the inner box is re-raised with this control as sender.
' Value, colour, read-only and error state live in the inner box and pass through to it, while
' lookups hand the current text to the guide.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwChoseiKbnTextEditor
    Implements Framework.UI.IJalnorexErrorControl

    ''' <summary>
    ''' Returns early in design mode so the designer never runs guide setup that needs the hosting
    ''' form. The guide's position ID and parent form are assigned before InitializeGuide is called.
    ''' </summary>
    Private Sub ZaiFwChoseiKbnTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode Then Return

        Me.m_ChoseiKbnGuide.GuidePositionID = Me.GuidePositionID
        Me.m_ChoseiKbnGuide.ParentForm = Me.ParentForm
        Me.m_ChoseiKbnGuide.InitializeGuide()
    End Sub

#Region " イベント "
    Public Event GuideSelected(ByVal SelectData As System.Data.DataSet)

    ''' <summary>
    ''' A guide closing on a read-only or disabled control changes nothing. With VB's
    ''' non-short-circuit Or, both conditions are evaluated. On an OK close the Code column of the
    ''' first row of table 0 becomes the text, so the data set must hold at least one row.
    ''' GuideSelected is raised only after the text is set.
    ''' </summary>
    Private Sub m_ChoseiKbnGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles m_ChoseiKbnGuide.GuideClose
        If Me.ReadOnly Or Not Me.Enabled Then
            Return
        End If

        If IsOKClose = True Then
            txtChoseiKbn.Text = SelectData.Tables(0).Rows(0)("Code")

            RaiseEvent GuideSelected(SelectData)
        End If
    End Sub

    ''' <summary>
    ''' These events share names with the base control's events and hide them. Each handler
    ''' re-raises the inner box's event with Me as sender, so subscribers see this control rather
    ''' than txtChoseiKbn.
    ''' </summary>
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.Click
        RaiseEvent Click(Me, e)
    End Sub

    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Enter is raised before the guide appears. The guide is shown only while IsDrawGuideFlg is
    ''' True, which is its default.
    ''' </summary>
    Private Sub txtChoseiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.Enter
        RaiseEvent Enter(Me, e)

        If Me.m_IsDrawGuideFlg Then
            Me.m_ChoseiKbnGuide.DisplayGuide()
        End If
    End Sub

    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Private Sub txtChoseiKbn_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtChoseiKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Public Event InvalidRange(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.InvalidEventArgs)
    Private Sub txtChoseiKbn_InvalidRange(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.InvalidEventArgs) Handles txtChoseiKbn.InvalidRange
        RaiseEvent InvalidRange(Me, e)
    End Sub

    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Private Sub txtChoseiKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChoseiKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Public Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Private Sub txtChoseiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtChoseiKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Private Sub txtChoseiKbn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChoseiKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Public Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Private Sub txtChoseiKbn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChoseiKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.Leave
        ' DeleteGuide closes the guide and returns Nothing or a data set whose first row holds the
        ' chosen Code. The Code is written back only when the control is editable. It goes through
        ' NullReplace.NStr so a DBNull Code yields a string. Modified is then forced to True, so
        ' the written value counts as an edit. Leave is raised afterwards, so listeners see the
        ' updated text.
        Dim Row As System.Data.DataSet = Me.m_ChoseiKbnGuide.DeleteGuide()
        If Row IsNot Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            Me.txtChoseiKbn.Text = NullReplace.NStr(Row.Tables(0).Rows(0)("Code"))
            Me.txtChoseiKbn.Modified = True
        End If

        RaiseEvent Leave(Me, e)
    End Sub

    Public Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Public Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Private Sub txtChoseiKbn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Public Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Public Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Public Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Public Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Private Sub txtChoseiKbn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Public Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Private Sub txtChoseiKbn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Public Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Private Sub txtChoseiKbn_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtChoseiKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Private Sub txtChoseiKbn_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtChoseiKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Public Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Private Sub txtChoseiKbn_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtChoseiKbn.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Private Sub txtChoseiKbn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtChoseiKbn.Validating
        ' With UseValid on, text that matches no guide row fails. For example, if "99" is typed
        ' and GetSelectRow("99") returns Nothing, the error is marked, focus returns with the
        ' caret at position 0, and the MessageID message is shown with six empty arguments. The
        ' cancel then keeps focus here, and the outer Validating event is not raised in that case.
        If Me.m_UseValid AndAlso Me.m_ChoseiKbnGuide.GetSelectRow(Me.txtChoseiKbn.Text) Is Nothing Then
            Me.SetError()

            Me.Select()
            Me.txtChoseiKbn.SelectionStart = 0
            UIUtil.ShowMessage(Me.UserContext, Me.m_MessageID, "", "", "", "", "", "")
            e.Cancel = True
            Return
        End If

        RaiseEvent Validating(Me, e)
    End Sub

    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    Public Event ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Private Sub txtChoseiKbn_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiKbn.ValueChanged
        RaiseEvent ValueChanged(Me, e)
    End Sub
#End Region

#Region " プロパティ "
#Region " オーバーライドプロパティ "
    ''' <summary>
    ''' The setter pushes the stored base font into the inner box so both stay alike. The getter
    ''' reads only the base value.
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get

        Set(ByVal v As System.Drawing.Font)
            MyBase.Font = v
            txtChoseiKbn.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' The DefaultValue attributes let the designer skip serializing WindowText and Window. Each
    ''' setter copies the new colour into the inner box.
    ''' </summary>
    <DefaultValue(GetType(Color), "WindowText")>
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get

        Set(ByVal v As System.Drawing.Color)
            MyBase.ForeColor = v
            Me.txtChoseiKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property

    <DefaultValue(GetType(Color), "Window")>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get

        Set(ByVal value As Color)
            MyBase.BackColor = value
            Me.txtChoseiKbn.BackColor = MyBase.BackColor
        End Set
    End Property
#End Region

    ''' <summary>
    ''' There is no backing field: the read-only state lives in the inner box. GuideClose and Leave
    ''' consult this state before writing any text.
    ''' </summary>
    <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")>
    <Category("Jalnorex")>
    <DefaultValue(False)>
    Public Property [ReadOnly]() As Boolean
        Get
            Return txtChoseiKbn.ReadOnly
        End Get
        Set(ByVal v As Boolean)
            Me.txtChoseiKbn.ReadOnly = v
        End Set
    End Property

    ''' <summary>
    ''' Read only by the Enter handler. The public DisplayGuide method shows the guide regardless of
    ''' this flag.
    ''' </summary>
    Private m_IsDrawGuideFlg As Boolean = True
    <Category("Jalnorex")>
    <DefaultValue(True)>
    <Description("ガイドを表示するか取得または設定します")>
    Public Property IsDrawGuideFlg() As Boolean
        Get
            Return Me.m_IsDrawGuideFlg
        End Get
        Set(ByVal v As Boolean)
            Me.m_IsDrawGuideFlg = v
        End Set
    End Property

    ''' <summary>
    ''' The data set is held by the guide, not by this control. Validation and every lookup below
    ''' search it.
    ''' </summary>
    <Description("ガイド内のデータセットを取得または設定します")>
    <Category("Jalnorex")>
    Public Property GuideData() As ZaiCFChoseiInputKbnNameData
        Get
            Return Me.m_ChoseiKbnGuide.GuideData
        End Get
        Set(ByVal v As ZaiCFChoseiInputKbnNameData)
            Me.m_ChoseiKbnGuide.GuideData = v
        End Set
    End Property

    ''' <summary>
    ''' Value, DBValue and CalculateValue all store their state in the inner box. Any conversion
    ''' between them is done by that box.
    ''' </summary>
    <Description("値を取得する場合に使用する")>
    <Category("Jalnorex")>
    Public Property Value() As Object
        Get
            Return Me.txtChoseiKbn.Value
        End Get
        Set(ByVal v As Object)
            Me.txtChoseiKbn.Value = v
        End Set
    End Property

    <Category("Jalnorex")>
    <Description("DBから値を取得する場合に使用する")>
    Public Property DBValue() As Object
        Get
            Return Me.txtChoseiKbn.DBValue
        End Get
        Set(ByVal v As Object)
            Me.txtChoseiKbn.DBValue = v
        End Set
    End Property

    Public Property CalculateValue() As Decimal
        Get
            Return Me.txtChoseiKbn.CalculateValue
        End Get
        Set(ByVal v As Decimal)
            Me.txtChoseiKbn.CalculateValue = v
        End Set
    End Property

    ''' <summary>
    ''' When False, Validating skips the guide lookup entirely and just raises the outer event.
    ''' </summary>
    Private m_UseValid As Boolean = True
    <Category("Jalnorex")>
    <DefaultValue(True)>
    <Description("ユーザコントロール内でエラーチェックを行うかを取得または設定します")>
    Public Property UseValid() As Boolean
        Get
            Return Me.m_UseValid
        End Get
        Set(ByVal v As Boolean)
            Me.m_UseValid = v
        End Set
    End Property

    ''' <summary>
    ''' The default ID is used by Validating's error message unless a form assigns another one.
    ''' </summary>
    Private m_MessageID As String = "Zai_Err_ChoseiInputKbn"
    <Description("メッセージIDを取得または設定します")>
    <DefaultValue("Zai_Err_ChoseiInputKbn")>
    <Category("Jalnorex")>
    Public Property MessageID() As String
        Get
            Return Me.m_MessageID
        End Get
        Set(ByVal v As String)
            Me.m_MessageID = v
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid. The inner box's flag is set True by Leave when the guide
    ''' supplies a value.
    ''' </summary>
    <Browsable(False)>
    Public Property Modified() As Boolean
        Get
            Return Me.txtChoseiKbn.Modified
        End Get
        Set(ByVal value As Boolean)
            Me.txtChoseiKbn.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' Reports the inner box's error state, which is set by SetError from Validating or by a
    ''' caller.
    ''' </summary>
    Public ReadOnly Property IsError As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            Return txtChoseiKbn.IsError
        End Get
    End Property
#End Region

#Region " パブリック関数 "
    ''' <summary>
    ''' Each lookup passes the box's current Text, not Value, to the guide. The result therefore
    ''' follows what is displayed, including unvalidated input.
    ''' </summary>
    Public Function GetChoseiKbnName() As String
        Return Me.m_ChoseiKbnGuide.GetChoseiKbnName(Me.txtChoseiKbn.Text)
    End Function

    Public Function GetSelectRow() As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
        Return Me.m_ChoseiKbnGuide.GetSelectRow(Me.txtChoseiKbn.Text)
    End Function

    Public Function GetPrevInputKbn() As String
        Return Me.m_ChoseiKbnGuide.GetPrevInputKbn(Me.txtChoseiKbn.Text)
    End Function

    Public Function GetNextInputKbn() As String
        Return Me.m_ChoseiKbnGuide.GetNextInputKbn(Me.txtChoseiKbn.Text)
    End Function

    Public Sub DisplayGuide()
        Me.m_ChoseiKbnGuide.DisplayGuide()
    End Sub

    ''' <summary>
    ''' The Boolean is passed unchanged to the guide, which decides the scroll direction.
    ''' </summary>
    Public Sub PageScroll(ByVal Value As Boolean)
        Me.m_ChoseiKbnGuide.PageScroll(Value)
    End Sub

    Public Sub GetDBtoGuideData()
        Me.m_ChoseiKbnGuide.GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' Both SetError overloads and ClearError delegate to the inner box. Validating uses the
    ''' parameterless overload.
    ''' </summary>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        Me.txtChoseiKbn.SetError()
    End Sub

    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        Me.txtChoseiKbn.SetError(ErrorCaption, ErrorText)
    End Sub

    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        Me.txtChoseiKbn.ClearError()
    End Sub
#End Region

End Class
