' Handles focus and key events for the from/to range pairs on this display-instruction form:
' credit account with sub-account, slip number, amount, department code and tax category, plus a
' single display account for compressed totals. Enter events turn the function keys and guide on
' through EnabledFunction_Guide, and Leave events turn them off through DisabledFunction_Guide, so
' they are only available while focus is in these controls. Pressing Enter on an empty "from"
' field clears both ends and jumps past the "to" field. Pressing Enter on an empty "to" field
' copies the "from" value into it. Every handler catches its own exceptions and reports them with
' UIUtil.ShowErrorMessage, so a failure never escapes the event.
#Region " 使用したネームスペース"

Imports Jalnorex.Ixvorio.Framework.UI

#End Region

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

#Region " フォーム側イベント処理 "

    ''' <summary>
    ''' 貸方科目(自) 科目コードからキー押下でフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoFrom.KamokuKeyExit
        ' Only the Enter key combined with an account code of -1 (treated as empty) does anything
        ' here. Other keys and non-empty codes leave both controls untouched.
        Try
            'フォーカスが外れたキーがENTERキーの場合、且つ空の場合はグレーロウを許可する
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' Example: the user blanks the from account and presses Enter. The kamoku and hojo
                ' internal IDs of both the from and the to control become -1, both error marks are
                ' cleared, and focus moves on.
                If Me.uclKashiKamokuHojoFrom.KamokuCode = -1 Then
                    '科目内部ID、補助内部IDに-1を設定する
                    Me.uclKashiKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)
                    Me.uclKashiKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)

                    '科目内部ID、補助内部IDに-1を設定する
                    Me.uclKashiKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
                    ' The to side is reset together with the from side, so the range cannot keep
                    ' an upper bound while its lower bound is empty.
                    Me.uclKashiKamokuHojoTo.SetHojoNaibuIDDBValue(-1)

                    'エラークリア
                    Me.uclKashiKamokuHojoFrom.ClearError()
                    ' Errors are cleared on both ends because either one may still show a mark
                    ' from earlier input. Focus then moves forward in tab order starting from
                    ' pnlKessanShiwakeKbn, wrapping if needed, so the to control is skipped.
                    Me.uclKashiKamokuHojoTo.ClearError()

                    '次のコントロールへ遷移
                    Me.SelectNextControl(Me.pnlKessanShiwakeKbn, True, True, True, True)

                End If
            End If
        Catch ex As Exception
            ' The exception is shown with an OK button and an error icon, and the handler then
            ' returns without rethrowing.
            UIUtil.ShowErrorMessage("貸方科目(自) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(自)からフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoFrom.Leave
        ' The to control's Enabled state follows the from control's sub-account internal ID. When
        ' GetHojoNaibuID returns 0, to is disabled and reset; otherwise it is enabled. Each branch
        ' acts only when the Enabled state actually changes, so repeated Leave events do not
        ' repeat the reset or the focus move.
        Try
            ' Trace: from reports a hojo ID of 0 and to is enabled, so to is disabled and both of
            ' its internal IDs are set to -1.
            If Me.uclKashiKamokuHojoFrom.GetHojoNaibuID() = 0 Then
                If Me.uclKashiKamokuHojoTo.Enabled = True Then
                    '貸方科目(至)を入力不可にする
                    Me.uclKashiKamokuHojoTo.Enabled = False

                    ' 貸方科目(至)の内部IDに-1を設定する
                    Me.uclKashiKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
                    ' Disabling to without resetting its IDs would leave a stale range end hidden
                    ' in a control the user can no longer edit.
                    Me.uclKashiKamokuHojoTo.SetHojoNaibuIDDBValue(-1)

                    'アクティブコントロールが貸方科目(至)で、フォーカスが外れる時に次のコントロールに遷移する
                    If Me.ActiveControl Is Me.uclKashiKamokuHojoTo Then
                        ' If focus had already landed in the control that was just disabled, focus
                        ' is pushed on to the next tab stop so it does not stay on a disabled
                        ' control.
                        Me.SelectNextControl(Me.uclKashiKamokuHojoTo, True, True, True, True)
                    End If
                End If
            Else
                ' This branch re-enables to only if it is currently disabled.
                If Me.uclKashiKamokuHojoTo.Enabled = False Then
                    '貸方科目(至)を入力可にする
                    Me.uclKashiKamokuHojoTo.Enabled = True

                    '科目が入力されていれば補助項目にフォーカスする
                    If Me.uclKashiKamokuHojoFrom.GetKamokuNaibuID <> -1 Then
                        ' Focus moves forward only when the from account internal ID is not -1.
                        ' With an empty account, focus is left where the user sent it.
                        Me.SelectNextControl(Me.uclKashiKamokuHojoFrom, True, True, True, True)
                    End If
                End If
            End If

            'ファンクション、ガイドを使用不可にする
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(自)でポップアップガイドを選択した時に入力点滅カーソルを次の項目に移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_GuideSelected() Handles uclKashiKamokuHojoFrom.GuideSelected
        ' After a pick from the popup guide, focus advances immediately, so the user does not have
        ' to press Enter to confirm the choice.
        Try
            '次の項目にフォーカスを移動
            Me.SelectNextControl(Me.uclKashiKamokuHojoFrom, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)でポップアップガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)にフォーカスされた時にファンクション、ガイドを使用可能にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoTo.Enter
        ' Pairs with uclKashiKamokuHojoTo_Leave, which turns the function keys and guide back off.
        Try
            '　ファンクション、ガイドを使用可能にする
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至)にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至) 科目コードからキー押下でフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoTo.KamokuKeyExit
        ' On Enter with the to account empty (-1) and the from account filled, both the account
        ' code and the sub-account code are copied from from.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '科目コードが空の場合、貸方科目(自)の科目コードをコピーする
                If Me.uclKashiKamokuHojoTo.KamokuCode = -1 AndAlso _
                    Me.uclKashiKamokuHojoFrom.KamokuCode <> -1 Then

                    ' Example: from holds account 100 with sub-account "01" and to is empty. After
                    ' Enter, to holds 100 / "01", which turns the range into a single account.
                    Me.uclKashiKamokuHojoTo.KamokuCode = Me.uclKashiKamokuHojoFrom.KamokuCode
                    ' The sub-account code is copied together with the account code so the copied
                    ' pair stays consistent.
                    Me.uclKashiKamokuHojoTo.HojoCode = Me.uclKashiKamokuHojoFrom.HojoCode
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至) 補助コードからキー押下でフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoTo.HojoKeyExit
        ' This fills an empty to sub-account only when both ends hold the same account code. With
        ' different accounts, the empty sub-account is kept as entered.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '補助コードが空の場合、貸方科目(自)の補助コードをコピーする
                If Me.uclKashiKamokuHojoTo.HojoCode.Equals(String.Empty) AndAlso _
                    Me.uclKashiKamokuHojoFrom.KamokuCode = Me.uclKashiKamokuHojoTo.KamokuCode Then
                    ' Example: from is 100/"01" and to is 100/"". After Enter on the to
                    ' sub-account, to becomes 100/"01". If to were 200/"", nothing would change.
                    Me.uclKashiKamokuHojoTo.HojoCode = Me.uclKashiKamokuHojoFrom.HojoCode
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至) 補助コードからキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)からフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoTo.Leave
        ' Pairs with uclKashiKamokuHojoTo_Enter, which turned the function keys and guide on.
        Try
            'ファンクション、ガイドを使用不可にする
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至)からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)でポップアップガイドを選択した時に入力点滅カーソルを次の項目に移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_GuideSelected() Handles uclKashiKamokuHojoTo.GuideSelected
        ' Same as the from guide handler: focus advances past the to control once a guide entry is
        ' chosen.
        Try
            '次の項目にフォーカスを移動
            Me.SelectNextControl(Me.uclKashiKamokuHojoTo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至)でポップアップガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票番号(自) キー押下でフォーカスが外れる時に入力チェックをする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberFrom.KeyExit
        ' Emptiness is tested on DisplayText, and only the Enter key triggers the reset. Tab or
        ' arrow exits leave the fields as they are.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.txtDenpyoNumberFrom.DisplayText.Equals(String.Empty) Then
                '伝票番号(自)と伝票番号(至)をクリア
                Me.txtDenpyoNumberFrom.Clear()
                ' Both slip-number ends are cleared so an old upper bound does not survive once
                ' the lower bound is removed.
                Me.txtDenpyoNumberTo.Clear()

                '伝票番号(自)と伝票番号(至)のエラー項目をクリア
                Me.txtDenpyoNumberFrom.ClearError()
                ' After the errors are cleared, focus is set directly to txtKingakuFrom instead of
                ' following tab order, so the to field is skipped.
                Me.txtDenpyoNumberTo.ClearError()

                '金額(自)にフォーカス設定
                Me.txtKingakuFrom.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(自)からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票番号(至) キー押下でフォーカスが外れる時に入力チェックをする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberTo.KeyExit
        Try
            ' If to is empty on Enter, it takes the DBValue of from. For example, from 1500 and to
            ' blank gives to 1500, a range of one slip. If from is also empty, its empty value is
            ' copied as well.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.txtDenpyoNumberTo.DisplayText.Equals(String.Empty) Then
                '伝票番号(至)に伝票番号(自)を設定する
                Me.txtDenpyoNumberTo.DBValue = Me.txtDenpyoNumberFrom.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(至)からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金額(自) キー押下でフォーカスが外れる時に入力チェックをする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingakuFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingakuFrom.KeyExit
        Try
            ' Same reset pattern as the slip-number pair: both amount ends and their errors are
            ' cleared, and focus jumps straight to txtTekiyo1.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.txtKingakuFrom.DisplayText.Equals(String.Empty) Then
                '金額範囲(自)と金額範囲(至)をクリア
                Me.txtKingakuFrom.Clear()
                Me.txtKingakuTo.Clear()

                '金額(自)と金額(至)のエラー項目をクリア
                Me.txtKingakuFrom.ClearError()
                Me.txtKingakuTo.ClearError()

                '摘要1にフォーカス設定
                Me.txtTekiyo1.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(自)からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金額(至) キー押下でフォーカスが外れる時に入力チェックをする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingakuTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingakuTo.KeyExit
        Try
            ' Example: amount from 10000 and to blank. Pressing Enter sets to 10000, so only that
            ' exact amount matches.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.txtKingakuTo.DisplayText.Equals(String.Empty) Then
                '金額(至)に金額(自)を設定する
                Me.txtKingakuTo.DBValue = Me.txtKingakuFrom.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(至)からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(自)にフォーカスされた時にファンクション、ガイドを使用可能にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeFrom.Enter
        ' Pairs with uclBumonCodeFrom_Leave, which turns the function keys and guide back off.
        Try
            '　ファンクション、ガイドを使用可能にする
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(自) キー押下で入力チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeFrom.KeyExit
        ' Emptiness is judged here by the Text property. Both ends are set to DBNull.Value rather
        ' than cleared, and focus goes directly to cboInputKariKashiKbn.
        Try
            'フォーカスが外れたキーがENTERキーの場合、且つ空の場合はグレーロウを許可する
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Enter) AndAlso (Me.uclBumonCodeFrom.Text.Equals(String.Empty)) Then
                '部門コード(自)、部門コード(至)をDBNULLに設定する
                Me.uclBumonCodeFrom.DBValue = DBNull.Value
                Me.uclBumonCodeTo.DBValue = DBNull.Value

                'エラークリア
                Me.uclBumonCodeFrom.ClearError()
                Me.uclBumonCodeTo.ClearError()

                '次のコントロールへ遷移
                Me.cboInputKariKashiKbn.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(自)からフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeFrom.Leave
        Try
            ' Mirrors the credit-account Leave logic. A department internal ID of 0 disables to
            ' and sets its single internal ID to -1; any other ID re-enables to only if it is
            ' disabled.
            If Me.uclBumonCodeFrom.GetBumonNaibuID() = 0 Then
                If Me.uclBumonCodeTo.Enabled = True Then
                    '部門コード(至)を入力不可にする
                    Me.uclBumonCodeTo.Enabled = False

                    ' 部門コード(至)内部IDに-1を設定する
                    Me.uclBumonCodeTo.SetNaibuIDDBValue(-1)

                    'アクティブコントロールが部門コード(至)で、フォーカスが外れる時に次のコントロールに遷移する
                    If Me.ActiveControl Is Me.uclBumonCodeTo Then
                        ' Moves focus off the department to control if it was the active control
                        ' when it was disabled.
                        Me.SelectNextControl(Me.uclBumonCodeTo, True, True, True, True)
                    End If
                End If
            Else
                If Me.uclBumonCodeTo.Enabled = False Then
                    '部門コード(至)を入力可にする
                    Me.uclBumonCodeTo.Enabled = True

                    '部門コード(自)が入力されている場合
                    If Me.uclBumonCodeFrom.GetBumonNaibuID() <> -1 Then
                        ' Instead of moving focus, this posts 貸借対照表ToF5イベントハンドラを設定 through
                        ' BeginInvoke. The call therefore runs after the current Leave processing
                        ' has returned, not inside the focus change.
                        Me.BeginInvoke(New MethodInvoker(AddressOf 貸借対照表ToF5イベントハンドラを設定))
                    End If
                End If
            End If

            'ファンクション、ガイドを使用不可にする
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            ' As in the other Leave handlers, an exception here is reported but does not stop the
            ' focus change.
            UIUtil.ShowErrorMessage("部門コード(自)からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(自)でポップアップガイドを選択した時に入力点滅カーソルを次の項目に移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclBumonCodeFrom.GuideSelected
        ' The selected DataSet is not read here; choosing a guide entry only moves focus forward.
        Try
            '次の項目にフォーカスを移動
            Me.SelectNextControl(Me.uclBumonCodeFrom, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)でポップアップガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(至)にフォーカスされた時にファンクション、ガイドを使用可能にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeTo.Enter
        Try
            '　ファンクション、ガイドを使用可能にする
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(至) キー押下でフォーカスが外れる時に入力チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeTo.KeyExit
        ' On Enter with empty Text, to takes from's DBValue. If from was set to DBNull by its own
        ' empty-Enter path, to becomes DBNull as well.
        Try
            'フォーカスが外れたキーがENTERキーの場合、且つ空の場合はグレーロウを許可する
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Enter) AndAlso (Me.uclBumonCodeTo.Text.Equals(String.Empty)) Then
                '部門コード(至)に部門コード(自)を設定する
                Me.uclBumonCodeTo.DBValue = Me.uclBumonCodeFrom.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(至)からフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeTo.Leave
        ' Pairs with uclBumonCodeTo_Enter, which turned the function keys and guide on.
        Try
            'ファンクション、ガイドを使用不可にする
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(至)でポップアップガイドを選択した時に入力点滅カーソルを次の項目に移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclBumonCodeTo.GuideSelected
        ' Moves focus forward from the department to control after a guide selection.
        Try
            '次の項目にフォーカスを移動
            Me.SelectNextControl(Me.uclBumonCodeTo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)でポップアップガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分(自)にフォーカスされた時にファンクション、ガイドを使用可能にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKazeiKbnFrom.Enter
        ' Pairs with uclKazeiKbnFrom_Leave, which turns the function keys and guide back off.
        Try
            '　ファンクション、ガイドを使用可能にする
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分(自) キー押下でフォーカスが外れる時に入力チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKazeiKbnFrom.KeyExit
        ' Unlike the other pairs, emptiness is tested on DBValue being DBNull.Value, not on the
        ' text. Focus then goes directly to cboSeikyuKariKashiKbn.
        Try
            'フォーカスが外れたキーがENTERキーの場合、且つ空の場合はグレーロウを許可する
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Enter) AndAlso (Me.uclKazeiKbnFrom.DBValue Is DBNull.Value) Then
                '課税区分(自)、課税区分(至)をDBNULLに設定する
                Me.uclKazeiKbnFrom.DBValue = DBNull.Value
                ' The to end is also set to DBNull so the tax-category range cannot keep an upper
                ' bound without a lower one.
                Me.uclKazeiKbnTo.DBValue = DBNull.Value

                'エラークリア
                Me.uclKazeiKbnFrom.ClearError()
                Me.uclKazeiKbnTo.ClearError()

                '次のコントロールへ遷移
                Me.cboSeikyuKariKashiKbn.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分(自)からフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKazeiKbnFrom.Leave
        ' Tax category from has no Enabled toggling for its to control, unlike the account and
        ' department pairs; leaving it only turns the function keys and guide off.
        Try
            'ファンクション、ガイドを使用不可にする
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 課税区分(自)でポップアップガイドを選択した時に入力点滅カーソルを次の項目に移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKazeiKbnFrom.GuideSelected
        ' Focus moves forward from the tax category from control after a guide selection.
        Try
            '次の項目にフォーカスを移動
            Me.SelectNextControl(Me.uclKazeiKbnFrom, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)でポップアップガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分(至)にフォーカスされた時にファンクション、ガイドを使用可能にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKazeiKbnTo.Enter
        ' Pairs with uclKazeiKbnTo_Leave, which turns the function keys and guide back off.
        Try
            '　ファンクション、ガイドを使用可能にする
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 課税区分(至) キー押下でフォーカスが外れる時に入力チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKazeiKbnTo.KeyExit
        ' An empty (DBNull) to takes from's DBValue. When from is also DBNull, to simply stays
        ' DBNull.
        Try
            'フォーカスが外れたキーがENTERキーの場合、且つ空の場合はグレーロウを許可する
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Enter) AndAlso (Me.uclKazeiKbnTo.DBValue Is DBNull.Value) Then
                '課税区分(至)に課税区分(自)を設定する
                Me.uclKazeiKbnTo.DBValue = Me.uclKazeiKbnFrom.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)からキー入力での遷移時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分(至)からフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKazeiKbnTo.Leave
        ' Pairs with uclKazeiKbnTo_Enter, which turned the function keys and guide on.
        Try
            'ファンクション、ガイドを使用不可にする
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分(至)でポップアップガイドを選択した時に入力点滅カーソルを次の項目に移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnTo_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKazeiKbnTo.GuideSelected
        ' Moves focus forward from the tax category to control after a guide selection.
        Try
            '次の項目にフォーカスを移動
            Me.SelectNextControl(Me.uclKazeiKbnTo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)でポップアップガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#Region "圧縮合計表示用イベント"
    ''' <summary>
    ''' 合計表示科目にフォーカスされた時にファンクション、ガイドを使用可能にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclDisdlayKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclDisdlayKamokuCode.Enter
        ' The display account is a single field rather than a from/to pair, but it uses the same
        ' Enter/Leave switching of the function keys and guide.
        Try
            '　ファンクション、ガイドを使用可能にする
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("合計表示科目にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 合計表示科目を検証した後にラベルに科目名称を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclDisdlayKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclDisdlayKamokuCode.Validated
        ' Runs only after validation has succeeded, so the label reflects the accepted code.
        Try
            ' With empty text the label is blanked, so the name of a previously entered account is
            ' not left showing.
            If Me.uclDisdlayKamokuCode.Text.Equals(String.Empty) Then
                Me.lblHyojiName.Text = String.Empty
            Else
                ' Otherwise the label shows the account name returned by GetKamokuname.
                Me.lblHyojiName.Text = Me.uclDisdlayKamokuCode.GetKamokuname
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("合計表示科目を検証した後に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 合計表示科目からフォーカスが外れる時に入力チェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclDisdlayKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclDisdlayKamokuCode.Leave
        ' Pairs with uclDisdlayKamokuCode_Enter, which turned the function keys and guide on.
        Try
            'ファンクション、ガイドを使用不可にする
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("合計表示科目からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 合計表示科目でポップアップガイドを選択した時に入力点滅カーソルを次の項目に移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclDisdlayKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclDisdlayKamokuCode.GuideSelected
        ' Moves focus forward from the display account after a guide selection, matching the other
        ' guide handlers.
        Try
            '次の項目にフォーカスを移動
            Me.SelectNextControl(Me.uclDisdlayKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("合計表示科目でポップアップガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#End Region

End Class
