' Wraps a single inner input box, txtHojoCode, as a sub-account code editor: it mirrors the box's
' appearance and state properties, re-raises its events with itself as sender, and connects it to
' the HojoGuide owned by the parent entry form. The Load handler caches that parent form and turns
' on IME events. After that, a finished IME composition turns the captured reading into a guide
' search. Entering the box shows the guide and gives it the current account ID and name. Leaving
' either keeps or clears the guide's target, depending on whether focus moved into the guide.
' Conversions between the typed code and the internal ID all go through HojoGuide lookups keyed by
' KamokuNaibuID, so Load must have run before any of these paths.
Imports Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Partial Class ZaiFwSwHojoIDTextEditor
    Inherits ZaiFwUserControlBase
    Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl, IZaiFwSwControlInterface


#Region "Override プロパティ"

    ''' <summary>
    ''' The getter returns the base font, so the two stay in step only while the font is changed
    ''' through this property.
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value
            ' Copies MyBase.Font rather than Value, so the inner box gets what the base actually
            ' holds; for example, when Value is Nothing, WinForms falls back to the ambient font.
            Me.txtHojoCode.Font = MyBase.Font
        End Set
    End Property


    ''' <summary>
    ''' Same pattern as Font: the base stores the color, then it is copied down to the inner box.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.ForeColor = Value
            Me.txtHojoCode.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as ForeColor: the inner box always receives the base's resolved BackColor.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.BackColor = Value
            Me.txtHojoCode.BackColor = MyBase.BackColor
        End Set
    End Property
#End Region

#Region "ReadOnly プロパティ"
    ''' <summary>
    ''' Shadows the base member and keeps no state of its own. The flag lives only on the inner box,
    ''' and both ImeEndComposition and SelectGuide read it back through this property.
    ''' </summary>
    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.DefaultValue(False)> _
    Public Shadows Property [ReadOnly]() As Boolean
        Get
            Return Me.txtHojoCode.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Me.txtHojoCode.ReadOnly = value
        End Set
    End Property
#End Region

#Region "Text プロパティ"
    ''' <summary>
    ''' Browsable together with Visible serialization lets the designer persist the text. The value
    ''' itself is held only by the inner box.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property [Text]() As String
        Get
            Return Me.txtHojoCode.Text
        End Get
        Set(ByVal Value As String)
            Me.txtHojoCode.Text = Value
        End Set
    End Property
#End Region

#Region "DBValue プロパティ"
    ''' <summary>
    ''' A direct pass-through to the inner box. SetNaibuIDDBValue writes through here, storing
    ''' either DBNull or a looked-up sub-account code.
    ''' </summary>
    <System.ComponentModel.Description("ガイド内のデータセットを取得または設定します")> _
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.DefaultValue("")> _
    Public Property DBValue() As Object
        Get
            Return Me.txtHojoCode.DBValue
        End Get
        Set(ByVal value As Object)
            Me.txtHojoCode.DBValue = value
        End Set
    End Property
#End Region

#Region "SingleBorderColor プロパティ"
    ''' <summary>
    ''' Shadows the base member. The color and the box's visual effect are set together in the
    ''' setter.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.Category("表示")> _
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowFrame")> _
    Public Shadows Property SingleBorderColor() As System.Drawing.Color
        Get
            Return Me.txtHojoCode.SingleBorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtHojoCode.SingleBorderColor = value
            ' Only SteelBlue turns on the RaisedFlat effect. Setting Red, or going back to
            ' WindowFrame, gives ControlEffect.None.
            If System.Drawing.Color.Equals(value, System.Drawing.Color.SteelBlue) Then
                Me.txtHojoCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedFlat
            Else
                Me.txtHojoCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
            End If
        End Set
    End Property
#End Region

#Region "BorderStyle プロパティ"
    ''' <summary>
    ''' コントロールの境界線の種類を取得または設定します。
    ''' </summary>
    ''' <value>Forms.BorderStyle 値のいずれか。既定値は、Forms.BorderStyle.FixedSingle です。</value>
    ''' <remarks>
    ''' <para>このプロパティは、コントロールの境界線の種類を設定します。</para>
    ''' </remarks>
    <System.ComponentModel.Description("コントロールの境界線の種類を取得または設定します。")> _
    <System.ComponentModel.DefaultValue(GetType(System.Windows.Forms.BorderStyle), "FixedSingle")> _
    <System.ComponentModel.Category("表示")> _
    Public Shadows Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            ' Reads and writes go straight to the inner box, so the composite's own border is not
            ' what this property changes.
            Return Me.txtHojoCode.BorderStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            Me.txtHojoCode.BorderStyle = Value
        End Set
    End Property
