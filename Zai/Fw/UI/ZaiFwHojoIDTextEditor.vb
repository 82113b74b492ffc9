' A composite input control that pairs one code text box, txtHojoCode, with a placeholder label,
' lblHojoCode, and a lookup guide, m_HojoGuide, which holds the code data and the popup list. Most
' properties and events pass straight through to the inner box, and its events are raised again
' with this control as sender. Flags that affect lookups are stored on the guide, not here. A code
' reaches the box in one of three ways: typing, an IME reading that runs a guide search, or a
' guide pick delivered by GuideClose or by DeleteGuide on Leave. On Leave the text is padded with
' blanks and the placeholder is re-decided, and Validating rejects a non-empty code that the guide
' resolves to -1.
Imports System.ComponentModel

''' <summary>
''' The interface's error members (IsError, both SetError overloads and ClearError) all delegate to
''' txtHojoCode, so the inner box owns the error state and how it is shown.
''' </summary>
Public Class ZaiFwHojoIDTextEditor
    Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl

#Region " 外部プロパティ "

    'メモ:非表示のコントロールの.Fontプロパティの変更を有効にするコードを追加しました。
    '    コードを変更してこの変更を元に戻すことは推奨しません。

    Public Overrides Property Font() As System.Drawing.Font
        Get
            ' The getter returns the base value. The inner box receives a new font only through
            ' the setter below.
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value

            ' The font is copied because txtHojoCode is what draws the code; without this, a
            ' changed Font would not reach the visible text.
            txtHojoCode.Font = MyBase.Font

        End Set
    End Property


    'メモ:デザイナーサポートに必要なため追加しました。
    '    コードを変更してこの変更を元に戻すことは推奨しません。
    '    ***ご注意*** Me.Text の規定値はフォーム内に実装されています。
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible), System.ComponentModel.Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            ' Text has no backing field of its own. Reading it returns whatever the inner box
            ' holds, including any blank padding added on Leave.
            Return txtHojoCode.Text
        End Get
        Set(ByVal Value As String)
            txtHojoCode.Text = Value

            ' The label is decided after the assignment, because setting the inner text raises
            ' TextChanged when the text differs, and that handler hides a visible label. If the
            ' label is still visible, it stays only for non-empty, all-blank text: "" or "A  "
            ' hides it, while "   " keeps it.
            If Me.lblHojoCode.Visible = True Then
                If txtHojoCode.Text = String.Empty OrElse txtHojoCode.Text.Trim <> String.Empty Then
                    Me.lblHojoCode.Visible = False
                End If
            Else
                ' If the label is hidden, it is shown only when all of these hold: the text is
                ' non-empty and all blank, the placeholder is not suppressed, and either
                ' IsNullSearch is on or the guide maps the text to ID 0. For example, "   " with
                ' IsHiddenCodePlaceholder False and IsNullSearch True shows it.
                If txtHojoCode.Text <> String.Empty AndAlso txtHojoCode.Text.Trim = String.Empty Then
                    If IsHiddenCodePlaceholder Then
                        Me.lblHojoCode.Visible = False
                    Else
                        If IsNullSearch OrElse m_HojoGuide.GetHojoNaibuID(txtHojoCode.Text) = 0 Then
                            Me.lblHojoCode.Visible = True
                        Else
                            Me.lblHojoCode.Visible = False
                        End If
                    End If
                End If
            End If

        End Set
    End Property


    'メモ: 非表示のコントロールの.ForeColorプロパティの変更を有効にするコードを追加します。
    '    コードを変更してこの変更を元に戻すことは推奨しません。
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.ForeColor = Value
            txtHojoCode.ForeColor = MyBase.ForeColor
        End Set
    End Property


    'メモ: 非表示のコントロールの.BackColor プロパティの変更を有効にするコードを追加します。
    '    コードを変更してこの変更を元に戻すことは推奨しません。
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.BackColor = Value
            txtHojoCode.BackColor = MyBase.BackColor
        End Set
    End Property


    ''' <summary>
    ''' コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。
    ''' </summary>
    ''' <value>コントロールを読み込み専用モードにする場合は true。それ以外の場合は false。</value>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False), _
    System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            Return txtHojoCode.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            ' The flag lives on the inner box. GuideClose, Leave and the IME search all read
            ' Me.ReadOnly and leave the text alone when it is True.
            txtHojoCode.ReadOnly = Value
        End Set
    End Property

    ''' <summary>
    ''' Read only in the Enter handler, so it controls whether the guide opens automatically on
    ''' focus. The public DisplayGuide method ignores it.
    ''' </summary>
    Private m_IsDrawGuideFlg As Boolean = True
    ''' <summary>
    ''' 補助ガイドを表示するか取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(True), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("補助ガイドを表示するか取得または設定します")> _
    Public Property IsDrawGuideFlg() As Boolean
        Get
            Return m_IsDrawGuideFlg
        End Get
        Set(ByVal Value As Boolean)
            m_IsDrawGuideFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 科目内部IDを取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("科目内部IDを取得または設定します"), System.ComponentModel.DefaultValue(-1)> _
    Public Property KamokuNaibuID() As Integer
        Get
            ' Stored on the guide; this control keeps no copy of the ID.
            Return m_HojoGuide.KamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_HojoGuide.KamokuNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("ガイド内のデータセットを取得または設定します"), System.ComponentModel.DefaultValue("")> _
    Public Property GuideData() As Zai.Fw.Data.ZaiHojoKamokuData
        Get
            Return m_HojoGuide.GuideData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiHojoKamokuData)
            '必要な場合は再度作成すること。
            If Not Value Is Nothing Then
                ' Any non-Nothing value throws. Assigning Nothing is accepted and does nothing, so
                ' the getter keeps returning the guide's own data set.
                Throw New Exception("VerR04.1より本プロパティへの値の設定は使用できません。")
            End If
        End Set
    End Property


    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(""), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("ガイド内のデータセットを取得または設定します")> _
    Public Property [DBValue]() As Object
        Get
            Return txtHojoCode.DBValue
        End Get
        Set(ByVal Value As Object)
            ' SetNaibuIDDBValue writes resolved codes through this same inner value.
            txtHojoCode.DBValue = Value
        End Set
    End Property

    ''' <summary>
    ''' キャッシュフロー科目のみ表示を取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("キャッシュフロー科目のみ表示を取得または設定します"), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False)> _
    Public Property IsCashFlowyFlg() As Boolean
        Get
            ' Load reads this flag once to choose the input format. Changing it after load affects
            ' the guide, but the format already set on txtHojoCode stays as it was.
            Return m_HojoGuide.IsCashFlowFlg
        End Get
        Set(ByVal Value As Boolean)
            m_HojoGuide.IsCashFlowFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 単一線の境界線の色を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible), System.ComponentModel.Browsable(True), System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "SteelBlue"), System.ComponentModel.Category("表示")> _
    Public Property SingleBorderColor() As System.Drawing.Color
        Get
            Return txtHojoCode.SingleBorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtHojoCode.SingleBorderColor = value
            ' Object.Equals on Color compares the named-color state as well as the ARGB value.
            ' Only the named SteelBlue gives the flat effect; a color built from the same ARGB
            ' numbers gets the default effect.
            If Object.Equals(value, Color.SteelBlue) Then
                txtHojoCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
            Else
                txtHojoCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Default]
            End If
        End Set
    End Property

