' Handles the validation and key events of a verification screen. In update mode (Mode False),
' each field of a stored slip and of its debit and credit lines is typed in again and must match
' the value held in a companion Pre control. The verify-month control is checked against the month
' range and against confirmed months before the input area is used. Its Validated handler then
' selects the month and refreshes input assistance. On Enter in update mode, each KeyExit handler
' compares the typed value with the Pre value; in add mode (Mode True), the code-field handlers
' route focus past disabled controls, and ProcessDialogKey redirects Tab and Shift moves around
' the verify sheet and the base-confirm button.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Gt.Data
Imports Jalnorex.Ixvorio.Bm.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

''' <summary>
''' ベリファイ画面クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiSwVerify
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "イベント"

#Region "入力領域"

#Region "ベリファイ月"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：uclVerifyTsuki_Validating
    ''' 機能      ：ベリファイ月エリアのバリデート処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclVerifyTsuki_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles uclVerifyTsuki.Validating
        ' Returning without setting e.Cancel lets focus leave the control. The range and
        ' confirmed-month checks run only when focus is moving to some other control.
        Try
            'アクティブコントロールがベリファイ月の場合
            If Me.ActiveControl Is uclVerifyTsuki Then
                ' Focus has not actually left the month control yet, so nothing is checked.
                Return
            End If

            'アクティブコントロールが期区分の場合
            If Me.ActiveControl Is optKiKbn0 OrElse Me.ActiveControl Is optKiKbn1 Then
                ' A move to either period-division option is allowed whatever the month value is,
                ' so the period can be switched first. Validated then only refreshes input
                ' assistance for this case.
                Return
            End If

            ' A missing value, or a month count of -1 from GetTsukisu, is treated as out of range.
            ' Setting e.Cancel keeps focus in the month control until a valid month is entered.
            If uclVerifyTsuki.Value Is Nothing OrElse uclVerifyTsuki.GetTsukisu().Equals(-1) Then
                'エラーメッセージを表示
                ShowMessage("Zai_Err_TsukiHanni")
                e.Cancel = True
                Return
            End If

            ' The month is checked against confirmed months using the period division converted to
            ' an integer and the month value passed through NullReplace.NInt. A confirmed month is
            ' rejected in the same way as an out-of-range one: message, cancel, stop.
            Dim blnKakuteiTsuki As Boolean = False

            '選択されたベリファイ月が確定月かどうかをチェック
            blnKakuteiTsuki = tsukisuCalcLogicGW.IsKakuteiTsuki(Me.UserContext, CInt(Me.uclVerifyTsuki.KiKbn), NullReplace.NInt(Me.uclVerifyTsuki.Value))
            If blnKakuteiTsuki Then
                'エラーメッセージを表示
                ShowMessage("Zai_Err_ShiwakeKakuteiTsuki")
                e.Cancel = True
                Return
            End If

        Catch ex As Exception
            ' An exception is only reported here. e.Cancel stays False, so focus is allowed to
            ' leave the month control even though the checks did not finish.
            Call UIUtil.ShowErrorMessage("ベリファイ月が確定した場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：uclVerifyTsuki_Validated
    ''' 機能      ：ベリファイ月エリアのバリデート後処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclVerifyTsuki_Validated(sender As Object, e As System.EventArgs) Handles uclVerifyTsuki.Validated
        ' Runs after Validating has let focus leave, so the month here has already passed the
        ' range and confirmed-month checks, unless those checks were skipped or raised an error.
        Try
            'アクティブコントロールが期区分の場合
            If Me.ActiveControl Is optKiKbn0 OrElse Me.ActiveControl Is optKiKbn1 Then
                '入力補家を設定する
                Call SetNyuryokuHuka()

                ' For a move to the period options, only input assistance is refreshed.
                ' SelectVerifyTsuki is not run and the verify-setting button is left as it is.
                Return
            End If

            ' With no selected row there is no month to switch to, so only the verify-setting
            ' button state is recalculated, with Nothing as its argument.
            If uclVerifyTsuki.GetSelectRow IsNot Nothing Then
                '選択されている月度を変更する
                Dim updateResult As Boolean

                ' SelectVerifyTsuki's result picks the path. True means the month changed, so
                ' input assistance is reset and focus is put back on the month control. False
                ' leaves the month as it was and only recalculates the verify-setting button.
                updateResult = SelectVerifyTsuki()
                If updateResult Then
                    '月度が更新された時

                    '入力補家を設定する
                    Call SetNyuryokuHuka()

                    Call uclVerifyTsuki.Focus()
                Else
                    'ベリファイ設定ボタン制御
                    Call SetEnabledVerifySettei(Nothing)
                End If
            Else
                'ベリファイ設定ボタン制御
                Call SetEnabledVerifySettei(Nothing)
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ベリファイ月が確定した場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：uclVerifyTsuki_KeyExit
    ''' 機能      ：ベリファイ月エリアのキーイベント処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclVerifyTsuki_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclVerifyTsuki.KeyExit
        Try
            ' Only Enter and Tab jump straight to the first input-area control, and only while
            ' pnlInputArea is enabled. Other exit keys, or a disabled input area, get no handling
            ' here.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                '入力エリアが使用可能な場合
                If pnlInputArea.Enabled Then
                    '入力エリアの一番最初のコントロールへフォーカス移動する
                    InputAreaFirstFocus()
                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ベリファイ月の特殊キー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：uclVerifyTsuki_GuideSelected
    ''' 機能      ：ベリファイ月ガイドで選択ボタンをクリックした場合の処理
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ行</param>
    ''' <remarks></remarks>
    Private Sub uclVerifyTsuki_GuideSelected(ByVal SelectData As System.Data.DataSet) _
        Handles uclVerifyTsuki.GuideSelected
        ' Focus passes first to whichever monthly-division option is checked, then to the first
        ' input-area control. The monthly options are not among the controls that the month
        ' Validating handler skips, so if validation fires on this move, the full month checks
        ' apply.
        Try
            '月次区分0が選択されていれば月次区分0、それ以外は月次区分1をフォーカス
            If Me.optTsukijiKbn0.Checked = True Then
                Me.optTsukijiKbn0.Focus()
            Else
                Me.optTsukijiKbn1.Focus()
            End If

            '入力エリアの一番最初のコントロールへフォーカス移動する
            InputAreaFirstFocus()


        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ベリファイ月のガイドが選択された場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#End Region

#Region "特殊キー処理"


    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：ProcessDialogKey
    ''' 機能　　　：特殊キー処理
    ''' </summary>
    ''' <param name="keyData">キーコード</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        ' Returning True tells the base form that the key was handled, so it does not move focus
        ' itself. Controls are matched by their Name, not by reference.
        Try
            ' On the verify sheet only Shift+Tab and Shift+Enter are taken over, sending focus
            ' back to the month control. Any other key on the sheet falls through to the button
            ' checks below and then to the base class.
            If Me.ActiveControl.Name.Equals(shtVerifySettei.Name) Then
                'アクティブコントロールがベリファイシート（枠外）

                If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                    'Shift+Tabキー、Shift+Enterキー押下の場合
                    Call uclVerifyTsuki.Focus()
                    Return True
                End If
            End If
            ' Tab on the base-confirm button goes to the slip number in add mode, and to the first
            ' input-area control in update mode. Either way control then reaches the final Return
            ' True, so the base class never sees this Tab.
            If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) AndAlso keyData = Keys.Tab Then
                'アクティブコントロールが「基本情報部確定」ボタン上で、Tabキーを押した場合

                If Mode = True Then
                    'モードが伝票追加の場合

                    Call txtDenpyoNumber.Focus()
                Else
                    'モードが伝票更新の場合

                    '入力エリアの一番最初のコントロールへフォーカス移動する
                    InputAreaFirstFocus()
                End If
            Else
                ' Shift+Tab or Shift+Enter on the same button moves backwards: to the summary
                ' field in add mode, or to the last input-area control in update mode.
                If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) AndAlso
                    (keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter)) Then
                    'アクティブコントロールが「基本情報部確定」ボタン上で、Shift+TabキーまたはShift+Enterキーを押した場合

                    If Mode = True Then
                        'モードが伝票追加の場合
                        '摘要にフォーカス
                        Call txtTekiyo.Focus()
                    Else
                        'モードが伝票更新の場合
                        '入力エリアの一番最後のコントロールへフォーカス移動する
                        InputAreaLastFocus()
                    End If
                    'イベントをキャンセル
                    Return True
                End If

                ' Every other key, on any control, is left to the base form's own dialog-key
                ' handling.
                Return MyBase.ProcessDialogKey(keyData)

            End If

            Return True

        Catch ex As Exception
            ' After the error is shown, the function ends without a Return, so Visual Basic
            ' returns the Boolean default False and the key is reported as not handled.
            Call UIUtil.ShowErrorMessage("特殊キー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

#Region "入力領域"

#Region "伝票"

#Region "伝票番号"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtDenpyoNumber_KeyExit()
    ''' 機能      ：入力補家が「手」のとき、次のデータ時に伝票番号の場所にフォーカス当たったときの処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtDenpyoNumber.KeyExit
        Try
            ' Verification runs only in update mode and only on Enter. The CalculateValue of the
            ' number is compared with that of txtPreDenpyoNumber. On a difference the field is
            ' flagged with msgTitle and msgContents, focus is kept and the handler stops. A
            ' matching Enter, or any Enter in add mode, does nothing more in this handler.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreDenpyoNumber.CalculateValue <> txtDenpyoNumber.CalculateValue Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call txtDenpyoNumber.SetError(msgTitle, msgContents)

                    Call txtDenpyoNumber.Focus()

                    Return
                End If
            ElseIf e.Key.Equals(ExitKeys.UpArrow) OrElse e.Key.Equals(ExitKeys.ShiftTab) Then
                '上矢印キーが押された時

                'データ追加・更新時
                If Mode = True Then
                    ' 追加中の場合、追加モードキャンセル
                    CancelAddMode()
                End If

                'データが存在する、かつ1行目でない場合
                If Not IsNothing(rowShiwakeDenpyo) AndAlso Not denpyoPos.Equals(0) Then
                    '前伝票が存在する場合、前伝票帰得処理を呼出す

                    denpyoPos = denpyoPos - 1
                    ' Up arrow or Shift+Tab steps back one slip. Add mode is cancelled first if
                    ' active. denpyoPos has already been decremented when SetMaeDenpyo runs, so
                    ' position 3 becomes 2 and slip 2 is loaded. At position 0, or with no slip
                    ' row, nothing is loaded.
                    SetMaeDenpyo()
                    ' The flag is cleared only when an earlier slip was actually loaded. It stays
                    ' unchanged at position 0 or when there is no slip row.
                    isUpDateFlg = False
                End If
                ' Focus is put back on the slip number whether or not an earlier slip was loaded,
                ' including after add mode was cancelled.
                Call Me.txtDenpyoNumber.Select()
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("伝票番号でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "伝票日付"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtDenpyoDateMonth_KeyExit()
    ''' 機能      ：伝票日付（月）の場所にフォーカス当たったとき
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtDenpyoDateMonth.KeyExit
        Try
            ' The month part is checked like the slip number, comparing CalculateValue with the
            ' Pre control, in update mode on Enter only.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreDenpyoDateMonth.CalculateValue <> txtDenpyoDateMonth.CalculateValue Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtDenpyoDateMonth.SetError(msgTitle, msgContents)

                    Call Me.txtDenpyoDateMonth.Focus()

                    ' Returning here skips the amount-area control below while the field is in
                    ' error. For every other key, and for any key in add mode,
                    ' KingakuAreaControl(False, True, False) runs.
                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("伝票日付(月)でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtDenpyoDateDay_KeyExit()
    ''' 機能      ：伝票日付（日）の場所にフォーカス当たったときの処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateDay_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtDenpyoDateDay.KeyExit
        Try
            ' The day part follows the same rule as the month part: a mismatched Enter in update
            ' mode stops here, and every other case goes on to the amount-area control.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreDenpyoDateDay.CalculateValue <> txtDenpyoDateDay.CalculateValue Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtDenpyoDateDay.SetError(msgTitle, msgContents)

                    Call Me.txtDenpyoDateDay.Focus()

                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("伝票日付(日)でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "住訳"

#Region "借方科目コード"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKariKamokuCode_KeyExit
    ''' 機能      ：借方科目コード入力欄でのキーイベント処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKariKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKariKamokuCode.KeyExit
        Try

            ' Account codes are compared as plain Text with no padding, so any difference in
            ' spaces also counts as a mismatch. A mismatch returns early, so no focus routing
            ' happens.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If uclPreKariKamokuCode.Text <> txtKariKamokuCode.Text Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKariKamokuCode.SetError(msgTitle, msgContents)

                    Call Me.txtKariKamokuCode.Focus()

                    Return
                End If
            End If

            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                ' In add mode focus goes to the first enabled field of sub-account, department and
                ' input division, falling back to the credit account code. In update mode
                ' SelectNextControl moves forward by tab order, including nested controls and
                ' wrapping at the end, skipping any control that cannot be selected.
                If Mode = True Then
                    '入力モードが追加モードの時

                    '補助科目コード有効時、フォーカス移動
                    If txtKariHojoCode.Enabled = True Then
                        txtKariHojoCode.Focus()
                        Return
                    End If

                    '部門コード有効時、フォーカス移動
                    If txtKariBumonCode.Enabled = True Then
                        txtKariBumonCode.Focus()
                        Return
                    End If

                    '入力区分フォーカス可能時、入力区分へフォーカス
                    If txtKariInputKbn.Enabled = True Then
                        txtKariInputKbn.Focus()
                        Return
                    End If

                    '次のコントロールへフォーカスを合わせる
                    txtKashiKamokuCode.Focus()

                Else
                    '入力モードが更新モードの時

                    Me.SelectNextControl(Me.txtKariKamokuCode, True, True, True, True)

                End If

            End If


        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方科目コードでEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "借方補助科目コード"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKariHojoCode_KeyExit
    ''' 機能      ：借方補助科目コード入力欄でのキーイベントが発生した際の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKariHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKariHojoCode.KeyExit
        Try

            ' Both values are padded to three characters before the comparison, so trailing blanks
            ' up to that width are ignored: "1" and "1  " both become "1  " and match. Text longer
            ' than three characters is compared as it stands.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If uclPreKariHojoCode.Text.PadRight(3) <> txtKariHojoCode.Text.PadRight(3) Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKariHojoCode.SetError(msgTitle, msgContents)

                    ' No Return follows, so after a mismatch the code below still runs. The
                    ' add-mode routing is skipped because Mode is False, but the empty-field reset
                    ' can still apply.
                    Call Me.txtKariHojoCode.Focus()

                End If
            End If

            ' In add mode, Enter or Tab goes to the debit department, else to the input division,
            ' else to the credit account code, by whichever is enabled first. Afterwards, in
            ' either mode, Enter on an empty field sets the internal ID to 0 and refreshes the
            ' shown sub-account name from GetHojoName.
            If Mode = True Then
                '入力モードが追加モードの時

                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                    If txtKariBumonCode.Enabled = True Then
                        '借方部門コード有効時、フォーカス移動
                        txtKariBumonCode.Focus()
                    ElseIf txtKariInputKbn.Enabled = True Then
                        '借方入力区分フォーカス可能時、入力区分へフォーカス
                        txtKariInputKbn.Focus()
                    Else
                        '次のコントロールへフォーカスを合わせる
                        txtKashiKamokuCode.Focus()
                    End If

                End If

            End If

            '未入力状態でEnterキーが押下された？
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso txtKariHojoCode.Text.Equals(String.Empty) Then

                '補助コードの内部ID設定
                Call txtKariHojoCode.SetNaibuIDDBValue(0)
                '借方補助科目名設定
                txtKariHojoHyojiName.Text = txtKariHojoCode.GetHojoName()

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方補助科目コードでEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "借方部門コード"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKariBumonCode_KeyExit
    ''' 機能      ：借方部門コード入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKariBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKariBumonCode.KeyExit
        Try
            ' Department codes use the same three-character padding as sub-account codes. A
            ' mismatch only flags the field and keeps focus; this handler does no focus routing
            ' and no amount-area control.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If uclPreKariBumonCode.Text.PadRight(3) <> txtKariBumonCode.Text.PadRight(3) Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKariBumonCode.SetError(msgTitle, msgContents)

                    Call Me.txtKariBumonCode.Focus()

                End If
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方部門コードでEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "借方入力区分"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKariInputKbn_KeyExit
    ''' 機能      ：借方入力区分入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKariInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKariInputKbn.KeyExit
        Try

            ' The input division is compared as plain Text. A match, any key other than Enter, or
            ' add mode all lead on to the amount-area control.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreKariInputKbn.Text <> txtKariInputKbn.Text Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKariInputKbn.SetError(msgTitle, msgContents)

                    Call Me.txtKariInputKbn.Focus()

                    ' Returning here skips KingakuAreaControl, so the amount area is not
                    ' recalculated from a value that failed verification.
                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方入力区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "借方税率区分"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKariZeiritsuKbn_KeyExit
    ''' 機能      ：借方税率区分入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKariZeiritsuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKariZeiritsuKbn.KeyExit
        Try
            ' The tax-rate division is compared as plain Text. Only a mismatched Enter in update
            ' mode skips the amount-area control.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreKariZeiritsuKbn.Text <> txtKariZeiritsuKbn.Text Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKariZeiritsuKbn.SetError(msgTitle, msgContents)

                    Call Me.txtKariZeiritsuKbn.Focus()

                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方税率区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "借方課税区分"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKariKazeiKbn_KeyExit
    ''' 機能      ：借方課税区分入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKariKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKariKazeiKbn.KeyExit
        Try
            ' The taxation division is compared by Value in two steps. First, exactly one side
            ' being Nothing is a mismatch: a previous value of Nothing with a current value of 1
            ' fails here, while both Nothing passes on.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If (txtPreKariKazeiKbn.Value Is Nothing OrElse txtKariKazeiKbn.Value Is Nothing) Then
                    'いずれかに値が入っていない
                    If Not (txtPreKariKazeiKbn.Value Is Nothing AndAlso txtKariKazeiKbn.Value Is Nothing) Then
                        'エラー音
                        Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()
                        'エラーメッセージを表示
                        Call Me.txtKariKazeiKbn.SetError(msgTitle, msgContents)
                        Call Me.txtKariKazeiKbn.Focus()
                        Return
                    End If
                End If

                ' The second step converts both values with NullReplace.NInt and compares them as
                ' integers, so a previous 1 with a current 2 fails. When both are Nothing, each
                ' side gets the same input and this check passes.
                If NullReplace.NInt(txtPreKariKazeiKbn.Value) <> NullReplace.NInt(txtKariKazeiKbn.Value) Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKariKazeiKbn.SetError(msgTitle, msgContents)

                    Call Me.txtKariKazeiKbn.Focus()

                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方課税区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "借方請求区分"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKariSeikyuKbn_KeyExit
    ''' 機能      ：借方請求区分入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKariSeikyuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKariSeikyuKbn.KeyExit
        Try
            ' The billing division is compared as plain Text. A mismatched Enter in update mode
            ' returns before the amount-area control; every other case reaches it.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreKariSeikyuKbn.Text <> txtKariSeikyuKbn.Text Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKariSeikyuKbn.SetError(msgTitle, msgContents)

                    Call Me.txtKariSeikyuKbn.Focus()

                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方請求区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "貸方科目コード"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKashiKamokuCode_KeyExit
    ''' 機能      ：貸方科目コード入力欄でのキーイベント処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKashiKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKashiKamokuCode.KeyExit
        Try

            ' The credit account code is compared as plain Text, like the debit one, and a
            ' mismatch returns before any focus routing.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If uclPreKashiKamokuCode.Text <> txtKashiKamokuCode.Text Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKashiKamokuCode.SetError(msgTitle, msgContents)

                    Call Me.txtKashiKamokuCode.Focus()

                    Return
                End If
            End If


            ' In add mode focus goes to the first enabled credit sub-account, department or input
            ' division, falling back to the amount field. In update mode SelectNextControl moves
            ' forward by tab order with wrapping.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                If Mode = True Then
                    '入力モードが追加モードの時

                    '補助科目コード有効時、フォーカス移動
                    If txtKashiHojoCode.Enabled = True Then
                        txtKashiHojoCode.Focus()
                        Return
                    End If

                    '部門コード有効時、フォーカス移動
                    If txtKashiBumonCode.Enabled = True Then
                        txtKashiBumonCode.Focus()
                        Return
                    End If

                    '入力区分フォーカス可能時、入力区分へフォーカス
                    If txtKashiInputKbn.Enabled = True Then
                        txtKashiInputKbn.Focus()
                        Return
                    End If

                    '次のコントロールへフォーカスを合わせる
                    txtKingaku.Focus()

                Else
                    '入力モードが更新モードの時

                    Me.SelectNextControl(Me.txtKashiKamokuCode, True, True, True, True)

                End If

            End If


        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方科目コードでEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "貸方補助科目コード"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKashiHojoCode_KeyExit
    ''' 機能      ：貸方補助科目コード入力欄でのキーイベントが発生した際の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKashiHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKashiHojoCode.KeyExit
        Try

            ' The three-character padding makes trailing blanks within that width irrelevant, as
            ' on the debit side.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If uclPreKashiHojoCode.Text.PadRight(3) <> txtKashiHojoCode.Text.PadRight(3) Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKashiHojoCode.SetError(msgTitle, msgContents)

                    ' No Return follows, so after a mismatch the empty-field reset below can still
                    ' run; the add-mode routing is skipped because Mode is False.
                    Call Me.txtKashiHojoCode.Focus()

                End If
            End If

            ' In add mode, Enter or Tab goes to the credit department, else to the input division,
            ' else to the amount field. In either mode, Enter on an empty field then resets the
            ' internal ID to 0 and refreshes the shown name.
            If Mode = True Then
                '入力モードが追加モードの時

                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                    If txtKashiBumonCode.Enabled = True Then
                        '貸方部門コード有効時、フォーカス移動
                        txtKashiBumonCode.Focus()
                    ElseIf txtKashiInputKbn.Enabled = True Then
                        '貸方入力区分フォーカス可能時、入力区分へフォーカス
                        txtKashiInputKbn.Focus()
                    Else
                        '次のコントロールへフォーカスを合わせる
                        txtKingaku.Focus()
                    End If

                End If
            End If

            '未入力状態でEnterキーが押下された？
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso txtKashiHojoCode.Text.Equals(String.Empty) Then

                '補助コードの内部ID設定
                Call txtKashiHojoCode.SetNaibuIDDBValue(0)
                '貸方補助科目名設定
                txtKashiHojoHyojiName.Text = txtKashiHojoCode.GetHojoName()

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方補助科目コードでEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "貸方部門コード"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKashiBumonCode_KeyExit
    ''' 機能      ：貸方部門コード入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKashiBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKashiBumonCode.KeyExit
        Try

            ' The padded comparison matches the debit department. A mismatch only flags the field
            ' and keeps focus, and no other step follows in this handler.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If uclPreKashiBumonCode.Text.PadRight(3) <> txtKashiBumonCode.Text.PadRight(3) Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKashiBumonCode.SetError(msgTitle, msgContents)

                    Call Me.txtKashiBumonCode.Focus()

                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方部門コードでEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

#Region "貸方入力区分"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKashiInputKbn_KeyExit
    ''' 機能      ：貸方入力区分入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKashiInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKashiInputKbn.KeyExit
        Try

            ' The credit input division is compared as plain Text. A match or any non-Enter key
            ' leads on to the amount-area control.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreKashiInputKbn.Text <> txtKashiInputKbn.Text Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKashiInputKbn.SetError(msgTitle, msgContents)

                    Call Me.txtKashiInputKbn.Focus()

                    ' Returning skips KingakuAreaControl while the credit input division is in
                    ' error.
                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方入力区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "貸方税率区分"

    ''' <summary>
    ''' クラス名：frmZaiSwVerify
    ''' メソッド名：txtKashiZeiritsuKbn_KeyExit
    ''' 機能      ：貸方税率区分入力欄でのキーイベント発生時の処理
    ''' </summary>
    ''' <param name="sender">イベント元コントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKashiZeiritsuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtKashiZeiritsuKbn.KeyExit
        Try

            ' The credit tax-rate division is compared as plain Text. Only a mismatched Enter in
            ' update mode skips the amount-area control below.
            If Mode = False AndAlso e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) Then
                '入力データが更新の場合
                If txtPreKashiZeiritsuKbn.Text <> txtKashiZeiritsuKbn.Text Then
                    '入力データの前回値と現在値が異なる場合

                    'エラー音
                    Call Jalnorex.Ixvorio.Framework.UI.UIUtil.JalnorexBeep()

                    'エラーメッセージを表示
                    Call Me.txtKashiZeiritsuKbn.SetError(msgTitle, msgContents)

                    Call Me.txtKashiZeiritsuKbn.Focus()

                    ' Returning keeps focus on the field and leaves the amount area unchanged
                    ' until the value matches.
                    Return
                End If
            End If

            '金額欄制御
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方税率区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

End Class
