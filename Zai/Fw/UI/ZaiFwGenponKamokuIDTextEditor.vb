' Provides an account-code input control that joins one edit box (txtKamokuCode) to an account
' guide component (m_KamokuGuide) listing the accounts to choose from. Appearance, read-only and
' value properties go through to the box, and the filter flags go through to the guide. The box's
' events are raised again with this control as sender. On Load outside design mode the guide gets
' its position ID and parent form and is initialized; entering the box opens the guide, an IME
' reading searches it, and an OK close or leaving the box writes the chosen code back. On leave
' the code loses extra zeros, and on validation it must resolve to an account internal ID.
' ReadString is shared between the IME result handler and the composition-end handler, which
' always clears it.
Imports System
Imports System.ComponentModel
Imports GrapeCity.Win.Input
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 【在庫管理共有】元本科目ガイド_IDテキストボックス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwGenponKamokuIDTextEditor
    Implements IJalnorexErrorControl

#Region "変数宣言"

    ''' <summary>
    ''' When False, entering the box neither opens the guide nor allows IME input, because Enter
    ''' sets ImeMode to Disable instead.
    ''' </summary>
    Dim m_IsDrawGuideFlg As Boolean = True      ' ガイドを表示するか
    ''' <summary>
    ''' Read only in Validating: when False, a non-empty code that resolves to no account is
    ''' accepted without an error message.
    ''' </summary>
    Private m_UseValid As Boolean = True '値のチェック方法
    ''' <summary>
    ''' Message ID handed to UIUtil.ShowMessage when Validating rejects the code; it can be replaced
    ''' through MessageID.
    ''' </summary>
    Private m_MessageID As String = "Zai_Err_KamokuCode"    'エラーメッセージID

#End Region

#Region "イベント"

    ''' <summary>
    '''  ガイドOKボタン押下
    ''' </summary>
    ''' <param name="SelectData">ガイドで選択したデータ</param>
    ''' <remarks></remarks>
    Public Event GuideSelected(ByVal SelectData As DataSet)

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Reading of the last IME conversion. Furigana_ResultString writes it, and
    ''' txtKamokuCode_ImeEndComposition consumes and clears it; an empty value means there is
    ''' nothing to search for.
    ''' </summary>
    Dim ReadString As String = String.Empty
#End Region