#End Region

#Region "KamokuNaibuID プロパティ"
    ''' <summary>
    ''' The account ID that every HojoGuide lookup in this control is keyed by; -1 means no account
    ''' has been set yet. The setter only stores the value, and the guide sees it on the next Enter.
    ''' </summary>
    Private m_KamokuNaibuID As Integer = -1
    <System.ComponentModel.DefaultValue(-1)> _
    <System.ComponentModel.Description("科目内部IDを取得または設定します")> _
    <System.ComponentModel.Category("Jalnorex")> _
    Public Property KamokuNaibuID() As Integer
        Get
            Return Me.m_KamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_KamokuNaibuID = Value
        End Set
    End Property
#End Region

#Region "KamokuName プロパティ"
    ''' <summary>
    ''' Pushed to HojoGuide.KamokuName on each Enter. Like KamokuNaibuID, changing it while the box
    ''' has focus does not reach the guide until focus re-enters.
    ''' </summary>
    Private m_KamokuName As String = ""
    <System.ComponentModel.DefaultValue("")> _
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.Description("科目名称を取得または設定します")> _
    Public Property KamokuName() As String
        Get
            Return Me.m_KamokuName
        End Get
        Set(ByVal Value As String)
            Me.m_KamokuName = Value
        End Set
    End Property
#End Region

#Region "Modified プロパティ"
    ''' <summary>
    ''' Hidden from the property grid. It reports and resets the inner box's edit flag.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            Return Me.txtHojoCode.Modified
        End Get
        Set(ByVal value As Boolean)
            Me.txtHojoCode.Modified = value
        End Set
    End Property
#End Region

#Region "IsError フィールド(Common)"
    ''' <summary>
    ''' Error state is held by the inner box; SetError and ClearError below change it there.
    ''' </summary>
    Public Readonly Property IsError() As Boolean Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl.IsError
        Get
            Return Me.txtHojoCode.IsError
        End Get
    End Property

#End Region

#Region "IsShowGuide プロパティ"
    ''' <summary>
    ''' ガイドを表示するかどうかをテキストボックスごとに設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False)> _
    Public Property IsShowGuide() As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            ' Stored here rather than on the inner box, with a default of True, to satisfy
            ' IZaiFwSwControlInterface.
            Return m_IsShowGuide
        End Get
        Set(ByVal value As Boolean)
            m_IsShowGuide = value
        End Set
    End Property
    Private m_IsShowGuide As Boolean = True
#End Region

#Region "FocusBackColor プロパティ"
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Property FocusBackColor() As System.Drawing.Color
        Get
            ' FocusBackColor and the three color properties after it are pure pass-throughs; their
            ' DefaultValue attributes only guide designer serialization.
            Return Me.txtHojoCode.FocusBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtHojoCode.FocusBackColor = value
        End Set
    End Property
#End Region

#Region "FocusForeColor プロパティ"
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Black")> _
    Public Property FocusForeColor() As System.Drawing.Color
        Get
            Return Me.txtHojoCode.FocusForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtHojoCode.FocusForeColor = value
        End Set
    End Property
#End Region

#Region "DisabledBackColor プロパティ"
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Control")> _
    Public Property DisabledBackColor() As System.Drawing.Color
        Get
            Return Me.txtHojoCode.DisabledBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtHojoCode.DisabledBackColor = value
        End Set
    End Property
#End Region

#Region "DisabledForeColor プロパティ"
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "GrayText")> _
    Public Property DisabledForeColor() As System.Drawing.Color
        Get
            Return Me.txtHojoCode.DisabledForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.txtHojoCode.DisabledForeColor = value
        End Set
    End Property
#End Region

#Region "Controlイベント"
    ''' <summary>
    ''' Each handler further down re-raises the matching inner-box event with Me as sender, so
    ''' subscribers see this composite control rather than txtHojoCode.
    ''' </summary>
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ''' <summary>
    ''' KeyExit, TextChanging and InvalidInput come from the GrapeCity input box and keep its
    ''' argument types unchanged.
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

    ''' <summary>
    ''' Raised only by SelectGuide, after the text has been replaced, and it passes the selected
    ''' code object through unchanged.
    ''' </summary>
    Public Event GuideSelected(ByVal SelectCode As Object)
