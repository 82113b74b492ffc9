' Handles the menu and input-control events of a ledger display screen. A menu click does one of
' two things. Navigation items build a new data holder from this form's period and account, wrap
' it in m_ShiwakeInputBaseDataHolder, open the target form in this form's place and silently close
' this one. Check items pass a check type to BasicCheck. Month fields recompute the search month
' and day through ZaiFwTsukisuCalcLogicGW only when they were modified, then clear Modified. The
' account field refreshes its name and tax-category labels and enables or clears department input;
' each handler reports exceptions through UIUtil.ShowErrorMessage instead of letting them escape.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits frmZaiFwFormBase

#Region "フォームイベント"

#Region "メニュー クリック"

    ''' <summary>
    ''' メニューバー「試算表（勘定集計）」クリック時に試算表（勘定集計）画面へ自動前画遷移を行う。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcGokeiZandaka1ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcGokeiZandaka1ItemClick
        ' The handler can still run when the first submenu item is disabled, so it checks
        ' MenuItems(0).MenuItems(0).Enabled and leaves before building anything.
        Try
            '無効メニュークリックは抜ける
            If uclShiwakeMenu.MenuItems(0).MenuItems(0).Enabled = False Then
                Exit Sub
            End If

            'データホルダーセット
            Dim dataHolder As New ZaiSwShisanhyoKanjoShukeiHolder
            ' The target holder reuses this form's CommonData, then gets CurrentFormName set to
            ' the target form's name so the screen being opened is the one recorded.
            dataHolder.CommonData = myDataHolder.CommonData
            dataHolder.CommonData.CurrentFormName = "frmZaiSwShisanhyoKanjoShukei"
            dataHolder.FromTsuki = myDataHolder.FromTsuki
            dataHolder.ToTsuki = myDataHolder.ToTsuki
            ' Period (FromTsuki, ToTsuki) and the account and sub-account IDs are copied
            ' unchanged, so the trial balance opens on the same range and account that this form
            ' shows.
            dataHolder.KamokuNaibuID = myDataHolder.KamokuNaibuID
            dataHolder.HojoNaibuID = myDataHolder.HojoNaibuID
            ' KessanKbn is fixed to "1" for this transition rather than taken from this form's
            ' holder.
            dataHolder.KessanKbn = "1"
            ' The new holder is carried inside m_ShiwakeInputBaseDataHolder, which is the object
            ' handed to OpenReplace below.
            m_ShiwakeInputBaseDataHolder.DataHolder = dataHolder

            ' The target form is opened under the parent that FindParentForm returns for this
            ' form, before this form is closed, so the parent is never left without a child screen
            ' between the two steps.
            FormController.Instance.OpenReplace("frmZaiSwShisanhyoKanjoShukei", FormController.Instance.FindParentForm(Me), m_ShiwakeInputBaseDataHolder)
            EvasionValid()
            ' IsSilentClose is set before Close so the closing path already sees it; if an
            ' exception is thrown earlier, this form stays open and only the error message
            ' appears.
            Me.IsSilentClose = True
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("試算表（勘定集計）画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「日記帳」クリック時に日記帳画面へ自動前画遷移を行う。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuSwNikkichoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuSwNikkichoInputItemClick
        ' Same guard as the trial balance item, but on the second submenu entry,
        ' MenuItems(0).MenuItems(1).
        Try
            '無効メニュークリックは抜ける
            If uclShiwakeMenu.MenuItems(0).MenuItems(1).Enabled = False Then
                Exit Sub
            End If

            'データホルダーセット
            Dim dataHolder As New ZaiSwNikkichoHyojiShijiHolder
            dataHolder.CommonData = myDataHolder.CommonData
            ' Here CurrentFormName is set on the holder itself rather than on its CommonData,
            ' which is how the journal-book holder takes the form name.
            dataHolder.CurrentFormName = "frmZaiSwNikkichoHyojiShiji"
            dataHolder.FromTsuki = myDataHolder.FromTsuki
            dataHolder.ToTsuki = myDataHolder.ToTsuki
            ' The journal-book holder names the account fields ChoboKamokuNaibuID and
            ' ChoboHojoNaibuID; this form's KamokuNaibuID and HojoNaibuID map onto them one to
            ' one.
            dataHolder.ChoboKamokuNaibuID = myDataHolder.KamokuNaibuID
            dataHolder.ChoboHojoNaibuID = myDataHolder.HojoNaibuID
            m_ShiwakeInputBaseDataHolder.DataHolder = dataHolder

            ' Same open-then-close order as the trial balance transition: OpenReplace first, then
            ' EvasionValid, the silent flag and Close.
            FormController.Instance.OpenReplace("frmZaiSwNikkichoHyojiShiji", FormController.Instance.FindParentForm(Me), m_ShiwakeInputBaseDataHolder)
            EvasionValid()
            Me.IsSilentClose = True
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日記帳画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「合計残高試算表チェック」クリック時の処理を記述する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcGokeiZandaka2ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcGokeiZandaka2ItemClick
        Try
            ' Each check menu item differs only in the BasicCheckType passed; BasicCheck does the
            ' actual work, and this handler only reports what it throws.
            BasicCheck(ZaiFwConst.BasicCheckType.GokeiZandaka)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「合計残高試算表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' メニューバー「科目残高連月表チェック」クリック時にチェック処理を実行する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcKamokuZandakaRengetsuItemClick(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcKamokuZandakaRengetsuItemClick

        Try
            ' Same pattern as the other check items, with the monthly account balance check type.
            BasicCheck(ZaiFwConst.BasicCheckType.KamokuZandakaRengetsuHyo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「科目残高連月表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「二期比較試算表（前年同月比較）チェック」クリック時に一致チェック処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcNikiHikakuShisanDogetsuItemClick(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcNikiHikakuShisanDogetsuItemClick

        Try
            ' Same-month prior-year comparison check; only the enum value differs from the
            ' neighbouring handlers.
            BasicCheck(ZaiFwConst.BasicCheckType.NikiHikakuShisanDogetsu)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表（前年同月比較）チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「二期比較試算表（前期末比較）チェック」クリック時に，二期比較試算表期末チェックの一致チェック処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcNikiHikakuShisanKimatsuItemClick(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcNikiHikakuShisanKimatsuItemClick

        Try
            ' Prior period-end comparison check, routed through the same BasicCheck entry point.
            BasicCheck(ZaiFwConst.BasicCheckType.NikiHikakuShisanKimatsu)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表（前期末比較）チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「予算比連月表チェック」クリック時に予算比連月表チェックの一致チェック処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcYosanhiRengetsuItemClick(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcYosanhiRengetsuItemClick

        Try
            ' Budget-ratio monthly table check through BasicCheck.
            BasicCheck(ZaiFwConst.BasicCheckType.YosanhiRengetsuHyo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「予算比連月表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「予算/実績比較チェック」クリック時に予算比チェックの一致チェック処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcYosanJissekiHikakuItemClick(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcYosanJissekiHikakuItemClick

        Try
            ' Budget versus actual comparison check through BasicCheck.
            BasicCheck(ZaiFwConst.BasicCheckType.YosanJissekiHikaku)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「予算/実績比較チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「仕訳枚数」クリック時の処理を記述する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuShiwakeMaisuItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuShiwakeMaisuItemClick
        Try

            '無効メニュークリックは抜ける
            If Me.uclShiwakeMenu.MenuItems(5).Enabled = False Then
                Exit Sub
            End If

            ' Validate runs validation of the focused control first; when it returns False, for
            ' example because an entry is still in error, the guide is not opened, and pending
            ' month edits are processed before the popup appears.
            If Me.Validate = False Then
                Exit Sub
            End If

            ' The guide is displayed, then guide functions are enabled; the matching
            ' DisabledFunction_Guide call happens in guiShiwakeGuide_GuideClose.
            guiShiwakeGuide.DisplayGuide()
            EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳枚数ポップアップガイド表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' メニューバー「機能一覧」クリック時に機能一覧メニュー画面を表示する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuSwKinoListMenuItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuSwKinoListMenuItemClick
        Try
            ' Only delegates to ShowKinoListMenu; the surrounding Try keeps any failure from
            ' reaching the menu control.
            ShowKinoListMenu()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("機能一覧メニュー画面表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ポップアップガイド閉じる時"

    ''' <summary>
    ''' 仕訳枚数ポップアップガイドを閉じる時の処理を記述する
    ''' </summary>
    ''' <param name="SelectData">選択データDataSet</param>
    ''' <param name="IsOKClose">OK閉じフラグ</param>
    ''' <remarks></remarks> 
    Private Sub guiShiwakeGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiShiwakeGuide.GuideClose

        Try
            ' Runs the same way whether the guide was closed with OK or not; SelectData and
            ' IsOKClose are not read.
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳枚数ポップアップガイドを閉じる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "コントロールイベント"

#Region "表示月(自)"

    ''' <summary>
    ''' 表示月(自)にフォーカスする時の処理を記述する
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclFromMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromMonth.Enter

        ' Paired with uclFromMonth_Leave, which disables the same guide functions when focus moves
        ' away.
        Try
            'ポップアップガイドボタンとヘルプメニューの制御
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示月(自)を検証する時の処理を記述する。
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclFromMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclFromMonth.Validating

        Try
            ' Unmodified input skips validation entirely. e.Cancel is never set, so this handler
            ' never keeps focus in the field.
            If Not Me.uclFromMonth.Modified Then
                Exit Sub
            End If
            If Me.uclFromMonth.Value Is Nothing Then
                ' A cleared month is allowed; ClearError removes any error state left from an
                ' earlier invalid entry.
                Me.uclFromMonth.ClearError()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(自)を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示月(自)を検証した後の処理を記述する。
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclFromMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromMonth.Validated

        Try

            '■変更されていない場合、処理を行わない
            If Not Me.uclFromMonth.Modified Then
                Exit Sub
            End If

            '基本情報の「出納記帳機能使用区分」に「する」が選択されている場合
            If optMotoChoKinoKbn1.Checked = True Then
                ' Only a non-empty month is converted; an emptied month leaves txtFromSearchMonth
                ' and txtFromSearchDay as they were.
                If Not uclFromMonth.Value Is Nothing Then
                    Dim tsukiData As DateTime
                    Dim tsukisuClass As New ZaiFwTsukisuCalcLogicGW

                    '起票日(自)に関する項目をセット
                    tsukiData = tsukisuClass.GetTsukiFromDate(UserContext, _
                                                              myDataHolder.KiKbn, _
                                                              CInt(uclFromMonth.Value))
                    ' When the chosen month equals KessanTsuki, the search month shows KessanTsuki
                    ' itself instead of the month of the computed date. Otherwise it shows
                    ' tsukiData.Month: if the value is 5, not KessanTsuki, and GetTsukiFromDate
                    ' returned a date in month 8 day 1, the search month becomes 8 and the day 1.
                    If CInt(uclFromMonth.Value) = KessanTsuki Then
                        txtFromSearchMonth.Value = KessanTsuki
                    Else
                        txtFromSearchMonth.Value = tsukiData.Month
                    End If
                    ' The day always comes from the computed date, including in the KessanTsuki
                    ' case.
                    txtFromSearchDay.Value = tsukiData.Day
                End If
            End If

            '前月から繰り越す(期首～自)の金額と税込レイアウトの場合の科目税区分名を取得して表示
            ShowKaishiZandaka()

            ' Modified is cleared only after the search fields and the opening balance have been
            ' refreshed. If an exception interrupts these steps, the flag stays True and the next
            ' Validated retries them.
            Me.uclFromMonth.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(自)を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示月(自)からフォーカスが外れる時に処理を行う。
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclFromMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromMonth.Leave
        Try
            'ポップアップガイドボタンとヘルプメニューの制御
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示月(自)でポップアップガイドを選択した時の処理を記述する
    ''' </summary>
    ''' <param name="SelectData">選択データDataSet</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclFromMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromMonth.GuideSelected
        ' Choosing from the popup guide sets Modified explicitly, so the validation run by the
        ' focus move below sees the field as changed.
        Try
            '変更済フラグをたてる
            Me.uclFromMonth.Modified = True

            '次フォーカスコントロールセット
            SelectNextControl(uclFromMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "表示月(至)"

    ''' <summary>
    ''' 表示月(至)にフォーカスする時の処理を記述する
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclToMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToMonth.Enter
        ' Paired with uclToMonth_Leave, as for the from-month field.
        Try
            'ポップアップガイドボタンとヘルプメニューの制御
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示月(至)を検証する時の処理を記述する。
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclToMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclToMonth.Validating
        Try
            ' Same rule as the from-month field: unmodified input is ignored and focus is never
            ' blocked.
            If Not Me.uclToMonth.Modified Then
                Exit Sub
            End If
            If Me.uclToMonth.Value Is Nothing Then
                ' An emptied to-month is accepted, and any earlier error mark is cleared.
                Me.uclToMonth.ClearError()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(至)を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示月(至)を検証した後の処理を記述する。
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclToMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToMonth.Validated
        Try

            '■変更されていない場合、処理を行わない
            If Not Me.uclToMonth.Modified Then
                ' Skipped when the to-month was not changed, so passing through the field does no
                ' recalculation.
                Exit Sub
            End If

            Dim tsukiData As DateTime
            Dim tsukisuClass As New ZaiFwTsukisuCalcLogicGW

            '基本情報の「出納記帳機能使用区分」に「する」が選択されている場合
            If optMotoChoKinoKbn1.Checked = True Then
                If Not uclToMonth.Value Is Nothing Then

                    '起票日(至)に関する項目をセット
                    tsukiData = tsukisuClass.GetTsukiToDate(UserContext, _
                                                            myDataHolder.KiKbn, _
                                                            CInt(uclToMonth.Value))
                    ' Same KessanTsuki rule as the from side, but the date comes from
                    ' GetTsukiToDate, the end-side calculation.
                    If CInt(uclToMonth.Value) = KessanTsuki Then
                        txtToSearchMonth.Value = KessanTsuki
                    Else
                        txtToSearchMonth.Value = tsukiData.Month
                    End If
                    ' The to-side day is always taken from the computed date.
                    txtToSearchDay.Value = tsukiData.Day
                End If
            End If

            ' Cleared last, so an exception in the date calculation leaves the field marked as
            ' modified.
            Me.uclToMonth.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(至)を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''表示月(至)からそのキーでフォーカスが外れようとする時に処理を行う。
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclToMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToMonth.KeyExit
        Try
            Dim tsukiData As DateTime
            Dim tsukisuClass As New ZaiFwTsukisuCalcLogicGW

            '改行キーが押された時
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                '表示月(至)が未入力の時、表示月(自)を設定する
                If uclToMonth.Value Is Nothing Then
                    ' An empty to-month is filled with the from-month. If the from-month is also
                    ' empty, the value stays Nothing and the search fields are not touched.
                    uclToMonth.Value = uclFromMonth.Value

                    '基本情報の「出納記帳機能使用区分」に「する」が選択されている場合
                    If optMotoChoKinoKbn1.Checked = True Then
                        ' The search month and day are filled here directly with the same
                        ' KessanTsuki rule as uclToMonth_Validated, so copying the from-month also
                        ' updates the to-side search fields.
                        If Not uclToMonth.Value Is Nothing Then

                            '起票日(至)に関する項目をセット
                            tsukiData = tsukisuClass.GetTsukiToDate(UserContext, _
                                                                    myDataHolder.KiKbn, _
                                                                    CInt(uclToMonth.Value))

                            If CInt(uclToMonth.Value) = KessanTsuki Then
                                txtToSearchMonth.Value = KessanTsuki
                            Else
                                txtToSearchMonth.Value = tsukiData.Month
                            End If
                            ' The day again comes from the date returned by GetTsukiToDate.
                            txtToSearchDay.Value = tsukiData.Day
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 表示月(至)からフォーカスが外れる時に処理を行う。
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclToMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToMonth.Leave
        ' Disables the guide functions that uclToMonth_Enter enabled.
        Try
            'ポップアップガイドボタンとヘルプメニューの制御
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 表示月(至)でポップアップガイドを選択した時の処理を記述する
    ''' </summary>
    ''' <param name="SelectData">選択データDataSet</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclToMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToMonth.GuideSelected
        ' Same as the from-month guide: marking the field modified makes the Validated triggered
        ' by the focus move recompute the to-side search fields.
        Try
            '変更済フラグをたてる
            Me.uclToMonth.Modified = True

            '次フォーカスコントロールセット
            SelectNextControl(uclToMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示月(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "表示科目／表示補助"

    ''' <summary>
    ''' 表示科目にフォーカスする時の処理を記述する
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclKamokuHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuHojoCode.Enter
        ' Paired with uclKamokuHojoCode_Leave, which disables the guide functions again.
        Try
            'ポップアップガイドボタンとヘルプメニューの制御
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示科目にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示科目を検証した後の処理を記述する
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclKamokuHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuHojoCode.Validated
        ' The rows are declared outside Try. kazeiKbnRow is assigned in whichever sub-account
        ' branch runs and is tested for Nothing afterwards.
        Dim befKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim befHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow

        Try

            'レイアウト・枝番境界の場合は処理を行わない
            If (Not uclKamokuHojoCode.KamokuUseValid AndAlso Not uclKamokuHojoCode.HojoUseValid) Then
                Exit Sub
            End If

            ' A KamokuCode of -1 is treated as no account selected and handled by the last branch,
            ' which only disables department input.
            If uclKamokuHojoCode.KamokuCode <> -1 Then

                '■科目・補助コードの値より科目表示名・補助表示名を取得し、表示する
                befKamokuRow = CType(uclKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

                ' The sub-account code is tested after removing spaces, so a code of only spaces
                ' counts as not entered and the account's own name and tax category are shown.
                If Strings.RemoveSpace(uclKamokuHojoCode.HojoCode).Equals(String.Empty) Then

                    '表示科目
                    lblKamokuHyojiName.Text = befKamokuRow.HyojiName

                    '補助が未入力の場合
                    '科目税区分からは科目税区分名を取得する
                    kazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, befKamokuRow.KazeiKbn)

                ElseIf uclKamokuHojoCode.KamokuCode <> -1 AndAlso Not Strings.RemoveSpace(uclKamokuHojoCode.HojoCode).Equals(String.Empty) Then

                    '補助が入力されている場合
                    '補助情報より表示名称を取得する
                    befHojoRow = CType(uclKamokuHojoCode.GetSelectHojoRow(), ZaiHojoKamokuData.M_ZaiHojoKamokuRow)

                    '表示科目
                    lblKamokuHyojiName.Text = befHojoRow.HyojiName

                    '科目の科目税区分が資金科目で補助の税区分が設定されているとき、補助の税区分を使う
                    If Not befKamokuRow.KazeiKbn = 99 OrElse befHojoRow.IsKazeiKbnNull Then
                        ' The account's tax category is used unless the account's KazeiKbn is 99
                        ' and the sub-account has its own. For example, account 99 with a
                        ' sub-account of 20 uses 20, account 99 with a null sub-account uses 99,
                        ' and account 10 with a sub-account of 20 uses 10.
                        kazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, befKamokuRow.KazeiKbn)
                    Else
                        kazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, befHojoRow.KazeiKbn)
                    End If

                End If

                ' The lookup can find no row for the category, in which case the label is blanked
                ' rather than left showing the previous account's category.
                If kazeiKbnRow Is Nothing Then
                    lblKazeiKbnHyojiName.Text = String.Empty
                Else
                    ' The first KomonsakiInfo row decides which name is shown: HyojiName1 when
                    ' ShirekojoAnbunKbn is False, HyojiName3 when it is True.
                    If Not KomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then '仕入控除按分区分が「しない」の場合
                        lblKazeiKbnHyojiName.Text = kazeiKbnRow.HyojiName1
                    Else
                        lblKazeiKbnHyojiName.Text = kazeiKbnRow.HyojiName3
                    End If
                End If

                '▼▼▼ 部門入力チェック(科目情報の「部門入力区分」が「する」かつ，「基本情報.部門管理機能使用区分」が「する」の場合のみ部門の入力が可能です) ▼▼▼
                If befKamokuRow.BumonShiyoKbn AndAlso BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
                    ' Department input opens only when both the account's BumonShiyoKbn and the
                    ' basic-info BumonKanriShiyoKbn are True.
                    Me.uclBumon.Enabled = True
                    Me.uclBumonCode.Enabled = True
                Else
                    Me.uclBumon.Enabled = False
                    Me.uclBumonCode.Enabled = False
                    ' A disabled department is set to DBNull so a code chosen for an earlier
                    ' account does not remain with the new one.
                    Me.uclBumonCode.DBValue = DBNull.Value
                    ' If focus was on the department code that just became disabled, it is moved
                    ' to the next control in tab order.
                    If Me.ActiveControl Is Me.uclBumonCode Then
                        SelectNextControl(uclBumonCode, True, True, True, True)
                    End If
                End If
                '▲▲▲ 部門入力チェック ▲▲▲

            ElseIf uclKamokuHojoCode.KamokuCode = -1 Then
                '▼▼▼ 部門入力チェック ▼▼▼
                Me.uclBumon.Enabled = False
                ' With no account selected, the department is disabled and cleared the same way as
                ' for an account that does not use departments.
                Me.uclBumonCode.Enabled = False
                Me.uclBumonCode.DBValue = DBNull.Value
                If Me.ActiveControl Is Me.uclBumonCode Then
                    SelectNextControl(uclBumonCode, True, True, True, True)
                End If
                '▲▲▲ 部門入力チェック ▲▲▲
            End If

            ' Runs for every usable account change, including the -1 case, so the opening balance
            ' always matches the current selection.
            ShowKaishiZandaka()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示科目を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 表示科目からそのキーでフォーカスが外れる時に処理を行う
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclKamokuHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKamokuHojoCode.HojoKeyExit, uclKamokuHojoCode.KamokuKeyExit

        ' Handles both the account and the sub-account KeyExit events of the same control, so the
        ' department state is set whichever part the user leaves.
        Dim hojoTextBox As ZaiFwHojoIDTextEditor
        Dim kanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim ctrl As Windows.Forms.Control

        Try
            '改行、Tabキーが押された場合
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Tab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Enter) Then
                If uclKamokuHojoCode.KamokuCode = -1 Then
                    Exit Sub
                End If

                kanjoKamoku = CType(uclKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

                '部門使用区分がTrueかつ基本情報の部門管理機能使用区分が「する」の場合
                If kanjoKamoku.BumonShiyoKbn AndAlso BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
                    '▼▼▼ 部門入力チェック ▼▼▼
                    Me.uclBumon.Enabled = True
                    ' The loop takes the first ZaiFwHojoIDTextEditor child of the account control
                    ' as the sub-account input.
                    Me.uclBumonCode.Enabled = True

                    'UserControlのコントロールを反復処理
                    For Each ctrl In uclKamokuHojoCode.Controls
                        '指定したコントロールの型が補助コントロールの場合（補助コントロールに型で比較している）
                        If TypeOf (ctrl) Is ZaiFwHojoIDTextEditor Then
                            '補助コントロールオブジェクトを特定する
                            hojoTextBox = CType(ctrl, ZaiFwHojoIDTextEditor)
                            Exit For
                        End If
                    Next

                    '補助の入力が不可なら、部門にフォーカスする
                    If Not hojoTextBox.Enabled Then
                        ' When the sub-account cannot be entered, focus goes straight to the
                        ' department code instead of through the disabled field.
                        Me.uclBumonCode.Focus()
                    End If
                    '▲▲▲ 部門入力チェック ▲▲▲
                Else
                    '▼▼▼ 部門入力チェック ▼▼▼
                    Me.uclBumon.Enabled = False
                    Me.uclBumonCode.Enabled = False
                    ' The department is cleared here as in Validated, but focus is not moved,
                    ' because this runs while the key is still leaving the account field.
                    Me.uclBumonCode.DBValue = DBNull.Value
                    '▲▲▲ 部門入力チェック ▲▲▲
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示科目からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示科目からフォーカスが外れる時に処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKamokuHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuHojoCode.Leave
        ' Disables the guide functions that uclKamokuHojoCode_Enter enabled.
        Try
            'ポップアップガイドボタンとヘルプメニューの制御
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示科目からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表示科目でポップアップガイドを選択した時の処理を記述する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclKamokuHojoCode_GuideSelected() Handles uclKamokuHojoCode.GuideSelected
        Try
            ' The first move can run Validated, which may enable uclBumonCode after focus has
            ' already passed it. The second call, from the same starting control, lets focus reach
            ' the department when it is enabled but not yet active.
            Me.SelectNextControl(uclKamokuHojoCode, True, True, True, True)
            If Me.uclBumonCode.Enabled AndAlso Me.uclBumonCode IsNot Me.ActiveControl Then
                SelectNextControl(uclKamokuHojoCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示科目でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region
#End Region

#End Region

End Class