#Region "イニシャライズ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "TextBoxメソッド・プロパティ・イベント"

    ''' <summary>
    ''' テキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Property [Font] As Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            MyBase.Font = value
            ' The font is copied to the inner box because the box is what the user actually sees
            ' and types into; ForeColor and BackColor below follow the same pattern.
            Me.txtKamokuCode.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' ユーザコントロールの前景色を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(GetType(Color), "WindowText")> _
    Public Overrides Property [ForeColor] As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            MyBase.ForeColor = value
            Me.txtKamokuCode.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' クライアント領域の背景色を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(GetType(Color), "Window")> _
    Public Overrides Property [BackColor] As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
            Me.txtKamokuCode.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。
    ''' memo: フレームワークのActiveXControlBase(WinEditBase)から引いてきた
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")> _
    <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    <DefaultValue(False)> _
    Public Property [ReadOnly]() As Boolean
        Get
            ' The read-only state lives only in the inner box. The guide-close, IME and Leave
            ' handlers that test Me.ReadOnly therefore read the box's own flag.
            Return Me.txtKamokuCode.ReadOnly()
        End Get
        Set(ByVal value As Boolean)
            Me.txtKamokuCode.ReadOnly() = value
        End Set
    End Property

    <CategoryAttribute("Jalnorex")> _
    <Description("ガイドを表示するか取得または設定します")> _
    <DefaultValue(True)> _
    Public Property IsDrawGuideFlg() As Boolean
        Get
            Return m_IsDrawGuideFlg
        End Get
        Set(ByVal value As Boolean)
            m_IsDrawGuideFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 使用科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")> _
    <DefaultValue(True)> _
    <Description("使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseKamokuOnlyFlg() As Boolean
        Get
            ' This and the following filter properties keep no state here; every read and write
            ' goes straight to the guide component.
            Return m_KamokuGuide.IsUseKamokuOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            m_KamokuGuide.IsUseKamokuOnlyFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 補助使用科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")> _
    <DefaultValue(False)> _
    <Description("補助使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseHojoOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsUseHojoOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            m_KamokuGuide.IsUseHojoOnlyFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 部門使用科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("部門使用科目のみ表示するか取得または設定します")> _
    <CategoryAttribute("Jalnorex")> _
    <DefaultValue(False)> _
    Public Property IsUseBumonOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsUseBumonOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            m_KamokuGuide.IsUseBumonOnlyFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 損益科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")> _
    <DefaultValue(False)> _
    <Description("損益科目のみ表示するか取得または設定します")> _
    Public Property IsPLKamokuOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsPLKamokuOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            m_KamokuGuide.IsPLKamokuOnlyFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率対象科目のみ表示を取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")> _
    <DefaultValue(False)> _
    <Description("固定費比率対象科目のみ表示を取得または設定します")> _
    Public Property IsKoteihiOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsKoteihiOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            m_KamokuGuide.IsKoteihiOnlyFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 科目体系内部IDを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")>
    <Description("科目体系内部IDを取得または設定します")>
    <DefaultValue(0)>
    Public Property KamokuTaikeiNaibuID As Integer
        Get
            ' The account system internal ID is stored on the guide; the designer default is 0.
            Return m_KamokuGuide.KamokuTaikeiNaibuID
        End Get
        Set(ByVal value As Integer)
            m_KamokuGuide.KamokuTaikeiNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")> _
    <DefaultValue("")> _
    <Description("ガイド内のデータセットを取得または設定します")> _
    Public Property GuideData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData
        Get
            ' The typed data set held by the guide; GetSelectRow returns rows of its
            ' M_ZaiKanjoKamokuGenponRow type.
            Return m_KamokuGuide.GuideData()
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData)
            m_KamokuGuide.GuideData = value
        End Set
    End Property

    ''' <summary>
    ''' テキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>フレームワークのActiveXControlBase(WinEditBase)から引いてきた</remarks>
    <Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    Public Overrides Property [Text]() As String
        Get
            ' Text is the inner box's text, so setting it goes through the box's own TextChanged,
            ' which this control raises again.
            Return Me.txtKamokuCode().Text()
        End Get
        Set(ByVal value As String)
            Me.txtKamokuCode().Text() = value
        End Set
    End Property

    ''' <summary>
    ''' コントロールのValueに設定する値を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>フレームワークのActiveXControlBase(WinEditBase)から引いてきた</remarks>
    <CategoryAttribute("Jalnorex")> _
    <Description("ガイド内のデータセットを取得または設定します")> _
    <DefaultValue("")> _
    Public Property DBValue() As Object
        Get
            ' DBValue is the box's bound value; SetNaibuIDDBValue puts an account code into it,
            ' not an internal ID, or DBNull when the ID cannot be resolved.
            Return Me.txtKamokuCode.DBValue()
        End Get
        Set(ByVal value As Object)
            Me.txtKamokuCode.DBValue() = value
        End Set
    End Property

    ''' <summary>
    ''' Editコントロールのシングル状態での枠の色を取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>フレームワークのActiveXControlBase(WinEditBase)から引いてきた</remarks>
    <Category("表示")> _
    <Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    <DefaultValue(GetType(Color), "SteelBlue")> _
    Public Property SingleBorderColor() As Color
        Get
            Return Me.txtKamokuCode.SingleBorderColor()
        End Get
        Set(ByVal value As Color)
            Me.txtKamokuCode.SingleBorderColor() = value

            'デザイン時プロパティ初期値SteelBlueのときはコントロールエフェクトをMicroGraphiteにする。
            If Object.Equals(value, Color.SteelBlue) Then
                Me.txtKamokuCode.ControlEffect() = ControlEffect.MicroGraphite
            Else
                Me.txtKamokuCode.ControlEffect() = ControlEffect.None
            End If
        End Set
    End Property

    ''' <summary>
    ''' ユーザコントロール内でエラーチェックを行うかを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <CategoryAttribute("Jalnorex")> _
    <DefaultValue(True)> _
    <Description("ユーザコントロール内でエラーチェックを行うかを取得または設定します")> _
    Public Property UseValid() As Boolean
        Get
            Return m_UseValid
        End Get
        Set(ByVal value As Boolean)
            m_UseValid = value
        End Set
    End Property

    ''' <summary>
    ''' メッセージIDを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Jalnorex")> _
    <DefaultValue("Zai_Err_KamokuCode")> _
    <Description("メッセージIDを取得または設定します")> _
    Public Property MessageID() As String
        Get
            Return m_MessageID
        End Get
        Set(ByVal value As String)
            m_MessageID = value
        End Set
    End Property

    ''' <summary>
    ''' イベント通知を行ったオブジェクトに、フォーカスがあったかどうかを示す値を取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)>
    Public Property [Modified]() As Boolean
        Get
            ' Leave sets Modified to True when it writes a code taken from the guide, so a guide
            ' selection counts as a change too.
            Return Me.txtKamokuCode().Modified()
        End Get
        Set(ByVal value As Boolean)
            Me.txtKamokuCode().Modified() = value
        End Set
    End Property

    Public ReadOnly Property IsError() As Boolean Implements IJalnorexErrorControl.IsError
        Get
            ' The error state belongs to the inner box: SetError (for example from Validating)
            ' sets it and ClearError resets it.
            Return Me.txtKamokuCode.IsError
        End Get
    End Property

#Region "TextBoxバインドEvents"
    ' InvalidInputEventHandler
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)

    ' KeyExitEventHandler
    Public Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)

    ' ReadOnlyChangedEventHandler
    Public Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ' TextChangedEventHandler
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ' TextChangingEventHandler
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)

    ''' <summary>
    ''' IME helper for the inner box. Once Load enables IME events on the box, its ResultString
    ''' event supplies the reading of each conversion.
    ''' </summary>
    Friend WithEvents Furigana As Ime = New Ime

    ' ClickEventHandler
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)

    ' DoubleClickEventHandler
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ' EnterEventHandler
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    ' GotFocusEventHandler
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    ' InvalidatedEventHandler
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)

    ' KeyDownEventHandler
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    ' KeyPressEventHandler
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    ' KeyUpEventHandler
    Public Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    ' LeaveEventHandler
    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    ' LostFocusEventHandler
    Public Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    ' MouseDownEventHandler
    Public Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ' MouseEnterEventHandler
    Public Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    ' MouseHoverEventHandler
    Public Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    ' MouseLeaveEventHandler
    Public Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    ' MouseMoveEventHandler
    Public Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ' MouseUpEventHandler
    Public Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ' MouseWheelEventHandler
    Public Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ' PaintEventHandler
    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    ' ValidatingEventHandler
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    ' ValidatedEventHandler
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#End Region

#Region "Form"
#Region "フォームイベント"

    ''' <summary>
    ''' デザインモードでないときは科目ガイドを初期化します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwKamokuIDTextEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'パレット/デザイナ対応
        If Me.DesignMode Then
            ' In the designer the method stops here, so the guide is never initialized at design
            ' time.
            Exit Sub
        End If

        ' 使用している画面IDの設定
        m_KamokuGuide.GuidePositionID = Me.GuidePositionID
        ' ParentForm is known only once the control sits on a form, so the guide is given it here
        ' in Load rather than in New.
        m_KamokuGuide.ParentForm = Me.ParentForm

        ' Turns on IME events for the box so that ResultString can fill ReadString for the reading
        ' search.
        Furigana.SetCausesImeEvent(Me.txtKamokuCode(), True)    ' IME取得イベント発生設定

        '科目ガイドの初期化
        m_KamokuGuide.InitializeGuide()

    End Sub
#End Region

#Region "ガイド起動、検索"

    ''' <summary>
    ''' 科目ガイドOK押下、キャンセル押下で閉じた時イベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub m_KamokuGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles m_KamokuGuide.GuideClose

        ' IME is disabled on every guide close, OK or Cancel, and before the read-only check, so
        ' it also applies to a read-only or disabled control.
        Me.txtKamokuCode.ImeMode = Windows.Forms.ImeMode.Disable

        ' A read-only or disabled control keeps its text even after an OK close, and GuideSelected
        ' is not raised.
        If Me.ReadOnly Or Not Me.Enabled Then
            Exit Sub
        End If

        If IsOKClose Then
            ' Only the Code of the first row of the first table is used, so an OK close needs
            ' SelectData to hold at least one row.
            Me.txtKamokuCode.Text() = SelectData.Tables(0).Rows(0)("Code")

            ' Raised after the text is written, so handlers already see the new code in Text.
            RaiseEvent GuideSelected(SelectData)
        End If
    End Sub
#End Region

#Region "フリガナ"

    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString

        Try
            ' Keeps the reading for the composition-end handler; any failure is shown to the user
            ' and then rethrown.
            ReadString = e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Throw
        End Try
    End Sub
#End Region
    Private Sub txtKamokuCode_ImeEndComposition() Handles txtKamokuCode.ImeEndComposition

        Try
            ' Pending window messages are processed before the checks below read ReadString and
            ' the guide state.
            Application.DoEvents()


            If Me.ReadOnly Then Exit Sub

            If Not Me.Enabled Then
                Exit Sub
            End If

            ' With no reading captured, for example when no conversion result arrived, nothing is
            ' searched.
            If ReadString = String.Empty Then
                Exit Sub
            End If

            ' The search runs only while the guide is open. The box text is cleared first, so the
            ' composed kana does not stay in the code box while the guide searches by reading.
            If Not m_KamokuGuide.IsShowGuide Then
                Exit Sub
            End If
            'ガイドが表示されている場合、データを検索
            Me.txtKamokuCode.Text = ""
            m_KamokuGuide.SearchGuide(ReadString)
        Finally
            ' Runs on every path, including the early exits, so each reading is used by at most
            ' one composition end.
            ReadString = String.Empty
        End Try

    End Sub

#Region "テキストボックス"
    ''' <summary>
    ''' ユーザコントロールがフォーカスを得たときに発生します。(表示: Jalnorex)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>カーソルが入った時点でガイドを起動する</remarks>
    Private Sub txtKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Enter
        ' Enter is raised again before the guide opens, with this control as sender.
        RaiseEvent Enter(Me, e)

        ' ガイド描画フラグがtrueでガイドを描画
        If Me.m_IsDrawGuideFlg Then
            Me.m_KamokuGuide.DisplayGuide()
            'IMEモードを初期値に設定
            If FwkInputSetting.Instance.KamokuInitIMEMode Then
                ' The starting IME mode depends on FwkInputSetting.KamokuInitIMEMode: half-width
                ' katakana lets the user type a reading at once, while Off starts with direct code
                ' input.
                Me.txtKamokuCode.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
            Else
                Me.txtKamokuCode.ImeMode = Windows.Forms.ImeMode.Off
            End If
        Else
            ' With the guide turned off, IME is disabled and only direct code entry is possible.
            Me.txtKamokuCode.ImeMode = Windows.Forms.ImeMode.Disable
        End If

    End Sub

    ''' <summary>
    ''' ユーザコントロールがフォーカスを失ったときに発生します。(表示: Jalnorex)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Leave
        ' ガイドを消す
        Dim result As DataSet = Me.m_KamokuGuide.DeleteGuide()

        ' DeleteGuide closes the guide. A returned data set's first-row Code is written back only
        ' when one is returned and the control is editable; Nothing leaves the typed text as it
        ' is.
        If result IsNot Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            ' データベースバウンド値を設定
            Me.txtKamokuCode.Text = NullReplace.NStr(result.Tables(0).Rows(0)("Code"))
            ' Marked as modified because the code came from the guide and not from keystrokes.
            Me.txtKamokuCode.Modified = True
        End If

        ' エディットの値に対して余分な０を除いた値を設定します。
        If Me.txtKamokuCode.Text <> "" Then
            ' Normalizes the code: " 0012 " becomes "12", while non-numeric text such as "A1"
            ' becomes "", so leaving with an invalid code clears the box.
            Me.txtKamokuCode.Text = GetZeroDel(Me.txtKamokuCode.Text)
        End If

        ' Leave is raised last, so handlers see the normalized code.
        RaiseEvent Leave(Me, e)
    End Sub

    ''' <summary>
    ''' This handler and the similar ones below raise the inner box's event again with this control
    ''' as sender, so subscribers see the user control and not txtKamokuCode.
    ''' </summary>
    Private Sub txtKamokuCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtKamokuCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.DoubleClick
        RaiseEvent DoubleClick(Me, e)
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

    Private Sub txtKamokuCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKamokuCode.KeyDown

        ' An IME key that arrives while the mode is neither KatakanaHalf nor Off (for example
        ' Disable after the guide has closed) switches the mode to KatakanaHalf. That key is
        ' consumed and not forwarded as KeyDown.
        If e.KeyCode = Keys.ProcessKey Then
            If txtKamokuCode.ImeMode <> Windows.Forms.ImeMode.KatakanaHalf AndAlso txtKamokuCode.ImeMode <> Windows.Forms.ImeMode.Off Then
                txtKamokuCode.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
                e.Handled = True
                Exit Sub
            End If
        End If

        ' All other keys are forwarded unchanged.
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKamokuCode.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtKamokuCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKamokuCode.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtKamokuCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKamokuCode.KeyUp
        RaiseEvent KeyUp(Me, e)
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

    ''' <summary>
    ''' コントロールが検証を行う必要がある場合に発生します。(表示: Jalnorex)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKamokuCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKamokuCode.Validating

        ' Empty text always passes, and nothing is checked when UseValid is False.
        If Me.txtKamokuCode.Text() <> "" AndAlso Me.m_UseValid Then
            ' -1 comes back both for non-numeric text and for a code the guide cannot resolve.
            If Me.GetKamokuNaibuID = -1 Then
                ' 科目がガイドにない場合はエラー
                ' -----------------------------
                Me.SetError()
                ' On rejection, focus returns to the control with the caret at the start, the
                ' configured message is shown, and cancelling keeps the user in the box.
                Me.Select()
                Me.txtKamokuCode.SelectionStart = 0
                UIUtil.ShowMessage(Me.UserContext, Me.m_MessageID, "", "", "", "", "", "") 'メッセージを表示
                e.Cancel = True
                ' The outer Validating event is not raised for a rejected code, so its handlers
                ' see only accepted or unchecked values.
                Exit Sub
            End If
        End If

        RaiseEvent Validating(Me, e)

    End Sub

    Private Sub txtKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Validated
        RaiseEvent Validated(Me, e)
    End Sub

#End Region

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 科目体系内部IDを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetNaibuIDDBValue() As Object


        ' The -1 "no account" value becomes DBNull, so the result can be stored directly as a
        ' nullable database value; for example, code "12" that resolves to ID 305 returns 305.
        Dim KamokuNaibuID As Integer = GetKamokuNaibuID()

        If KamokuNaibuID = -1 Then
            Return DBNull.Value
        End If
        Return KamokuNaibuID
    End Function

    ' 科目を設定する関数
    Public Sub SetNaibuIDDBValue(ByVal KamokuNaibuID As Object)
        Dim SelectRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
        Dim SelectNaibuID As Integer

        ' DBNull or non-numeric input clears the bound value instead of raising an error; for
        ' example, "abc" gives DBNull and "15" looks up ID 15.
        If KamokuNaibuID Is DBNull.Value Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If

        If Not IsNumeric(KamokuNaibuID) Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If

        ' CInt rounds a fractional number to the nearest integer, with halves to even, so 2.5
        ' looks up ID 2.
        SelectNaibuID = CInt(KamokuNaibuID)

        ' Nothing comes back when no row has this internal ID, and the bound value is then
        ' cleared.
        SelectRow = Me.m_KamokuGuide.GetSelectRow(SelectNaibuID)

        If SelectRow Is Nothing Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If

        ' The box shows the row's NKamokuCode, so callers work in internal IDs while the user sees
        ' the account code.
        Me.txtKamokuCode.DBValue = SelectRow.NKamokuCode

    End Sub

    ' 科目内部IDを返す
    ' (表示されている科目名の内部ID)
    Public Function GetKamokuNaibuID() As Integer
        Dim KamokuNaibuID As Integer

        ' Non-numeric text, empty included, returns -1 without asking the guide. Otherwise the
        ' guide's result is returned unchanged, and Validating and GetNaibuIDDBValue treat -1 as
        ' "no account".
        If Not IsNumeric(Me.txtKamokuCode.Text) Then
            Return -1
        End If

        ' CInt ignores leading zeros, so "0012" looks up code 12, the same as after GetZeroDel.
        KamokuNaibuID = m_KamokuGuide.GetKamokuNaibuID(CInt(Me.txtKamokuCode().Text()))

        Return KamokuNaibuID
    End Function
    ''' <summary>
    ''' 科目名称を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuname() As String

        ' The name is looked up by the current internal ID, and a -1 ID is passed to the guide as
        ' it is.
        Return Me.m_kamokuGuide.GetKamokuname(GetKamokuNaibuID())

    End Function

    ''' <summary>
    ''' 補助科目使用区分を取得する　True:使用 False:未使用
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetHojoUseKbn() As Boolean

        ' Like GetKamokuname, this depends on the code currently shown and passes -1 to the guide
        ' when it does not resolve.
        Return m_KamokuGuide.GetHojoUseKbn(GetKamokuNaibuID())

    End Function

    'DBロウ、取得 
    Public Function GetSelectRow() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
        ' The row for the code currently shown; SetNaibuIDDBValue does the opposite lookup, from
        ' ID to code.
        Return m_KamokuGuide.GetSelectRow(Me.GetKamokuNaibuID())
    End Function

    Public Sub DisplayGuide()
        Me.m_KamokuGuide.DisplayGuide()

        ' Unlike Enter, this always sets KatakanaHalf, whatever KamokuInitIMEMode and
        ' IsDrawGuideFlg say.
        Me.txtKamokuCode.ImeMode = Windows.Forms.ImeMode.KatakanaHalf

    End Sub

    ''' <summary>
    ''' ガイドのスクロールの関数
    ''' </summary>
    ''' <param name="GuideScroll"></param>
    ''' <remarks></remarks>
    Public Sub PageScroll(ByVal GuideScroll As Boolean)
        ' The scroll direction flag is passed to the guide without being read here.
        m_KamokuGuide.PageScroll(GuideScroll)
    End Sub


    ''' <summary>
    ''' ガイドのデータを取得する関数
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData()
        ' The data load is left to the guide; the control itself keeps no copy.
        m_KamokuGuide.GetDBtoGuideData()
    End Sub

    '---------------- txtKamokuCode の値から、余分な０を除く関数 ------------------------------
    '  引　数   txtKamokuCode 科目エディットの値
    '  戻り値   余分な０を除いた値
    '----------------------------------------------------------------------
    Private Function GetZeroDel(ByVal txtKamokuCode As String) As String

        Dim RetData As String

        ' 入力されたコードに、空白があれば削除する

        txtKamokuCode = Replace(txtKamokuCode, " ", "")
        txtKamokuCode = Replace(txtKamokuCode, "　", "")

        ' もし文字列が数値に変換出来たら、数値に変換してから文字列に再変換する
        ' これで、文字列の場合でも、前の方に余分な"0"が付加されていれば取り除く

        If IsNumeric(txtKamokuCode) = True Then

            ' The number round trip drops leading zeros: "007" becomes 7 and then "7", and "000"
            ' becomes "0".
            RetData = CStr(CInt(txtKamokuCode))

        Else
            ' Any text that is not numeric becomes "", which is how Leave clears an invalid code.
            RetData = ""

        End If

        Return RetData

    End Function

#End Region

#Region "エラー管理"

    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' The error marker goes on the inner box, which IsError reads.
        Me.txtKamokuCode.SetError()
    End Sub
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        ' Same as above, with a caption and text for the error display.
        Me.txtKamokuCode.SetError(ErrorCaption, ErrorText)
    End Sub

    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Clearing the box's error makes IsError False again.
        Me.txtKamokuCode.ClearError()
    End Sub

#End Region

End Class