#End Region

#Region "インポート用プロパティ"
    ''' <summary>
    ''' WithEvents lets Furigana_ResultString receive the IME reading string once SetCausesImeEvent
    ''' has been applied in Load.
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.Ime
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' The last IME reading. It is filled by Furigana_ResultString, consumed by the
    ''' ImeEndComposition handler, and cleared in that handler's Finally block.
    ''' </summary>
    Private ReadString As String = String.Empty
    ''' <summary>
    ''' Set once in Load. In design mode it stays Nothing, so every member that reaches HojoGuide
    ''' depends on Load having run first.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase

#End Region

    Private Sub ZaiFwSwKamokuIDTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Leaving early in the designer skips the parent-form cast, because the host form there is
        ' not the entry form.
        If Me.DesignMode Then Exit Sub
        ' CType throws InvalidCastException if the control is placed on a form of any other type.
        m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)

        '' ふりがな取得メソッドを割り当てる
        Me.Furigana.SetCausesImeEvent(Me.txtHojoCode, True)
    End Sub

    Private Sub ZaiFwSwHojoIDTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' If focus moved into the guide itself, TargetControl is kept so that a pick made in the
        ' guide can still come back here. Otherwise the guide is detached.
        If (Not m_ParentForm.HojoGuide.ContainsFocus) Then

            m_ParentForm.HojoGuide.TargetControl = Nothing
        End If
        ' Called on every leave, whether or not the target was cleared above.
        m_ParentForm.HojoGuide.BindBackAfterLeave(Me)
    End Sub

#Region "Furigana_ResultString イベント"
    ''' <summary>
    ''' Only records the reading. Any exception is shown to the user and then rethrown, so the IME
    ''' caller still sees the failure.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ' 引数で渡されてくる読み(ふりがな)を処理
            ReadString = e.ReadString
        Catch ex As Exception
            ' 例外が発生した時の処理
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            Throw
        End Try
    End Sub
#End Region

#Region "ImeEndComposition イベント"
    Private Sub txtHojoCode_ImeEndComposition() Handles txtHojoCode.ImeEndComposition
        Try
            ' Processes queued window messages first, so handlers run here, such as
            ' Furigana_ResultString, can update ReadString before it is tested.
            Application.DoEvents()

            ' ReadOnlyの時、または、コントロールが無効になっている時は処理せず、検索する値(ふりがな)をリセットして戻ります。
            If Not Me.ReadOnly Then
                ' A read-only or disabled box never searches; the Finally block still clears
                ' ReadString on these early exits.
                If Not Me.Enabled Then
                    ' 検索する値(ふりがな)をリセット
                    Exit Sub
                End If

                ' An empty reading means no reading was captured, so no search is made and the box
                ' text is left alone.
                If ReadString = String.Empty Then
                    ' 検索する値(ふりがな)をリセット
                    Exit Sub
                End If
            Else
                ' 検索する値(ふりがな)をリセット
                Exit Sub
            End If

            ' 補助科目検索
            Me.txtHojoCode.Text = ""
            ' The box is emptied before searching, so the composed text is not left behind. For
            ' example, a reading typed through the IME is cleared from the box and sent to the
            ' guide as the search key.
            m_ParentForm.HojoGuide.SearchGuide(ReadString)
        Finally
            ' 検索する値(ふりがな)をリセット
            ReadString = String.Empty
        End Try
    End Sub
#End Region

#Region "Click イベント"
    Private Sub txtHojoCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Click
        RaiseEvent Click(Me, e)
    End Sub
#End Region

#Region "DoubleClick イベント"
    Private Sub txtHojoCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub
#End Region

#Region "Enter イベント"
    ''' <summary>
    ''' The Enter event goes to subscribers before the guide is shown or updated.
    ''' </summary>
    Private Sub txtHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Enter
        RaiseEvent Enter(Me, e)
        ' ガイドを表示または更新します
        m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.ZaiFwShiwakeHojoGuide, Me, False)
        ' Runs after DisplayGuide, so the guide that was just shown receives this control's
        ' current account name and ID.
        m_ParentForm.HojoGuide.KamokuName = Me.m_KamokuName
        m_ParentForm.HojoGuide.KamokuNaibuID = Me.m_KamokuNaibuID
    End Sub