#Region " バリデーション関連 "
    ''' <summary>
    ''' Checked only in Validating. False lets an unresolvable code pass and go on to the outer
    ''' Validating event.
    ''' </summary>
    Private m_UseValid As Boolean = True
    ''' <summary>
    ''' ユーザコントロール内でエラーチェックを行うかを取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("ユーザコントロール内でエラーチェックを行うかを取得または設定します"), System.ComponentModel.DefaultValue(True)> _
    Public Property UseValid() As Boolean
        Get
            Return m_UseValid
        End Get
        Set(ByVal Value As Boolean)
            m_UseValid = Value
        End Set
    End Property

    ''' <summary>
    ''' The message key that ShowMessage displays when Validating rejects a code.
    ''' </summary>
    Private m_MessageID As String = "Zai_Err_HojoCode"
    ''' <summary>
    ''' メッセージIDを取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.Description("メッセージIDを取得または設定します"), _
    System.ComponentModel.DefaultValue("Zai_Err_HojoCode")> _
    Public Property MessageID() As String
        Get
            Return m_MessageID
        End Get
        Set(ByVal Value As String)
            m_MessageID = Value
        End Set
    End Property

    ''' <summary>
    '''  変更されたか取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            Return txtHojoCode.Modified
        End Get
        Set(ByVal Value As Boolean)
            ' Leave sets this to True when a code is taken from the guide, so a guide pick counts
            ' as a change.
            txtHojoCode.Modified = Value
        End Set
    End Property

    ''' <summary>
    '''  エラーの状態かを取得します
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False)> _
    ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            ' Comes from the inner box, which SetError and ClearError act on.
            Return txtHojoCode.IsError
        End Get
    End Property

#End Region

#Region " コードを検索に含めるか否かを指定する機能 "
    'コードを検索に含めるか否かを指定する機能 
    ''' <summary>
    ''' IsNullSearchプロパティ.
    ''' </summary>
    <System.ComponentModel.Description("補助コードが未設定の仕訳を検索するか取得または設定します"), _
    System.ComponentModel.DefaultValue(False), System.ComponentModel.Category("Jalnorex")> _
    Property IsNullSearch() As Boolean
        Get
            ' Stored on the guide. Here it also drives the placeholder: when on, an all-blank code
            ' shows the label without any lookup, and SetNaibuIDDBValue writes three spaces for ID
            ' 0 even when the guide has no row for 0.
            Return Me.m_HojoGuide.IsNullSearch
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HojoGuide.IsNullSearch = Value
        End Set
    End Property

    ''' <summary>
    ''' IsObeyUseSpaceHojo設定プロパティ.
    ''' </summary>
    <Category("Jalnorex"), Description("空白の補助を使用する設定に従って「補助コード指定なし」を使用するか否かを取得または設定します。[IsNullSearch]=Falseの場合に有効です。"), _
    DefaultValue(True)> _
    Public Property IsObeyUseSpaceHojo() As Boolean
        Get
            Return m_HojoGuide.IsObeyUseSpaceHojo
        End Get
        Set(value As Boolean)
            ' Read by SetNaibuIDDBValue only when the guide has a row for ID 0, to choose between
            ' a blank code and DBNull.
            m_HojoGuide.IsObeyUseSpaceHojo = value
        End Set
    End Property

    ''' <summary> IsHiddenCodePlaceholderプロパティ </summary>
    Private _IsHiddenCodePlaceholder As Boolean = True
    ''' <summary>
    ''' IsHiddenCodePlaceholder.
    ''' </summary>
    <Category("Jalnorex"), Description("「補助コード指定なし」のプレースホルダの表示を停止するか否かを取得または設定します。"), _
    DefaultValue(True)> _
    Public Property IsHiddenCodePlaceholder() As Boolean
        Get
            ' With the default True, the Text setter, Leave and SetNaibuIDDBValue's branch for ID
            ' 0 with a row keep the label hidden. The branch for ID 0 without a row, with
            ' IsNullSearch on, shows the label regardless of this flag.
            Return _IsHiddenCodePlaceholder
        End Get
        Set(ByVal value As Boolean)
            _IsHiddenCodePlaceholder = value
        End Set
    End Property

#End Region

#End Region

    ''' <summary>
    ''' 無効な値が入力されたときに発生します。
    ''' </summary>
    ''' 
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' キー操作でコントロールから移動するときに発生します。
    ''' </summary>
    Public Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)

    ''' <summary>
    ''' ReadOnly プロパティの値が変更されたときに発生します。
    ''' </summary>
    ''' 
    Public Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' テキストが変更されたときに発生します。
    ''' </summary>
    ''' 
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' テキストが変更される前に発生します。
    ''' </summary>
    ''' 
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)

    ''' <summary>
    ''' IME helper. Load registers txtHojoCode with it so that ResultString fires for compositions
    ''' typed there, and that handler stores the reading in ReadString.
    ''' </summary>
    Friend WithEvents Furigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime()

    ''' <summary>
    ''' ユーザーは左マウス ボタンをクリックすると発生します。
    ''' </summary>
    ''' 
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' ユーザーがコントロールをダブルクリックすると発生します。
    ''' </summary>
    ''' 
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールに入ったときに発生します。
    ''' </summary>
    ''' 
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールがフォーカスを受け取ったときに発生します。
    ''' </summary>
    ''' 
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールの表示の一部が無効になり再描画が必要になったときに発生します。
    ''' </summary>
    ''' 
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)

    ''' <summary>
    ''' キーが押されたときに発生します。
    ''' </summary>
    ''' 
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    ''' <summary>
    ''' キーが押されたときに発生します。
    ''' </summary>
    ''' 
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    ''' <summary>
    ''' キーが離されたときに発生します。
    ''' </summary>
    ''' 
    Public Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    ''' <summary>
    ''' コントロールから離れたときに発生します。
    ''' </summary>
    ''' 
    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールがフォーカスを失ったときに発生します。
    ''' </summary>
    ''' 
    Public Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' ユーザーがマウス ボタンを押すとコントロールで発生します。
    ''' </summary>
    ''' 
    Public Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' マウス ポインターがコントロールに入ったときに発生します。
    ''' </summary>
    ''' 
    Public Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' マウス ポインターがコントロール上で静止したときに発生します。
    ''' </summary>
    ''' 
    Public Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' マウス ポインターがコントロールから離れたときに発生します。
    ''' </summary>
    ''' 
    Public Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' マウス ポインターがコントロール上を移動したときに発生します。
    ''' </summary>
    ''' 
    Public Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' ユーザーがマウスのボタンを離したときに発生します。
    ''' </summary>
    ''' 
    Public Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' マウス ホイールが移動すると発生します。
    ''' </summary>
    ''' 
    Public Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' コントロールの再描画時に発生します。
    ''' </summary>
    ''' 
    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    ''' <summary>
    ''' コントロールの値を検証するときに発生します。
    ''' </summary>
    ''' 
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    ''' <summary>
    ''' コントロールの検証が終了したときに発生します。
    ''' </summary>
    ''' 
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Carries the IME reading from Furigana_ResultString to txtHojoCode_ImeEndComposition. It is
    ''' cleared in that handler's Finally block, so a search only ever uses the reading of the
    ''' current composition.
    ''' </summary>
    Private ReadString As String = String.Empty

    ''' <summary>
    ''' ガイド選択時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event GuideSelected(ByVal SelectData As DataSet)

    'ロード時の初期設定
    Private Sub ZaiFwHojoIDTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In the designer there is no running form and no guide data, so all guide setup is
        ' skipped.
        If DesignMode Then Return

        ' The position and parent form are given to the guide before InitializeGuide runs.
        m_HojoGuide.GuidePositionID = GuidePositionID
        m_HojoGuide.ParentForm = ParentForm
        Furigana.SetCausesImeEvent(Me.txtHojoCode, True)

        '補助ガイドの初期設定
        m_HojoGuide.InitializeGuide()

        ' The format is chosen after InitializeGuide, using the cash-flow flag as it stands at
        ' load time.
        If m_HojoGuide.IsCashFlowFlg Then
            txtHojoCode.Format = "Aa9@"
        Else
            txtHojoCode.Format = "Aa9"
        End If

    End Sub

    'ガイドクローズ時
    Private Sub m_HojoGuide_GuideClose(ByVal SelectData As DataSet, ByVal IsOKClose As Boolean) Handles m_HojoGuide.GuideClose

        ' A guide that closes while the control is read-only or disabled changes nothing and
        ' raises no GuideSelected event.
        If Me.ReadOnly Or Not Enabled Then
            Return
        End If

        If IsOKClose Then
            ' Reads the "Code" column of row 0 of table 0 directly. Setting the inner text raises
            ' TextChanged, which hides the placeholder before GuideSelected is raised.
            txtHojoCode.Text = CType(SelectData.Tables(0).Rows(0).Item("Code"), String)
            RaiseEvent GuideSelected(SelectData)
        End If

    End Sub

    'ImeResult時
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ' Only stores the reading here; the search itself waits for ImeEndComposition.
            ReadString = e.ReadString
        Catch ex As Exception
            ' The error is shown to the user and then rethrown, so the failure still propagates to
            ' the caller of the event.
            Framework.UI.UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            Throw
        End Try
    End Sub

    'IMEで決定した際に検索する
    Private Sub txtHojoCode_ImeEndComposition() Handles txtHojoCode.ImeEndComposition
        Try
            ' Pumps pending window messages before ReadString is examined, so a ResultString event
            ' still waiting in the queue can be handled first.
            System.Windows.Forms.Application.DoEvents()

            ' A read-only or disabled control never searches; both paths exit before the text is
            ' touched.
            If Me.ReadOnly = False Then
                If Me.Enabled = False Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If

            ' With no captured reading there is no search key, so the typed text is left as it is.
            If Me.ReadString = String.Empty Then
                Exit Sub
            End If

            ' When the guide is not showing, the reading is discarded and the box keeps the
            ' composed text.
            If Not m_HojoGuide.IsShowGuide() Then
                Exit Sub
            End If
            ' The composed characters are cleared so the reading serves as a guide search key
            ' instead of staying in the box as a code.
            txtHojoCode.Text = ""

            m_HojoGuide.SearchGuide(Me.ReadString)
        Finally
            ' Runs on every exit path, including each early Exit Sub, so a reading never carries
            ' over to the next composition.
            Me.ReadString = String.Empty
        End Try
    End Sub


    Private Sub ZaiFwHojoIDTextEditor_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' This only hides the label. Re-enabling does not bring the placeholder back until the
        ' Text setter, Leave or SetNaibuIDDBValue decide again.
        If Not Enabled Then
            lblHojoCode.Visible = False
        End If
    End Sub

    Private Sub ZaiFwHojoIDTextEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Enter
        ' The placeholder is removed on entry so the user edits the blank code itself.
        If Me.lblHojoCode.Visible = True Then
            Me.lblHojoCode.Visible = False
        End If
        RaiseEvent Enter(Me, e)
        ' The guide opens after subscribers have handled Enter, and only when IsDrawGuideFlg is
        ' set.
        If m_IsDrawGuideFlg Then m_HojoGuide.DisplayGuide()

    End Sub


    Private Sub ZaiFwHojoIDTextEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Leave
        ' The guide hands back a data set when it has a picked row, or Nothing. Nothing skips the
        ' copy below.
        Dim ds As System.Data.DataSet = m_HojoGuide.DeleteGuide()

        ' A pick is applied only when the control is editable, the same rule GuideClose uses.
        If Not ds Is Nothing AndAlso Not Me.ReadOnly AndAlso Me.Enabled Then
            txtHojoCode.Text = Framework.Library.NullReplace.NStr(ds.Tables(0).Rows(0).Item("Code"))
            ' Marked as modified because the text was replaced in code rather than typed.
            txtHojoCode.Modified = True
        End If

        ' Padding happens here, on leaving. Later lookups, validation and Text then see the
        ' full-length code, and empty text stays empty.
        txtHojoCode.Text = BlankAdd(txtHojoCode.Text)

        ' Uses the same placeholder rule as the hidden-label branch of the Text setter, but any
        ' other text hides the label outright. For example, "" or "A01" hides it, while "   " with
        ' the placeholder allowed and IsNullSearch on shows it.
        If Not txtHojoCode.Text.Equals(String.Empty) AndAlso txtHojoCode.Text.Trim.Equals(String.Empty) Then
            If IsHiddenCodePlaceholder Then
                Me.lblHojoCode.Visible = False
            Else
                If IsNullSearch OrElse m_HojoGuide.GetHojoNaibuID(txtHojoCode.Text) = 0 Then
                    Me.lblHojoCode.Visible = True
                Else
                    Me.lblHojoCode.Visible = False
                End If
            End If
        Else
            Me.lblHojoCode.Visible = False
        End If

        ' Leave is forwarded last, so subscribers see the padded text and the final label state.
        RaiseEvent Leave(Me, e)

    End Sub

    ''' <summary>
    ''' Each forwarding handler from here on raises the inner box's event again with Me as sender,
    ''' so subscribers see this control instead of txtHojoCode.
    ''' </summary>
    Private Sub txtHojoCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtHojoCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtHojoCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtHojoCode_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtHojoCode.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtHojoCode_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtHojoCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHojoCode.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub txtHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtHojoCode.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtHojoCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHojoCode.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtHojoCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHojoCode.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtHojoCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtHojoCode_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtHojoCode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtHojoCode_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtHojoCode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtHojoCode_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtHojoCode_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtHojoCode_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHojoCode.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtHojoCode_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtHojoCode.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtHojoCode_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtHojoCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.TextChanged
        ' Any text change hides the placeholder. The Text setter and Leave re-decide it afterwards
        ' where needed.
        If Me.lblHojoCode.Visible = True Then
            Me.lblHojoCode.Visible = False
        End If
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtHojoCode_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtHojoCode.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub txtHojoCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHojoCode.Validating
        ' Empty text always passes. Non-empty text, including padded blanks, fails only when
        ' UseValid is on and the guide returns -1 for it.
        If txtHojoCode.Text <> "" AndAlso m_UseValid AndAlso m_HojoGuide.GetHojoNaibuID(txtHojoCode.Text) = -1 Then
            ' Sets the error state and puts focus and selection back on the code so the user can
            ' retype it, then shows the message.
            SetError()
            Me.Select()
            txtHojoCode.SelectAll()
            Framework.UI.UIUtil.ShowMessage(UserContext, m_MessageID, "", "", "", "", "", "")
            ' Cancelling keeps focus in the control. The outer Validating event is not raised for
            ' a rejected code.
            e.Cancel = True
        Else
            ' Subscribers see Validating only for codes this control accepted, and they can still
            ' cancel through e.
            RaiseEvent Validating(Me, e)
        End If
    End Sub

    Private Sub txtHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojoCode.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    Private Sub lblHojoCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHojoCode.Click
        ' Clicking the placeholder removes it and moves focus into the box, which then raises
        ' Enter through the forwarding handler.
        lblHojoCode.Visible = False
        txtHojoCode.Select()
    End Sub

    ''' <summary>
    ''' 内部IDを返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetNaibuIDDBValue() As Object
        Dim NaibuID As Integer = -1
        ' The lookup runs even on empty text. Whatever ID the guide returns for "" is passed on
        ' unless it is -1.
        NaibuID = m_HojoGuide.GetHojoNaibuID(txtHojoCode.Text)
        ' -1 is the not-found result; callers receive DBNull instead.
        If NaibuID = -1 Then
            Return DBNull.Value
        Else
            Return NaibuID
        End If
    End Function

    ''' <summary>
    ''' 内部IDを返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetNaibuIDDBValue2() As Object
        Dim NaibuID As Integer = -1

        '入力値なし
        If Me.txtHojoCode.Text = String.Empty Then
            ' Unlike GetNaibuIDDBValue, empty text returns DBNull without asking the guide.
            Return DBNull.Value
        End If

        'ガイドの上から内部IDを検索
        NaibuID = m_HojoGuide.GetHojoNaibuID(txtHojoCode.Text)
        If NaibuID = -1 Then
            Return DBNull.Value
        Else
            Return NaibuID
        End If
    End Function

    ''' <summary>
    ''' 内部IDをセットします
    ''' </summary>
    ''' <param name="HojoNaibuID"></param>
    ''' <remarks></remarks>
    Public Sub SetNaibuIDDBValue(ByVal HojoNaibuID As Object)
        Dim DRow As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' A disabled control always clears its value, whatever ID is passed.
        If HojoNaibuID Is DBNull.Value OrElse Not Me.Enabled Then
            txtHojoCode.DBValue = System.DBNull.Value
        Else
            ' Non-numeric input clears the value. Numeric input is converted below by CType, which
            ' rounds half to even (so 2.5 becomes 2) and raises an overflow for values outside the
            ' Integer range.
            If Not IsNumeric(HojoNaibuID) Then
                txtHojoCode.DBValue = System.DBNull.Value
                Exit Sub
            End If

            ' ID 0 is the blank code. It is written as three spaces or as DBNull, depending on the
            ' guide data and the search flags, and never as a looked-up NHojoCode.
            If CType(HojoNaibuID, Integer) = 0 Then
                ' With no guide row for 0, IsNullSearch on writes three spaces and shows the
                ' label; otherwise the value is cleared.
                If m_HojoGuide.GetSelectRow(CType(HojoNaibuID, Integer)) Is Nothing Then
                    If Not IsNullSearch Then
                        txtHojoCode.DBValue = System.DBNull.Value
                        lblHojoCode.Visible = False
                    Else
                        txtHojoCode.DBValue = Space(3)
                        lblHojoCode.Visible = True
                    End If
                Else
                    ' When a row for 0 exists, either flag selects three spaces, and the label
                    ' shows only if IsHiddenCodePlaceholder is False. For example,
                    ' IsObeyUseSpaceHojo True, IsNullSearch False and the placeholder hidden give
                    ' "   " with no label.
                    If IsObeyUseSpaceHojo OrElse IsNullSearch Then
                        txtHojoCode.DBValue = Space(3)
                        lblHojoCode.Visible = IsHiddenCodePlaceholder <> True
                    Else
                        txtHojoCode.DBValue = System.DBNull.Value
                        lblHojoCode.Visible = False
                    End If
                End If
            Else
                lblHojoCode.Visible = False

                Dim tempNaibuId As Integer = CType(HojoNaibuID, Integer)
                DRow = m_HojoGuide.GetSelectRow(tempNaibuId)
                ' An ID with no guide row clears the value instead of keeping the previous code.
                If DRow Is Nothing Then
                    txtHojoCode.DBValue = DBNull.Value
                Else
                    txtHojoCode.DBValue = DRow.NHojoCode
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 内部IDを返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetHojoNaibuID() As Integer
        ' Every lookup method below goes through the current box text, so its result follows what
        ' is in the box now, padded or not.
        Return m_HojoGuide.GetHojoNaibuID(txtHojoCode.Text)
    End Function

    ''' <summary>
    ''' 補助名称を返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetHojoName() As String
        ' The name lookup runs for whatever ID comes back, including -1.
        Return m_HojoGuide.GetHojoName(GetHojoNaibuID())
    End Function

    Public Function GetHojoName2() As String
        ' Empty or unresolved text returns an empty string before any name lookup. Otherwise the
        ' ID is looked up again for the name.
        If IsDBNull(GetNaibuIDDBValue2()) Then
            Return String.Empty
        Else
            Return m_HojoGuide.GetHojoName(GetHojoNaibuID())
        End If
    End Function

    ''' <summary>
    ''' 補助データーセットの選択行を返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow() As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' Returns the guide's row for the ID of the current text.
        Return m_HojoGuide.GetSelectRow(GetHojoNaibuID())
    End Function

    ''' <summary>
    ''' ガイドを起動します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DisplayGuide()
        ' Opens the guide without checking IsDrawGuideFlg.
        m_HojoGuide.DisplayGuide()
    End Sub

    'ブランク追加
    Private Function BlankAdd(ByVal Value As String) As String
        ' Called only from Leave, so padding is added when focus leaves, not while the user is
        ' typing.
        If Value.Length <> 0 Then
            ' A non-empty value is padded with spaces up to MaxLength. With MaxLength 3, "AB" gets
            ' one space and "ABC" none. Empty text is returned untouched, so "no input" never
            ' turns into the all-blank code.
            For i As Integer = Value.Length To txtHojoCode.MaxLength - 1
                Value += " "
            Next
        End If
        Return Value
    End Function

    ''' <summary>
    ''' ガイドオプション設定Value = True上へ
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    Public Sub PageScroll(ByVal Value As Boolean)
        ' The direction flag goes straight to the guide; this control keeps no paging state.
        m_HojoGuide.PageScroll(Value)
    End Sub

    ''' <summary>
    ''' ガイドのデータをDBから取得します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData()
        ' Loading the data is left entirely to the guide; later lookups through it use what it
        ' holds.
        m_HojoGuide.GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' Error状態にする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        ' Validating calls this overload when a code cannot be resolved.
        txtHojoCode.SetError()
    End Sub

    ''' <summary>
    ''' Error状態にする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        txtHojoCode.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' Error状態を解除する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        ' Acts on the same inner error state that IsError reports.
        txtHojoCode.ClearError()
    End Sub

    Public Sub CloseTip()
        ' Closing the tip is left to the inner box.
        txtHojoCode.CloseTip()
    End Sub


End Class
