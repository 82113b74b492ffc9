' Combines the txtBumonCode editor, the lblBumonCode label and the m_BumonGuide lookup object into
' one input control for a code that maps to a numeric internal ID. Appearance and state properties
' are forwarded to the editor, and the guide filter properties are forwarded to m_BumonGuide. The
' editor's events are re-raised with this control as sender, some after extra work. Load connects
' the guide to the parent form and initializes it. Enter shows the guide, and the end of an IME
' composition searches it with the reading. Leave applies a pending guide choice, pads the text
' and toggles the label, and Validating rejects codes the guide cannot resolve. GetNaibuIDDBValue
' and SetNaibuIDDBValue convert between the displayed code and the stored ID, with 0 standing for
' an all-blank code shown through the label.
Partial Public Class ZaiFwBumonIDTextEditor
    Implements Framework.UI.IJalnorexErrorControl

    ''' <summary>
    ''' Each of these events is re-raised from the matching txtBumonCode handler with Me as sender
    ''' and the original event args, so subscribers see this control instead of the inner editor.
    ''' Validating is the one exception: it is not raised when the built-in code check fails.
    ''' </summary>
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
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
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)


    ''' <summary>
    ''' This IME helper's ResultString event supplies the reading of the last conversion. Load
    ''' enables it for txtBumonCode, and Disposed turns it off again and disposes it.
    ''' </summary>
    Friend WithEvents Furigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime()
    ''' <summary>
    ''' Raised only after an OK close of the guide has copied the chosen Code into the editor.
    ''' Shadows hides any base member with the same name.
    ''' </summary>
    Shadows Event GuideSelected(ByVal SelectData As System.Data.DataSet)

    ''' <summary>
    ''' Setting the font also pushes it to the inner editor so that both render alike. Reading the
    ''' property returns the base value, not the editor's value.
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value
            Me.txtBumonCode.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' Works like Font: the colour is stored on the base control and copied to the editor, and the
    ''' getter reads the base value.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.ForeColor = Value
            Me.txtBumonCode.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' Uses the same pattern as ForeColor, so the editor background follows this control's
    ''' BackColor.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.BackColor = Value
            Me.txtBumonCode.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' Has no field of its own; it reads and writes the editor's ReadOnly directly. GuideClose,
    ''' ImeEndComposition and Leave check this value before they change the text.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)> _
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            Return Me.txtBumonCode.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Me.txtBumonCode.ReadOnly = Value
        End Set
    End Property
    '部門ガイドを表示するフラグ
    Private m_IsDrawGuideFlg As Boolean = True
#Region "ガイド関連(ガイドの使用～"
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：ガイドに関する公開プロパティ
    '引数：
    '戻値：
    '備考：
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(True), _
   System.ComponentModel.Description("部門ガイドを表示するか取得または設定します")> _
    Property IsDrawGuideFlg() As Boolean
        Get
            Return m_IsDrawGuideFlg
        End Get
        Set(ByVal Value As Boolean)
            m_IsDrawGuideFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' This property and the flag properties after it store nothing here; each reads and writes the
    ''' matching member of m_BumonGuide. Disposed sets m_BumonGuide to Nothing, so none of them can
    ''' be used after disposal.
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(-1), _
    System.ComponentModel.Description("部門ガイドを表示するか取得または設定します")> _
    Property BumonLevel() As Integer
        Get
            Return m_BumonGuide.BumonLevel
        End Get
        Set(ByVal Value As Integer)
            m_BumonGuide.BumonLevel = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(True), _
    System.ComponentModel.Description("発生部門表示フラグを取得または設定します")> _
    Property IsHasseiBumon() As Boolean
        Get
            Return m_BumonGuide.IsHasseiBumon
        End Get
        Set(ByVal Value As Boolean)
            m_BumonGuide.IsHasseiBumon = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(True), _
    System.ComponentModel.Description("共通費部門表示フラグを取得または設定します")> _
    Property IsKyotsuhiBumon() As Boolean
        Get
            Return m_BumonGuide.IsKyotsuhiBumon
        End Get
        Set(ByVal Value As Boolean)
            m_BumonGuide.IsKyotsuhiBumon = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(True), _
   System.ComponentModel.Description("任意集計先表示フラグを取得または設定します")> _
    Property IsNinniShukeisaki() As Boolean
        Get
            Return m_BumonGuide.IsNinniShukeisaki
        End Get
        Set(ByVal Value As Boolean)
            m_BumonGuide.IsNinniShukeisaki = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False), _
  System.ComponentModel.Description("プロジェクト表示フラグを取得または設定します")> _
    Property IsProject() As Boolean
        Get
            Return m_BumonGuide.IsProject
        End Get
        Set(ByVal Value As Boolean)
            m_BumonGuide.IsProject = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False), _
    System.ComponentModel.Description("間接費表示フラグを取得または設定します")> _
    Property IsKansetsuhi() As Boolean
        Get
            Return m_BumonGuide.IsKansetsuhi
        End Get
        Set(ByVal Value As Boolean)
            m_BumonGuide.IsKansetsuhi = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False), _
    System.ComponentModel.Description("プロジェクトと紐付けられた部門だけを表示するか取得または設定します")> _
    Property IsBumonWithProject() As Boolean
        Get
            Return m_BumonGuide.IsBumonWithProject
        End Get
        Set(ByVal Value As Boolean)
            m_BumonGuide.IsBumonWithProject = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to the guide's data set. The same m_BumonGuide answers the code-to-ID and ID-to-row
    ''' lookups used in the rest of this class.
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(""), _
    System.ComponentModel.Description("ガイド内のデータセットを取得または設定します")> _
    Property GuideData() As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
        Get
            Return m_BumonGuide.GuideData
        End Get
        Set(ByVal Value As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
            m_BumonGuide.GuideData = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Text is the editor's text. The setter also decides whether the placeholder label is shown,
    ''' because an all-space value is how a code of "none" is displayed.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Overrides Property Text() As String
        Get
            Return Me.txtBumonCode.Text
        End Get
        Set(ByVal Value As String)
            Me.txtBumonCode.Text = Value
            ' When the label is already showing, it is hidden if the new text is empty or contains
            ' a non-blank character, so it stays only for an all-space value. For example, "" and
            ' "A01" both hide it, while "   " keeps it. If the assignment above raised
            ' TextChanged, that handler has already hidden the label.
            If Me.lblBumonCode.Visible = True Then
                'コード無ﾗﾍﾞルが表示されている状態で値が設定された場合の処理
                '上記条件で有効の場合、コード無ﾗﾍﾞル非表示
                If Me.txtBumonCode.Text = String.Empty OrElse Me.txtBumonCode.Text.Trim() <> String.Empty Then
                    Me.lblBumonCode.Visible = False
                End If
            Else
                ' When the label is hidden, it is shown only for a non-empty all-space value such
                ' as "   ", and only if IsHiddenCodePlaceholder is False. Any other value leaves
                ' it hidden.
                If Me.txtBumonCode.Text <> String.Empty AndAlso Me.txtBumonCode.Text.Trim() = String.Empty Then
                    If Me.IsHiddenCodePlaceholder Then
                        Me.lblBumonCode.Visible = False
                    Else
                        Me.lblBumonCode.Visible = True
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to the editor's DBValue. SetNaibuIDDBValue writes codes through this
    ''' same member, while GetNaibuIDDBValue works from Text instead.
    ''' </summary>
    <System.ComponentModel.Description("ガイド内のデータセットを取得または設定します"), _
    System.ComponentModel.DefaultValue(""), System.ComponentModel.Category("Jalnorex")> _
    Property DBValue() As Object
        Get
            Return Me.txtBumonCode.DBValue
        End Get
        Set(ByVal Value As Object)
            Me.txtBumonCode.DBValue = Value
        End Set
    End Property


    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "SteelBlue")> _
    <System.ComponentModel.Category("表示")> _
     Property SingleBorderColor() As System.Drawing.Color
        Get
            Return Me.txtBumonCode.SingleBorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Besides storing the colour, this switches ControlEffect: a colour equal to
            ' Color.SteelBlue gives HighEmphasis and any other colour gives Normal. Color equality
            ' in System.Drawing also compares the named state, so FromArgb with SteelBlue's ARGB
            ' values is not equal to Color.SteelBlue and yields Normal.
            Me.txtBumonCode.SingleBorderColor = Value
            Me.txtBumonCode.ControlEffect = If(Object.Equals(Value, Color.SteelBlue), GrapeCity.Win.Input.ControlEffect.HighEmphasis, GrapeCity.Win.Input.ControlEffect.Normal)
        End Set
    End Property

    ''' <summary>
    ''' When False, txtBumonCode_Validating skips the guide lookup, so any non-empty typed code is
    ''' accepted here.
    ''' </summary>
    Private m_UseValid As Boolean = True
    <System.ComponentModel.Description("ユーザーコントロール内でエラーチェックを行うかを取得または設定します"), _
   System.ComponentModel.DefaultValue(True), System.ComponentModel.Category("Jalnorex")> _
    Property UseValid() As Boolean
        Get
            Return Me.m_UseValid
        End Get
        Set(ByVal Value As Boolean)
            Me.m_UseValid = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the message ID passed to UIUtil.ShowMessage when validation finds no internal ID for
    ''' the typed code.
    ''' </summary>
    Private m_MessageID As String = "Zai_Err_BumonCode"
    <System.ComponentModel.Description("メッセージIDを取得または設定します"), _
      System.ComponentModel.DefaultValue("Zai_Err_BumonCode"), System.ComponentModel.Category("Jalnorex")> _
    Property MessageID() As String
        Get
            Return Me.m_MessageID
        End Get
        Set(ByVal Value As String)
            Me.m_MessageID = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to the editor. Leave sets it to True when it writes a guide selection, so that
    ''' change counts as an edit.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Property Modified() As Boolean
        Get
            Return Me.txtBumonCode.Modified
        End Get
        Set(ByVal Value As Boolean)
            Me.txtBumonCode.Modified = Value
        End Set
    End Property

    ''' <summary>
    ''' Reports the editor's error state, which is set and cleared only through the SetError and
    ''' ClearError members below.
    ''' </summary>
    ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            Return Me.txtBumonCode.IsError
        End Get
    End Property

    <System.ComponentModel.Description("部門コードが未設定の仕訳を検索するか取得または設定します"), _
   System.ComponentModel.DefaultValue(False), System.ComponentModel.Category("Jalnorex")> _
    Property IsNullSearch() As Boolean
        Get
            Return m_BumonGuide.IsNullSearch
        End Get
        Set(ByVal Value As Boolean)
            m_BumonGuide.IsNullSearch = Value
        End Set
    End Property

#Region " フィールド宣言 "
    ''' <summary>
    ''' Holds the reading from the last IME ResultString until the next ImeEndComposition uses it.
    ''' The Finally block in that handler resets it to empty on every path.
    ''' </summary>
    Private ReadString As String = String.Empty
#End Region

    ''' <summary>
    ''' Skipped in the designer, so no guide is set up or initialized there.
    ''' </summary>
    Private Sub txtBumonCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DesignMode Then
            Exit Sub
        End If
        'ﾌｫｰﾑIDのセット
        Me.m_BumonGuide.GuidePositionID = Me.GuidePositionID
        '親フォームの設定
        Me.m_BumonGuide.ParentForm = CType(Me.ParentForm, Framework.UI.FormBase)
        'フリガナにNull以外が渡った時にイベントが発生する設定にする
        Me.Furigana.SetCausesImeEvent(Me.txtBumonCode, True)
        'ｲﾍﾞﾝﾄﾊﾝﾄﾞﾗを設定する前にガイドを初期化しておく
        m_BumonGuide.InitializeGuide()
    End Sub

    ''' <summary>
    ''' Undoes Load in roughly reverse order. IME events are switched off and Furigana is disposed,
    ''' then the guide is detached from its parent form before it is disposed. m_BumonGuide is
    ''' Nothing afterwards.
    ''' </summary>
    Private Sub ZaiFwBumonIDTextEditor_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        'フリガナにNull以外が渡った時にイベントが発生する設定を解除
        Me.Furigana.SetCausesImeEvent(Me.txtBumonCode, False)
        Me.Furigana.Dispose()
        Me.Furigana = Nothing

        ' This guard lets the handler run safely even if the guide was never created or was
        ' already cleared.
        If Not (m_BumonGuide Is Nothing) Then
            m_BumonGuide.ParentForm = Nothing
            m_BumonGuide.Dispose()
        End If

        m_BumonGuide = Nothing
    End Sub

    Private Sub m_BumonGuide_GuideClose(ByVal SelectData As System.Data.DataSet, _
           ByVal IsOKClose As Boolean) Handles m_BumonGuide.GuideClose
        '読み取り専用の場合は操作不能
        If (Me.ReadOnly Or Not Me.Enabled) Then
            Exit Sub
        End If

        ' On an OK close, the code is taken from the Code column of the first row of the first
        ' table, so SelectData needs at least one table and one row. A cancelled close leaves the
        ' text alone and raises nothing.
        If IsOKClose Then
            Me.txtBumonCode.Text = CType(SelectData.Tables(0).Rows(0).Item("Code"), String)
            RaiseEvent GuideSelected(SelectData)
        End If
    End Sub


    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：IMEで変換を確定した際に、文字列を受け取るイベント内で、変換された文字列を変数に格納する
    '引数：
    '戻値：
    '  Sender        - イベントの発生元
    '  e             - ResultStringEventArgs
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString

        ' On failure, the message is shown and the exception is rethrown, so it still reaches
        ' whoever raised the IME event.
        Try
            '変換された文字列を格納する
            Me.ReadString = e.ReadString
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error Or MessageBoxIcon.Stop, False)
            Throw
        End Try

    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：IME変換終了時
    '引数：
    '戻値：
    '  Sender        - イベントの発生元
    '  e             - ResultStringEventArgs
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub txtBumonCode_ImeEndComposition() Handles txtBumonCode.ImeEndComposition
        Try
            ' Pumps pending window messages before ReadString is checked, so that handlers queued
            ' behind the end of composition, such as Furigana_ResultString, have already run.
            Application.DoEvents()

            ' Only an editable, enabled control with a non-empty reading goes on to Processing.
            ' Every other case leaves through the Exit Sub below, and the Finally block still
            ' clears ReadString.
            If Not Me.ReadOnly Then
                'コントロールが無効な場合は操作不能
                If Not Me.Enabled Then
                    Exit Sub
                End If

                If Not Me.ReadString = String.Empty Then
                    GoTo Processing
                End If
            End If

            Exit Sub
