' Shows an account-summary trial balance for one month and lets the user move to other screens
' from it. On load, the form reads its own holder from the shared outer holder passed in by the
' caller. It sets the period label, month, settlement option and menus from that holder, then
' GetData fetches the result and SetData binds a filtered, sorted view to the sheet. The three tab
' buttons, and F6, F7 and F8, only change the filter and call SetData on the data already fetched;
' only loading and the redisplay button call the gateway. The navigation handlers put a new inner
' holder on the shared outer holder, open the target form with OpenReplace, clear the focused
' month editor's flags through EvasionValid, and close this form silently.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library

Public Class frmZaiSwShisanhyoKanjoShukei

    '試算表データ
    Private shisanhyoData As Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwShisanhyoKanjoShukeiResultData
    '現在の表示ビュー
    Private shisanhyoView As DataView
    'フォーム間受渡データホルダー
    Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder
    '自身のデータホルダー
    Private myDataHolder As ZaiSwShisanhyoKanjoShukeiHolder

    '機能一覧メニュー対応 2011/08/22 追加 ---------------------------------
    Private m_HasOptionLicenceVer27 As Boolean = False
    ''' <summary>
    ''' Written only in Load, before InitShiwakeMenu and the SF4 setup read it, so the licence check
    ''' must stay ahead of those two steps.
    ''' </summary>
    Private ReadOnly Property HasOptionLicenceVer27() As Boolean
        Get
            Return m_HasOptionLicenceVer27
        End Get
    End Property
    '------------------------------------------------------------------------

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 初期表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiGtShiwanhyo3_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' All load steps share this one Try, so a failure stops the rest. For example, if GetData
        ' throws, SetData and the SF4 setup are skipped and the sheet keeps zero rows.
        Try

            'データホルダー取り出し
            m_ShiwakeInputBaseDataHolder = CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            ' Both holders are kept in fields because the navigation handlers later overwrite the
            ' inner DataHolder on the shared outer object; after that, myDataHolder is this form's
            ' only remaining reference to its own holder.
            myDataHolder = m_ShiwakeInputBaseDataHolder.DataHolder

            '当期/翌期表示
            If myDataHolder.CommonData.KiKbn = ZaiFwConst.KiKbn.Yoki Then
                ' Any KiKbn other than Yoki falls to the current-period label.
                lblKi.Text = "翌期"
            Else
                lblKi.Text = "当期"
            End If

            '月指定表示
            If myDataHolder.ToTsuki > 0 Then
                ' A ToTsuki of zero or less leaves the month control at its own initial value,
                ' which GetData checks again before fetching.
                uclTsuki.Value = myDataHolder.ToTsuki
            End If
            uclTsuki.KiKbn = myDataHolder.CommonData.KiKbn

            '決算仕訳区分表示
            If myDataHolder.KessanKbn = "1" Then
                ' Only the exact string "1" selects the settlement-included option. GetData turns
                ' the option back into "1" or "0", so only those two strings round-trip.
                optKessanAri.Checked = True
            Else
                optKessanNashi.Checked = True
            End If

            'タブ表示
            optAll.Checked = True

            'シート初期化
            shtShisanhyo.MaxRows = 0

            '機能一覧メニュー対応 2011/08/22 修正 ---------------------------------
            'ラインセンスオプション「Ver27」による機能一覧メニュー対応 
            If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver27") = FwkConst.OptionLicenceKbn.Licence Then
                '機能一覧メニュー:システムバージョンに依存しない
                m_HasOptionLicenceVer27 = True
            Else
                '機能メニュー:システムバージョンに依存する
                m_HasOptionLicenceVer27 = False
            End If
            '------------------------------------------------------------------------

            '機能一覧メニューアイテム対応 start --------
            '仕訳メニュー初期化
            InitShiwakeMenu()
            '機能一覧メニューアイテム対応 end ----------

            'データ取得
            GetData()

            '初期画面表示
            SetData()

            '機能一覧メニュー対応 2011/08/22 修正 ---------------------------------
            'ラインセンスオプションVer27に対応した機能一覧メニュー
            If HasOptionLicenceVer27 Then
                ' The SF4 key gets its label and is enabled only with the Ver27 licence; otherwise
                ' its text is cleared and it is disabled.
                uclBaseFunction.SF4KeyText = "機能一覧" & vbCrLf & "メニュー"
                uclBaseFunction.SF4Enabled = True
            Else
                uclBaseFunction.SF4KeyText = String.Empty
                uclBaseFunction.SF4Enabled = False
            End If
            '------------------------------------------------------------------------

            '初期フォーカス                
            Me.ActiveControl = shtShisanhyo

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面ロード時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 再表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnReDisp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReDisp.Click

        ' The refetch uses the month and settlement option now on screen. myDataHolder's
        ' FromTsuki, ToTsuki and KessanKbn are not updated, so the navigation handlers still pass
        ' the values read at load.
        Try
            '再表示
            GetData()
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("再表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 集計区分のタブ選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optShisan_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optAll.CheckedChanged, optKanjoGokei.CheckedChanged, optKanjoShukei.CheckedChanged

        ' Shared by the three tab buttons. A button that gains the check turns gold and redraws; a
        ' button that loses it only turns light yellow, so a switch between two buttons redraws
        ' once.
        Dim opt As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

        If opt.Checked Then

            opt.BackColor = Color.Gold

            ' Reuses shisanhyoData as already fetched; switching tabs never calls the gateway.
            SetData()

        Else
            opt.BackColor = Color.LightYellow

        End If
    End Sub

#Region "ファンクションキー"

    ''' <summary>
    ''' F6
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            ' The redraw happens in optShisan_CheckedChanged. If optAll is already checked,
            ' setting it again raises no CheckedChanged and nothing is refreshed.
            optAll.Checked = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:全てが押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F7
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            optKanjoShukei.Checked = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:勘定集計が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            optKanjoGokei.Checked = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:勘定合計が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' CloseMe runs before EvasionValid, so the flags are cleared on whatever control is
            ' still active after CloseMe returns.
            CloseMe()

            EvasionValid()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 機能一覧メニュー
    ''' </summary> 
    ''' <remarks>試算表にフォーカスがある時うまく動く</remarks>
    Private Sub uclBaseFunction_SF4KeyDown() Handles uclBaseFunction.SF4KeyDown
        Try

            ' Returns without effect when Load disabled SF4 because the licence was missing.
            If Not uclBaseFunction.SF4Enabled Then Exit Sub

            Me.ShowKinoListMenu()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF4:機能一覧メニューが押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細前進
    ''' </summary> 
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try

            ' True scrolls the sheet one page forward; SF7 passes False for the opposite
            ' direction.
            shtShisanhyo.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細後退
    ''' </summary> 
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try

            shtShisanhyo.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー:全終了 (変更されていても保存確認なし)
    ''' </summary>
    ''' <remarks>変更保存しない。全終了ボタン押下の場合確認メッセージは表示しない。</remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try

            ' Clearing IsModified on the shared CommonData means the forms closed by AllClose
            ' below see no pending change.
            myDataHolder.CommonData.IsModified = False

            '遷移元に戻ってからすべての画面を閉じる
            EvasionValid()

            'すべての画面を閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "仕訳メニュー"

    ''' <summary> 日記帳：表示指示 </summary>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuSwNikkichoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuSwNikkichoInputItemClick
        Try

            ' Item (0)(1) is the diary entry, left enabled by InitShiwakeMenu. A click routed here
            ' some other way, for example through PerformClick in ShowKinoListMenu, does nothing
            ' while the item is disabled.
            If Not mnuShiwake.MenuItems(0).MenuItems(1).Enabled Then Exit Sub

            ' A new holder is built for the diary screen. CommonData is assigned from this form's
            ' holder, and the months and IDs are copied from it, so they are the load-time values,
            ' not the month now shown on screen.
            Dim dataHolder As New ZaiSwNikkichoHyojiShijiHolder
            dataHolder.CommonData = myDataHolder.CommonData
            dataHolder.CurrentFormName = "frmZaiSwNikkichoHyojiShiji"    'フォームID
            dataHolder.FromTsuki = myDataHolder.FromTsuki                '開始月
            dataHolder.ToTsuki = myDataHolder.ToTsuki                    '終了月
            dataHolder.ChoboKamokuNaibuID = myDataHolder.KamokuNaibuID   '科目内部ID
            dataHolder.ChoboHojoNaibuID = myDataHolder.HojoNaibuID       '補助内部ID

            'データホルダーの設定
            m_ShiwakeInputBaseDataHolder.DataHolder = dataHolder
            ' The outer holder is the same object this form received, so replacing its inner
            ' DataHolder is how the diary screen's parameters are handed over.
            FormController.Instance.OpenReplace("frmZaiSwNikkichoHyojiShiji", FormController.Instance.FindParentForm(Me), m_ShiwakeInputBaseDataHolder)

            'ペインティングイベントを写す際、他画面にペインティングイベントが発生する為、一時的にペインティングイベントを発生させないための処理
            'シート再表示時も含み、シートを再描画するために画面遷移する前にValidが発生し、EndEditイベントが発生都市、その後ペインティングエベントが発生する為
            'またフォーカスがシートの場合、画面遷移時に再描画されるが、EndEditイベントが発生しないため処理しない
            EvasionValid()

            '機能一覧対応 start ----------------------------
            '------------------------------------------------------------------------------------------------------------------------
            '自身の画面を終了
            Me.IsSilentClose = True     '機能一覧メニュー対応 2011/08/30
            ' IsSilentClose and Close run only after OpenReplace returns. If OpenReplace throws,
            ' control goes to Catch and this form stays open.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日記帳画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary> 元帳：表示指示 </summary>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuSwMotochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuSwMotochoInputItemClick
        Try

            ' Item (0)(2) is the ledger entry, the other item under menu 0 that InitShiwakeMenu
            ' leaves enabled.
            If Not mnuShiwake.MenuItems(0).MenuItems(2).Enabled Then Exit Sub

            Dim motochoHyojiHolder As New ZaiSwMotochoHyojiShijiHolder

            'データホルダー作成
            motochoHyojiHolder.CommonData = myDataHolder.CommonData
            ' Same hand-off as the diary handler, but with the ledger holder's own property names,
            ' KamokuNaibuID and HojoNaibuID, instead of the Chobo-prefixed ones.
            motochoHyojiHolder.CurrentFormName = "frmZaiSwMotochoHyojiShiji"
            motochoHyojiHolder.FromTsuki = myDataHolder.FromTsuki               '現在の開始月を常に引き継ぐ
            motochoHyojiHolder.ToTsuki = myDataHolder.ToTsuki                   '現在の終了月を常に引き継ぐ
            motochoHyojiHolder.KamokuNaibuID = myDataHolder.KamokuNaibuID       '現在の科目を常に引き継ぐ
            motochoHyojiHolder.HojoNaibuID = myDataHolder.HojoNaibuID           '現在の補助科目を常に引き継ぐ

            'データホルダーの設定
            m_ShiwakeInputBaseDataHolder.DataHolder = motochoHyojiHolder
            FormController.Instance.OpenReplace("frmZaiSwMotochoHyojiShiji", FormController.Instance.FindParentForm(Me), m_ShiwakeInputBaseDataHolder)

            'ペインティングイベントを写す際、他画面にペインティングイベントが発生する為、一時的にペインティングイベントを発生させないための処理
            'シート再表示時も含み、シートを再描画するために画面遷移する前にValidが発生し、EndEditイベントが発生都市、その後ペインティングエベントが発生する為
            'またフォーカスがシートの場合、画面遷移時に再描画されるが、EndEditイベントが発生しないため処理しない
            EvasionValid()

            '機能一覧対応 start ----------------------------
            '------------------------------------------------------------------------------------------------------------------------
            '自身の画面を終了
            Me.IsSilentClose = True     '機能一覧メニュー対応 2011/08/30
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("元帳画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>月別試算表チェック退避確認 合計残高(R2) - 合計残高(R)</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcGokeiZandaka2ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuKcGokeiZandaka2ItemClick
        ' These six check handlers differ only in the BasicCheckType they pass; ShowBasicCheck
        ' does the hand-off.
        ShowBasicCheck(ZaiFwConst.BasicCheckType.GokeiZandaka2)
    End Sub

    ''' <summary>月別試算表チェック退避確認 科目別残高 - 科目別日記帳借貸計(R1)と(R)の加減算</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcNikiHikakuShisanDogetsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuKcNikiHikakuShisanDogetsuItemClick
        ShowBasicCheck(ZaiFwConst.BasicCheckType.NikkichoHikakuShisan_Dogetsu)
    End Sub

    ''' <summary>月別試算表チェック退避確認 科目別残高 - 科目別日記帳借貸計(累計分)の加減算</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcNikiHikakuShisanKimatsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuKcNikiHikakuShisanKimatsuItemClick
        ShowBasicCheck(ZaiFwConst.BasicCheckType.NikkichoHikakuShisan_Kimatsu)
    End Sub

    ''' <summary>月別試算表チェック退避確認科目別残高 - 科目別残高の前月分との比較</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcKamokuZandakaRengetsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuKcKamokuZandakaRengetsuItemClick
        ShowBasicCheck(ZaiFwConst.BasicCheckType.KamokuZandaka_Rengetsu)
    End Sub

    ''' <summary>月別試算表チェック退避確認 予算比 - 前月比</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcYosanhiRengetsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuKcYosanhiRengetsuItemClick
        ShowBasicCheck(ZaiFwConst.BasicCheckType.Yosanhi_Rengetsu)
    End Sub

    ''' <summary>月別試算表チェック退避確認 予算比 - 予算実績差</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcYosanJissekiHikakuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuKcYosanJissekiHikakuItemClick
        ShowBasicCheck(ZaiFwConst.BasicCheckType.Yosan_Jisseki_Hikaku)
    End Sub

    ''' <summary>仕訳枚数ガイド表示</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuShiwakeMaisuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuShiwakeMaisuItemClick
        Try

            ' Top-level items 0, 1 and 5 are the ones InitShiwakeMenu leaves enabled; this guards
            ' item 5.
            If Not mnuShiwake.MenuItems(5).Enabled Then Exit Sub

            ' Form.Validate validates the focused control first. If that validation is cancelled,
            ' the guide is not shown.
            If Not Validate() Then
                Exit Sub
            End If

            ' The guide is initialised and loaded from the database only on its first use. Later
            ' clicks call DisplayGuide on the GuideData already held, without loading again.
            If guiShiwakeGuide.GuideData Is Nothing Then

                '初期化処理
                guiShiwakeGuide.InitializeGuide()
                '期区分設定
                guiShiwakeGuide.KiKbn = myDataHolder.CommonData.KiKbn
                'ユーザーコンテキスト設定
                guiShiwakeGuide.UserContext = Me.UserContext
                '初回表示時仕訳枚数データ取得
                guiShiwakeGuide.GetDBtoGuideData()

            End If

            guiShiwakeGuide.DisplayGuide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳枚数ポップアップガイド表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>機能一覧メニューボタン</summary>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuSwKinoListMenuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShiwake.mnuSwKinoListMenuItemClick
        Try

            ' This has no Enabled guard like SF4. The menu item itself is hidden by
            ' InitShiwakeMenu when the licence is missing or the OS major version is below 6.
            ShowKinoListMenu()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("機能一覧メニュー画面表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>画面Bye処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShisanhyoKanjoShukei_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Disposed

        '各種データホルダー リソース破棄
        m_ShiwakeInputBaseDataHolder = Nothing
        ' Only this form's references are dropped. The shared outer holder object stays with
        ' whichever form received it through OpenReplace.
        myDataHolder = Nothing

    End Sub

    ''' <summary>指定チェック指定の退避確認処理</summary>
    ''' <param name="checkType"></param>
    ''' <remarks></remarks>
    Private Sub ShowBasicCheck(ByVal checkType As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.BasicCheckType)
        Try

            ' Converts month numbers into the start and end dates for the period held in KiKbn.
            Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogicGW

            '月別試算表チェック指定指示対応 2009/12/21
            myDataHolder.CommonData.BasicCheck.CheckType = checkType                    'チェック区分
            myDataHolder.CommonData.BasicCheck.Kikbn = myDataHolder.CommonData.KiKbn    '期区分
            ' The start date comes from the holder's FromTsuki and the end date from its ToTsuki,
            ' not from the month control on screen.
            myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateStr = tsukisuCalcLogic.GetTsukiFromDate(Me.UserContext, myDataHolder.CommonData.KiKbn, myDataHolder.FromTsuki)    '伝票日付Str
            ' A month of exactly 13 sets the matching KessanKbn flag and any other value clears
            ' it, with start and end set independently. For example, FromTsuki 12 and ToTsuki 13
            ' give start False and end True.
            If myDataHolder.FromTsuki = 13 Then
                myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateStrKessanKbn = True    '伝票日付Str決算区分
            Else
                myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateStrKessanKbn = False   '伝票日付Str決算区分
            End If
            myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateEnd = tsukisuCalcLogic.GetTsukiToDate(Me.UserContext, myDataHolder.CommonData.KiKbn, myDataHolder.ToTsuki)    '伝票日付End
            If myDataHolder.ToTsuki = 13 Then
                myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateEndKessanKbn = True    '伝票日付End決算区分
            Else
                myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateEndKessanKbn = False   '伝票日付End決算区分
            End If
            ' IsModified and ModifiedSerialNumber are copied at click time, so the check screen
            ' gets the modification state as of this moment.
            myDataHolder.CommonData.BasicCheck.IsModified = myDataHolder.CommonData.IsModified              '変更有無
            '機能一覧メニュー対応 2011/08/26 start 追加 ------------------------------------------------------------------------------------------
            myDataHolder.CommonData.BasicCheck.ModifiedSerialNumber = myDataHolder.CommonData.ModifiedSerialNumber
            '機能一覧メニュー対応 2011/08/26 end   追加 ------------------------------------------------------------------------------------------

            '各種データホルダーの設定
            m_ShiwakeInputBaseDataHolder.DataHolder = myDataHolder.CommonData.BasicCheck
            ' The BasicCheck object itself, not a new holder, becomes the inner DataHolder, so the
            ' check settings written above go with it.
            FormController.Instance.OpenReplace("frmZaiKcBasicCheck", FormController.Instance.FindParentForm(Me), m_ShiwakeInputBaseDataHolder)

            'ペインティングイベントを写す際、他画面にペインティングイベントが発生する為、一時的にペインティングイベントを発生させないための処理
            'シート再表示時も含み、シートを再描画するために画面遷移する前にValidが発生し、EndEditイベントが発生都市、その後ペインティングエベントが発生する為
            'またフォーカスがシートの場合、画面遷移時に再描画されるが、EndEditイベントが発生しないため処理しない
            EvasionValid()

            '機能一覧対応 start ----------------------------
            '------------------------------------------------------------------------------------------------------------------------
            '自身の画面を終了
            Me.IsSilentClose = True     '機能一覧メニュー対応 2011/08/30
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("合計残高試算表チェック遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>データ取得</summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' Called only from Load and the redisplay button. Every fetch parameter is read from the
        ' screen controls.
        Dim gw As New ZaiSwShisanhyoKanjoShukeiLogicGW

        '決算区分
        Dim KessanKbn As String
        If optKessanAri.Checked Then
            KessanKbn = "1"
        Else
            KessanKbn = "0"
        End If

        ' If the month is zero or less, the fetch is skipped and shisanhyoData stays as it was. On
        ' first load it is still Nothing, so SetData shows nothing; on redisplay SetData redraws
        ' the previous result.
        If CInt(uclTsuki.Value) > 0 Then
            shisanhyoData = gw.GetData(Me.UserContext, myDataHolder.CommonData.KiKbn, KessanKbn, CInt(uclTsuki.Value))

            'バランスエラー出力
            If shisanhyoData.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then

                ' Only the first row of the balance-check table is examined. When its
                ' BalanceErrorKbn is 1, the error dialog opens modally before SetData runs, and
                ' the data is still shown after the dialog closes.
                Using frm As New frmZaiFw2BalanceError
                    frm.BalanceCheck = shisanhyoData.BalanceCheckDs
                    frm.CallsForm = 4
                    FormController.Instance.ShowDialog(frm, Me, Nothing)
                End Using

            End If
        End If

    End Sub

    ''' <summary>画面データ設定</summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' Load checks optAll before GetData, so the CheckedChanged handler arrives here with no
        ' data yet and returns without touching the sheet.
        If shisanhyoData Is Nothing Then Exit Sub

        ' Redraw stays off while the binding and row colours change, and is turned back on at the
        ' end of this method.
        shtShisanhyo.Redraw = False

        '表示対象データビューをフィルタしてから設定
        Dim Filter As String
        Dim Sort As String
        ' optAll shows rows with ShisanhyoHyojiKbn True, and optKanjoShukei shows only KamokuKbn
        ' '0' rows sorted by code. Any other state, meaning optKanjoGokei, shows
        ' KanjoGokeiHyojiKbn rows in HyoKbn and Renban order.
        If optAll.Checked Then
            Filter = "ShisanhyoHyojiKbn = True"
            Sort = "HyoKbn ASC, Renban ASC, RenbanSub ASC, KamokuCode ASC"
        ElseIf optKanjoShukei.Checked Then
            Filter = "KamokuKbn = '0'"
            Sort = "KamokuCode ASC"
        Else
            Filter = "KanjoGokeiHyojiKbn = True"
            Sort = "HyoKbn ASC, Renban ASC, RenbanSub ASC"
        End If

        '2011/11/30 試算表不具合対応 start 追加 -------------------------------------------------------
        shtShisanhyo.DataShowHeadings = False
        ' Columns 0, 2 and 4 to 7 are rebound to the same fields on every call; only columns 1 and
        ' 3 change with the tab.
        shtShisanhyo.Columns(0).DataField = "KamokuCode"
        shtShisanhyo.Columns(2).DataField = "KamokuHyojiName"
        shtShisanhyo.Columns(4).DataField = "ZengetsuZandaka"
        shtShisanhyo.Columns(5).DataField = "KariHassei"
        shtShisanhyo.Columns(6).DataField = "KashiHassei"
        shtShisanhyo.Columns(7).DataField = "TogetsuZandaka"

        If optKanjoShukei.Checked Then
            ' In account-total mode the two bracket columns are unbound, so they show nothing.
            shtShisanhyo.Columns(1).DataField = ""
            shtShisanhyo.Columns(3).DataField = ""
        Else
            shtShisanhyo.Columns(1).DataField = "KamokuHyojiNameKakkoL"
            shtShisanhyo.Columns(3).DataField = "KamokuHyojiNameKakkoR"
        End If
        '2011/11/30 試算表不具合対応 end 追加 ---------------------------------------------------------

        shisanhyoView = shisanhyoData.ShisanhyoKanjoShukeiDs.C_ZaiShisanhyoKanjoShukei.DefaultView
        ' DefaultView is the same view object every time, so these settings replace the previous
        ' tab's filter and sort instead of adding to them.
        shisanhyoView.RowFilter = Filter
        shisanhyoView.Sort = Sort
        shtShisanhyo.DataMember = ""
        ' DataMember is cleared before the view is set, so the sheet binds straight to the view.
        shtShisanhyo.DataSource = shisanhyoView

        Dim i As Integer
        ' Sheet row i is coloured from view row i, which assumes the sheet lists the view's rows
        ' in view order. An empty view skips the loop.
        For i = 0 To shisanhyoView.Count - 1

            ' In account-total mode every row is white, whatever its other columns hold.
            If optKanjoShukei.Checked Then
                shtShisanhyo.Rows(i).BackColor = Color.White

            ElseIf NullReplace.NInt(shisanhyoView(i).Item("HyoKbn")) = 3 _
                 AndAlso NullReplace.NInt(shisanhyoView(i).Item("Renban")) = 0 _
                 AndAlso NullReplace.NInt(shisanhyoView(i).Item("RenbanSub")) = 0 Then

                ' A row needs HyoKbn 3 with Renban and RenbanSub both 0 to get this colour. For
                ' example, HyoKbn 3 with Renban 1 falls through to the KasenKbn check.
                shtShisanhyo.Rows(i).BackColor = Color.FromArgb(113, 111, 100)

            Else
                ' A KasenKbn of "1" gives lavender and "2" a light purple; any other value,
                ' including one NStr turns into an unmatched string, gives white.
                Select Case NullReplace.NStr(shisanhyoView(i).Item("KasenKbn"))
                    Case "1"
                        shtShisanhyo.Rows(i).BackColor = Color.Lavender
                    Case "2"
                        shtShisanhyo.Rows(i).BackColor = Color.FromArgb(220, 210, 255)
                    Case Else
                        shtShisanhyo.Rows(i).BackColor = Color.White
                End Select
            End If

        Next

        shtShisanhyo.Controller.InitCell()

        ' Each total goes through DecimalUtil.CutDecimal with that box's own MaxValue and MinValue
        ' before it is assigned.
        txtNyukinTotal.Value = DecimalUtil.CutDecimal(shisanhyoData.NyukinTotal, txtNyukinTotal.MaxValue, txtNyukinTotal.MinValue)
        txtShukkinTotal.Value = DecimalUtil.CutDecimal(shisanhyoData.ShukkinTotal, txtShukkinTotal.MaxValue, txtShukkinTotal.MinValue)
        txtTotal.Value = DecimalUtil.CutDecimal(shisanhyoData.Total, txtTotal.MaxValue, txtTotal.MinValue)

        shtShisanhyo.Redraw = True
    End Sub


    ''' <summary>
    ''' 仕訳メニュー初期化
    ''' </summary>
    Private Sub InitShiwakeMenu()
        '初期設定
        mnuShiwake.InitMenuItem(Me.UserContext)

        '当画面では以下のメニューは使用不可とする
        mnuShiwake.MenuItems(2).Enabled = False
        ' These indexes are positions in the menu built by InitMenuItem, so a change to that order
        ' changes what is disabled here. Top-level items 0, 1 and 5 stay enabled, and among items
        ' 0 to 5 of menu 0 only 1 and 2 stay on.
        mnuShiwake.MenuItems(3).Enabled = False
        mnuShiwake.MenuItems(4).Enabled = False
        mnuShiwake.MenuItems(6).Enabled = False
        mnuShiwake.MenuItems(7).Enabled = False
        mnuShiwake.MenuItems(0).MenuItems(0).Enabled = False
        mnuShiwake.MenuItems(0).MenuItems(3).Enabled = False
        mnuShiwake.MenuItems(0).MenuItems(4).Enabled = False
        mnuShiwake.MenuItems(0).MenuItems(5).Enabled = False
        mnuShiwake.MenuItems(1).MenuItems(0).Enabled = False
        mnuShiwake.MenuItems(1).MenuItems(1).Enabled = False
        mnuShiwake.MenuItems(1).MenuItems(2).Enabled = False

        '機能一覧対応 2011/08/06 start 追加 ------------------------------------------------------------
        '機能一覧対応 に伴い、システムバージョンによって出力するかを分ける 機能一覧メニュー対応中
        '  条件：システムバージョン（Vista以上）、ライセンス区分が「1」の場合
        If Not Me.HasOptionLicenceVer27 OrElse Environment.OSVersion.Version.Major < 6 Then
            ' The function-list item is hidden rather than disabled when the licence is missing or
            ' the OS major version is below 6. For example, major version 5 hides it even with the
            ' licence.
            Dim mnuItemKinou As Windows.Forms.MenuItem = mnuShiwake.FindShiwakeMenuItem("mnuSwKinoListMenu")
            ' FindShiwakeMenuItem can return Nothing, and then there is nothing to hide.
            If Not mnuItemKinou Is Nothing Then mnuItemKinou.Visible = False
        End If
        '機能一覧対応 2011/08/06 end   追加 ------------------------------------------------------------

        '請求書関連メニューの使用は不可とする
        Dim menuInvoiceKeikasochi As Windows.Forms.MenuItem = mnuShiwake.FindShiwakeMenuItem("mnuInvoiceKeikasochi")
        ' The invoice item is disabled only if the menu contains it.
        If Not menuInvoiceKeikasochi Is Nothing Then
            menuInvoiceKeikasochi.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 見えない場所に遷移、戻しのためのフォーカス設定
    ''' </summary>
    ''' <remarks>他の画面のイベントへの影響を避けるため</remarks>
    Private Sub EvasionValid()

        ' The new instance is only a default value and is replaced when the focused control is a
        ' month editor.
        Dim form As New ZaiFwTsukiAppointTextEditor

        'アクティブチェックボックス
        If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then

            ' The three flags are cleared only on the focused month editor. When focus is on the
            ' sheet or any other control, nothing changes.
            form = CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
            form.ShiwakeStartCheck = False
            form.UseValid = False
            form.Modified = False

        End If

    End Sub

    '機能一覧画面メニュー対応 2011/08/05 追加 --------------------------------------
    ''' <summary>
    ''' 機能一覧メニュー表示
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ShowKinoListMenu()

        ' Using disposes the dialog once ShowDialog returns, after the selected item has been run.
        Using form As New frmZaiSwKinoListMenu

            form.ZaiMenuBarControl = Me.m_ShiwakeInputBaseDataHolder.MenuBarData

            ' The IDs of the menu's disabled items are passed to the dialog along with the shared
            ' menu bar data.
            form.DisableMenuList = mnuShiwake.GetDisabledMenuID

            '+ボタン押下時: クローズ(DialogResultにOKをセットする)時にメニューIDに対応する仕訳メニューを呼び出しす処理
            If FormController.Instance.ShowDialog(form, Me, Nothing) = DialogResult.OK Then

                '選択されたメニューIDに対応している仕訳メニューを呼び出し
                Dim shiwakeItem As MenuItem = mnuShiwake.FindShiwakeMenuItem(form.TargetMenuID)

                ' An ID with no matching item is ignored. A match runs PerformClick, which lands
                ' in one of the handlers above; the diary and ledger handlers recheck their own
                ' Enabled state, and the navigation handlers close this form.
                If shiwakeItem IsNot Nothing Then
                    shiwakeItem.PerformClick()
                End If

            End If

        End Using

    End Sub
    '-------------------------------------------------------------------------------
End Class