#End Region

#Region "GotFocus イベント"
    Private Sub txtHojoCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub
#End Region

#Region "Invalidated イベント"
    Private Sub txtHojoCode_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtHojoCode.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub
#End Region

#Region "InvalidInput イベント"
    Private Sub txtHojoCode_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub
#End Region

#Region "KeyDown イベント"
    Private Sub txtHojoCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHojoCode.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub
#End Region

#Region "KeyExit イベント"
    Private Sub txtHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtHojoCode.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub
#End Region

#Region "KeyPress イベント"
    Private Sub txtHojoCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHojoCode.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub
#End Region

#Region "KeyUp イベント"
    Private Sub txtHojoCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHojoCode.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub
#End Region

#Region "Leave イベント"
    Private Sub txtHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Leave
        RaiseEvent Leave(Me, e)
    End Sub
#End Region

#Region "LostFocus イベント"
    Private Sub txtHojoCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub
#End Region

#Region "MouseDown イベント"
    Private Sub txtHojoCode_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub
#End Region

#Region "MouseEnter イベント"
    Private Sub txtHojoCode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub
#End Region

#Region "MouseHover イベント"
    Private Sub txtHojoCode_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub
#End Region

#Region "MouseLeave イベント"
    Private Sub txtHojoCode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub
#End Region

#Region "MouseMove イベント"
    Private Sub txtHojoCode_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub
#End Region

#Region "MouseUp イベント"
    Private Sub txtHojoCode_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub
#End Region

#Region "MouseWheel イベント"
    Private Sub txtHojoCode_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub
#End Region

#Region "Paint イベント"
    Private Sub txtHojoCode_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtHojoCode.Paint
        RaiseEvent Paint(Me, e)
    End Sub
#End Region

#Region "ReadOnlyChanged イベント"
    Private Sub txtHojoCode_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub
#End Region

#Region "TextChanged イベント"
    Private Sub txtHojoCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub
#End Region

#Region "TextChanging イベント"
    Private Sub txtHojoCode_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtHojoCode.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub
#End Region

#Region "Validating イベント"
    Private Sub txtHojoCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHojoCode.Validating
        RaiseEvent Validating(Me, e)
    End Sub
#End Region

#Region "Validated イベント"
    Private Sub txtHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Validated
        RaiseEvent Validated(Me, e)
    End Sub
#End Region

#Region "GetNaibuIDDBValue メソッド(IZaiFwSwControlInterface2)"
    ''' <summary>
    ''' Unlike GetHojoNaibuID, this does not short-circuit on empty text; the empty string is passed
    ''' to the guide lookup.
    ''' </summary>
    Public Function GetNaibuIDDBValue() As Object
        Dim HojoNaibuID As Integer = -1

        HojoNaibuID = Me.m_ParentForm.HojoGuide.GetHojoNaibuID(Me.m_KamokuNaibuID, Me.txtHojoCode.Text)

        ' A -1 from the guide means no match. For example, a code with no row under this account
        ' becomes DBNull, ready to be written to a database field.
        If HojoNaibuID = -1 Then
            Return DBNull.Value
        End If
        Return HojoNaibuID
    End Function
