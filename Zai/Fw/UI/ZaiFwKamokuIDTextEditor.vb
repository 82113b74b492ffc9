' An account-code input control that pairs a GrapeCity text box (txtKamokuCode) holding the typed
' code with a guide object (m_KamokuGuide) that is shown, searched and closed, and that maps codes
' to internal IDs and data rows. Appearance, text, error and read-only members forward to the text
' box, while the *OnlyFlg filters and GuideData are stored on the guide, not here. On Load the
' guide is initialised and IME events are switched on. Entering the box shows the guide, finishing
' an IME composition searches the guide by the captured reading, and leaving or closing the guide
' copies a chosen code back and strips spaces and leading zeros. Validating rejects a non-empty
' code the guide cannot map to an internal ID, and the text box's events are re-raised with this
' control as sender.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.ComponentModel
Imports GrapeCity.Win.Input

''' <summary>
''' 勘定科目ID文字入力コントロール
''' </summary>
Partial Public Class ZaiFwKamokuIDTextEditor
    Implements IJalnorexErrorControl

#Region "メンバー変数"
    ''' <summary>
    ''' When True, entering the text box opens the guide and switches on an IME mode; when False,
    ''' Enter disables the IME and no guide is shown. The value is only read in txtKamokuCode_Enter,
    ''' so changing it takes effect on the next focus entry.
    ''' </summary>
    Private m_IsDrawGuideFlg As Boolean = True
    ''' <summary>バリデートチェックを行うかのフラグ</summary>
    Private m_UseValid As Boolean = True
    ''' <summary>メッセージ</summary>
    Private m_MessageID As String = "Zai_Err_KamokuCode"
    ''' <summary>読み取り文字列</summary>
    Private ReadString As String = String.Empty

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows Form デザイナーで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "プロパテイオーバーライド"

    ''' <summary>
    ''' フォントをコントロール内に反映
    ''' </summary>
    ''' <value>フォント</value>
    ''' <returns>フォント</returns>
    Public Overrides Property Font() As Font
        Get
            ' The composite keeps the authoritative font on the base control and only mirrors it
            ' into the inner text box.
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            MyBase.Font = value

            ' The inner box takes MyBase.Font after the assignment rather than value, so it
            ' receives whatever the base actually resolved (for a WinForms control, assigning
            ' Nothing falls back to the ambient font), keeping both in step.
            Me.txtKamokuCode.Font = MyBase.Font

        End Set
    End Property

    ''' <summary>
    ''' 文字色をコントロール内に反映
    ''' </summary>
    ''' <value>文字色</value>
    ''' <returns>文字色</returns>
    <DefaultValue(GetType(Color), "WindowText")> _
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            MyBase.ForeColor = value
            ' Mirrored from the base after assignment so the inner text box, which covers the
            ' visible area, shows the same colour the designer serialises for this control.
            Me.txtKamokuCode.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' 背景色をコントロール内に反映
    ''' </summary>
    ''' <value>背景色</value>
    ''' <returns>背景色</returns>
    <DefaultValue(GetType(Color), "Window")> _
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
            ' Same mirroring as ForeColor; without it the base colour would change but the text
            ' box drawn on top would not.
            Me.txtKamokuCode.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' 読取専用かどうかを取得または設定する
    ''' </summary>
    <Category("Jalnorex") _
    , DefaultValue(False) _
    , Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            ' Read-only state lives only on the inner text box. GuideClose, ImeEndComposition and
            ' Leave read it through this property to decide whether the guide may write a code.
            Return Me.txtKamokuCode.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.txtKamokuCode.ReadOnly = value
        End Set
    End Property

    ''' <summary>
    ''' ガイドを表示するかフラグを取得または設定する
    ''' </summary>
    ''' <value>ガイドを表示する場合にTrueを設定します。</value>
    <Category("Jalnorex")> _
    <DefaultValue(True)> _
    <Description("ガイドを表示するか取得または設定します")> _
    Public Property IsDrawGuideFlg() As Boolean
        Get
            ' Backing field for the Enter behaviour; no other state is derived from it, so it can
            ' be changed at any time.
            Return m_IsDrawGuideFlg
        End Get
        Set(ByVal Value As Boolean)
            m_IsDrawGuideFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 使用科目のみである場合にTrueを返します。
    ''' </summary>
    ''' <value>使用科目のみである場合にTrueを設定します。</value>
    ''' <returns>使用科目のみである場合にTrueを返します。</returns>
    ''' <remarks><para>使用する場合、DB、デザイナを構成するため、DB接続が必要となります。</para></remarks>
    <Category("Jalnorex"), DefaultValue(True), Description("使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseKamokuOnlyFlg() As Boolean
        Get
            ' This filter has no field here; get and set go straight to m_KamokuGuide, so the
            ' guide must exist when the property is touched, including during designer
            ' initialisation.
            Return m_KamokuGuide.IsUseKamokuOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsUseKamokuOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 補助使用科目のみ表示を取得または設定する
    ''' </summary>
    ''' <value>補助使用科目のみ表示する場合にTrueを設定します。</value>
    ''' <returns>補助使用科目のみ表示する場合にTrueを返します。</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("補助使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseHojoOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsUseHojoOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' Delegated to the guide like the other *OnlyFlg properties; this control never reads
            ' it itself, so its effect depends entirely on how the guide uses it.
            m_KamokuGuide.IsUseHojoOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門使用科目のみ表示を取得または設定する
    ''' </summary>
    ''' <value>部門使用科目のみ表示する場合にTrueを設定します。</value>
    ''' <returns>部門使用科目のみ表示する場合にTrueを返します。</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("部門使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseBumonOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsUseBumonOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsUseBumonOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' プロジェクト使用科目のみ表示を取得または設定する
    ''' </summary>
    ''' <value>プロジェクト使用科目のみ表示する場合にTrueを設定します。</value>
    ''' <returns>プロジェクト使用科目のみ表示する場合にTrueを返します。</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("プロジェクト使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseProjectOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsUseProjectOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsUseProjectOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 損益科目のみ表示を取得または設定する
    ''' </summary>
    ''' <value>損益科目のみ表示する場合にTrueを設定します。</value>
    ''' <returns>損益科目のみ表示する場合にTrueを返します。</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("損益科目のみ表示するか取得または設定します")> _
    Public Property IsPLKamokuOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsPLKamokuOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' Stored on the guide only; reading it returns the guide's current value, not a cached
            ' copy.
            m_KamokuGuide.IsPLKamokuOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率対象科目のみ表示を取得または設定する
    ''' </summary>
    ''' <value>固定費比率対象科目のみ表示する場合にTrueを設定します。</value>
    ''' <returns>固定費比率対象科目のみ表示する場合にTrueを返します。</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("固定費比率対象科目のみ表示を取得または設定します")> _
    Public Property IsKoteihiOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsKoteihiOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsKoteihiOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 原価科目のみ表示するか取得または設定する
    ''' </summary>
    ''' <value>原価科目のみ表示するか設定します</value>
    ''' <returns>原価科目のみ表示するかを返します。</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("原価科目のみ表示するか取得または設定します")> _
    Public Property IsGenkaKamokuOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsGenkaKamokuOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsGenkaKamokuOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 出納帳で使う科目のみに制限するかを取得または設定します。
    ''' </summary>
    ''' <value>出納帳で使う科目のみに制限する場合Trueを設定します。</value>
    ''' <returns>出納帳で使う科目のみに制限する場合Trueを返します。</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("出納帳出力で使用する科目のみに制限するか取得または設定します")> _
    Public Property IsSuitochoOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsSuitochoOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsSuitochoOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' キャッシュフロー科目のみ表示を取得または設定する
    ''' </summary>
    ''' <value>設定する値</value>
    ''' <returns>取得する値</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("キャッシュフロー科目のみ表示を取得または設定します")> _
    Public Property IsCashFlowyFlg() As Boolean
        Get
            ' The public name IsCashFlowyFlg forwards to the guide's IsCashFlowFlg; callers must
            ' use the name as it stands.
            Return m_KamokuGuide.IsCashFlowFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsCashFlowFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 流動性預金科目のみに制限するか取得または設定します。
    ''' </summary>
    ''' <value>流動性預金科目のみに制限する場合trueを設定します。</value>
    ''' <returns>流動性預金科目のみに制限する場合trueを返す</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("流動性預金科目のみに制限するか取得または設定します")> _
    Public Property IsRyudoseiYokinOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsRyudoseiYokinOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsRyudoseiYokinOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 現金科目のみに制限するか取得または設定します。
    ''' </summary>
    ''' <value>現金科目のみに制限する場合trueを設定します。</value>
    ''' <returns>現金科目のみに制限する場合trueを返す</returns>
    <Category("Jalnorex"), DefaultValue(False), Description("現金科目のみに制限するか取得または設定します")> _
    Public Property IsGenkinOnlyFlg() As Boolean
        Get
            Return m_KamokuGuide.IsGenkinOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            m_KamokuGuide.IsGenkinOnlyFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' ガイド内のデータセットを取得または設定する
    ''' </summary>
    ''' <value>設定する値</value>
    ''' <returns>取得する値</returns>
    <Category("Jalnorex") _
    , DefaultValue("") _
    , Description("ガイド内のデータセットを取得または設定します")> _
    Public Property GuideData() As ZaiKanjoKamokuData
        Get
            ' The guide's data set is exposed directly; replacing it changes the data the guide,
            ' GetKamokuNaibuID and GetSelectRow work from.
            Return m_KamokuGuide.GuideData
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)
            m_KamokuGuide.GuideData = value
        End Set
    End Property

    ''' <summary>
    ''' テキスト設定
    ''' </summary>
    <Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    Public Overrides Property Text() As String
        Get
            ' The composite's Text is the inner box's text; base Control.Text is never used, so
            ' TextChanged comes only from the inner box via txtKamokuCode_TextChanged.
            Return txtKamokuCode.Text
        End Get
        Set(ByVal value As String)
            txtKamokuCode.Text = value
        End Set
    End Property

    ''' <summary>
    ''' DB値を取得または設定する
    ''' </summary>
    ''' <value>設定する値</value>
    ''' <returns>取得する値</returns>
    <Category("Jalnorex") _
    , DefaultValue("") _
    , Description("ガイド内のデータセットを取得または設定します")> _
    Public Property DBValue() As Object
        Get
            ' DBValue is the text box's own database value of the displayed code, not the internal
            ' account ID; use GetNaibuIDDBValue and SetNaibuIDDBValue to work with the ID.
            Return txtKamokuCode.DBValue
        End Get
        Set(ByVal value As Object)
            txtKamokuCode.DBValue = value
        End Set
    End Property

    ''' <summary>
    ''' コントロール単独時の枠色を設定する
    ''' </summary>
    <Category("表示")> _
    <DefaultValue(GetType(Color), "SteelBlue")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    <Browsable(True)> _
    Public Shadows Property SingleBorderColor() As Color
        Get
            Return Me.txtKamokuCode.SingleBorderColor
        End Get
        Set(ByVal Value As Color)
            ' The colour is stored on the inner box first, then its value also picks the visual
            ' style.
            Me.txtKamokuCode.SingleBorderColor = Value

            ' SteelBlue, the declared default, selects the flat effect; any other colour switches
            ' to the normal effect, so choosing a custom border colour also changes the box's 3D
            ' style.
            If Value.Equals(Color.SteelBlue) Then
                Me.txtKamokuCode.ControlEffect = ControlEffect.Flat
            Else
                Me.txtKamokuCode.ControlEffect = ControlEffect.Normal
            End If

        End Set
    End Property

    ''' <summary>
    ''' バリデートを行うか
    ''' </summary>
    ''' <value>ユーザコントロール内でエラーチェックを行う場合TRUE</value>
    ''' <returns>ユーザコントロール内でエラーチェックを行うならTRUE</returns>
    <Category("Jalnorex") _
    , Description("ユーザコントロール内でエラーチェックを行うかを取得または設定します") _
    , DefaultValue(True)> _
    Public Property UseValid() As Boolean
        Get
            Return m_UseValid
        End Get
        Set(ByVal value As Boolean)
            ' Checked only in txtKamokuCode_Validating; when False, any non-empty text passes
            ' validation even if the guide cannot map it to an ID.
            m_UseValid = value
        End Set
    End Property

    ''' <summary>
    ''' メッセージIDを取得または設定する
    ''' </summary>
    ''' <value>設定するメッセージID</value>
    ''' <returns>取得するメッセージID</returns>
    <Category("Jalnorex") _
    , DefaultValue("Zai_Err_KamokuCode") _
    , Description("メッセージIDを取得または設定します")> _
    Public Property MessageID() As String
        Get
            Return m_MessageID
        End Get
        Set(ByVal value As String)
            ' The ID is passed to UIUtil.ShowMessage when validation fails; it defaults to
            ' Zai_Err_KamokuCode.
            m_MessageID = value
        End Set
    End Property

    ''' <summary>値が変更されたかどうか</summary>
    <Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            Return Me.txtKamokuCode.Modified
        End Get
        Set(ByVal value As Boolean)
            ' Leave and CloseGuide set this to True when a code is taken from the guide, so
            ' programmatic guide selections count as edits.
            Me.txtKamokuCode.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' IsErrorプロパティ(Shadows）
    ''' </summary>
    Public ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            ' Reflects the inner box's error state, which SetError and ClearError below toggle;
            ' Validating calls SetError before cancelling.
            Return Me.txtKamokuCode.IsError
        End Get
    End Property

#End Region

#Region "イベント実装"
    ''' <summary>
    ''' デリゲート定義
    ''' </summary>
    Public Delegate Sub TextChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' テキスト変更イベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Public Shadows Event TextChanged As TextChangedEventHandler

    ''' <summary>
    ''' デリゲート定義
    ''' </summary>
    Public Delegate Sub TextChangingEventHandler( _
      ByVal sender As Object, _
      ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)

    ''' <summary>
    ''' テキスト変更中イベント
    ''' </summary>
    Public Event TextChanging As TextChangingEventHandler

    ''' <summary>
    ''' 入力された文字列をシステムで設定している変換ルールに
    ''' 従って変換するコンポーネントです。
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.Ime

    ''' <summary>
    ''' デリゲート定義
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Public Delegate Sub ClickEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)
    ''' <summary>
    ''' クリックイベント
    ''' </summary>
    Public Shadows Event Click As ClickEventHandler

    ''' <summary>
    ''' Each shadowed event from here on is raised by a matching txtKamokuCode_* handler with Me as
    ''' sender, so subscribers see this composite rather than the inner text box.
    ''' </summary>
    Public Delegate Sub DoubleClickEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)
    Public Shadows Event DoubleClick As DoubleClickEventHandler

    Public Delegate Sub EnterEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)
    Public Shadows Event Enter As EnterEventHandler

    Public Delegate Sub GotFocusEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)
    Public Shadows Event GotFocus As GotFocusEventHandler

    Public Delegate Sub InvalidatedEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.InvalidateEventArgs)
    ''' <summary>
    ''' Forwarded from the inner box, so the invalidated rectangle in the arguments is in the text
    ''' box's coordinates, not this control's.
    ''' </summary>
    Public Shadows Event Invalidated As InvalidatedEventHandler

    Public Delegate Sub InvalidInputEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs)
    ''' <summary>
    ''' Raised when the inner GrapeCity box reports input it rejects; this control adds no checks of
    ''' its own.
    ''' </summary>
    Public Event InvalidInput As InvalidInputEventHandler

    Public Delegate Sub KeyDownEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs)
    ''' <summary>
    ''' KeyDown is not always forwarded: the ProcessKey case in txtKamokuCode_KeyDown is consumed
    ''' and never reaches subscribers.
    ''' </summary>
    Public Shadows Event KeyDown As KeyDownEventHandler

    Public Delegate Sub KeyExitEventHandler( _
        ByVal sender As Object, _
        ByVal e As KeyExitEventArgs)
    ''' <summary>
    ''' Carries GrapeCity's KeyExitEventArgs unchanged from the inner box.
    ''' </summary>
    Public Event KeyExit As KeyExitEventHandler

    Public Delegate Sub KeyPressEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Shadows Event KeyPress As KeyPressEventHandler

    Public Delegate Sub KeyUpEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event KeyUp As KeyUpEventHandler

    Public Delegate Sub LeaveEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs)
    Public Shadows Event Leave As LeaveEventHandler

    Public Delegate Sub LostFocusEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs)
    Public Shadows Event LostFocus As LostFocusEventHandler

    Public Delegate Sub MouseDownEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseDown As MouseDownEventHandler

    Public Delegate Sub MouseEnterEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs)
    Public Shadows Event MouseEnter As MouseEnterEventHandler

    Public Delegate Sub MouseHoverEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)
    Public Shadows Event MouseHover As MouseHoverEventHandler

    Public Delegate Sub MouseLeaveEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)
    Public Shadows Event MouseLeave As MouseLeaveEventHandler

    Public Delegate Sub MouseMoveEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseMove As MouseMoveEventHandler

    Public Delegate Sub MouseUpEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseUp As MouseUpEventHandler

    Public Delegate Sub MouseWheelEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseWheel As MouseWheelEventHandler

    Public Delegate Sub PaintEventHandler( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs)
    Public Shadows Event Paint As PaintEventHandler

    Public Delegate Sub ReadOnlyChangedEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs)
    Public Event ReadOnlyChanged As ReadOnlyChangedEventHandler

    Public Delegate Sub ValidatingEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs)
    ''' <summary>
    ''' Subscribers receive Validating only when the internal code check passes or is skipped; a
    ''' cancelled check exits before this event is raised.
    ''' </summary>
    Public Shadows Event Validating As ValidatingEventHandler

    Public Delegate Sub ValidatedEventHandler( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs)
    Public Shadows Event Validated As ValidatedEventHandler

    ''' <summary>
    ''' The handler receives the guide's whole selection data set, not a sender, so subscribers read
    ''' the chosen row from SelectData.Tables(0).
    ''' </summary>
    Public Delegate Sub GuideSelectedEventHandler(ByVal SelectData As System.Data.DataSet)
    ''' <summary>
    ''' Raised only from m_KamokuGuide_GuideClose, after an OK close has copied the code into the
    ''' text box.
    ''' </summary>
    Public Event GuideSelected As GuideSelectedEventHandler

    ''' <summary>
    ''' ロードイベント
    ''' </summary>
    Private Sub ZaiFwKamokuIDTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' In the designer, no guide setup runs; guide initialisation depends on runtime state such
        ' as the parent form and data access.
        If Me.DesignMode Then Return
        ' The guide is configured before InitializeGuide so it already knows its position ID and
        ' owning form when it builds itself.
        m_KamokuGuide.GuidePositionID = GuidePositionID
        m_KamokuGuide.ParentForm = Me.ParentForm
        ' Enables IME events on the text box so Furigana_ResultString and
        ' txtKamokuCode_ImeEndComposition fire; Disposed turns this back off.
        Furigana.SetCausesImeEvent(txtKamokuCode, True)
        ' Called last, after the position and parent form are set on the guide.
        m_KamokuGuide.InitializeGuide()
    End Sub

    ''' <summary>
    ''' 本コントロールが破棄される際の処理
    ''' </summary>
    Private Sub ZaiFwKamokuIDTextEditor_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Undoes the Load registration before the IME component is disposed, in reverse order of
        ' setup.
        Furigana.SetCausesImeEvent(txtKamokuCode, False)

        Furigana.Dispose()
        Furigana = Nothing

        If Not m_KamokuGuide Is Nothing Then
            ' The reference to the parent form is cleared before disposal so the guide no longer
            ' points at the form after this control goes away.
            m_KamokuGuide.ParentForm = Nothing
            m_KamokuGuide.Dispose()
        End If
        ' Set to Nothing even when it already was, so later calls through m_KamokuGuide fail
        ' rather than reach a disposed guide.
        m_KamokuGuide = Nothing
    End Sub

    ''' <summary>
    ''' ガイドが閉じられたときの処理
    ''' </summary>
    Private Sub m_KamokuGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles m_KamokuGuide.GuideClose
        ' IME is disabled on every close, before the read-only and enabled checks, so even a
        ' rejected selection leaves the box in direct-entry mode.
        txtKamokuCode.ImeMode = ImeMode.Disable
        ' A guide closed while the control is read-only or disabled writes nothing and raises no
        ' GuideSelected.
        If Me.ReadOnly = True Or Me.Enabled = False Then Return
        If IsOKClose Then
            ' With an OK close the first row of the first table is taken as the selection, and its
            ' Code column becomes the text; an OK close is therefore expected to deliver at least
            ' one row.
            txtKamokuCode.Text = SelectData.Tables(0).Rows(0)("Code")
            ' ガイド選択イベント
            RaiseEvent GuideSelected(SelectData)
        End If
    End Sub

    ''' <summary>
    ''' 読み取り文字列処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ' 読み取った文字列を取得します。
            Me.ReadString = e.ReadString
        Catch ex As Exception
            ' The error is shown to the user and then rethrown, so the IME event still fails after
            ' the message.
            UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' 文字入力が完了した時に発生します
    ''' </summary>
    Private Sub txtKamokuCode_ImeEndComposition() Handles txtKamokuCode.ImeEndComposition
        Try
            ' Pending window messages are processed before ReadString is checked, since ReadString
            ' is filled separately by Furigana_ResultString.
            Application.DoEvents()
            ' Only an editable, enabled control with a captured reading goes on to search;
            ' read-only controls return at once.
            If Me.ReadOnly = False Then
                If Me.Enabled = False Then Return
                If Me.ReadString = String.Empty Then Return
            Else
                ' 2011/01/13 CommonItemの場合にガイドを表示してしまうのを抑止
                Return
            End If
            ' ガイドを閉じユーザにガイドから選択してもらう
            If Me.m_KamokuGuide.IsShowGuide = False Then Return
            ' The composed characters are removed from the code box so the reading is used only as
            ' a guide search key, not as the account code.
            txtKamokuCode.Text = ""
            Me.m_KamokuGuide.SearchGuide(Me.ReadString)
        Finally
            ' ReadString is reset on every exit path, including early returns, so a stale reading
            ' never triggers a later search.
            Me.ReadString = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' txtKamokuCode_Enter
    ''' </summary>
    Private Sub txtKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Enter
        ' Enter is forwarded first, before the guide opens, so subscribers run before any guide
        ' display.
        RaiseEvent Enter(Me, e)
        If m_IsDrawGuideFlg Then
            m_KamokuGuide.DisplayGuide()
            ' A global input setting picks the initial IME mode: half-width katakana when
            ' KamokuInitIMEMode is True, otherwise IME off.
            If FwkInputSetting.Instance.KamokuInitIMEMode Then
                txtKamokuCode.ImeMode = ImeMode.KatakanaHalf
            Else
                txtKamokuCode.ImeMode = ImeMode.Off
            End If
        Else
            ' With the guide suppressed the IME is disabled, so no composition starts and
            ' ImeEndComposition never searches.
            txtKamokuCode.ImeMode = ImeMode.Disable
        End If
    End Sub

    ''' <summary>
    ''' 頭0の削除
    ''' </summary>
    Private Sub txtKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Leave

        ' DeleteGuide closes the guide and returns a data set when a selection is pending, or
        ' Nothing when there is none.
        Dim retDataset As System.Data.DataSet = Me.m_KamokuGuide.DeleteGuide()
        ' A pending selection is applied only when the control is editable and enabled, mirroring
        ' the check in GuideClose.
        If Not retDataset Is Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            txtKamokuCode.Text = NullReplace.NStr(retDataset.Tables(0).Rows(0).Item("Code"))
            ' Marks the code as changed because it was set in code rather than typed.
            txtKamokuCode.Modified = True
        End If

        ' Any non-empty text, typed or from the guide, is normalised; for example "00 12" becomes
        ' "12", and "1A" becomes empty.
        If txtKamokuCode.Text <> "" Then
            txtKamokuCode.Text = GetZeroDel(txtKamokuCode.Text)
        End If

        ' Leave is raised last, so subscribers see the normalised code.
        RaiseEvent Leave(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_Click
    ''' </summary>
    Private Sub txtKamokuCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Click
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_DoubleClick
    ''' </summary>
    Private Sub txtKamokuCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_GotFocus
    ''' </summary>
    Private Sub txtKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_Invalidated
    ''' </summary>
    Private Sub txtKamokuCode_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtKamokuCode.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_InvalidInput
    ''' </summary>
    Private Sub txtKamokuCode_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_KeyDown
    ''' </summary>
    Private Sub txtKamokuCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKamokuCode.KeyDown

        ' A ProcessKey press (IME processing a keystroke) while the IME is in any mode other than
        ' half-width katakana or off forces half-width katakana and swallows the key; subscribers
        ' only get KeyDown for other cases.
        If e.KeyCode = Keys.ProcessKey AndAlso txtKamokuCode.ImeMode <> ImeMode.KatakanaHalf AndAlso txtKamokuCode.ImeMode <> ImeMode.Off Then
            txtKamokuCode.ImeMode = ImeMode.KatakanaHalf
            e.Handled = True
        Else
            RaiseEvent KeyDown(Me, e)
        End If

    End Sub

    ''' <summary>
    ''' txtKamokuCode_KeyExit
    ''' </summary>
    Private Sub txtKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKamokuCode.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_KeyPress
    ''' </summary>
    Private Sub txtKamokuCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKamokuCode.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_KeyUp
    ''' </summary>
    Private Sub txtKamokuCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKamokuCode.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_LostFocus
    ''' </summary>
    Private Sub txtKamokuCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_MouseDown
    ''' </summary>
    Private Sub txtKamokuCode_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_MouseEnter
    ''' </summary>
    Private Sub txtKamokuCode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_MouseHover
    ''' </summary>
    Private Sub txtKamokuCode_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_MouseLeave
    ''' </summary>
    Private Sub txtKamokuCode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_MouseMove
    ''' </summary>
    Private Sub txtKamokuCode_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_MouseUp
    ''' </summary>
    Private Sub txtKamokuCode_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_MouseWheel
    ''' </summary>
    Private Sub txtKamokuCode_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKamokuCode.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_Paint
    ''' </summary>
    Private Sub txtKamokuCode_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtKamokuCode.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_ReadOnlyChanged
    ''' </summary>
    Private Sub txtKamokuCode_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_TextChanged
    ''' </summary>
    Private Sub txtKamokuCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_TextChanging
    ''' </summary>
    Private Sub txtKamokuCode_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtKamokuCode.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_Validating
    ''' </summary>
    Private Sub txtKamokuCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKamokuCode.Validating
        ''2010/09/06 必ず科目検索処理を挟む
        If txtKamokuCode.Text <> "" AndAlso m_UseValid = True AndAlso Me.GetKamokuNaibuID = -1 Then
            ' The check runs only for non-empty text with UseValid set, and fails when
            ' GetKamokuNaibuID returns -1, either because the text is not numeric or because the
            ' guide does not map that code.
            Me.SetError()
            ' Focus goes back to this control and the whole code is selected, so the user can
            ' retype straight away after the message.
            Me.Select()
            txtKamokuCode.SelectAll()
            UIUtil.ShowMessage(UserContext, m_MessageID)
            ' Cancelling keeps focus in the box; Exit Sub skips raising Validating to subscribers.
            e.Cancel = True
            Exit Sub
        End If
        RaiseEvent Validating(Me, e)
    End Sub

    ''' <summary>
    ''' txtKamokuCode_Validated
    ''' </summary>
    Private Sub txtKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamokuCode.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    ''' <summary>
    ''' 科目内部IDをDB値として取得
    ''' </summary>
    ''' <returns>科目内部ID(該当なしの場合DBNull)</returns>
    Public Function GetNaibuIDDBValue() As Object
        ' Converts the -1 "not found" result into DBNull for database use; any other ID is
        ' returned boxed.
        Dim kamokuNaibuID As Integer = Me.GetKamokuNaibuID()
        If kamokuNaibuID = -1 Then
            Return DBNull.Value
        Else
            Return kamokuNaibuID
        End If
    End Function

    ''' <summary>
    ''' SetDBValue
    ''' </summary>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <remarks>科目内部IDから科目表示コードへの変換。</remarks>
    Public Sub SetNaibuIDDBValue(ByVal KamokuNaibuID As Object)
        ' DBNull input clears the box's DB value rather than looking anything up.
        If KamokuNaibuID Is DBNull.Value Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If
        ' Non-numeric input, such as a string with letters, also clears the value instead of
        ' throwing at CInt.
        If Not IsNumeric(KamokuNaibuID) Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If
        Dim rowKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' A numeric value outside the Integer range makes CInt throw here, since only IsNumeric
        ' has been checked.
        Dim dbKamokuID As Integer = CInt(KamokuNaibuID)
        ' The guide's data is searched by internal ID; a missing ID gives Nothing and clears the
        ' value below.
        rowKanjoKamoku = Me.m_KamokuGuide.GetSelectRow(dbKamokuID)
        If rowKanjoKamoku Is Nothing Then
            Me.txtKamokuCode.DBValue = DBNull.Value
            Exit Sub
        End If
        ' The box gets the row's display code, so an internal ID is shown as the code the user
        ' types.
        Me.txtKamokuCode.DBValue = rowKanjoKamoku.NKamokuCode
    End Sub

    ''' <summary>
    ''' 科目内部IDを取得
    ''' </summary>
    ''' <returns>科目内部ID</returns>
    Public Function GetKamokuNaibuID() As Integer
        ' Non-numeric text, including empty text, gives -1 without asking the guide; callers use
        ' -1 as "no account".
        If IsNumeric(Me.txtKamokuCode.Text) = False Then Return -1
        ' CInt rounds a decimal string, so "12.6" looks up code 13, and a value beyond the Integer
        ' range throws.
        Return m_KamokuGuide.GetKamokuNaibuID(CInt(Me.txtKamokuCode.Text))
    End Function

    ''' <summary>
    ''' 科目名を取得
    ''' </summary>
    ''' <returns>科目名</returns>
    Public Function GetKamokuname() As String
        ' With unmappable text the guide is asked about ID -1; the result then depends on how the
        ' guide treats that ID.
        Return Me.m_KamokuGuide.GetKamokuName(Me.GetKamokuNaibuID())
    End Function

    ''' <summary>
    ''' 補助使用科目かを取得
    ''' </summary>
    ''' <returns>使用科目の場合true</returns>
    Public Function GetHojoUseKbn() As Boolean
        ' Like GetKamokuname, this resolves the current text to an ID first and passes -1 through
        ' when there is no match.
        Return Me.m_KamokuGuide.GetHojoUseKbn(Me.GetKamokuNaibuID())
    End Function

    ''' <summary>
    ''' 補助残高高速照会で使う科目かを取得
    ''' </summary>
    ''' <returns>補助残高高速照会で使う科目かを取得</returns>
    Public Function GetSpaceHojoShiyoKbn() As Boolean
        Return Me.m_KamokuGuide.GetSpaceHojoShiyoKbn(Me.GetKamokuNaibuID())
    End Function

    ''' <summary>
    ''' txtKamokuCodeで選択されている行を取得します
    ''' </summary>
    ''' <returns>選択されている行のDataRow(決定ボタンをクリックした時の行とは異なります)</returns>
    Public Function GetSelectRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' The row is found from the current text, not from the last guide selection, so editing
        ' the text changes the row returned.
        Return m_KamokuGuide.GetSelectRow(GetKamokuNaibuID())
    End Function

    ''' <summary>
    ''' 補助使用科目かを設定
    ''' </summary>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="HojoShiyoKbn">使用科目である場合True</param>
    Public Sub SetHojoShiyoKbn(ByVal kamokuNaibuID As Integer, ByVal HojoShiyoKbn As Boolean)
        ' Passes the ID straight to the guide; no check is made against the current text.
        m_KamokuGuide.SetHojoShiyoKbn(kamokuNaibuID, HojoShiyoKbn)
    End Sub

    ''' <summary>
    ''' ガイドを表示する
    ''' </summary>
    Public Sub DisplayGuide()
        ' Unlike Enter, this always sets half-width katakana and ignores both KamokuInitIMEMode
        ' and IsDrawGuideFlg.
        m_KamokuGuide.DisplayGuide()
        txtKamokuCode.ImeMode = ImeMode.KatakanaHalf
    End Sub

    ''' <summary>
    ''' ガイドを閉じる
    ''' </summary>
    Public Sub CloseGuide()
        Dim retDataset As System.Data.DataSet

        ' Same close-and-collect step as Leave, but the result is applied even when the control is
        ' read-only or disabled.
        retDataset = Me.m_KamokuGuide.DeleteGuide()

        ' IME制御により不親切となったため、自動ガイドの表示を行う
        ' ガイドを閉じた時にデータがある場合は、勘定科目コードを入れる
        If Not retDataset Is Nothing Then
            ' The Code column of the first row becomes the text, converting DBNull to a string via
            ' NullReplace.NStr.
            txtKamokuCode.Text = NullReplace.NStr(retDataset.Tables(0).Rows(0).Item("Code"))
            txtKamokuCode.Modified = True
        End If

        'コードは間違った文字を打ち込んだ場合なくす
        If txtKamokuCode.Text <> "" Then
            ' Normalised the same way as in Leave; non-numeric input is cleared. No Leave event is
            ' raised here.
            txtKamokuCode.Text = GetZeroDel(txtKamokuCode.Text)
        End If
    End Sub

    ''' <summary>
    ''' ガイドがある場合のみスクロール
    ''' </summary>
    ''' <param name="GuideScroll">スクロール方向</param>
    Public Sub PageScroll(ByVal GuideScroll As Boolean)
        ' Forwards the scroll direction to the guide; it has an effect only when the guide is
        ' displayed.
        m_KamokuGuide.PageScroll(GuideScroll)
    End Sub

    ''' <summary>
    ''' ガイドにデータを再設定する
    ''' </summary>
    Public Sub GetDBtoGuideData()
        ' Asks the guide to reload its data from the database, so later lookups use the refreshed
        ' set.
        m_KamokuGuide.GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' スペースと頭0を削除した値を返す
    ''' </summary>
    ''' <param name="txtKamokuCode">入力した値</param>
    ''' <returns>変換後の値(数値でない場合は空文字)</returns>
    Private Function GetZeroDel(ByVal txtKamokuCode As String) As String
        ' Both half-width and full-width spaces are removed before the numeric test, so " ０1" with
        ' a full-width space still parses.
        txtKamokuCode = Replace(txtKamokuCode, " ", "")
        txtKamokuCode = Replace(txtKamokuCode, "　", "")
        If IsNumeric(txtKamokuCode) Then
            ' The Integer is converted back to String on return, which drops leading zeros: "0042"
            ' becomes "42". Out-of-range digits make CInt throw.
            Return CInt(txtKamokuCode)
        Else
            ' Anything non-numeric becomes empty, which later passes Validating because only
            ' non-empty text is checked.
            Return ""
        End If
    End Function

    ''' <summary>
    ''' エラーを表示する
    ''' </summary>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Error state is kept on the inner box; IsError reads it back from there.
        txtKamokuCode.SetError()
    End Sub

    ''' <summary>
    ''' エラーを表示する
    ''' </summary>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        ' The caption and text are passed through unchanged to the inner box's error display.
        txtKamokuCode.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' エラーを解除する
    ''' </summary>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Clears the inner box's error state; Validating sets it but never clears it, so callers
        ' must call this.
        txtKamokuCode.ClearError()
    End Sub

    ''' <summary>
    ''' ツールチップを閉じる
    ''' </summary>
    Public Sub CloseTip()
        Me.txtKamokuCode.CloseTip()
    End Sub

    ''' <summary>
    ''' txtKamokuCodeのテキストを選択する
    ''' </summary>
    Public Sub SelectAll()
        ' Used from Validating to select the bad code; it can also be called from outside to
        ' select the text.
        Me.txtKamokuCode.SelectAll()
    End Sub

#End Region

End Class
