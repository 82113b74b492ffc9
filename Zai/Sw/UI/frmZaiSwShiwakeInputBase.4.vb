' Wires the lifecycle, keyboard, mouse, function-key and menu events of a journal-entry input
' form. Load returns early on design mode or error flags. Otherwise it may fetch maximum input
' sort numbers from a service gateway, and it subscribes to multi-user notifications raised by
' ShiwakeInputBaseDataHolder. Closed sets isClosedEnd and releases those handlers, and Disposed
' clears the held references only after Closed has run. Ctrl key handling times how long Ctrl is
' held in ctrlKeyDownTime and maps digit keys to shortcut targets. Each child-screen menu
' validates, writes to the database, fills a holder, stores it in
' ShiwakeInputBaseDataHolder.DataHolder and then opens the child form by name.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase
    Implements IMessageFilter

#Region " Load"

    ''' <summary>
    ''' ロード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The whole load runs inside this Try, so any failure is shown as an error dialog instead
        ' of escaping the Load event and stopping the form.
        Try
            ' At design time nothing below runs, so no gateway, licence or data-holder calls are
            ' made from the designer.
            If Me.DesignMode Then
                Return
            End If

            '永遠の遅延ロード回避処理
            If MyBase.IsExclusionError Then
                ' When the base class reports an exclusion error, none of the event handlers below
                ' are attached and no data is fetched. Closed checks the same flag before closing
                ' the receipt image.
                Return
            End If

            '更新データチェックでエラーになった場合
            If ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                ' This exits before the control colors, handlers, amount-control data and licence
                ' flags are set. Later code that reads m_HasOptionLicenceVer27 then sees its
                ' existing value.
                Exit Sub
            End If

            '仕訳辞書
            uclShiwakeJisho.BackColor = System.Drawing.SystemColors.Window
            '仕訳スタッカーエディタ(摘要)
            uclShiwakeStackerEditor.BackColor = System.Drawing.SystemColors.Window

            ' 仕訳入力｜仕訳一覧突合区分
            If MainInputKbn = False AndAlso SubInputKbn = False Then
                ' ワーク上の最大伝票枝番を初期表示する必要がある。
                Dim l_ServiceGateway As New ZaiSwShiwakeInputBaseBusinessLogicGW

                ' These values are fetched only when the form is neither the main nor the sub
                ' input screen. In the other two modes both fields keep whatever value they
                ' already had. The argument 1 goes with the Toki field and 0 with the Yokuki
                ' field.
                m_BunsanTokiMaxInputSortNumber = l_ServiceGateway.GetMaxInputSortNumberTemp(Me.UserContext, 1)
                m_BunsanYokukiMaxInputSortNumber = l_ServiceGateway.GetMaxInputSortNumberTemp(Me.UserContext, 0)

                ' 終了処理
                l_ServiceGateway = Nothing
            End If

            'マルチユーザ制御有効化されているか
            If ZaiFwUIUtil.IsMultiUserEnable Then
                'メイン入力画面の場合のみ
                If MainInputKbn OrElse SubInputKbn Then
                    '更新データチェック
                    ShiwakeInputBaseDataHolder.GetsujiSelecterUpdate()
                    '初期ロック確定
                    Me.GetsujiSelector1.SetInitLockState()
                    '排他状態を反映する。
                    Me.UpdateGetsujiSelectorOccupyState()

                    'UpateEventの接続
                    AddHandler ShiwakeInputBaseDataHolder.UpdateGetsujiSelectorOccupyState, AddressOf UpdateGetsujiSelectorOccupyState
                    '第三者仕訳データによる排他制御後からの仕訳追加通知
                    AddHandler Me.ShiwakeInputBaseDataHolder.OtherUserShiwakeInsert, AddressOf OtherUserShiwakeInsert
                    '他ユーザーが確定期月の変更通知を出した時の処理(月変更、決算期更新)
                    AddHandler Me.ShiwakeInputBaseDataHolder.KakuteitsukiChange, AddressOf KakuteitsukiChange

                End If
            End If

            'ガイドからのコードセットと摘要スタッカーセットを関連づける
            AddHandler Me.ShiwakeInputBaseDataHolder.GuideShiwakeStackerQuote, AddressOf ZaiFwImplantGuideShiwakeStacker_GuideStackerQuote

            '金額入力項目制御情報が未取得の場合データを取得する
            If m_ShiwakeKingakuInputControlData Is Nothing Then
                ' This is fetched only while the field is Nothing, so it is loaded at most once
                ' per form instance unless Disposed resets it. The reset makes a later Load fetch
                ' it again.
                m_ShiwakeKingakuInputControlData = (New ZaiFwSystemInfoLogicGW).GetShiwakeKingakuInputControlData(Me.UserContext)
            End If

            'オプションライセンス「Ver27」の有無
            If ZaiFwUIUtil.GetCmmOptionLicense(MyBase.UserContext, "Ver27") = FwkConst.OptionLicenceKbn.ライセンスあり Then
                ' Only the value ライセンスあり sets True. Every other value of the licence enum falls
                ' into the Else branch and stores False.
                Me.m_HasOptionLicenceVer27 = True
            Else
                Me.m_HasOptionLicenceVer27 = False
            End If

            ' オプション・ライセンスチェック
            If Not Me.IsOptionLicence("VerR07") Then
                ' Without the VerR07 licence the shortcut-number label stays hidden. The KeyDown
                ' handler checks the same licence before showing shortcut labels or reacting to
                ' Ctrl plus digit.
                Me.uclShiwakeJishoLabelNumber.Visible = False
            End If

            '月選択状態ボタン描画
            Me.GetsujiSelector1.DrawNowStateButton()


        Catch ex As Exception
            ' Any exception from the steps above lands here, including those from the gateway and
            ' licence calls. Steps after the failing one are skipped.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " Closed"

    ''' <summary>
    ''' 画面クローズ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The Catch is empty, so any exception raised while closing is swallowed and the close
        ' continues.
        Try
            ' This is set first so that Disposed can tell that Closed ran. If the form is disposed
            ' without Closed having run, Disposed leaves every field as it is.
            Me.isClosedEnd = True

            '登録されているすべてのＭｕｌｔｉユーザーハンドラーの登録を解除する。
            ReleaseMultiUserHandler()

            '永遠の遅延ロード回避処理
            If MyBase.IsExclusionError Then
                ' The multi-user handlers are released before this check, so they are detached
                ' even on an exclusion error. Only the receipt-image close is skipped in that
                ' case.
                Exit Sub
            End If

            '証憑イメージ画面を閉じる
            CloseReciptImage()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' 画面破棄
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Cleanup runs only after Closed has set isClosedEnd. A dispose that happens without a
        ' prior close exits here.
        If isClosedEnd = False Then
            Exit Sub
        End If
        '後処理
        m_shiwakeInterfaceData = Nothing
        If Not m_fixKomokuTargetControl Is Nothing Then
            m_fixKomokuTargetControl = Nothing
        End If

        ' These holders are the ones created by the menu handlers below. Clearing them drops the
        ' data that was passed to the child screens.
        If Not holderShiwakeJishoList Is Nothing Then
            holderShiwakeJishoList = Nothing
        End If
        If Not holderBasicCheck Is Nothing Then
            holderBasicCheck = Nothing
        End If
        If Not holderShohizeiErrorCheck Is Nothing Then
            holderShohizeiErrorCheck = Nothing
        End If
        If Not holderShiwakeErrorCheck Is Nothing Then
            holderShiwakeErrorCheck = Nothing
        End If
        If Not m_holderHibetsushukei Is Nothing Then
            m_holderHibetsushukei = Nothing
        End If
        If Not m_holderRengetsuShukei Is Nothing Then
            m_holderRengetsuShukei = Nothing
        End If
        ' Setting this back to Nothing makes the Nothing check in Load fetch the amount-control
        ' data again if Load runs later.
        m_ShiwakeKingakuInputControlData = Nothing
    End Sub

