' Lets the user edit one journal dictionary entry: its code, its trading description and reading,
' and a list of detail rows shown in a multi-row grid with a hidden scrollbar. Load resolves the
' owner form, recolours the screen, reads parameters and database data, builds the consumption-tax
' setting, initialises the form and scrolls the list to the scrollbar maximum. PageUp/PageDown,
' scrollbar, grid-click, resize and splitter handlers all steer the shared CurrentMeisaiIndex
' through ScrollDenpyo or ReBindShiwakeDenpyo. Closing asks IsValidShiwakeJisho whether to cancel,
' write or delete, then reports the result to the owning list form or closes related forms.
' Disposed releases the held data, but only after Closed has run.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase
#Region "画面コントロールプロパティ"
#End Region

#Region "定数"
    ''' <summary>フォーカスされたROWのコントロールの背景色プロパティ取得</summary>
    ''' <value>フォーカスされたROWのコントロールの背景色</value>
    Protected ReadOnly Property FocusBackColor() As Color
        Get
            ' Black when the changed colour scheme is active, otherwise a fixed RGB value; the
            ' result depends only on isFormColorChange.
            Return If(Me.isFormColorChange, System.Drawing.Color.Black, Color.FromArgb(244, 226, 189))
        End Get
    End Property

    ''' <summary>ラベル背景色プロパティ取得</summary>
    ''' <value>ラベルの背景色</value>
    Protected ReadOnly Property LabelBackColor() As Color
        Get
            ' Under the changed scheme this follows formLabelBackColor, so label colour tracks the
            ' owner's palette; otherwise it is a fixed RGB value.
            Return If(Me.isFormColorChange, Me.formLabelBackColor, Color.FromArgb(0, 102, 0))
        End Get
    End Property

    ''' <summary>税率改正注意コントロールの背景色プロパティ取得</summary>
    ''' <value>No.2865対応 税率改正注意コントロールの背景色</value>
    Private ReadOnly Property ZeiritsuHenkoTyuiBackColor() As Color
        Get
            ' Unlike the two colours above, this ignores isFormColorChange and is the same under
            ' every colour scheme.
            Return Color.FromArgb(246, 246, 140)
        End Get
    End Property

    ''' <summary>消費税処理方法</summary>
    Private ReadOnly Property ShohizeiShoriHoho() As String
        Get
            ' Reads row 0 of M_CmmKomonsakiInfo, so it throws if that table has no rows; use it
            ' only after the data has been loaded.
            Return Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho
        End Get
    End Property

    ''' <summary>部門管理使用プロパティ取得</summary>
    ''' <value>部門管理使用プロパティ</value>
    Private ReadOnly Property IsUseBumon() As Boolean
        Get
            ' Row 0 of M_ZaiBasicInfo is read and its flag returned as a Boolean; this needs
            ' BasicInfoData loaded with at least one row.
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        End Get
    End Property
    ''' <summary>プロジェクト管理使用プロパティ取得</summary>
    ''' <value>プロジェクト管理使用プロパティ</value>
    Private ReadOnly Property IsUseProject() As Boolean
        Get
            ' Same source and precondition as IsUseBumon, reading the project management flag
            ' instead.
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn
        End Get
    End Property

    ''' <summary>消費税を使用するかどうかを保持します。</summary>
    ''' <value>課税の場合 True 免税の場合 False</value>
    Private ReadOnly Property IsUseShohizei() As Boolean
        Get
            ' Backed by m_IsUseShohizei, which Load sets to the negation of the tax setting's
            ' IsMenzei; before that line runs it holds the field's initial value.
            Return m_IsUseShohizei
        End Get
    End Property
    ''' <summary>仕訳明細セルの高さを保持します。</summary>
    Private Property MRowHeight() As Integer
        Get
            ' Load adds the height of every template row header to this value, so it ends up as
            ' the height of one whole multi-row record.
            Return m_MRowHeight
        End Get
        Set(ByVal value As Integer)
            m_MRowHeight = value
        End Set
    End Property

    ''' <summary>表示のバインドを許可するかどうかを保持します。</summary>
    ''' <value>仕訳明細のバインドを許可する場合 True 許可しない場合 false</value>
    Private Property IsReBindEnable() As Boolean
        Get
            ' Load sets this to True just before InitForm and the first ScrollDenpyo call.
            Return m_IsReBindEnable
        End Get
        Set(ByVal value As Boolean)
            m_IsReBindEnable = value
        End Set
    End Property

    ''' <summary>仕訳データを保持
    ''' </summary>
    Private Property ShiwakeJishoData() As ZaiShiwakeJishoData
        Get
            Return m_ShiwakeJishoData
        End Get
        Set(ByVal value As ZaiShiwakeJishoData)
            m_ShiwakeJishoData = value
        End Set
    End Property

    ''' <summary>仕訳明細ビュー</summary>
    Private Property ShiwakeJishoMeisaiView() As VZaiShiwakeJishoMeisaiData
        Get
            ' This view's V_ZaiShiwakeJishoMeisai table is what CurrentMeisaiIndex, the two row
            ' properties below and the PageUp/PageDown handling all index into.
            Return m_ShiwakeJishoMeisaiView
        End Get
        Set(ByVal value As VZaiShiwakeJishoMeisaiData)
            m_ShiwakeJishoMeisaiView = value
        End Set
    End Property

    ''' <summary>入力エリアのモード</summary>
    ''' <value>入力エリアのモードを表します</value>
    Private Property CurrentInputAreaMode() As InputAreaMode
        Get
            Return m_CurrentInputAreaMode
        End Get
        Set(ByVal value As InputAreaMode)
            m_CurrentInputAreaMode = value
        End Set
    End Property

    ''' <summary>現在の伝票インデックスを保持するプロパティ</summary>
    Private Property CurrentMeisaiIndex() As Integer
        Get
            ' Zero-based position in V_ZaiShiwakeJishoMeisai; it may equal Count, which PageDown
            ' scrolls to and for which CurrentShiwakeDenpyo returns Nothing.
            Return m_CurrentMeisaiIndex
        End Get
        Set(ByVal value As Integer)
            m_CurrentMeisaiIndex = value
        End Set
    End Property

    ''' <summary>
    ''' 現在の表示伝票1つ上(直前)の伝票行データ
    ''' </summary>
    ''' <remarks>該当伝票が存在しない場合NULL</remarks>
    Private ReadOnly Property PreShiwakeDenpyo() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        Get
            ' Returns Nothing when the current index is 0 or index-1 lies past the end. With Count
            ' 3, index 4 gives Nothing (3 is not below 3), while index 3 returns row 2.
            If 0 = Me.CurrentMeisaiIndex OrElse Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count <= Me.CurrentMeisaiIndex - 1 Then
                Return Nothing
            End If
            Return Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai(Me.CurrentMeisaiIndex - 1)
        End Get
    End Property

    ''' <summary>現在の表示伝票行データ</summary>
    ''' <remarks>該当伝票が存在しない場合NULL</remarks>
    Private ReadOnly Property CurrentShiwakeDenpyo() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        Get
            ' Nothing for an empty list or an index at or past the end. With Count 5, index 5 (the
            ' position after the last row) gives Nothing.
            If Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count = 0 OrElse _
                  Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count <= Me.CurrentMeisaiIndex Then
                Return Nothing
            End If

            Return Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai(Me.CurrentMeisaiIndex)
        End Get
    End Property
    ''' <summary>仕訳辞書ID</summary>
    Friend Property JishoID() As Integer
        Get
            ' A value of 0 marks a new dictionary: KanriJishoID then falls back to m_NewJishoID,
            ' and Load fills in a default code.
            Return m_JishoID
        End Get
        Set(ByVal value As Integer)
            m_JishoID = value
        End Set
    End Property

    ''' <summary>遷移区分(True:遷移あり,False:遷移なし)</summary>
    Private Property TransitionKbn() As Boolean
        Get
            ' Decides which Closing branch runs. When True, related forms are closed through
            ' FormController and the owner list form is neither updated nor closed.
            Return m_TransitionKbn
        End Get
        Set(ByVal value As Boolean)
            m_TransitionKbn = value
        End Set
    End Property

    ''' <summary>一部閉じるかどうかの遷移区分</summary>
    ''' <value>一部閉じるなら True, それ以外なら False</value>
    Private Property IsAllClose() As Boolean
        Get
            Return m_IsAllClose
        End Get
        Set(ByVal value As Boolean)
            m_IsAllClose = value
        End Set
    End Property

    ''' <summary>
    ''' 選択された単一仕訳データ行取得
    ''' </summary>
    Friend Property SelectTannitsuDenpyo() As CZaiTannitsuInfoData
        Get
            Return m_SelectTannitsuDenpyo
        End Get
        Set(ByVal value As CZaiTannitsuInfoData)
            m_SelectTannitsuDenpyo = value
        End Set
    End Property

    ''' <summary>単一仕訳データ行取得</summary>
    Private Property TannitsuDenpyo() As CZaiTannitsuInfoData
        Get
            Return m_TannitsuDenpyo
        End Get
        Set(ByVal value As CZaiTannitsuInfoData)
            m_TannitsuDenpyo = value
        End Set
    End Property

    ''' <summary>画面で保持している仕訳辞書管理ID</summary>
    Private ReadOnly Property KanriJishoID() As Integer
        Get
            ' With no ID given (0), the ID held in m_NewJishoID is used instead. Closing hands
            ' this value to the list form when KoushinKbn is 1.
            If Me.m_JishoID = 0 Then
                Return Me.m_NewJishoID
            End If
            Return Me.m_JishoID
        End Get
    End Property

    ''' <summary>画面で保持している仕訳辞書明細管理ID</summary>
    Private Property KanriMeisaiID() As Integer
        Get
            Return Me.m_KanriMeisaiID
        End Get
        Set(ByVal value As Integer)
            Me.m_KanriMeisaiID = value
        End Set
    End Property


    ''' <summary>単一時仕訳明細ビュー</summary>
    Private Property TannitsuMeisaiView() As Fw.Data.VZaiShiwakeJishoMeisaiData
        Get
            Return Me.m_TannitsuMeisaiView
        End Get
        Set(ByVal value As Fw.Data.VZaiShiwakeJishoMeisaiData)
            Me.m_TannitsuMeisaiView = value
        End Set
    End Property

    ''' <summary>明細入力エリア一覧用仕訳辞書明細データ</summary>
    Private Property TmpJishoMeisaiView() As Fw.Data.VZaiShiwakeJishoMeisaiData
        Get
            Return Me.m_TmpJishoMeisaiView
        End Get
        Set(ByVal value As Fw.Data.VZaiShiwakeJishoMeisaiData)
            Me.m_TmpJishoMeisaiView = value
        End Set
    End Property

    ''' <summary>仕訳入力時の金額入力制御区分を保持するデータプロパティ取得</summary>
    ''' <value>仕訳入力時の金額入力制御区分を保持するデータ</value>
    Private ReadOnly Property ShiwakeKingakuZeroInputKbn() As Boolean
        Get
            ' Both amount-control flags read m_ShiwakeKingakuInputControlData, which Load fetches
            ' and Disposed clears, so they are valid only between those two points.
            Return Me.m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn
        End Get
    End Property

    ''' <summary>仕訳入力時の金額入力制御区分を保持するデータプロパティ取得</summary>
    ''' <value>仕訳入力時の金額入力制御区分を保持するデータ</value>
    Private ReadOnly Property ShiwakeKingakuMinusInputKbn() As Boolean
        Get
            Return m_ShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn
        End Get
    End Property
