' Wraps one inner text box, txtKamokuCode, as a code entry control for a form of type
' frmZaiFwShiwakeInputBase. It passes appearance, text, value and error state straight through,
' and re-raises the inner box's events with this control as sender. Load captures the parent form.
' Later handlers use that form's KamokuGuide to show the guide on Enter, search it with an IME
' reading, turn typed codes into internal IDs and rebind it on Leave. An Ime component records
' each reading in ReadString, which the end-of-composition handler consumes and clears; a leading
' plus or minus sign raises PlusOrMinusKeyPress instead of starting a search.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 科目コードのテキスト入力コントロール
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiFwSwKamokuIDTextEditor
    Inherits ZaiFwUserControlBase
    Implements IZaiFwSwControlInterface, IJalnorexErrorControl

    'コントロール発生イベント
    Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Each of these mirrors an event of txtKamokuCode and is re-raised below with Me as sender, so
    ''' subscribers never see the inner box. KeyDown is swallowed when it only switches the IME
    ''' mode, and KeyPress is raised only while the IME mode is Off or Disable.
    ''' </summary>
    Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Event Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
    Event Validated(ByVal sender As Object, ByVal e As EventArgs)

    '自コントロール発生イベント
    Event PlusOrMinusKeyPress(ByVal sender As Object, ByVal e As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KeyPress)
    ''' <summary>
    ''' GuideSelected is raised by SelectGuide after the text and the guide's principal have been
    ''' updated. PlusOrMinusKeyPress comes either from a typed key in KeyPress or from a sign at the
    ''' start of an IME reading.
    ''' </summary>
    Event GuideSelected(ByVal SelectCode As Object)

    ''' <summary>
    ''' Set only in Load outside design mode. Every handler that touches KamokuGuide dereferences
    ''' it, so those handlers throw a NullReferenceException if Load has not run or the parent form
    ''' is not set.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase
    ''' <summary>
    ''' Pushed into the guide's own DispDataFilter each time the inner box is entered; changing it
    ''' here has no effect on the guide until the next Enter.
    ''' </summary>
    Private m_DispDataFilter As Integer = 0
    Private m_IsShowGuide As Boolean = True
    ''' <summary>
    ''' Holds the reading from the most recent ResultString until ImeEndComposition consumes it.
    ''' That handler resets it to empty on every exit path.
    ''' </summary>
    Private ReadString As String = String.Empty
    ''' <summary>
    ''' Its ResultString event fills ReadString; Load enables IME events for txtKamokuCode so that
    ''' the event fires for this box.
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.Ime()

    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub

#Region "フォント・カラーについてのプロパティ定義"
    ''' <summary>
    ''' The setters in this region store the value on the base control and then copy the base value
    ''' to txtKamokuCode, so the inner box matches. The getters read the base value, not the inner
    ''' box's value.
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            MyBase.Font = value
            Me.txtKamokuCode.Font = MyBase.Font
        End Set
    End Property

    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.ForeColor = value
            Me.txtKamokuCode.ForeColor = MyBase.ForeColor
        End Set
    End Property

    <Global.System.ComponentModel.DefaultValueAttribute(GetType(System.Drawing.Color), "Window")> _
    Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
            Me.txtKamokuCode.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' Delegated to the inner box. ImeEndComposition and SelectGuide both check it and do nothing
    ''' while it is True.
    ''' </summary>
    <Global.System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"), _
     Global.System.ComponentModel.Category("Jalnorex"), _
     Global.System.ComponentModel.DefaultValue(False)> _
    Overloads Property [ReadOnly]() As Boolean
        Get
            Return Me.txtKamokuCode.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.txtKamokuCode.ReadOnly = value
        End Set
    End Property
#End Region

#Region "文字列関連"
    ''' <summary>
    ''' Reads and writes the inner box directly, with no trimming. The removal of spaces and leading
    ''' zeros happens only when the inner box is left.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Overrides Property Text() As String
        Get
            Return Me.txtKamokuCode.Text
        End Get
        Set(ByVal value As String)
            Me.txtKamokuCode.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Jalnorex")>
    <Description("ガイド内のデータセットを取得または設定します")>
    <DefaultValue("")>
    Public Property DBValue() As Object
        Get
            ' Pass-through to the inner box's DBValue. SetNaibuIDDBValue also writes it, either
            ' with a code from the guide or with DBNull.Value.
            Return Me.txtKamokuCode.DBValue
        End Get
        Set(ByVal value As Object)
            Me.txtKamokuCode.DBValue = value
        End Set
    End Property
#End Region