Processing:
            'ガイドが表示されていない場合は表示
            If Not m_BumonGuide.IsShowGuide() Then
                Exit Sub        '実行権無
            End If
            ' The editor is emptied before searching, so the text typed through the IME does not
            ' stay as the code; the guide is searched with the reading instead.
            txtBumonCode.Text = ""
            m_BumonGuide.SearchGuide(Me.ReadString)
        Finally
            Me.ReadString = String.Empty
        End Try

    End Sub


    Private Sub txtBumonCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtBumonCode_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' コントロールの有効化にアラインして、関連コントロールを操作する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwBumonIDTextEditor_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        ' Disabling the control hides the placeholder label. Enabling it again does not bring the
        ' label back.
        If Not Me.Enabled Then
            Me.lblBumonCode.Visible = False
        End If
    End Sub

    Private Sub txtBumonCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.Enter
        ' The label is hidden on entry so the editor text is visible while the user types.
        If Me.lblBumonCode.Visible = True Then
            Me.lblBumonCode.Visible = False
        End If
        RaiseEvent Enter(Me, e)
        'KeyDownでも処理を行っているが、キーでは無くて、行き成り、マウスで入った場合でも表示する
        If m_IsDrawGuideFlg Then
            m_BumonGuide.DisplayGuide()
        End If
    End Sub

    Private Sub txtBumonCode_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtBumonCode_Invalidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtBumonCode.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtBumonCode_InvalidInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBumonCode.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtBumonCode.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBumonCode.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtBumonCode_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBumonCode.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtBumonCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.Leave
        ' When DeleteGuide returns a data set and the control is editable and enabled, the Code of
        ' that set's first row replaces the text. Modified is set so the change is treated as user
        ' input. A null Code becomes a string through NStr.
        Dim DS As DataSet = m_BumonGuide.DeleteGuide
        If Not DS Is Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            Me.txtBumonCode.Text = Framework.Library.NullReplace.NStr(DS.Tables(0).Rows(0)("Code"))
            Me.txtBumonCode.Modified = True
        End If
        ' Non-empty text is padded with spaces up to MaxLength. For example, "A1" with MaxLength 4
        ' becomes "A1  ". Empty text stays empty.
        If Me.txtBumonCode.Text <> "" Then
            Me.txtBumonCode.Text = BlankAdd(Me.txtBumonCode.Text)
        End If

        'フォーカスはずしによる入力完了時
        'フォーカスは外れていて、なおかつ表示されている文字列が空白のみの場合の処理
        'フォーカスが離れてしまっている場合、空白のみでもEssamGuideNの処理が動作せず、ガイドデータによる表示が実行されないため

        If Not Me.txtBumonCode.Text.Equals(String.Empty) AndAlso Me.txtBumonCode.Text.Trim().Equals(String.Empty) Then
            If Me.IsHiddenCodePlaceholder Then
                Me.lblBumonCode.Visible = False
            Else
                Me.lblBumonCode.Visible = True
            End If
        Else
            Me.lblBumonCode.Visible = False
        End If
        ' Leave is raised last, so subscribers see the padded text and the final label state.
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub txtBumonCode_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtBumonCode_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBumonCode.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtBumonCode_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtBumonCode.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtBumonCode_ReadOnlyChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtBumonCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.TextChanged
        ' Any change to the editor text hides the placeholder, whether it comes from typing, a
        ' guide choice or the Text property.
        If Me.lblBumonCode.Visible Then
            Me.lblBumonCode.Visible = False
        End If
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtBumonCode_TextChanging(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtBumonCode.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub


    Private Sub txtBumonCode_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBumonCode.Validating
        'コードが入力されていてガイドに存在しない場合はエラー
        If Me.txtBumonCode.Text <> "" Then
            If Me.m_UseValid = True Then
                If Me.m_BumonGuide.GetBumonNaibuID(Me.txtBumonCode.Text) = -1 Then
                    ' On failure, the control is marked as in error, focused again with its text
                    ' selected, and the message is shown. e.Cancel keeps focus here, and
                    ' Validating is not raised for this attempt.
                    Me.SetError()
                    Me.Select()
                    Me.txtBumonCode.SelectAll()
                    Framework.UI.UIUtil.ShowMessage(Me.UserContext, Me.m_MessageID, "", "", "", "", "", "")
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        End If
        ' Reached only when the text is empty, the check is turned off, or the code resolved to an
        ' ID.
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtBumonCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBumonCode.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    Private Sub lblBumonCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBumonCode.Click
        ' Clicking the placeholder hides it and focuses the editor. That raises the editor's
        ' Enter, which may open the guide.
        Me.lblBumonCode.Visible = False
        Me.txtBumonCode.Select()
    End Sub

#Region " ガイド関連 "
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：データベースにセットする
    '引数：
    '戻値：
    '  Object        - データベースにセットするオブジェクト
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Function GetNaibuIDDBValue() As Object
        ' The guide returning -1 maps to DBNull.Value, so an unresolved code is stored as null.
        ' Any other ID is returned boxed as an Integer. The lookup uses the current, possibly
        ' padded, Text.
        Dim BumonNaibuID As Integer = -1

        BumonNaibuID = m_BumonGuide.GetBumonNaibuID(Me.txtBumonCode.Text)
        If BumonNaibuID = -1 Then
            Return DBNull.Value
        Else
            Return BumonNaibuID
        End If

    End Function

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：データベースから表示するためのコードをセット
    '引数：
    '戻値：
    '  BumonNaibuID  - データベースから取得した部門内部ＩＤを示すオブジェクト
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Sub SetNaibuIDDBValue(ByVal BumonNaibuID As Object)
        Dim BumonRow As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        ' Traced by case. DBNull or a disabled control gives DBNull. A non-numeric value such as
        ' "abc" gives DBNull. A value of 0 gives a blank code. Any other ID gives the guide row's
        ' NBumonCode, or DBNull if there is no row. A numeric string such as "12" is accepted and
        ' converted with CInt.
        If BumonNaibuID Is DBNull.Value OrElse Not Me.Enabled Then
            Me.txtBumonCode.DBValue = DBNull.Value
            Exit Sub
        End If
        If Not IsNumeric(BumonNaibuID) Then
            Me.txtBumonCode.DBValue = DBNull.Value
            Exit Sub
        End If
        ' An ID of 0 stands for "no code". With IsHiddenCodePlaceholder set, it loads as DBNull
        ' with the label hidden. Otherwise it loads as three spaces with the label shown, matching
        ' the all-blank rule in Text and Leave.
        If CInt(BumonNaibuID) = 0 Then
            If IsHiddenCodePlaceholder Then
                Me.txtBumonCode.DBValue = DBNull.Value
                '****検索時コード無ラベル表示処理
                Me.lblBumonCode.Visible = False
            Else
                Me.txtBumonCode.DBValue = Space(3)
                '****検索時コード無ラベル表示処理
                Me.lblBumonCode.Visible = True
            End If
            Exit Sub
        Else
            '****検索時コード無ラべル非表示
            Me.lblBumonCode.Visible = False
        End If
        ' CInt rounds fractional values, so "2.5" looks up ID 2. If no row matches, the editor is
        ' cleared to DBNull instead of keeping its old value.
        BumonRow = m_BumonGuide.GetSelectRow(CInt(BumonNaibuID))
        If BumonRow Is Nothing Then
            Me.txtBumonCode.DBValue = DBNull.Value
            Exit Sub
        End If
        Me.txtBumonCode.DBValue = BumonRow.NBumonCode

    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：表示している部門コードの部門内部ＩＤを返す
    '引数：
    '戻値：
    '  Integer       - 選択されている部門内部ＩＤを示す数値
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Function GetBumonNaibuID() As Integer
        ' Resolves the text shown right now. The getters below call this again on each use, so
        ' they always reflect the current text.
        Return m_BumonGuide.GetBumonNaibuID(Me.txtBumonCode.Text)
    End Function

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：表示している部門コードの部門名を返す
    '引数：
    '戻値：
    '  String        - 選択されている部門名
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Function GetBumonName() As String
        ' When the text does not resolve, the guide is asked about ID -1, and what it returns for
        ' that ID decides the result.
        Return m_BumonGuide.GetBumonName(GetBumonNaibuID())
    End Function


    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：表示している部門コードの部門レベルを返す
    '引数：
    '戻値：
    '  Integer       - 選択されている部門レベル
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Function GetBumonLevel() As Integer
        ' Follows the same pattern as GetBumonName: it resolves the text first, then asks the
        ' guide for that ID's level.
        Return m_BumonGuide.GetBumonLevel(GetBumonNaibuID())
    End Function

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：表示している部門コードの共通費部門区分を返す
    '引数：
    '戻値：
    '  String       - 選択されている共通費部門区分
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Function GetKyotsuhiKbn() As String
        ' Resolves the current text to an ID and returns the guide's value for that ID.
        Return m_BumonGuide.GetKyotsuhiKbn(GetBumonNaibuID())
    End Function


    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：表示している部門コードの任意集計先区分を返す
    '引数：
    '戻値：
    '  String       - 選択されている任意集計先区分
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Function GetNinniShukeisakiKbn() As String
        ' Resolves the current text to an ID and returns the guide's value for that ID.
        Return m_BumonGuide.GetNinniShukeisakiKbn(GetBumonNaibuID())
    End Function

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：表示している部門コードの行データを返す
    '引数：
    '戻値：
    '  M_CmmZaiKomonsakiBumonInfoRow - 選択されている行データ
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Function GetSelectRow() As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        ' The guide receives -1 when the text does not resolve, so callers should be ready for a
        ' row of Nothing.
        Return m_BumonGuide.GetSelectRow(GetBumonNaibuID())
    End Function


    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：ガイドを表示する
    '引数：なし
    '戻値：なし
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Sub DisplayGuide()
        ' Opens the guide whatever IsDrawGuideFlg says; that flag only controls opening on Enter.
        m_BumonGuide.DisplayGuide()
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：ページスクロール
    '引数：GuideScroll　True:下スクロール
    '                   False:上スクロール
    '戻値：なし
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Sub PageScroll(ByVal GuideScroll As Boolean)
        ' Forwards directly to the guide's scrolling.
        m_BumonGuide.PageScroll(GuideScroll)
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：ガイドデータにセットする
    '引数：  
    '戻値：なし
    '備考：GetDBtoGuideDataへのInterfaceとせし。
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Sub GetDBtoGuideData()
        ' Forwards directly to the guide, which loads its own data.
        m_BumonGuide.GetDBtoGuideData()

    End Sub
#End Region

#Region " ローカル関数群 "
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：コードの桁数まで空白を付加する
    '引数：
    '戻値：
    ' Value         - 付加された文字列
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Function BlankAdd(ByVal Value As String) As String
        Dim i As Integer = 0

        ' Empty input is returned unchanged. Otherwise the loop runs from i = length to MaxLength
        ' - 1. For example, length 2 with MaxLength 5 runs for i = 2, 3 and 4 and adds three
        ' spaces. Text already at or past MaxLength is returned as it is, because the loop body
        ' never runs.
        If Value.Length = 0 Then

        Else
            ' One space is appended per pass, from the current length up to MaxLength.
            For i = Value.Length To Me.txtBumonCode.MaxLength - 1
                Value = Value & " "
            Next
        End If
        Return Value
    End Function

#End Region

#Region " エラー関連 "
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：エラーとしてコントロールを設定する
    '引数：
    '戻値：
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        ' All error state lives in the editor, so IsError reflects it. Validating calls this
        ' overload when a code does not resolve.
        Me.txtBumonCode.SetError()
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：エラーとしてコントロールをキャプション、選定文を引数として取得する
    '引数：
    '  ErrorCaption  - 表示する文字列
    '  ErrorText     - ツールチップに表示する文字列
    '戻値：
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        ' Same as the parameterless overload, but passes a caption and tooltip text through to the
        ' editor.
        Me.txtBumonCode.SetError(ErrorCaption, ErrorText)
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '説明：エラー状態を解除する
    '引数：
    '戻値：
    '備考：特に無し
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        ' Clears the editor's error state, so IsError reads False afterwards.
        Me.txtBumonCode.ClearError()
    End Sub
#End Region

    Public Sub CloseTip()
        ' Forwards to the editor so callers can close its tip without touching txtBumonCode.
        Me.txtBumonCode.CloseTip()
    End Sub

    ''' <summary>
    ''' Auto-implemented, with a default of True. While it is True, the label is never made visible
    ''' by Text, Leave or SetNaibuIDDBValue, and ID 0 loads as DBNull instead of three spaces.
    ''' </summary>
    <System.ComponentModel.Description("「コード指定なし」のプレースホルダの表示を停止するか否かを取得または設定します。")> _
    <System.ComponentModel.DefaultValue(True)> _
    <System.ComponentModel.Category("Jalnorex")> _
    Public Property IsHiddenCodePlaceholder() As Boolean = True

End Class
