' Handles per-field keyboard and focus events on a journal verification form. When mode is False
' and the user leaves a field with the Down key, the KeyExit handlers compare the entry with its
' matching previous-data control. On a mismatch they beep, attach an error and put focus back on
' the field, and the credit tax and billing class handlers then refresh the amount area through
' KingakuAreaControl. Enter handlers record the focused field in activeFocus as an index from 0 to
' 19 and clear its error, while Leave and Validated handlers set it back to -1. Validated handlers
' for the date and debit account fields act only when Modified is set, recompute dependent
' controls, then clear Modified.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.Data
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexFormBase

Partial Public Class frmZaiSwVerify
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' The check runs only when mode is False and the exit key is Down; any other exit goes
    ''' straight to KingakuAreaControl. Example: a previous value of 1 with a current value of
    ''' Nothing raises the error, while both Nothing skips the null block and is decided by the NInt
    ''' comparison below.
    ''' </summary>
    Private Sub txtKashiKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKashiKazeiKbn.KeyExit
        Try
            If (mode = False) Then
                If e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Down) Then

                    ' 前データがnullの場合。
                    If (txtPreKashiKazeiKbn.Value Is Nothing OrElse txtKashiKazeiKbn.Value Is Nothing) Then

                        ' Validatedがスルーされるため
                        If Not (txtPreKashiKazeiKbn.Value Is Nothing AndAlso txtKashiKazeiKbn.Value Is Nothing) Then
                            ' Exactly one side is Nothing here, so the values cannot match; the
                            ' error is set and focus returned before KingakuAreaControl can run.
                            UIUtil.JalnorexBeep()
                            txtKashiKazeiKbn.SetError(msgTitle, msgContents)
                            txtKashiKazeiKbn.Focus()
                            Exit Sub
                        End If
                    End If

                    ' 前データの課税区分とOCR課税区分が一致している場合はスルー
                    If Not (NullReplace.NInt(txtPreKashiKazeiKbn.Value) = NullReplace.NInt(txtKashiKazeiKbn.Value)) Then
                        ' Both values pass through NullReplace.NInt so they are compared as
                        ' integers; Exit Sub keeps the amount area from being refreshed while this
                        ' field shows an error.
                        UIUtil.JalnorexBeep()
                        txtKashiKazeiKbn.SetError(msgTitle, msgContents)
                        txtKashiKazeiKbn.Focus()
                        Exit Sub
                    End If
                End If
            End If

            ' Reached on a match, when mode is True, or when the exit key is not Down.
            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            ' Any exception is shown in a message box instead of being propagated, so the key exit
            ' still completes.
            UIUtil.ShowErrorMessage("貸方課税区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the credit tax class handler, but compared on Text, so no null pre-check is
    ''' needed: in Visual Basic a Nothing string compares equal to an empty string.
    ''' </summary>
    Private Sub txtKashiSeikyuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKashiSeikyuKbn.KeyExit
        Try
            If (mode = False) Then
                If e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Down) Then

                    ' 前データの請求区分とOCR請求区分が一致している場合はスルー
                    If Not (txtPreKashiSeikyuKbn.Text = txtKashiSeikyuKbn.Text) Then
                        UIUtil.JalnorexBeep()
                        txtKashiSeikyuKbn.SetError(msgTitle, msgContents)
                        txtKashiSeikyuKbn.Focus()
                        Exit Sub
                    End If
                End If
            End If

            Call KingakuAreaControl(False, True, False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the class fields, a mismatch here does not Exit Sub, and no amount-area refresh
    ''' follows in either case.
    ''' </summary>
    Private Sub txtKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingaku.KeyExit
        Try

            If (mode = False) Then
                If e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Down) Then

                    ' 前データの金額とOCR金額が不一致の場合
                    If Not Object.Equals(txtPreKingaku.Value, txtKingaku.Value) Then
                        ' Object.Equals treats two Nothing values as a match and one Nothing as a
                        ' mismatch, so an amount left empty on both sides passes without error.
                        UIUtil.JalnorexBeep()
                        txtKingaku.SetError(msgTitle, msgContents)
                        txtKingaku.Focus()
                    End If

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Null handling is inline: both Nothing leaves with no error, one Nothing sets the error, and
    ''' Equals decides only when both hold values.
    ''' </summary>
    Private Sub txtShohizeigaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShohizeigaku.KeyExit
        Try
            If (mode = False) Then
                If e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Down) Then

                    If (txtPreShohizeigaku.Value Is Nothing OrElse txtShohizeigaku.Value Is Nothing) Then

                        ' Validatedがスルーされるため
                        If Not (txtPreShohizeigaku.Value Is Nothing AndAlso txtShohizeigaku.Value Is Nothing) Then
                            UIUtil.JalnorexBeep()
                            ' 不一致
                            txtShohizeigaku.SetError(msgTitle, msgContents)
                            txtShohizeigaku.Focus()
                        End If
                        ' Exit Sub covers both null cases, so the Equals call below is never made
                        ' on a Nothing receiver.
                        Exit Sub
                    Else
                        ' 前データの消費税額とOCR消費税額とが一致している場合はスルー
                        If (txtPreShohizeigaku.Value).Equals(txtShohizeigaku.Value) Then
                        Else
                            ' Example: a previous value of 800 and a current value of 80 are not
                            ' equal, so the field beeps, shows the error and keeps focus.
                            UIUtil.JalnorexBeep()

                            ' 不一致
                            txtShohizeigaku.SetError(msgTitle, msgContents)
                            txtShohizeigaku.Focus()
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The two summary fields are checked in order and only the first mismatch is reported; both
    ''' errors are placed on txtTekiyo, not on the extended summary control.
    ''' </summary>
    Private Sub txtTekiyo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTekiyo.KeyExit
        Try
            If (mode = False) Then
                If e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Down) Then

                    '' 前データの摘要とOCR摘要が不一致の場合
                    If (txtPreTekiyo.Text <> txtTekiyo.Text) Then
                        UIUtil.JalnorexBeep()
                        ' 不一致
                        txtTekiyo.SetError(msgTitle, msgContents)
                        txtTekiyo.Focus()
                    ElseIf (txtPreKakuchoTekiyo.Text <> txtKakuchoTekiyo.Text) Then
                        ' Reached only when the summary text matches; the extended summary
                        ' mismatch reuses the same message with an extra line appended, so the two
                        ' cases show different text.
                        UIUtil.JalnorexBeep()
                        ' 不一致
                        txtTekiyo.SetError(msgTitle, msgContents & vbCrLf & "(帳簿のみ保存の特例)")
                        txtTekiyo.Focus()
                    End If

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要でEnterが押されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "Enterイベント"
    ''' <summary>
    ''' Each Enter handler stores a fixed index for its field in activeFocus, from 0 here to 19 for
    ''' the summary, and removes any error from an earlier check so it does not linger while the
    ''' user edits.
    ''' </summary>
    Private Sub txtDenpyoNumber_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoNumber.Enter
        Try
            activeFocus = 0

            txtDenpyoNumber.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoDateMonth.Enter
        Try
            activeFocus = 1

            txtDenpyoDateMonth.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateDay_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoDateDay.Enter
        Try
            activeFocus = 2

            txtDenpyoDateDay.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKariKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariKamokuCode.Enter
        Try
            activeFocus = 3

            txtKariKamokuCode.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードに入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The sub account control is given the parent account's internal ID on entry, before any
    ''' lookup by the user.
    ''' </summary>
    Private Sub txtKariHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariHojoCode.Enter
        Try
            ' 新規入力：借方科目の選択された行の内部IDを取得し,補助科目コードにセット
            ' 前データ参照：借方科目の選択された行の内部IDを取得し,補助科目コードにセット
            Dim naibuId As Integer

            ' The source depends on mode: the entry account control in mode True, the
            ' previous-data account control otherwise, so in verification the sub account follows
            ' the previous data's account.
            If mode = True Then
                naibuId = txtKariKamokuCode.GetKamokuNaibuID()
            Else
                naibuId = uclPreKariKamokuCode.GetKamokuNaibuID()
            End If

            ' A result of -1 from GetKamokuNaibuID is stored as 0; any other value, for example
            ' 42, is stored unchanged.
            If naibuId.Equals(-1) Then
                txtKariHojoCode.KamokuNaibuID = 0
            Else
                txtKariHojoCode.KamokuNaibuID = naibuId
            End If

            activeFocus = 4

            txtKariHojoCode.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助科目コードに入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKariBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariBumonCode.Enter
        Try
            activeFocus = 5

            txtKariBumonCode.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードに入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKariInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariInputKbn.Enter
        Try
            activeFocus = 6

            txtKariInputKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKariZeiritsuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariZeiritsuKbn.Enter
        Try
            activeFocus = 7

            txtKariZeiritsuKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKariKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariKazeiKbn.Enter
        Try
            activeFocus = 8

            txtKariKazeiKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKariSeikyuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariSeikyuKbn.Enter
        Try
            activeFocus = 9

            txtKariSeikyuKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKashiKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKashiKamokuCode.Enter
        Try
            activeFocus = 10

            txtKashiKamokuCode.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コードに入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the debit sub account Enter handler for the credit side, reading the credit account
    ''' controls and using index 11.
    ''' </summary>
    Private Sub txtKashiHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKashiHojoCode.Enter
        Try
            ' 新規入力：貸方科目の選択された行の内部IDを取得し,補助科目コードにセット
            ' 前データ参照：貸方科目の選択された行の内部IDを取得し,補助科目コードにセット
            Dim naibuId As Integer

            If mode = True Then
                naibuId = txtKashiKamokuCode.GetKamokuNaibuID()
            Else
                naibuId = uclPreKashiKamokuCode.GetKamokuNaibuID()
            End If

            If naibuId.Equals(-1) Then
                txtKashiHojoCode.KamokuNaibuID = 0
            Else
                txtKashiHojoCode.KamokuNaibuID = naibuId
            End If

            activeFocus = 11

            txtKashiHojoCode.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方補助科目コードに入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKashiBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKashiBumonCode.Enter
        Try
            activeFocus = 12

            txtKashiBumonCode.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードに入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKashiInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKashiInputKbn.Enter
        Try
            activeFocus = 13

            txtKashiInputKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKashiZeiritsuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKashiZeiritsuKbn.Enter
        Try
            activeFocus = 14

            txtKashiZeiritsuKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKashiKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKashiKazeiKbn.Enter
        Try
            activeFocus = 15

            txtKashiKazeiKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKashiSeikyuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKashiSeikyuKbn.Enter
        Try
            activeFocus = 16

            txtKashiSeikyuKbn.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKingaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku.Enter
        Try
            activeFocus = 17

            txtKingaku.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtShohizeigaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShohizeigaku.Enter
        Try
            activeFocus = 18

            txtShohizeigaku.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTekiyo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTekiyo.Enter
        Try
            activeFocus = 19

            txtTekiyo.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要に入ってきた場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "上書きチェックボックス切換え時処理制御"

    ''' <summary>
    ''' Space flips IsOverWrite only when UseOverWrite is set; otherwise the key is left to the
    ''' control.
    ''' </summary>
    Private Sub txtShohizeigaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShohizeigaku.KeyDown
        Try
            If e.KeyCode = Keys.Space Then
                If txtShohizeigaku.UseOverWrite Then
                    txtShohizeigaku.IsOverWrite = Not (txtShohizeigaku.IsOverWrite)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額でキー押下した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' While isOvweWriteEventDisabled is True, changes to the overwrite state skip the refresh;
    ''' otherwise KingakuAreaControl runs with its third argument True, unlike the KeyExit calls.
    ''' </summary>
    Private Sub txtShohizeigaku_OverWriteCheckedChanged() Handles txtShohizeigaku.OverWriteCheckedChanged
        Try
            If (isOvweWriteEventDisabled) Then
                Exit Sub
            End If

            KingakuAreaControl(False, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の上書き切換え時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Leaveイベント"

    ''' <summary>
    ''' One handler resets activeFocus to -1 for most fields; the account and sub account code
    ''' fields and both tax class fields are not listed, and the code fields reset it in their
    ''' Validated handlers, only when Modified is set.
    ''' </summary>
    Private Sub txtDenpyoNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku.Leave, txtDenpyoNumber.Leave, txtDenpyoDateMonth.Leave, txtDenpyoDateDay.Leave, txtKashiInputKbn.Leave, txtKariInputKbn.Leave, txtKariZeiritsuKbn.Leave, txtKashiZeiritsuKbn.Leave, txtKariSeikyuKbn.Leave, txtKashiSeikyuKbn.Leave, txtTekiyo.Leave, txtKariBumonCode.Leave, txtKashiBumonCode.Leave, txtShohizeigaku.Leave
        Try
            activeFocus = -1

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ベリファイ項目から移動するときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Validatedイベント"

    ''' <summary>
    ''' Skipping unmodified values means passing through the month without editing does not re-run
    ''' SetInputAreaEnable or reset activeFocus.
    ''' </summary>
    Private Sub txtDenpyoDateMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoDateMonth.Validated
        Try
            If Not (txtDenpyoDateMonth.Modified) Then
                Exit Sub
            End If

            If mode = True Then
                ' Input area enablement is recomputed from the date returned by
                ' GetDenpyoDateShiwakeAdd only in mode True; in mode False only activeFocus and
                ' Modified are reset.
                Call SetInputAreaEnable(GetDenpyoDateShiwakeAdd)
            End If

            activeFocus = -1

            ' Clearing Modified makes the next Validated exit early unless the value is edited
            ' again.
            txtDenpyoDateMonth.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)の検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the month handler, applied to the day field.
    ''' </summary>
    Private Sub txtDenpyoDateDay_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoDateDay.Validated
        Try
            If Not (txtDenpyoDateDay.Modified) Then
                Exit Sub
            End If

            If mode = True Then
                Call SetInputAreaEnable(GetDenpyoDateShiwakeAdd)
            End If

            activeFocus = -1

            txtDenpyoDateDay.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)の検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: tax class defaults, then clearing sub account and department,
    ''' then re-enabling them from the selected account, then the display name and special note.
    ''' </summary>
    Private Sub txtKariKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariKamokuCode.Validated
        Try
            If Not (txtKariKamokuCode.Modified) Then
                Exit Sub
            End If

            ' 新規入力時 自動ヒット処理
            If (mode = True) Then
                ' The tax setting is looked up for the current voucher date, so the exempt check
                ' follows whatever date is entered.
                Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(GetDenpyoDateShiwakeAdd)

                '非免税事業者の場合
                If shohizeiInfo.IsMenzei = False Then
                    ' 課税区分・税率区分・入力区分 自動ヒット処理(借方.科目変更)
                    Call ShiwakeShohizeiKbnDefault(KariKashiKbn.Karikata, CodeUpdateKbn.Kamoku)
                End If

            End If

            ' 補助科目コードを未入力にし、使用不可にする
            txtKariHojoCode.Enabled = False
            ' A changed account makes any sub account and department already entered stale, so
            ' both are cleared and disabled first and re-enabled only by the checks below.
            txtKariHojoCode.Text = String.Empty
            txtKariHojoHyojiName.Text = String.Empty
            ' 部門コードを未入力にし、使用不可にする
            txtKariBumonCode.Enabled = False
            txtKariBumonCode.Text = String.Empty

            ' 借方科目コードの補助使用区分を取得
            If Not (IsDBNull(txtKariKamokuCode.DBValue)) Then
                ' If DBValue is DBNull this block is skipped, and the sub account stays disabled
                ' from the step above.
                If (txtKariKamokuCode.GetHojoUseKbn()) Then
                    ' 補助使用区分が非0の場合、補助科目コードを使用可能にする
                    txtKariHojoCode.Enabled = True
                Else
                    ' 補助使用区分=0の場合、補助科目コードを使用不可にする
                    txtKariHojoCode.Enabled = False
                End If
            End If

            ' 借方科目コードの表示用科目名称を取得
            Dim tmpName As String = txtKariKamokuCode.GetKamokuname()

            If (tmpName Is Nothing) Then
                ' A Nothing name is shown as an empty string.
                txtKariKamokuHyojiName.Text = String.Empty
            Else
                txtKariKamokuHyojiName.Text = tmpName
            End If

            ' 借方の科目の部門管理区分、使用区分により、使用可不可を制御する
            Dim karikamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = txtKariKamokuCode.GetSelectRow()

            If karikamokuRow IsNot Nothing Then
                ' The flag in the first M_ZaiBasicInfo row and the account row's own flag must
                ' both be set, for departments or for projects. Example: department management on
                ' but BumonShiyoKbn off, with project management and ProjectShiyoKbn both on,
                ' still enables the field.
                If ((basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True AndAlso karikamokuRow.BumonShiyoKbn = True) OrElse _
                    ((basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True AndAlso karikamokuRow.ProjectShiyoKbn = True))) Then
                    ' 科目が部門・プロジェクト管理区分=1 OR 使用区分=1の場合、
                    ' かつ科目が使用区分(部門・プロジェクトの使用)=1の場合、部門コードを使用可能にする
                    SetBumonDisplayMode(txtKariKamokuCode, txtKariBumonCode)
                    txtKariBumonCode.Enabled = True
                Else
                    ' 科目が部門・プロジェクト管理区分=0 OR 使用区分=0の場合、部門コードを使用不可にする
                    txtKariBumonCode.Enabled = False
                End If
            Else
                ' 科目が選択されていない場合(一覧から選択せずに入力している場合)、部門コードを使用不可にする
                txtKariBumonCode.Enabled = False
            End If

            ' 特例用備考欄の表示
            If (mode = True AndAlso karikamokuRow IsNot Nothing) Then
                ' Runs only in mode True and only when the account came from a selected row;
                ' otherwise SetTokureiName is not called.
                Call SetTokureiName(karikamokuRow.SeikyuKbn, karikamokuRow.TokureiName)
            End If

            activeFocus = -1

            ' Clearing Modified here makes later validations skip all of the above until the code
            ' is edited again.
            txtKariKamokuCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードの検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the debit account handler with the defaults keyed as a sub account change;
    ''' department enablement is left untouched.
    ''' </summary>
    Private Sub txtKariHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKariHojoCode.Validated
        Try
            If Not (txtKariHojoCode.Modified) Then
                Exit Sub
            End If
            ' 新規入力時 自動ヒット処理

            If (mode = True) Then
                Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(GetDenpyoDateShiwakeAdd)

                '非免税事業者の場合
                If shohizeiInfo.IsMenzei = False Then
                    ' 課税区分・税率区分・入力区分 自動ヒット処理(借方.補助変更)
                    Call ShiwakeShohizeiKbnDefault(KariKashiKbn.Karikata, CodeUpdateKbn.Hojo)
                End If
            End If

            ''借方補助科目コードの表示用科目名称を取得
            Dim tmpName As String = txtKariHojoCode.GetHojoName()

            If (tmpName Is Nothing) Then
                txtKariHojoHyojiName.Text = String.Empty
            Else
                txtKariHojoHyojiName.Text = tmpName
            End If

            ' 特例用備考欄の表示
            If (mode = True) Then
                ' In mode True, the selected sub account row's billing class and special note name
                ' are passed to SetTokureiName; nothing is passed when no row is selected.
                Dim kariHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = txtKariHojoCode.GetSelectRow()
                If (kariHojoRow IsNot Nothing) Then
                    Call SetTokureiName(kariHojoRow.SeikyuKbn, kariHojoRow.TokureiName)
                End If
            End If

            activeFocus = -1

            txtKariHojoCode.Modified = False

        Catch ex As Exception
            ' Any exception is shown in a message box, and in that case Modified stays set, so the
            ' next validation runs these steps again.
            UIUtil.ShowErrorMessage("借方補助科目コードの検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