#Region "境界線関連"
    <System.ComponentModel.Category("表示")> _
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowFrame")> _
    Public Property SingleBorderColor() As Color
        Get
            Return Me.txtKamokuCode.SingleBorderColor
        End Get
        Set(ByVal value As Color)
            Me.txtKamokuCode.SingleBorderColor = value
            ' Only SteelBlue selects ControlEffect value 2; every other colour selects 0.
            ' Color.Equals also compares how a colour was created, so a colour built with FromArgb
            ' from the same components is not equal to Color.SteelBlue and gets 0.
            If Equals(value, Color.SteelBlue) Then
                Me.txtKamokuCode.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
            Else
                Me.txtKamokuCode.ControlEffect = CType(0, GrapeCity.Win.Input.ControlEffect)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("表示")> _
    <Global.System.ComponentModel.Description("コントロールの境界線の種類を取得または設定します。"), _
     Global.System.ComponentModel.DefaultValue(GetType(System.Windows.Forms.BorderStyle), "FixedSingle")> _
     Public Overloads Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            Return Me.txtKamokuCode.BorderStyle
        End Get
        Set(ByVal value As System.Windows.Forms.BorderStyle)
            Me.txtKamokuCode.BorderStyle = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' ガイドのデータフィルタ情報[取得/設定]
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    <Description("ガイドの表示データフィルタを指定します。")>
    <Category("Jalnorex")>
    Public Property DispDataFilter() As Integer
        Get
            ' Only stored here; txtKamokuCode_Enter copies it into the guide.
            Return m_DispDataFilter
        End Get
        Set(ByVal value As Integer)
            m_DispDataFilter = value
        End Set
    End Property

#Region "ColorGuide関連"
    <Browsable(False)>
    Public Overloads Property Modified() As Boolean
        Get
            Return Me.txtKamokuCode.Modified
        End Get
        Set(ByVal value As Boolean)
            Me.txtKamokuCode.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' エラー保持
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsError As Boolean Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl.IsError
        Get
            ' Reflects the inner box's state, which SetError and ClearError below change.
            Return Me.txtKamokuCode.IsError
        End Get
    End Property

    ''' <summary>
    ''' ガイドの表示をするか[取得/設定]
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IsShowGuide As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            ' The value is kept only in m_IsShowGuide for the interface.
            Return Me.m_IsShowGuide
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsShowGuide = Value
        End Set
    End Property
#End Region