#End Region

#Region "VisibleChanged "

    ''' <summary>
    ''' 画面の表示/非表示が切り替わった時
    ''' </summary>
    Private Sub MyVisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Try
            ' The receipt image window follows this form's visibility. When that window was never
            ' opened, nothing happens.
            If Me.frmReciptImage IsNot Nothing Then
                frmReciptImage.Visible = Me.Visible
            End If
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("画面の表示/非表示が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Deactivate"

    Private Sub frmZaiSwShiwakeInputBase_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Try
            ' Losing activation restarts the Ctrl-hold timing, so a hold is not measured across a
            ' focus change. Exceptions are swallowed here.
            MyBase.ResetCtrlKeyDownTime()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "KeyDown"

    Private Sub frmZaiSwShiwakeInputBase_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' The Ctrl shortcut logic runs only while Ctrl is down and the VerR07 licence is
            ' present. Every other key press resets the hold timer in the Else branch.
            If e.Control AndAlso Me.IsOptionLicence("VerR07") Then
                ' Shortcut labels are shown once per hold. The isShortCutLabelShow flag stops
                ' repeated KeyDown events from redrawing them.
                If Not Me.isShortCutLabelShow Then
                    ShowShortcatLabel(True)
                End If
                ' Date.MinValue means that no hold is being timed. The first Ctrl KeyDown records
                ' the start time, and the repeated KeyDown events that come while Ctrl stays down
                ' are compared against it.
                If Me.ctrlKeyDownTime = Date.MinValue Then
                    Me.ctrlKeyDownTime = Now
                ElseIf Not lblCtrl.Visible Then
                    ' The guide label appears only after more than two seconds. With a start at
                    ' 10:00:00, an event at 10:00:02 gives 2 and shows nothing, while one at
                    ' 10:00:03 gives 3 and shows the label. Once the label is visible, this branch
                    ' is skipped.
                    If DateDiff(DateInterval.Second, Me.ctrlKeyDownTime, Now) > 2 Then
                        If IsUseShortcutGuide() Then
                            ' The label is centered horizontally in pnlBaseArea at a fixed Y of
                            ' 80. For a panel 800 wide and a label 200 wide, X is (800 − 200) / 2
                            ' = 300.
                            lblCtrl.Location = New Point((pnlBaseArea.Width - lblCtrl.Width) / 2, 80)
                            lblCtrl.Visible = True
                            lblCtrl.BringToFront()
                        End If
                    End If
                End If
                ' The Ctrl key on its own returns without resetting, so the hold timing continues
                ' across its auto-repeat events.
                If e.KeyCode = Keys.ControlKey Then
                    Return
                ElseIf e.KeyCode >= Keys.D1 AndAlso e.KeyCode <= Keys.D9 Then
                    ' D1 to D9 map to shortcut numbers 1 to 9. For example, D3 gives D3 − D1 + 1 =
                    ' 3. The NumPad branch maps the same way.
                    SetShortcatFocus(e.KeyCode - Keys.D1 + 1)
                ElseIf e.KeyCode >= Keys.NumPad1 AndAlso e.KeyCode <= Keys.NumPad9 Then
                    SetShortcatFocus(e.KeyCode - Keys.NumPad1 + 1)
                ElseIf e.KeyCode = Keys.D0 OrElse e.KeyCode = Keys.NumPad0 Then
                    ' Zero on either the main keys or the numeric keypad selects shortcut 10,
                    ' after 1 to 9.
                    SetShortcatFocus(10)
                Else
                    ' Any other key pressed together with Ctrl ends the hold timing, so the guide
                    ' label is not shown for Ctrl combinations such as copy or paste.
                    MyBase.ResetCtrlKeyDownTime()
                End If
            Else
                MyBase.ResetCtrlKeyDownTime()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmZaiFwShiwakeInputBase_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Try
            ' The timer is reset only when Ctrl is no longer held. Releasing a digit while Ctrl
            ' stays down keeps the timing going.
            If Not e.Control Then
                MyBase.ResetCtrlKeyDownTime()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを離した際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Any wheel movement restarts the Ctrl-hold timing.
    ''' </summary>
    Private Sub frmZaiFwShiwakeInputBase_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        Try
            MyBase.ResetCtrlKeyDownTime()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でマウスホイール操作した際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Any mouse press restarts the Ctrl-hold timing in the same way as the wheel handler.
    ''' </summary>
    Private Sub frmZaiFwShiwakeInputBase_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        Try
            MyBase.ResetCtrlKeyDownTime()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でマウスボタンを押下した際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The F10 handler does nothing at this level. Because it is Overridable, a derived form can
    ''' supply the behavior.
    ''' </summary>
    Protected Overridable Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

    End Sub

#Region " F11キー "

    ''' <summary>
    ''' F11キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub frmZaiSwShiwakeInputBase_F11KeyDown() Handles Me.F11KeyDown
        Try
            'F11キー使用可否のチェック
            If uclBaseFunction.F11Enabled = False Then
                Exit Sub
            End If

            ' 元帳・日記帳仕訳入力からは押下できないようにする
            If GetType(frmZaiSwMotochoInput).Name.Equals(Me.FormID) = True Then Exit Sub
            ' FormID is compared against the type names of the ledger and journal-book input
            ' forms. A match with either one exits before any search runs.
            If GetType(frmZaiSwNikkichoInput).Name.Equals(MyBase.FormID) = True Then Exit Sub

            ' 現在開いている画面のデータに不正なものがあればF11押不可
            If Not IsValidFurikaeDenpyo() Then
                ' Invalid data on the current voucher blocks both the continuous search and the
                ' voucher-number search dialog.
                Exit Sub
            End If

            'F11押下時の処理
            If IsRenzokuSearch = True Then
                '連続検索指示
                CallRenzokuSearchShiji()
            Else
                '伝票検索画面の呼出し
                Using frm As New frmZaiSwDenpyoNumberSearch
                    '期区分
                    frm.KiKbn = Me.KiKbn
                    'From月
                    frm.FromTsuki = Me.FromTsuki
                    ' For the Toki period the month counts are passed unchanged. Otherwise
                    ' KessanTsuki is subtracted, so FromTsukisu 14 with KessanTsuki 12 becomes 2.
                    If Me.KiKbn = ZaiFwConst.KiKbn.Toki Then
                        'From月数
                        frm.FromTsukisu = Me.FromTsukisu
                        'To月数
                        frm.ToTsukisu = Me.ToTsukisu
                    Else
                        'From月数
                        frm.FromTsukisu = Me.FromTsukisu - Me.KessanTsuki
                        'To月数
                        frm.ToTsukisu = Me.ToTsukisu - Me.KessanTsuki
                    End If
                    '伝票検索画面表示
                    FormController.Instance.ShowDialog(frm, Me, Nothing)
                End Using
            End If
        Catch ex As Exception
            ' Errors from the continuous search or the search dialog are reported here. The Using
            ' block still disposes the dialog.
            UIUtil.ShowErrorMessage("F11押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " F12キー "

    ''' <summary>
    ''' F12キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            'F12キー使用可否のチェック
            If uclBaseFunction.F12Enabled = False Then
                ' When the function bar has F12 disabled, the key is ignored.
                Exit Sub
            End If

            'F12押下時の処理
            If IsRenzokuSearch = True Then
                '連続検索指示(ファンクション復帰)
                IsRenzokuSearch = False
            Else
                '画面クローズ
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " Shift+F1キー"

    ''' <summary>
    ''' Shift+F1キー:分割表示
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_SF1KeyDown() Handles Me.SF1KeyDown
        Try
            'Shift+F1キー使用可否のチェック
            If uclBaseFunction.SF1Enabled = False Then
                ' When Shift+F1 is disabled on the function bar, no split window is opened.
                Exit Sub
            End If
            '分割表示
            FormController.Instance.ShowWindow(Me)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF1:分割表示が押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " Shift+F6キー"

    ''' <summary>
    ''' Shift+F6キー:項目固定
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            'Shift+F6キー使用可否のチェック
            If uclBaseFunction.SF6Enabled = False Then
                ' When Shift+F6 is disabled on the function bar, the key is ignored.
                Exit Sub
            End If

            '追加中、挿入中又は停止中なら中断
            If CurrentInputAreaMode.Equals(InputAreaMode.Add) OrElse CurrentInputAreaMode.Equals(InputAreaMode.Insert) OrElse CurrentInputAreaMode.Equals(InputAreaMode.Disabled) Then
                ' Item fixing toggles only outside the Add, Insert and Disabled modes. Fixing on
                ' closes the receipt image and fixes the active control, fixing off releases it,
                ' and both paths then re-initialize the function keys.
                Exit Sub
            End If

            '項目固定中かどうか
            If Not FixKomokuKbn Then

                '項目固定中でないなら項目固定中へ
                '証憑イメージ画面を閉じる
                CloseReciptImage()
                '項目の固定
                SetUpFixKomoku(Me.ActiveControl)

            Else

                '項目固定中ならば解除
                ReleaseFixKomoku()
            End If

            'ファンクションの各設定
            InitFunctionKey()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:項目固定が押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "管理会計"

#Region "日別集計表"

    ''' <summary>
    ''' 日別集計表メニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcHibetsushukeiItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcHibetsushukeiItemClick
        ' The child-screen menus follow one order: validate, write with WriteDB(False), close the
        ' stacker guide, build a holder, store it in DataHolder, protect the guide state, clear
        ' continuous search, then OpenReplace. An invalid voucher stops this click before anything
        ' is written.
        Try
            ' 現在開いている画面のデータに不正なものがあればメニュー選択不可
            If Not IsValidFurikaeDenpyo() Then
                Exit Sub
            End If

            'DB書込
            WriteDB(False)
            'ガイド解除
            CloseShiwakeStackerGuide()
            '子画面を表示
            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder
            ' Both holders are recreated on each click, which discards values from earlier clicks.
            ' Only m_holderHibetsushukei is passed to the child screen here.
            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            m_holderHibetsushukei.KiKbn = Me.KiKbn

            '現在科目補助選択肢表示されている画面によって取得項目が異なる
            If TypeOf Me Is frmZaiSwSuitochoInput Then
                ' Only the Suitocho input form supplies the selected account and sub-account. On
                ' other forms the Kamoku and Hojo properties stay unset.
                Dim frm As frmZaiSwSuitochoInput = CType(Me, frmZaiSwSuitochoInput)
                '科目取得
                Dim l_rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = frm.uclKamokuCode.GetSelectRow()
                ' When no account row is selected, the account properties of both holders stay
                ' unset. The sub-account step below follows the same rule.
                If Not l_rowKamoku Is Nothing Then
                    m_holderHibetsushukei.KamokuNaibuID = l_rowKamoku.KamokuNaibuID
                    m_holderHibetsushukei.KamokuCode = l_rowKamoku.KamokuCode
                    m_holderHibetsushukei.KamokuName = l_rowKamoku.HyojiName
                    m_holderRengetsuShukei.KamokuNaibuID = l_rowKamoku.KamokuNaibuID
                    m_holderRengetsuShukei.KamokuCode = l_rowKamoku.KamokuCode
                    m_holderRengetsuShukei.KamokuName = l_rowKamoku.HyojiName
                End If
                '補助取得
                Dim l_rowHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = frm.uclHojoCode.GetSelectRow()
                If Not l_rowHojo Is Nothing Then
                    m_holderHibetsushukei.HojoNaibuID = l_rowHojo.HojoNaibuID
                    m_holderHibetsushukei.HojoCode = l_rowHojo.HojoCode
                    m_holderHibetsushukei.HojoName = l_rowHojo.HyojiName
                    m_holderRengetsuShukei.HojoNaibuID = l_rowHojo.HojoNaibuID
                    m_holderRengetsuShukei.HojoCode = l_rowHojo.HojoCode
                    m_holderRengetsuShukei.HojoName = l_rowHojo.HyojiName
                End If
            End If

            '日別集計表フォームに表示する月をセット
            ' 表示月が単月の場合のみセットする。
            If Me.FromTsuki = Me.ToTsuki Then
                ' The display month is set only for a single-month range. From 4 to 4 sets
                ' Hyojitsuki to 4, while from 4 to 6 leaves it unset.
                m_holderHibetsushukei.Hyojitsuki = Me.FromTsuki
            End If

            'フォーム間データ授受用クラスにデータセット
            Me.ShiwakeInputBaseDataHolder.DataHolder = m_holderHibetsushukei
            'ガイド領域の保護を行う
            ProtectGuideState()
            '連続検索指示中なら解除
            IsRenzokuSearch = False
            '日別集計表表示
            FormController.Instance.OpenReplace("frmZaiKcHibetsushukei", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「日別集計表画面」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "連月集計表"

    ''' <summary>
    ''' 連月集計表メニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcKamokubetsuRengetsuShukeiItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcKamokubetsuRengetsuShukeiItemClick
        ' This mirrors the daily-summary handler. It passes m_holderRengetsuShukei, sets neither
        ' KiKbn nor a display month on it, and opens the monthly-summary form.
        Try
            ' 現在開いている画面のデータに不正なものがあればメニュー選択不可
            If Not IsValidFurikaeDenpyo() Then
                Exit Sub
            End If

            'DB書込
            WriteDB(False)
            'ガイド解除
            CloseShiwakeStackerGuide()
            '子画面を表示
            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            ' Both holders are rebuilt on this click as well, so the daily-summary holder prepared
            ' earlier is replaced even though it is not passed on.
            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            '現在科目補助選択肢表示されている画面によって取得項目が異なる
            If TypeOf Me Is frmZaiSwSuitochoInput Then
                ' As in the daily-summary handler, only the Suitocho form fills the account and
                ' sub-account values.
                Dim frm As frmZaiSwSuitochoInput = CType(Me, frmZaiSwSuitochoInput)
                '科目取得
                Dim l_rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = frm.uclKamokuCode.GetSelectRow()
                If Not l_rowKamoku Is Nothing Then
                    m_holderHibetsushukei.KamokuNaibuID = l_rowKamoku.KamokuNaibuID
                    m_holderHibetsushukei.KamokuCode = l_rowKamoku.KamokuCode
                    m_holderHibetsushukei.KamokuName = l_rowKamoku.HyojiName
                    m_holderRengetsuShukei.KamokuNaibuID = l_rowKamoku.KamokuNaibuID
                    m_holderRengetsuShukei.KamokuCode = l_rowKamoku.KamokuCode
                    m_holderRengetsuShukei.KamokuName = l_rowKamoku.HyojiName
                End If
                '補助取得
                Dim l_rowHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = frm.uclHojoCode.GetSelectRow()
                If Not l_rowHojo Is Nothing Then
                    m_holderHibetsushukei.HojoNaibuID = l_rowHojo.HojoNaibuID
                    m_holderHibetsushukei.HojoCode = l_rowHojo.HojoCode
                    m_holderHibetsushukei.HojoName = l_rowHojo.HyojiName
                    m_holderRengetsuShukei.HojoNaibuID = l_rowHojo.HojoNaibuID
                    m_holderRengetsuShukei.HojoCode = l_rowHojo.HojoCode
                    m_holderRengetsuShukei.HojoName = l_rowHojo.HyojiName
                End If
            End If

            'フォーム間データ授受用クラスにデータセット
            Me.ShiwakeInputBaseDataHolder.DataHolder = m_holderRengetsuShukei
            'ガイド領域の保護を行う
            ProtectGuideState()
            '連続検索指示中なら解除
            IsRenzokuSearch = False
            '「連月集計表」画面を表示
            FormController.Instance.OpenReplace("frmZaiKcKamokubetsuRengetsuShukei", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「連月集計表画面」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "消費税エラーチェック"

    ''' <summary>
    ''' 消費税エラーチェックメニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcShohizeiErrorCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcShohizeiErrorCheckItemClick
        ' This and the breakdown check share frmZaiKcShohizeiErrorList and the same holder field.
        ' They differ only in the UseFunction value, Default here and Uchiwake in the next
        ' handler.
        Try
            ' 現在開いている画面のデータに不正なものがあればメニュー選択不可
            If Not IsValidFurikaeDenpyo() Then
                Exit Sub
            End If

            'DB書込
            WriteDB(False)
            'ガイド解除
            CloseShiwakeStackerGuide()
            '子画面を表示
            Me.holderShohizeiErrorCheck = New ZaiKcShohizeiErrorListHolder
            '期区分
            Me.holderShohizeiErrorCheck.kikbn = Me.KiKbn
            ' The output range is copied from the form's current From and To months. The modified
            ' flag and serial number are cleared before the child form opens.
            holderShohizeiErrorCheck.OutputMonthFrom = Me.FromTsuki
            holderShohizeiErrorCheck.OutputMonthTo = Me.ToTsuki
            '更新ありをクリア
            Me.holderShohizeiErrorCheck.IsModified() = False
            '更新番号をクリア
            Me.holderShohizeiErrorCheck.ModifiedSerialNumber() = Nothing
            '使用機能
            Me.holderShohizeiErrorCheck.UseFunction() = ZaiKcConst.UseFunctionShohizeiErrorList.Default
            'フォーム間データ授受用クラスにデータセット
            Me.ShiwakeInputBaseDataHolder.DataHolder = holderShohizeiErrorCheck
            'ガイド領域の保護を行う
            ProtectGuideState()
            '連続検索指示中なら解除
            IsRenzokuSearch = False
            '「消費税エラーチェック」画面を表示
            FormController.Instance.OpenReplace("frmZaiKcShohizeiErrorList", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「消費税エラーチェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "消費税計算内訳書チェック"

    ''' <summary>
    ''' 消費税計算内訳書チェックメニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcShohizeiUchiwakeCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcShohizeiUchiwakeCheckItemClick
        ' This is the same flow as the tax error check, with UseFunction set to Uchiwake so the
        ' shared list form runs in breakdown mode.
        Try
            ' 現在開いている画面のデータに不正なものがあればメニュー選択不可
            If Not IsValidFurikaeDenpyo() Then
                Exit Sub
            End If

            'DB書込
            WriteDB(False)
            'ガイド解除
            CloseShiwakeStackerGuide()
            '子画面を表示
            Me.holderShohizeiErrorCheck = New ZaiKcShohizeiErrorListHolder
            '期区分
            Me.holderShohizeiErrorCheck.kikbn = Me.KiKbn
            'From対象月
            Me.holderShohizeiErrorCheck.OutputMonthFrom = Me.FromTsuki
            'To対象月
            Me.holderShohizeiErrorCheck.OutputMonthTo = Me.ToTsuki
            '更新ありをクリア
            Me.holderShohizeiErrorCheck.IsModified() = False
            '更新番号をクリア
            Me.holderShohizeiErrorCheck.ModifiedSerialNumber() = Nothing
            '使用機能
            Me.holderShohizeiErrorCheck.UseFunction() = ZaiKcConst.UseFunctionShohizeiErrorList.Uchiwake
            'フォーム間データ授受用クラスにデータセット
            Me.ShiwakeInputBaseDataHolder.DataHolder = holderShohizeiErrorCheck
            'ガイド領域の保護を行う
            ProtectGuideState()
            '連続検索指示中なら解除
            IsRenzokuSearch = False
            '「消費税計算内訳書チェック」画面を表示
            FormController.Instance.OpenReplace("frmZaiKcShohizeiErrorList", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「消費税計算内訳書チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "仕訳エラー指示"

    ''' <summary>
    ''' 仕訳エラー指示メニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcShiwakeErrorCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcShiwakeErrorCheckItemClick
        ' The journal-error check holder gets the period kind and the month range, and its
        ' modified flag and serial number are cleared. No UseFunction is set on this holder.
        Try
            ' 現在開いている画面のデータに不正なものがあればメニュー選択不可
            If Not IsValidFurikaeDenpyo() Then
                Exit Sub
            End If

            'DB書込
            WriteDB(False)
            'ガイド解除
            CloseShiwakeStackerGuide()


            '子画面を表示
            Me.holderShiwakeErrorCheck = New ZaiKcShiwakeErrorCheckShijiHolder
            '期区分
            Me.holderShiwakeErrorCheck.kikbn = Me.KiKbn
            holderShiwakeErrorCheck.OutputMonthFrom = Me.FromTsuki
            holderShiwakeErrorCheck.OutputMonthTo = Me.ToTsuki
            '更新ありをクリア
            Me.holderShiwakeErrorCheck.IsModified() = False
            '更新番号をクリア
            Me.holderShiwakeErrorCheck.ModifiedSerialNumber() = Nothing
            'フォーム間データ授受用クラスにデータセット
            Me.ShiwakeInputBaseDataHolder.DataHolder = holderShiwakeErrorCheck
            'ガイド領域の保護を行う
            ProtectGuideState()
            '連続検索指示中なら解除
            IsRenzokuSearch = False
            '「仕訳エラーチェック指示画面」を表示
            FormController.Instance.OpenReplace("frmZaiKcShiwakeErrorCheckShiji", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「消費税エラーチェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "基本チェック"

#Region "合計残高試算表チェック"

    ''' <summary>
    ''' 合計残高試算表チェックメニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcGokeiZandaka2ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcGokeiZandaka2ItemClick
        ' Each of the five basic-check menu items passes one BasicCheckType to BasicCheck. Any
        ' validation, writing or form opening happens inside BasicCheck.
        Try
            BasicCheck(ZaiFwConst.BasicCheckType.GokeiZandaka2)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「合計残高試算表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "科目残高連月表チェック"

    ''' <summary>
    ''' 科目残高連月表チェックメニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcKamokuZandakaRengetsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcKamokuZandakaRengetsuItemClick
        Try
            ' This item passes KamokuZandakaRengetsu to BasicCheck. Exceptions are shown as an
            ' error dialog.
            BasicCheck(ZaiFwConst.BasicCheckType.KamokuZandakaRengetsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「科目残高連月表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "二期比較試算表（前年同月比較）チェック"

    ''' <summary>
    ''' 二期比較試算表（前年同月比較）チェックメニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcNikiHikakuShisanDogetsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcNikiHikakuShisanDogetsuItemClick
        Try
            ' This item passes NikiHikakuShisanDogetsu to BasicCheck.
            BasicCheck(ZaiFwConst.BasicCheckType.NikiHikakuShisanDogetsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表（前年同月比較）チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "二期比較試算表（前期末比較）チェック"

    ''' <summary>
    ''' 二期比較試算表（前期末比較）チェックメニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcNikiHikakuShisanKimatsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcNikiHikakuShisanKimatsuItemClick
        Try
            ' This item passes NikiHikakuShisanKimatsu to BasicCheck.
            BasicCheck(ZaiFwConst.BasicCheckType.NikiHikakuShisanKimatsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表（前期末比較）チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "予算残高連月表チェック"

    ''' <summary>
    ''' 予算残高連月表チェックメニュークリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcYosanhiRengetsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcYosanhiRengetsuItemClick
        Try
            ' This item passes YosanhiRengetsu to BasicCheck.
            BasicCheck(ZaiFwConst.BasicCheckType.YosanhiRengetsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表（前期末比較）チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

End Class