#End Region

#Region "画面ロード"

    ''' <summary>
    ''' 画面ロード処理
    ''' </summary>
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every step below runs inside one Try. Any exception shows a message and closes the form,
        ' and Finally always closes the progress bar, even though the success path already called
        ' ProgressClose.
        Try
            Me.IsDataDispose = False
            Dim parentForm As FormBase

            '仕訳入力画面を開いた以外の画面の場合
            parentForm = FormController.Instance.FindParentForm(Me)

            ' The parent form is kept in myOwnerForm because Closing and Closed decide their
            ' branches from its FormID and type.
            Me.myOwnerForm = parentForm

            'No.3955 追加対応
            'タイトルカラー変更フラグがtrue(ブルー以外の色)の場合、画面の配色を設定する
            If isFormColorChange Then
                '何色か不確定なため個別に設定してる箇所は色指定しない

                Me.BackColor = Me.formBackColor
                ' This block runs only under the changed colour scheme; otherwise the designer
                ' colours stay as they are.
                Me.pnlBaseUserArea.BackColor = Me.formBackColor
                Me.pnlBaseList.BackColor = Me.formBackColor
                Me.pnlBaseImplantGuide.BackColor = Me.formBackColor


                ' txtShohizeigaku is matched by reference with Is and skipped, so its own
                ' colouring is kept while every other control in the input panel is recoloured.
                For Each objControl In Me.pnlInputArea.Controls
                    If objControl Is txtShohizeigaku = True Then
                        '無視
                    Else
                        '上記以外の場合、直接処理の汎用メソッドを呼び出して、色変更処理を行う
                        ctrlChangeColor(objControl)
                    End If
                Next objControl

                'フォローコントロールの為に別途記載
                '例) PaletteGroupのコントロールはソフトコントロールのためCtrlChangeColorを用いても色変更不可

                'フレームコントロール　親の大枠
                For Each objControl In Me.Controls
                    '上記以外の場合、直接処理の汎用メソッドを呼び出して、色変更処理を行う
                    ctrlChangeColor(objControl)
                Next objControl

                'フレームコントロール　入力エリア
                For Each objControlInputArea In pnlBaseInput.Controls
                    ctrlChangeColor(objControlInputArea)
                Next objControlInputArea

                'フレームコントロール　ユーザーエリア
                For Each objControlUserArea In pnlBaseUserArea.Controls
                    ctrlChangeColor(objControlUserArea)
                Next objControlUserArea

                'No.3933対応　2015.02.26　EDITED SRC START
                'ラベルコントロール　ユーザーエリア
                Me.lblBaseUserArea.Appearance.BackColor = Me.formBackColor

                '勘定科目ガイド内のコントロール
                Me.uclJishoCode.BackColor = Me.formBackColor
                ' The panels are recoloured above, but these user controls inside the guide area
                ' are set one by one.
                Me.uclTorihikiTekiyoName.BackColor = Me.formBackColor
                Me.uclTorihikiTekiyoNameFurigana.BackColor = Me.formBackColor

                '勘定科目ガイド内のコントロール
                Me.KamokuGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                Me.HojoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                Me.BumonGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                Me.ShohizeiGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                Me.RensoTekiyoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                Me.KeyTekiyoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                Me.CodeTekiyoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                ' Only this guide receives LabelBackColor. Inside this branch isFormColorChange is
                ' True, so that property returns formLabelBackColor and the colour matches the
                ' other guides.
                Me.TorihikisakiGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.TannitsuJishoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)
                'No.3933対応　2015.02.26　EDITED SRC END

                Me.dgdShiwakeJishoMeisai.AlterLineColor = False

                ' The grid settings from here to the end of the block replace the alternating
                ' rows, focus colours and active border with the scheme colours.
                Me.dgdShiwakeJishoMeisai.SingleBorderColor = Me.formSingleBorderColor

                'MultiRowSheetの各セル行色を通常色以外の色に色変更するか定義(使用しない場合Emptyを指定すれば通常色になります)
                Me.dgdShiwakeJishoMeisai.MRowColorPattern = New Color() {}

                'MultiRowSheetのフォーカスがない場合の背景を指定
                Me.dgdShiwakeJishoMeisai.GrayAreaColor = Me.formBackColor

                'MultiRowSheetのフォーカスがある場合のFront(Fore)色を指定
                Me.dgdShiwakeJishoMeisai.FocusForeColor = Me.formForeColor

                'MultiRowSheetのフォーカスがある場合のBack色を透明に指定
                Me.dgdShiwakeJishoMeisai.FocusBackColor = Color.Transparent

                'フォーカスのないセルの選択表示設定を無効にする（青にならない）
                Me.dgdShiwakeJishoMeisai.UseReverseColor = False

                'No.3933対応　2015.02.26　EDITED SRC START
                '[仕訳入力](ALL 0076)入力行のデータカラムの色について修正(TaskNo.4078)
                '入力行の枠線を設定
                Me.dgdShiwakeJishoMeisai.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(Me.formShiwakeActiveBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.DoubleThinFrame)
                'No.3933対応　2015.02.26　EDITED SRC END
            End If

            '仕訳入力親フォームDH設定
            Me.m_ShiwakeInputBaseDataHolder = DirectCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)

            '消費税ガイド
            Me.ShohizeiGuide.IsSeikyuKbnMaster = True

            'グリッド初期化処理
            'No.3255 (1)セル分の高さを計算
            Me.dgdShiwakeJishoMeisai.Controller.InitCell()
            ' Sums the column-0 row-header heights of each template row. For example, MaxRows 2
            ' with heights 20 and 18 adds 38 to MRowHeight.
            Dim MRowcount As Integer
            'No.3287 常に壱行で描画するように修正.
            For MRowcount = 0 To (Me.dgdShiwakeJishoMeisai.Template.RowHeaders.MaxRows - 1)
                'No.3255 start
                Me.MRowHeight += (Me.dgdShiwakeJishoMeisai.Template.RowHeaders(0, MRowcount).Size.Height)
                'No.3255 (1)セル分の高さを計算 end
            Next

            '進捗バー更新
            ProgressValue(40)

            '前画面からのパラメータ設定
            If Not Me.m_ShiwakeInputBaseDataHolder.DataHolder Is Nothing Then
                ' Parameters from the previous screen are read only when the inner DataHolder
                ' exists. This must follow the DirectCast above, which fills
                ' m_ShiwakeInputBaseDataHolder.
                Call GetDataFromDataHolder()
            End If

            'データベースからデータ取得
            Call GetDataFromDataBase()

            'Chg Start 2018/04/16 BUG No.219/220 免税事業者対応
            Me.shohizeiSetting = New ZaiShohizeiSetting( _
                Me.KomonsakiInfoData, _
                Me.BasicInfoData, _
                Me.KomonsakiEarlyShohizeiInfo _
            ).GetShohizeiSetting(Me.ValidDate)
            ' The tax setting is evaluated for ValidDate. A tax-exempt setting makes IsUseShohizei
            ' False; any other setting makes it True.
            m_IsUseShohizei = Not Me.shohizeiSetting.IsMenzei
            ' The amount input control data is fetched once per load for the current user context
            ' and read through the two amount-control properties.
            Me.m_ShiwakeKingakuInputControlData = (New Fw.UI.ServiceGateway.ZaiFwSystemInfoLogicGW()).GetShiwakeKingakuInputControlData(Me.UserContext)

            '進捗バー更新
            ProgressValue(Me.kariShohizeiKbnError)
            ' The implant guide area is set up with False before the default tax rates are read
            ' and InitForm runs.
            Call ChangeImplantGuideArea(False)


            'デフォルト設定税率の取得を行う
            Me.m_DefaultSetZeiritsuData = (New Fw.UI.ServiceGateway.ZaiFwShohizeiKbnLogicGW()).GetZeiritsuList(Me.UserContext, Me.ZeiritsuData, 0, Me.UserContext.Komonsaki.ToJigyoNendo)

            '進捗バー更新
            Me.KamokuGuide.SortKbn = 1
            ' Progress moves to 80 after the default tax rates are read and the subject guide's
            ' sort order is set.
            ProgressValue(80)
            ' Rebinding is enabled before InitForm and the initial ScrollDenpyo call to the
            ' scrollbar maximum.
            Me.IsReBindEnable = True
            '起動条件で表示を制御
            '画面の初期化を行う
            Call InitForm()

            '情報バーをリスト行数分初期表示する
            ScrollDenpyo(vsbDenpyoIchiran.Maximum)

            ' IME events are switched on for the description box, and the ResultString handler at
            ' the end collects the reading text into tmpFurigana.
            Me.furigana.SetCausesImeEvent(Me.txtTorihikiTekiyoName, True)
            Me.furigana.SetImeSentenceMode(Me.txtTorihikiTekiyoName, GrapeCity.Win.Input.ImeSentenceMode.Disable)

            '辞書コードの初期化を行う
            If (Me.JishoID) = 0 Then
                ' For a new dictionary the code box gets focus and receives a proposed next code.
                Me.txtJishoCode.Select()

                ' MAX(JishoCode) is taken over every row of M_ZaiShiwakeJisho. On an empty table
                ' Compute returns DBNull, and NDec's result for that case becomes the base value.
                Dim dec As Decimal = NullReplace.NDec(Me.ShiwakeJishoData.M_ZaiShiwakeJisho.Compute("MAX(JishoCode)", ""))

                ' The code box gets max+1 unless the maximum already equals the box's MaxValue; in
                ' that case it keeps its value. For example, a maximum of 105 proposes 106.
                If dec <> Me.txtJishoCode.MaxValue Then
                    Me.txtJishoCode.DBValue = (dec + 1)
                End If
                'Chg End 2018/04/16 BUG No.219/220 免税事業者対応

            End If

            '進捗バー更新
            ProgressValue(100)
            '進捗バークローズ
            ProgressClose()
        Catch ex As Exception

            ' The form is closed after the message, because a partly loaded screen is not left
            ' open.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()

        Finally
            '進捗バークローズ
            ProgressClose()
        End Try
    End Sub
#End Region

#Region "画面を閉じる"
    ''' <summary>
    ''' 画面を閉じる処理
    ''' </summary>
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Errors here are only reported and e.Cancel is left unchanged, so the close goes ahead
        ' after an exception.
        Try
            ' If an earlier handler has already cancelled the close, validation and writing are
            ' skipped.
            If e.Cancel = True Then
                Exit Sub
            End If

            ' The result is one of Cancel, Ari, Delete or Nashi, and it drives both the write
            ' below and the KoushinKbn handed to the list form.
            Dim isValidShiwakeJishoRet As Koushin = IsValidShiwakeJisho()


            If isValidShiwakeJishoRet = Koushin.Cancel Then
                ' Clearing isBaseAffirmationClick keeps a later close from being taken as the
                ' approval path.
                e.Cancel = True
                Me.isBaseAffirmationClick = False
                Exit Sub
            End If

            If isValidShiwakeJishoRet = Koushin.Ari OrElse _
                isValidShiwakeJishoRet = Koushin.Delete Then
                ' The database is written only for an update or a delete; Nashi closes without
                ' writing.
                WriteDB(isValidShiwakeJishoRet)

            End If

            '承認ボタンが押された場合
            If Me.TransitionKbn = False AndAlso Me.isBaseAffirmationClick AndAlso GetType(frmZaiMsShiwakeJishoList).Name.Equals(Me.myOwnerForm.FormID) Then

                ' The FormID check above guarantees that the owner is the list form, so this cast
                ' holds.
                Dim openFrmBase As frmZaiMsShiwakeJishoList = DirectCast(Me.myOwnerForm, frmZaiMsShiwakeJishoList)


                If isValidShiwakeJishoRet = Koushin.Delete Then
                    ' KoushinKbn is 2 for a delete, 0 for no header change and 1 for a header
                    ' change.
                    openFrmBase.KoushinKbn = 2
                    '仕訳辞書基本、仕訳辞書コード、変わったなら更新区分を1に設定
                ElseIf isValidShiwakeJishoRet = Koushin.Nashi OrElse (Me.tmpJishoCode.Equals(Me.txtJishoCode.Text) AndAlso _
                        Me.tmpTekiyoName.Equals(Me.txtTorihikiTekiyoName.Text) AndAlso _
                        Me.tmpTekiyoNameFurigana.Equals(Me.txtTorihikiTekiyoNameFurigana.Text)) Then
                    ' The result is 0 when nothing was written or when code, description and
                    ' reading all equal the tmp snapshots. An Ari that changed only detail rows
                    ' therefore also reports 0.
                    openFrmBase.KoushinKbn = 0
                Else
                    ' Only in this case are the new ID, code, description and reading copied back
                    ' to the list form.
                    openFrmBase.KoushinKbn = 1

                    openFrmBase.JishoID = Me.KanriJishoID
                    openFrmBase.JishoCode = Me.txtJishoCode.Text
                    openFrmBase.TorihikitekiyoName = Me.txtTorihikiTekiyoName.Text
                    openFrmBase.Furigana = Me.txtTorihikiTekiyoNameFurigana.Text
                End If
            ElseIf Me.TransitionKbn Then    '遷移を含む閉じる処理
                ' Names of forms to close along with this one; for a journal list owner, only the
                ' name of that owner's own owner is used.
                Dim list As New List(Of String)

                ' The exact type is compared with Is, so a subclass of frmZaiMsShiwakeListZaimu2
                ' takes the Else branch.
                If Me.myOwnerForm.GetType Is GetType(frmZaiMsShiwakeListZaimu2) Then
                    '仕訳登録画面の場合
                    list.Add(DirectCast(Me.myOwnerForm, frmZaiMsShiwakeListZaimu2).myOwnerForm.Name)
                Else
                    '仕訳辞書登録から開かれた場合
                    list.AddRange(New String() {"frmZaiSwZaimu2Input", "frmZaiSwSuitochoInput", "frmZaiSwFurikaeDenpyoInput"})
                End If

                ' FormController closes the named forms relative to this form, passing False as
                ' the third argument.
                Call FormController.Instance.CloseAt(Me, list.ToArray(), False)
            End If

            ' The implant guide instance is released only when the close is still going ahead.
            If e.Cancel = False Then
                ' 導入ガイドインスタンスを閉じる
                ReleaseImplantGuideInstance()
            End If
        Catch ex As Exception

            ' The message is shown, but the form still closes.
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 画面を閉じた後の処理
    ''' </summary>
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            ' isClosedEnd lets Disposed know Closed has run. The branch below closes the owner
            ' list form when it was not an approval or transition close.
            Me.isClosedEnd = True
            ' Resets the flag that Load set on the shared tax guide.
            Me.ShohizeiGuide.IsSeikyuKbnMaster = False

            '切替ボタンが押された場合
            If Me.TransitionKbn = False AndAlso Me.isBaseAffirmationClick = False AndAlso GetType(frmZaiMsShiwakeJishoList).Name.Equals(Me.myOwnerForm.FormID) Then
                '切替ボタンから遷移かつ、閉じるの時
                Me.myOwnerForm.Close()
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面終了後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try


    End Sub

    ''' <summary>
    ''' 画面Dispose時の例外処理
    ''' </summary>
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' References are dropped only after Closed has run, so a dispose without a close leaves
        ' them in place.
        If Me.isClosedEnd Then
            '更新する仕訳入力とその関連データクラスを開放する
            Me.m_ShiwakeInputBaseDataHolder = Nothing
            Me.m_ShiwakeJishoZaimu2InputHolder = Nothing
            Me.m_ShiwakeJishoData = Nothing
            Me.m_ShiwakeJishoMeisaiView = Nothing
            Me.m_TannitsuMeisaiView = Nothing
            Me.m_TmpJishoMeisaiView = Nothing
            Me.m_SelectTannitsuDenpyo = Nothing
            Me.m_TannitsuDenpyo = Nothing
            Me.beforeInputKbn = Nothing
            Me.m_ShiwakeKingakuInputControlData = Nothing
        End If
    End Sub