#Region "GridTextEditor"
    <DefaultValue(GetType(Color), "Window")>
    Public Property FocusBackColor As Color
        Get
            Return Me.txtKamokuCode.FocusBackColor
        End Get
        Set(value As Color)
            Me.txtKamokuCode.FocusBackColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Black")>
    Public Property FocusForeColor As Color
        Get
            Return Me.txtKamokuCode.FocusForeColor
        End Get
        Set(value As Color)
            Me.txtKamokuCode.FocusForeColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Control")>
    Public Property DisabledBackColor As Color
        Get
            Return Me.txtKamokuCode.DisabledBackColor
        End Get
        Set(value As Color)
            Me.txtKamokuCode.DisabledBackColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "GrayText")>
    Public Property DisabledForeColor As Color
        Get
            Return Me.txtKamokuCode.DisabledForeColor
        End Get
        Set(value As Color)
            Me.txtKamokuCode.DisabledForeColor = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Skipped in the designer, because there is no real parent form there and m_ParentForm stays
    ''' Nothing.
    ''' </summary>
    Private Sub ZaiFwSwKamokuIDTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode Then
            Exit Sub
        End If
        ' CType throws an InvalidCastException if the hosting form is some other form type. A
        ' Nothing ParentForm leaves m_ParentForm as Nothing.
        m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)
        ' Without this call, Furigana does not raise ResultString for txtKamokuCode, ReadString
        ' stays empty and no guide search ever happens.
        Furigana.SetCausesImeEvent(Me.txtKamokuCode, True)
    End Sub

    ''' <summary>
    ''' Runs before the composition ends and only records the reading. If reading it fails, an error
    ''' message is shown and the exception is rethrown to the caller.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ReadString = e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Throw
        End Try
    End Sub

    Private Sub txtKamokuCode_ImeEndComposition() Handles txtKamokuCode.ImeEndComposition
        Try
            ' Lets queued window messages be handled first, so that handlers such as ResultString
            ' run before ReadString is tested below.
            Application.DoEvents()
            ' No search happens when editing is blocked or no reading was captured. The Finally
            ' block still clears ReadString.
            If Me.[ReadOnly] OrElse Not Me.Enabled OrElse ReadString = String.Empty Then
                Exit Sub
            End If

            ' A sign at the start of the reading means the user pressed plus or minus with the IME
            ' on. For example, "-12" and "ー" both raise Minus, "+" raises Plus, and none of them
            ' searches the guide or changes the text.
            If ReadString.StartsWith("+") Then
                RaiseEvent PlusOrMinusKeyPress(Me, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KeyPress.Plus)
                Exit Sub
            End If
            If ReadString.StartsWith("-") Then
                RaiseEvent PlusOrMinusKeyPress(Me, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KeyPress.Minus)
                Exit Sub
            End If
            If ReadString.StartsWith("ー") Then
                RaiseEvent PlusOrMinusKeyPress(Me, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KeyPress.Minus)
                Exit Sub
            End If

            ' The composed characters are cleared from the box before the reading is handed to the
            ' guide. For example, a reading "ｱｲ" leaves the box empty and calls SearchGuide("ｱｲ").
            Me.txtKamokuCode.Text = ""
            m_ParentForm.KamokuGuide.SearchGuide(ReadString)
        Finally
            ' Clearing here covers every exit path, including the early exits and exceptions, so a
            ' stale reading never starts a later search.
            ReadString = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Runs when focus leaves this whole control. This is separate from txtKamokuCode_Leave, which
    ''' handles the inner box.
    ''' </summary>
    Private Sub ZaiFwSwKamokuIDTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' If focus moved into the guide itself, the guide keeps this control as its target.
        ' Otherwise the link is dropped before BindBackAfterLeave is called with this control.
        If Not m_ParentForm.KamokuGuide.ContainsFocus Then
            m_ParentForm.KamokuGuide.TargetControl = Nothing
        End If
        m_ParentForm.KamokuGuide.BindBackAfterLeave(Me)
    End Sub

    Private Sub txtKamokuCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtKamokuCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' Every entry makes the parent form show the Kamoku guide for this control and resets the IME
    ''' mode, so mode changes made while typing do not carry over to the next entry.
    ''' </summary>
    Private Sub txtKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Enter
        RaiseEvent Enter(Me, e)

        ' The guide's filter is assigned only when it differs from this control's value.
        If m_DispDataFilter <> m_ParentForm.KamokuGuide.DispDataFilter Then
            m_ParentForm.KamokuGuide.DispDataFilter = m_DispDataFilter
        End If
        m_ParentForm.DisplayGuide(Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ImplantGuideNumber.Kamoku, Me, False)

        ' The mode comes from the first M_ZaiBasicInfo row and the input settings. A True flag
        ' with KamokuInitIMEMode on gives KatakanaHalf, a True flag with it off gives Off, and a
        ' False flag gives Disable.
        If m_ParentForm.BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn Then
            If FwkInputSetting.Instance().KamokuInitIMEMode Then
                Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
            Else
                Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.Off
            End If
        Else
            Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        End If
    End Sub

    Private Sub txtKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtKamokuCode_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtKamokuCode.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtKamokuCode_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    ''' <summary>
    ''' A ProcessKey press means the IME is handling the key. In any mode other than KatakanaHalf or
    ''' Off, the box is switched to KatakanaHalf and the key is marked handled without raising
    ''' KeyDown. Otherwise KeyDown is re-raised unchanged.
    ''' </summary>
    Private Sub txtKamokuCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKamokuCode.KeyDown
        If e.KeyCode = Keys.ProcessKey AndAlso Me.txtKamokuCode.ImeMode <> System.Windows.Forms.ImeMode.KatakanaHalf AndAlso Me.txtKamokuCode.ImeMode <> System.Windows.Forms.ImeMode.Off Then
            Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKamokuCode.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    ''' <summary>
    ''' In the other IME modes, typed characters reach the guide through the ImeEndComposition path
    ''' instead, so neither KeyPress nor the sign event is raised here. For example, "-" with the
    ''' IME Off raises Minus and then KeyPress.
    ''' </summary>
    Private Sub txtKamokuCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKamokuCode.KeyPress
        If Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.Off Or Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.Disable Then
            If e.KeyChar = "+"c Then
                RaiseEvent PlusOrMinusKeyPress(Me, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KeyPress.Plus)
            End If
            If e.KeyChar = "-"c Then
                RaiseEvent PlusOrMinusKeyPress(Me, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KeyPress.Minus)
            End If
            RaiseEvent KeyPress(Me, e)
        End If
    End Sub

    Private Sub txtKamokuCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKamokuCode.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    ''' <summary>
    ''' The text is normalised before Leave is re-raised, so Leave subscribers see the cleaned
    ''' value. For example, " 007" becomes "7", and text that is not numeric becomes empty.
    ''' </summary>
    Private Sub txtKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Leave
        If Me.txtKamokuCode.Text <> "" Then
            Me.txtKamokuCode.Text = GetZeroDel(Me.txtKamokuCode.Text)
        End If
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub txtKamokuCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtKamokuCode_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtKamokuCode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtKamokuCode_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtKamokuCode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtKamokuCode_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtKamokuCode_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtKamokuCode_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtKamokuCode_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtKamokuCode.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtKamokuCode_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtKamokuCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtKamokuCode_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtKamokuCode.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub txtKamokuCode_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtKamokuCode.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    ''' <summary>
    ''' 科目内部IDをDB値として取得します
    ''' </summary>
    Public Function GetNaibuIDDBValue() As Object
        ' -1 is the sentinel from GetKamokuNaibuID for text that is not numeric, and it is mapped
        ' to DBNull.Value for storing in a database field.
        Dim naibuID As Integer = GetKamokuNaibuID()
        If naibuID = -1 Then
            Return DBNull.Value
        End If
        Return naibuID
    End Function

    ''' <summary>
    ''' 科目内部IDから科目コードを設定します
    ''' </summary>
    Public Sub SetNaibuIDDBValue(ByVal KamokuNaibuID As Object)
        ' DBNull, values that are not numeric and IDs the guide cannot find all clear the value to
        ' DBNull.Value instead of leaving the previous code in place.
        If KamokuNaibuID Is DBNull.Value Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If
        If Not IsNumeric(KamokuNaibuID) Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If

        Dim row As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' IsNumeric accepts values such as "1.5", and CInt rounds them before the lookup. A value
        ' outside the Integer range makes CInt throw.
        row = m_ParentForm.KamokuGuide.GetSelectRow(CInt(KamokuNaibuID))
        If row Is Nothing Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If
        ' The box shows the row's NKamokuCode, not the internal ID that was passed in.
        Me.txtKamokuCode.DBValue = row.NKamokuCode
    End Sub

    ''' <summary>
    ''' 入力された科目コードの内部IDを取得します
    ''' </summary>
    Public Function GetKamokuNaibuID() As Integer
        ' Empty or non-numeric text returns -1 without asking the guide. Numeric text returns
        ' whatever the guide's GetKamokuNaibuID gives for that code.
        If Not IsNumeric(Me.txtKamokuCode.Text) Then
            Return -1
        End If
        Return m_ParentForm.KamokuGuide.GetKamokuNaibuID(CInt(Me.txtKamokuCode.Text))
    End Function

    Public Function GetSelectRow() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' When the text is not numeric, -1 is passed to the guide; the result then depends
        ' entirely on the guide's GetSelectRow.
        Return m_ParentForm.KamokuGuide.GetSelectRow(GetKamokuNaibuID())
    End Function

    ''' <summary>
    ''' 空白と先頭ゼロを除去します
    ''' </summary>
    Private Function GetZeroDel(ByVal txtKamokuCode As String) As String
        ' Both half-width and full-width spaces are removed before the numeric test, so "１ 2" with
        ' inner spaces collapses before conversion.
        txtKamokuCode = Replace(txtKamokuCode, " ", "")
        txtKamokuCode = Replace(txtKamokuCode, "　", "")
        ' The round trip through CInt drops leading zeros: "0012" becomes "12". Text that becomes
        ' empty after stripping fails IsNumeric and returns "". A number beyond the Integer range
        ' makes CInt throw.
        If IsNumeric(txtKamokuCode) Then
            Return CStr(CInt(txtKamokuCode))
        End If
        Return ""
    End Function

    Public Sub SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        ' A selection from the guide is ignored entirely while the control is read-only or
        ' disabled, and no GuideSelected event is raised.
        If Me.[ReadOnly] Or Not Me.Enabled Then
            Exit Sub
        End If
        Me.txtKamokuCode.Text = CStr(SelectCode)
        ' The ID is taken from the text that was just set, so a code that is not numeric passes -1
        ' to ChangePrincipal.
        m_ParentForm.KamokuGuide.ChangePrincipal(GetKamokuNaibuID())
        RaiseEvent GuideSelected(SelectCode)
    End Sub

    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Both SetError overloads and ClearError act only on the inner box, which is where IsError
        ' reads its state.
        Me.txtKamokuCode.SetError()
    End Sub

    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        Me.txtKamokuCode.SetError(ErrorCaption, ErrorText)
    End Sub

    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        Me.txtKamokuCode.ClearError()
    End Sub

    Public Sub SelectAll()
        ' Selects the inner box's text; this control has no text selection of its own.
        Me.txtKamokuCode.SelectAll()
    End Sub
End Class
