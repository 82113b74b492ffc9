' Handles the menu, popup-guide, date and account-range events of this form. Menu items either
' pass a check kind to BasicCheck or open the guiShiwakeGuide popup guide. Opening the guide, or
' entering an account control, calls EnabledFunction_Guide; closing the guide, or leaving an
' account control, calls DisabledFunction_Guide. The month and day boxes share their Modified
' flags: a validated month marks its day as modified, so the day is checked again with the new
' month through the date-check gateway. The account controls compare codes against -1 for an
' unfilled entry, and a From sub-account internal ID of 0 disables the matching To control. Every
' handler catches any exception and reports it with UIUtil.ShowErrorMessage, so nothing escapes
' the event.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

#Region "メニューバーイベント"

    ''' <summary>
    ''' メニューバー「科目残高連月表チェック」クリック時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcKamokuZandakaRengetsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcKamokuZandakaRengetsuItemClick
        ' Runs the shared check routine with the KamokuZandakaRengetsu kind; the other check menu
        ' items differ only in the BasicCheckType they pass.
        Try
            BasicCheck(BasicCheckType.KamokuZandakaRengetsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「科目残高連月表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「二期比較試算表（前年同月比較）チェック」クリック時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcNikiHikakuShisanDogetsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcNikiHikakuShisanDogetsuItemClick
        ' Same pattern as the other check items, using the KiHikakuDogetsu kind.
        Try
            BasicCheck(BasicCheckType.KiHikakuDogetsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表（前年同月比較）チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「二期比較試算表（前期末比較）チェック」クリック時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcNikiHikakuShisanKimatsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcNikiHikakuShisanKimatsuItemClick
        ' Same pattern, using the KiHikakuKimatsu kind.
        Try
            BasicCheck(BasicCheckType.KiHikakuKimatsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表（前期末比較）チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「予算比連月表チェック」クリック時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcYosanhiRengetsuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcYosanhiRengetsuItemClick
        ' Same pattern, using the YosanhiRengetsu kind.
        Try
            BasicCheck(BasicCheckType.YosanhiRengetsu)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「予算比連月表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「予算/実績比較チェック」クリック時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuKcYosanJissekiHikakuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcYosanJissekiHikakuItemClick
        ' Same pattern, using the YosanJissekiHikaku kind.
        Try
            BasicCheck(BasicCheckType.YosanJissekiHikaku)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「予算/実績比較チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「仕訳枚数」クリック時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuShiwakeMaisuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuShiwakeMaisuItemClick
        ' The handler checks the Enabled state of the menu item at index 5 itself, and does
        ' nothing while that item is off.
        Try
            If uclShiwakeMenu.MenuItems(5).Enabled = False Then
                Return
            End If
            ' Validate checks the active control first; if it fails, for example on an edited
            ' month left empty, the guide is not opened and the user stays on the failing box.
            If Me.Validate() = False Then
                Return
            End If
            ' ポップアップガイド表示
            Me.guiShiwakeGuide.DisplayGuide()
            ' ポップアップガイドを表示時の可制御
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳枚数ポップアップガイド表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「機能一覧」クリック時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeMenu_mnuSwKinoListMenuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuSwKinoListMenuItemClick
        ' Opens the function-list menu through ShowKinoListMenu and reports any failure instead of
        ' throwing it.
        Try
            Me.ShowKinoListMenu()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("機能一覧メニュー画面表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ポップアップガイドイベント"

    ''' <summary>
    ''' 仕訳枚数ポップアップガイドクローズ処理
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <param name="IsOKClose">OKボタンクリックかを表すフラグ</param>
    ''' <remarks></remarks>
    Private Sub guiShiwakeGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiShiwakeGuide.GuideClose
        ' Runs on every close of the guide, whether or not it was closed with OK, because neither
        ' SelectData nor IsOKClose is read; it undoes the EnabledFunction_Guide call made when the
        ' guide was opened.
        Try
            ' ポップアップガイドを閉じる時の可制御
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳枚数ポップアップガイドを閉じる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "フォーカス制御"

    ''' <summary>
    ''' 月（自）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromDenpyoMonth_Validating(sender As Object, e As CancelEventArgs) Handles txtFromDenpyoMonth.Validating
        ' Only a month the user has edited is checked. Validated clears Modified afterwards, so
        ' tabbing through an unchanged month skips this check.
        Try
            If txtFromDenpyoMonth.Modified = False Then
                Return
            End If

            ' An edited empty month cancels the focus change, puts the error mark on the box,
            ' shows the Zai_Err_Date message and returns focus to the box, so the month cannot be
            ' left blank once it has been changed.
            If (txtFromDenpyoMonth.DisplayText.Equals(String.Empty)) Then
                e.Cancel = True
                uclDenpyoDate.Focus()
                txtFromDenpyoMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtFromDenpyoMonth.Focus()
            Else
                ' A non-empty month only has its old error mark cleared here; whether the month
                ' fits the period is judged later, when the day is validated with it.
                txtFromDenpyoMonth.ClearError()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(自)を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月（自）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromDenpyoMonth_Validated(sender As Object, e As EventArgs) Handles txtFromDenpyoMonth.Validated
        ' Validated runs only when Validating did not cancel, so this forwarding happens only for
        ' a month that passed the empty check.
        Try
            If txtFromDenpyoMonth.Modified = False Then
                Return
            End If

            ' Setting the day's Modified flag makes the day's Validating run CheckHiduke again
            ' with the new month, even if the day text was never touched. For example, changing
            ' the month while the day keeps 31 makes 31 be checked against the new month.
            txtFromDenpyoDay.Modified = True
            ' Clearing the month's flag stops the month from being validated again until it is
            ' next edited.
            txtFromDenpyoMonth.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(自)を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 日（自）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromDenpyoDay_Validating(sender As Object, e As CancelEventArgs) Handles txtFromDenpyoDay.Validating
        ' Checks an edited From day together with the From month through CheckHiduke, using
        ' YukoFromTsuki, YukoToTsuki and KiKbn from myDataHolder. The result code decides whether
        ' the error mark goes on the month or on the day.
        Try
            ' サービスゲートウェイ宣言
            Dim inspectionLogicGw As New ZaiSwShiwakeDenpyoErrCheckLogicGW
            Dim tsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW

            If txtFromDenpyoDay.Modified = False Then
                Return
            End If

            ' An empty day is rejected in the same way as an empty month: cancel, error mark,
            ' Zai_Err_Date message, then focus back on the day.
            If (txtFromDenpyoDay.DisplayText.Equals(String.Empty)) Then
                e.Cancel = True
                uclDenpyoDate.Focus()
                txtFromDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtFromDenpyoDay.Focus()
            Else
                Dim Result As New Integer
                Result = inspectionLogicGw.CheckHiduke(Me.UserContext, _
                myDataHolder.CommonData.YukoFromTsuki, _
                myDataHolder.CommonData.YukoToTsuki, _
                myDataHolder.KiKbn, _
                CInt(txtFromDenpyoMonth.Value), _
                CInt(txtFromDenpyoDay.Value))

                ' The handled result codes are 0, 1 and 2. Any other value leaves both boxes as
                ' they are and shows no message.
                If Result = 0 Then
                    ' 妥当な日付
                    txtFromDenpyoDay.ClearError()
                ElseIf Result = 1 Then
                    ' 月（自）に存在しない月が入力されています。
                    uclDenpyoDate.Focus()
                    ' Code 1 puts the error mark on the month rather than on the day and moves
                    ' focus to the month. e.Cancel is not set here, so the day's own validation
                    ' still completes.
                    txtFromDenpyoMonth.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                    txtFromDenpyoMonth.Focus()
                ElseIf Result = 2 Then
                    Dim blnTmp As Boolean
                    ' For code 2, HasTsukiInputCheck on KiKbn and the month decides which box is
                    ' blamed. A False result marks the month, as code 1 does; a True result marks
                    ' the day and cancels the focus change, which keeps the user in the day box.
                    blnTmp = tsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, myDataHolder.KiKbn, CInt(txtFromDenpyoMonth.Value))
                    If Not blnTmp Then
                        ' 月（自）が入力されていない場合
                        uclDenpyoDate.Focus()
                        txtFromDenpyoMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        txtFromDenpyoMonth.Focus()
                    ElseIf blnTmp Then
                        ' 月（自）が入力されていた場合は、対象年度外の日付を入力。
                        e.Cancel = True
                        uclDenpyoDate.Focus()
                        txtFromDenpyoDay.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        txtFromDenpyoDay.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(自)を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 日（自）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromDenpyoDay_Validated(sender As Object, e As EventArgs) Handles txtFromDenpyoDay.Validated
        ' While the month still has its error mark, the day keeps its Modified flag, so its
        ' Validating runs again once the month is corrected.
        Try
            If txtFromDenpyoMonth.IsError Then
                Return
            End If

            If txtFromDenpyoDay.Modified = False Then
                Return
            End If

            ' The flag is cleared only after the month passed, so focus merely passing through an
            ' unchanged day does not call the gateway again.
            txtFromDenpyoDay.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(自)を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月（至）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtToDenpyoMonth_Validating(sender As Object, e As CancelEventArgs) Handles txtToDenpyoMonth.Validating
        ' Mirrors the From month check for the To month: an edited empty value is rejected with
        ' Zai_Err_Date and the focus change is cancelled.
        Try
            If txtToDenpyoMonth.Modified = False Then
                Return
            End If

            If (txtToDenpyoMonth.DisplayText.Equals(String.Empty)) Then
                e.Cancel = True
                uclDenpyoDate.Focus()
                txtToDenpyoMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtToDenpyoMonth.Focus()
            Else
                txtToDenpyoMonth.ClearError()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(至)を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月（至）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtToDenpyoMonth_Validated(sender As Object, e As EventArgs) Handles txtToDenpyoMonth.Validated
        ' As with the From pair, passing Modified on to txtToDenpyoDay makes the To day be checked
        ' again against the new To month.
        Try
            If txtToDenpyoMonth.Modified = False Then
                Return
            End If

            txtToDenpyoDay.Modified = True
            txtToDenpyoMonth.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(至)を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 日（至）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtToDenpyoDay_Validating(sender As Object, e As CancelEventArgs) Handles txtToDenpyoDay.Validating
        ' Checks the To day against the To month with the same CheckHiduke arguments and the same
        ' handling of codes 0, 1 and 2 as the From day; only the boxes differ.
        Try
            ' サービスゲートウェイ宣言
            Dim inspectionLogicGw As New ZaiSwShiwakeDenpyoErrCheckLogicGW
            Dim tsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW

            If txtToDenpyoDay.Modified = False Then
                Return
            End If

            If (txtToDenpyoDay.DisplayText.Equals(String.Empty)) Then
                e.Cancel = True
                uclDenpyoDate.Focus()
                txtToDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtToDenpyoDay.Focus()
            Else
                Dim Result As New Integer
                Result = inspectionLogicGw.CheckHiduke(Me.UserContext, _
                myDataHolder.CommonData.YukoFromTsuki, _
                myDataHolder.CommonData.YukoToTsuki, _
                myDataHolder.KiKbn, _
                CInt(txtToDenpyoMonth.Value), _
                CInt(txtToDenpyoDay.Value))

                If Result = 0 Then
                    ' 妥当な日付
                    txtToDenpyoDay.ClearError()
                ElseIf Result = 1 Then
                    ' 月（至）に存在しない月が入力されています。
                    uclDenpyoDate.Focus()
                    ' Code 1 marks the To month and returns focus there without cancelling the
                    ' day's own validation.
                    txtToDenpyoMonth.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                    txtToDenpyoMonth.Focus()
                ElseIf Result = 2 Then
                    Dim blnTmp As Boolean
                    ' Code 2 again asks HasTsukiInputCheck whether the month counts as entered:
                    ' False blames the To month, True blames the To day and cancels.
                    blnTmp = tsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, myDataHolder.KiKbn, CInt(txtToDenpyoMonth.Value))
                    If Not blnTmp Then
                        ' 月（至）が入力されていない場合
                        uclDenpyoDate.Focus()
                        txtToDenpyoMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        txtToDenpyoMonth.Focus()
                    ElseIf blnTmp Then
                        ' 月（至）が入力されていた場合は、対象年度外の日付を入力。
                        e.Cancel = True
                        uclDenpyoDate.Focus()
                        txtToDenpyoDay.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        txtToDenpyoDay.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(至)を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 日（至）入力後処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtToDenpyoDay_Validated(sender As Object, e As EventArgs) Handles txtToDenpyoDay.Validated
        ' Keeps the To day's Modified flag while the To month has its error mark, so the day is
        ' validated again after the month is fixed.
        Try
            If txtToDenpyoMonth.IsError Then
                Return
            End If

            If txtToDenpyoDay.Modified = False Then
                Return
            End If

            txtToDenpyoDay.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(至)を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "科目補助コード（自・至）"

    ''' <summary>
    ''' 借方科目補助（自）フォーカス取得時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">EventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_Enter(sender As System.Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoFrom.Enter
        ' Pairs with the DisabledFunction_Guide call in the Leave handler of the same control.
        Try
            ' ポップアップガイドを表示時の可制御
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（自）キー押下時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">KeyExitEventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_KamokuKeyExit(sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoFrom.KamokuKeyExit
        Try
            ' Applies only on the forward exit key while the From account code is -1. Any other
            ' key, or a filled code, leaves the control's own handling alone.
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Next) AndAlso (uclKariKamokuHojoFrom.KamokuCode = -1) Then
                ' 科目（自）、科目（至）の内部ＩＤを設定
                uclKariKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)
                ' Resets the internal IDs of both the From and To controls to -1 and clears both
                ' error marks, so no earlier range end remains.
                uclKariKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)
                uclKariKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
                uclKariKamokuHojoTo.SetHojoNaibuIDDBValue(-1)

                ' Focus then jumps straight to uclKashiKamokuHojoFrom, which skips the To control.
                uclKariKamokuHojoFrom.ClearError()
                uclKariKamokuHojoTo.ClearError()
                '貸方科目（自）にフォーカスセット
                uclKashiKamokuHojoFrom.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（自）からフォーカスが外れる時処理
    ''' </summary>
    '''  <param name="sender">オブジェクト</param>
    ''' <param name="e">EventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_Leave(sender As Object, e As EventArgs) Handles uclKariKamokuHojoFrom.Leave
        Try
            ' A From sub-account internal ID of 0 disables the To control and resets its IDs to
            ' -1, so a disabled To never keeps an old range end. Any other ID enables the To
            ' control again.
            If uclKariKamokuHojoFrom.GetHojoNaibuID() = 0 Then
                If uclKariKamokuHojoTo.Enabled = True Then
                    uclKariKamokuHojoTo.Enabled = False
                    uclKariKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
                    uclKariKamokuHojoTo.SetHojoNaibuIDDBValue(-1)
                    ' 借方科目（至）のフォーカスを外す時
                    If Me.ActiveControl Is uclKariKamokuHojoTo Then
                        ' Disabling the control that holds focus would strand the focus, so it is
                        ' moved forward to the next tab stop, wrapping at the end of the tab
                        ' order.
                        Me.SelectNextControl(uclKariKamokuHojoTo, True, True, True, True)
                    End If
                End If
            Else
                If uclKariKamokuHojoTo.Enabled = False Then
                    uclKariKamokuHojoTo.Enabled = True
                    ' When the To control has just been re-enabled and the From account ID is not
                    ' -1, focus moves to the next tab stop after the From control.
                    If Not uclKariKamokuHojoFrom.GetKamokuNaibuID() = -1 Then
                        Me.SelectNextControl(uclKariKamokuHojoFrom, True, True, True, True)
                    End If
                End If
            End If
            ' ポップアップガイドを表示時の可制御
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（自）ポップアップガイド選択処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_GuideSelected() Handles uclKariKamokuHojoFrom.GuideSelected
        ' After a value is picked from the From control's guide, focus moves to the next tab stop
        ' in tab order, wrapping at the end.
        Try
            ' 借方科目補助（至）フォーカスセット
            Me.SelectNextControl(uclKariKamokuHojoFrom, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（至）フォーカス取得時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">EventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_Enter(sender As System.Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoTo.Enter
        ' Pairs with the DisabledFunction_Guide call in uclKariKamokuHojoTo_Leave.
        Try
            ' ポップアップガイドを表示時の可制御
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（至）キー押下時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">KeyExitEventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_KamokuKeyExit(sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoTo.KamokuKeyExit
        Try
            ' On the forward exit from an empty To account code while the From code is filled, the
            ' To control takes both the account code and the sub-account code of From, which makes
            ' a one-account range. For example, From with account 110 and sub-account 01 turns an
            ' empty To into 110/01.
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Next) AndAlso (uclKariKamokuHojoTo.KamokuCode = -1) AndAlso (Not uclKariKamokuHojoFrom.KamokuCode = -1) Then
                ' Enterキー押下時 + 科目コード空白 + 科目（自）入力済

                ' 科目（自）と同値を設定
                uclKariKamokuHojoTo.KamokuCode = uclKariKamokuHojoFrom.KamokuCode
                uclKariKamokuHojoTo.HojoCode = uclKariKamokuHojoFrom.HojoCode
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（至）キー押下時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">KeyExitEventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_HojoKeyExit(sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoTo.HojoKeyExit
        Try
            ' An empty To sub-account is filled from From only when the two account codes are
            ' equal. With From 110/01 and To 110 with no sub-account, the exit key makes To
            ' 110/01; with To 120 it stays empty.
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Next) AndAlso _
                (uclKariKamokuHojoTo.HojoCode.Equals(String.Empty)) AndAlso _
                (uclKariKamokuHojoFrom.KamokuCode = uclKariKamokuHojoTo.KamokuCode) Then
                ' Enterキー押下時 + 補助コード空白 + 科目コード（自）と（至）が同値

                ' 補助（自）と同値を設定
                uclKariKamokuHojoTo.HojoCode = uclKariKamokuHojoFrom.HojoCode
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至) 補助コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（至）からフォーカスが外れる時処理
    ''' </summary>
    '''  <param name="sender">オブジェクト</param>
    ''' <param name="e">EventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_Leave(sender As Object, e As EventArgs) Handles uclKariKamokuHojoTo.Leave
        ' Undoes the EnabledFunction_Guide call made in uclKariKamokuHojoTo_Enter.
        Try
            ' ポップアップガイドを表示時の可制御
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目補助（至）ポップアップガイド選択処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_GuideSelected() Handles uclKariKamokuHojoTo.GuideSelected
        ' After a value is picked from the To control's guide, focus moves to the next tab stop,
        ' the same way as for the From control.
        Try
            ' 貸方科目補助（自）にフォーカスセット
            Me.SelectNextControl(uclKariKamokuHojoTo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 論理区分「又は」キー押下処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">EventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub optKariRonriKbn0_KeyDown(sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles optKariRonriKbn0.KeyDown
        Try
            ' Acts only on Enter without Shift while this radio button is checked. The cast
            ' assumes that the sender is a JalnorexRadioButton.
            If e.KeyCode = Keys.Enter AndAlso _
                e.Shift = False AndAlso _
                CType(sender, JalnorexRadioButton).Checked = True Then

                ' The first block copies the Kari From codes into an empty Kashi From. It then
                ' enables or disables Kashi To from the Kari From sub-account internal ID, using
                ' the same 0 rule as uclKariKamokuHojoFrom_Leave.
                If uclKashiKamokuHojoFrom.KamokuCode = -1 AndAlso Not uclKariKamokuHojoFrom.KamokuCode = -1 Then
                    ' Enterキー押下時 + 貸方科目補助（自）未入力 + 借方科目補助（自）入力あり
                    ' 科目（自）をコピー
                    uclKashiKamokuHojoFrom.KamokuCode = uclKariKamokuHojoFrom.KamokuCode
                    uclKashiKamokuHojoFrom.HojoCode = uclKariKamokuHojoFrom.HojoCode
                    If uclKariKamokuHojoFrom.GetHojoNaibuID() = 0 Then
                        uclKashiKamokuHojoTo.Enabled = False
                    Else
                        uclKashiKamokuHojoTo.Enabled = True
                    End If
                End If

                ' This block runs after the first one, so a Kashi To that was just disabled there
                ' is not filled. For example, a Kari From with sub-account ID 0 disables Kashi To,
                ' and the Kari To codes are not copied. Both To controls must also be enabled.
                If uclKashiKamokuHojoTo.KamokuCode = -1 AndAlso _
                    Not uclKariKamokuHojoTo.KamokuCode = -1 AndAlso _
                    uclKariKamokuHojoTo.Enabled = True AndAlso uclKashiKamokuHojoTo.Enabled = True Then
                    ' Enterキー押下時 + 貸方科目補助（至）未入力 + 借方科目補助（至）入力あり
                    ' 科目（至）をコピー
                    uclKashiKamokuHojoTo.KamokuCode = uclKariKamokuHojoTo.KamokuCode
                    uclKashiKamokuHojoTo.HojoCode = uclKariKamokuHojoTo.HojoCode
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("論理区分「又は」のキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目補助（自）フォーカス取得時処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">EventArgs型のイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_Enter(sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoFrom.Enter
        ' Pairs the guide enabling with the other account controls, so any one of them can open
        ' the guide functions while it has focus.
        Try
            ' ポップアップガイドを表示時の可制御
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