#End Region

#Region "SetNaibuIDDBValue メソッド(IZaiFwSwControlInterface2)"

    ''' <summary>
    ''' Maps an internal ID back to its display code. All three failure cases (DBNull, non-numeric
    ''' input, no matching row) leave DBValue as DBNull.
    ''' </summary>
    Public Sub SetNaibuIDDBValue(ByVal HojoNaibuID As Object)
        Dim HojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim NaibuID As Integer

        If HojoNaibuID Is DBNull.Value Then
            Me.txtHojoCode.DBValue = DBNull.Value
            Exit Sub
        End If

        ' Strings are accepted as long as IsNumeric passes. For example, "12" becomes 12, and
        ' "12.7" is rounded by CType to 13.
        If Not IsNumeric(HojoNaibuID) Then
            Me.txtHojoCode.DBValue = DBNull.Value
            Exit Sub
        End If

        NaibuID = CType(HojoNaibuID, Integer)

        ' The lookup is scoped by m_KamokuNaibuID, so the same sub-account ID under a different
        ' account can give a different row or none at all.
        HojoRow = Me.m_ParentForm.HojoGuide.GetSelectRow(Me.m_KamokuNaibuID, NaibuID)

        If HojoRow Is Nothing Then
            Me.txtHojoCode.DBValue = DBNull.Value
            Exit Sub
        End If

        ' The box shows the row's code, not the ID that was passed in.
        Me.txtHojoCode.DBValue = HojoRow.NHojoCode

    End Sub

#End Region

#Region "GetSelectNaibuID メソッド"
    Public Function GetHojoNaibuID() As Integer
        ' Checks the inner box's text through the Text property. Empty text returns -1 without
        ' calling the guide.
        If Me.Text.Length = 0 Then Return -1
        Return Me.m_ParentForm.HojoGuide.GetHojoNaibuID(Me.m_KamokuNaibuID, Me.txtHojoCode.Text)
    End Function
#End Region

#Region "GetSelectRow メソッド"
    Public Function GetSelectRow() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' When the text is empty, -1 is passed as the ID, and the result then depends entirely on
        ' HojoGuide.GetSelectRow.
        Return Me.m_ParentForm.HojoGuide.GetSelectRow(Me.m_KamokuNaibuID, Me.GetHojoNaibuID())
    End Function
#End Region

#Region "SelectGuide メソッド"

    Friend Sub SelectGuide(ByVal SelectCode As Object)
        ' Or evaluates both sides. If either is true, the guide pick is ignored and GuideSelected
        ' is not raised.
        If Me.ReadOnly Or Not Me.Enabled Then
            Exit Sub
        End If
        ' CType to String throws if SelectCode is not convertible. GuideSelected still receives
        ' the original object.
        Me.txtHojoCode.Text = CType(SelectCode, String)
        RaiseEvent GuideSelected(SelectCode)
    End Sub

    ''' <summary>
    ''' The explicit interface member just forwards, so the guide and direct Friend callers go
    ''' through the same ReadOnly and Enabled checks.
    ''' </summary>
    Private Sub IZaiFwSwControlInterface_SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        SelectGuide(SelectCode)
    End Sub

#End Region

#Region "SetError メソッド(IJalnorexErrorControl)"
    Public Sub SetError() Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl.SetError
        ' Error display is handled entirely by the inner box; this control keeps no error state of
        ' its own.
        Me.txtHojoCode.SetError()
    End Sub

    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl.SetError
        Me.txtHojoCode.SetError(ErrorCaption, ErrorText)
    End Sub
#End Region

#Region "ClearError メソッド(IJalnorexErrorControl)"
    Public Sub ClearError() Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl.ClearError
        ' Clears the state that IsError reports.
        Me.txtHojoCode.ClearError()
    End Sub
#End Region

#Region "SelectAll メソッド"
    Public Sub SelectAll()
        ' Selects the inner box's text, for example after focus is set programmatically.
        Me.txtHojoCode.SelectAll()
    End Sub

#End Region

End Class