#End Region

#Region "キー押下"
    ''' <summary>
    ''' キー押下時の処理
    ''' </summary>
    ''' <remarks>
    '''   PageDown押下時の処理
    '''   PageUp押下時の処理
    ''' </remarks>
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only PageDown and PageUp are handled; any other key passes through untouched.
        Try
            Select Case e.KeyCode
                Case Keys.Next  'PageDown押下時
                    ' With an empty list the key is swallowed and nothing scrolls.
                    If ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count = 0 Then
                        e.Handled = True
                        Exit Select
                    End If

                    ' スクロール量を取得（次頁の１行目を一覧の１行目にする量）
                    Dim nextIndex As Integer = Me.CurrentMeisaiIndex + Me.GetDispRowCount - 1

                    ' 取得した移動位置が一覧表示位置間か
                    If 0 < nextIndex AndAlso nextIndex < ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count Then
                        ' For example, index 10 with 8 visible rows gives 17. With Count 20 the
                        ' list scrolls to 17; with Count 15 the next branch scrolls to 15, the
                        ' position after the last row. A result of 0 or less scrolls nothing.
                        Call ScrollDenpyo(nextIndex)
                        ' 一覧表示より次の頁が無い場合
                    ElseIf ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count <= nextIndex Then
                        ' 見出し部分を最後までスクロールさせる
                        Call ScrollDenpyo(ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count)
                    End If
                    ' Marked as handled in every case, so the key never reaches the focused
                    ' control.
                    e.Handled = True

                Case Keys.Prior 'PageUp押下時
                    ' Same empty-list guard as PageDown.
                    If ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count = 0 Then
                        e.Handled = True
                        Exit Select
                    End If
                    ' スクロール量を取得（前頁の最終行を一覧の最終行にする量）
                    Dim prevIndex As Integer = Me.CurrentMeisaiIndex - (Me.GetDispRowCount - 1)

                    ' 取得した移動位置が一覧表示位置間か
                    If 0 < prevIndex AndAlso prevIndex < ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count Then
                        ' For example, index 10 with 8 visible rows gives 3, which is scrolled to.
                        ' From index 5 the result is -2, so the next branch scrolls to 0. A result
                        ' at or past Count scrolls nothing.
                        Call ScrollDenpyo(prevIndex)
                        ' 一覧表示より前の頁が無い場合
                    ElseIf prevIndex <= 0 Then
                        ' 見出し部分を最初までスクロールさせる
                        Call ScrollDenpyo(0)
                    End If

                    ' Marked as handled in every case, so the key never reaches the focused
                    ' control.
                    e.Handled = True
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "スプリッター移動"
    ''' <summary>
    ''' スプリッターを移動した時の処理
    ''' </summary>
    Private Sub splBaseImplantGuide_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles splBaseImplantGuide.SplitterMoved
        ' Redraw is switched off around the full rebind, and the Catch switches it back on so the
        ' grid is never left frozen.
        Try
            '再描画しない
            Me.dgdShiwakeJishoMeisai.Redraw = False

            ' 仕訳一覧の再バインド
            Me.ReBindShiwakeDenpyo(True)

            '再描画する
            Me.dgdShiwakeJishoMeisai.Redraw = True
        Catch ex As Exception
            Me.dgdShiwakeJishoMeisai.Redraw = True
            UIUtil.ShowErrorMessage("スプリッターを動かした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "仕訳辞書明細一覧のスクロールバー"
    ''' <summary>
    ''' 仕訳辞書明細一覧スクロールバー 値変更
    ''' </summary>
    ''' <param name="sender">イベントの送信者</param>
    ''' <param name="e">イベント データを格納している System.EventArg</param>
    Private Sub vsbDenpyoIchiran_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsbDenpyoIchiran.ValueChanged
        Try
            '再描画中なら何もしない
            If m_MRowSheetSizeChanged Then
                ' Skips the update while the multi-row sheet is being resized, because that rebind
                ' sets the position itself.
                Exit Sub
            End If

            '再描画禁止中なら何もしない
            If Not Me.dgdShiwakeJishoMeisai.Redraw Then
                ' A cleared Redraw flag means a rebind is already running, such as the one in
                ' SizeChanged or SplitterMoved, so this event is ignored.
                Exit Sub
            End If

            '仕訳伝票入力項目にスクロールバー値を設定する
            Me.ShowInputAreaByIndex(DirectCast(sender, JalnorexScrollBar).Value, False)

            ' The input area is moved to the scrollbar value first, then the list is rebound
            ' without a full rebuild (False).
            ReBindShiwakeDenpyo(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書明細一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳辞書明細一覧スクロールバー スクロール
    ''' </summary>
    ''' <param name="sender">イベントの送信者</param>
    ''' <param name="e">イベント データを格納している System.EventArg</param>
    ''' <remarks>上下矢印と不可視スクロールバーの制御
    ''' 不可視スクロールでは、一覧表示上端の行（見出し部分以外の余白を含めて上端）が不可視スクロールバーでは先頭行となっている。
    ''' そのため見た目上の動きは、通常の明細一覧での動きとは異なる（不可視スクロールバーの１行分は明細一覧では数行分となる）。</remarks>
    Private Sub vsbDenpyoIchiran_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbDenpyoIchiran.Scroll
        ' Only page steps are changed here; every other scroll type keeps the NewValue the
        ' scrollbar proposed.
        Try

            ' 表示可能行数を取得
            Dim count As Integer = Me.GetDispRowCount()


            ' A page step moves by the number of visible rows, clamped to the scrollbar range.
            If e.Type = ScrollEventType.LargeDecrement Then

                'ページアップ
                With DirectCast(sender, JalnorexScrollBar)
                    ' サムの移動後の位置が最小位置より小さくなったら最小位置にする
                    '  (ページアップ時のサムを移動する量と操作後のサムの相対位置から逆算）
                    If (.Value - count) < .Minimum Then
                        ' For example, Value 5 with 8 visible rows and Minimum 0 would reach -3,
                        ' so it is clamped to 0.
                        e.NewValue = .Minimum
                    Else
                        ' 現在地から入力可能行数分移動（ページアップ）
                        e.NewValue = ((.Value) - count)
                    End If
                End With
            Else

                'ページダウン
                If e.Type = ScrollEventType.LargeIncrement Then

                    With DirectCast(sender, JalnorexScrollBar)
                        ' サムの移動後の位置が最大位置より大きくなったら最大位置にする
                        '  (ページダウン時のサムを移動する量と操作後のサムの相対位置から逆算）
                        If (.Value + count) > .Maximum Then
                            ' For example, Value 30 with 8 visible rows and Maximum 35 would reach
                            ' 38, so it is clamped to 35.
                            e.NewValue = .Maximum
                        Else
                            ' 現在地から入力可能行数分移動（ページダウン）
                            e.NewValue = (.Value + count)
                        End If
                    End With
                End If
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("仕訳辞書明細一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "明細一覧"

    ''' <summary>
    ''' 明細一覧をクリックした時に発生するイベントです。
    ''' </summary>
    Private Sub dgdShiwakeJishoMeisai_CellClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdShiwakeJishoMeisai.CellClick
        ' Clicks on the detail list move the current position and then put focus on the debit
        ' subject code.
        Try
            ' In item help mode a click only shows help, so the position is left unchanged.
            If Me.isItemHelpMode Then
                Exit Sub
            End If
            ' クリックされた仕訳伝票を特定
            Dim index As Integer = Me.vsbDenpyoIchiran.Value - (Me.GetDispRowCount - Me.dgdShiwakeJishoMeisai.ActivePosition.MRow)

            ' 入力モード時には仕訳伝票一覧上部に入力エリアがあるため挙動が異なる
            If 0 <= index Then
                ' The row index is the scrollbar value minus the visible rows below the clicked
                ' MRow. For example, Value 20 with 8 visible rows and MRow 5 gives 17. A negative
                ' index skips the scroll, but focus still moves.
                Me.ScrollDenpyo(index)
            End If

            Me.uclKariKamokuCode.Focus()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("仕訳辞書明細一覧をクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' 明細一覧にマウスが当たった時に発生するイベントです。
    ''' </summary>
    Private Sub dgdShiwakeJishoMeisai_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdShiwakeJishoMeisai.MouseHover
        Try
            ' The help mode flag is taken from HelpController each time the mouse hovers and
            ' cleared on MouseLeave, so CellClick sees the current state.
            If HelpController.Instance.IsItemHelp Then
                Me.isItemHelpMode = True
            Else
                Me.isItemHelpMode = False
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("仕訳辞書明細一覧にマウスが当たった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' 明細一覧からマウスが外れる時に発生するイベントです。
    ''' </summary>
    Private Sub dgdShiwakeJishoMeisai_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdShiwakeJishoMeisai.MouseLeave
        Try
            Me.isItemHelpMode = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("仕訳辞書明細一覧からマウスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "画面サイズ可変"
    ''' <summary>
    ''' 画面のサイズが変わった時に発生するイベントです。
    ''' 表示行が変わるので現在地を保つ。
    ''' </summary>
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Try
            ' A resize during disposal is ignored so that the grid is not rebound while being torn
            ' down.
            If Me.Disposing Then
                Return
            End If

            '再描画しない
            Me.dgdShiwakeJishoMeisai.Redraw = False

            ' 仕訳一覧の再バインド
            Me.ReBindShiwakeDenpyo(True)

            '再描画する
            Me.dgdShiwakeJishoMeisai.Redraw = True
        Catch ex As Exception
            Me.dgdShiwakeJishoMeisai.Redraw = True
            UIUtil.ShowErrorMessage("画面のサイズが変更された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "その他"
    Private Sub furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles furigana.ResultString
        Try
            ' Each reading string is appended to tmpFurigana; nothing in this handler clears it,
            ' so successive IME results accumulate.
            Me.tmpFurigana &= e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ResultString処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub
#End Region

End Class
