' Handles focus movement, validation and carry-forward of values for the journal dictionary code,
' name and furigana fields and for the debit account, sub-account, department and input-category
' controls of the journal entry form. KeyExit handlers pick the next field and set
' isForwardTabMove; the receiving control's GotFocus clears that flag again. Modified is checked
' in Validating and reset in Validated, so an edit is checked before any refresh runs. When a
' field is left empty on a row whose CurrentMeisaiIndex is above 0, the value is copied from
' PreShiwakeDenpyo, the previous row. Every handler catches its own exceptions and reports them
' through UIUtil.ShowErrorMessage instead of letting them escape the event.
Option Explicit On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 仕訳入力クラスです。
''' </summary>
Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

    '--------------------------------------------------------------------------------------
    ' 仕訳辞書名
    '--------------------------------------------------------------------------------------
    ''' <summary>
    ''' 仕訳辞書名でEnterキーを押した際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub txtTorihikiTekiyoName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                            Handles txtTorihikiTekiyoName.Enter
        ' Clearing tmpFurigana on each entry means the Validated handler can only copy a reading
        ' stored after focus arrived this time, never one left over from an earlier visit to the
        ' name field.
        Try
            'フリガナの上書き防止用　※初期化
            Me.tmpFurigana = String.Empty

        Catch ex As Exception
            ' The exception is only reported; it is not rethrown, so the focus change that raised
            ' the event still completes.
            UIUtil.ShowErrorMessage("仕訳辞書名にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTorihikiTekiyoName_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                                Handles txtTorihikiTekiyoName.KeyExit
        Try
            ' Next or Down moves forward to the furigana box and Previous or Up moves back to the
            ' dictionary code. Any other exit key leaves focus to the control's own default
            ' behaviour.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '取引摘要名のKeyDownイベント発生時にフォーカスを移動する
                Me.txtTorihikiTekiyoNameFurigana.Focus()
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Previous OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '取引摘要名のKeyDownイベント発生時にフォーカスを移動する
                Me.txtJishoCode.Focus()
            Else
                '処理なし
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書名からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTorihikiTekiyoName_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTorihikiTekiyoName.Validated
        ' This handler runs only after the name was edited, and it resets Modified first, so a
        ' second Validated without a new edit does nothing. For example, if the name changes while
        ' the furigana box is empty and tmpFurigana holds a reading, that reading is copied in. If
        ' the furigana box already holds text, it is kept.
        Try
            '値に変更がない場合は何もしない
            If Not Me.txtTorihikiTekiyoName.Modified Then

                Exit Sub

            End If

            'Modifiedフラグをリセットする
            Me.txtTorihikiTekiyoName.Modified = False

            ' Only a truly empty string counts here, so furigana made of spaces is treated as user
            ' input and is not replaced.
            If (Me.txtTorihikiTekiyoNameFurigana.Text.Equals(String.Empty)) Then
                Me.txtTorihikiTekiyoNameFurigana.Text = Me.tmpFurigana

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書名の検証が終了した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '--------------------------------------------------------------------------------------
    ' 仕訳辞書名フリガナ
    '--------------------------------------------------------------------------------------
    Private Sub txtTorihikiTekiyoNameFurigana_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTorihikiTekiyoNameFurigana.KeyExit
        Try
            ' Next or Down moves on to the debit account code and Previous or Up returns to the
            ' name, which completes the code, name, furigana, account order.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                'フリガナのKeyDownイベント発生時にフォーカスを移動する
                Me.uclKariKamokuCode.Focus()

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Previous OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                'フリガナのKeyDownイベント発生時にフォーカスを移動する
                Me.txtTorihikiTekiyoName.Focus()

            Else
                '処理なし
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '--------------------------------------------------------------------------------------
    ' 仕訳辞書コード
    '--------------------------------------------------------------------------------------
    Private Sub txtJishoCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtJishoCode.Validating
        ' Unlike the debit code handlers, this Validating resets Modified itself and never sets
        ' e.Cancel, so any number is accepted and focus always leaves.
        Try
            '値に変更がない場合は何もしない
            If Not Me.txtJishoCode.Modified Then

                Exit Sub

            End If

            'Modifiedフラグをリセットする
            Me.txtJishoCode.Modified = False

            '０の場合はDBNullにする
            If Me.txtJishoCode.CalculateValue = 0 Then
                ' A calculated value of 0 is stored as DBNull, so typing 0 is the same as leaving
                ' the code blank.
                Me.txtJishoCode.DBValue = DBNull.Value

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書コードを検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtJishoCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtJishoCode.KeyExit
        Try
            ' Only the forward keys are handled. Previous and Up fall through to the control's
            ' default exit behaviour.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                ''仕訳辞書名のKeyDownイベント発生時にフォーカスを移動する
                Me.txtTorihikiTekiyoName.Focus()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '---------------------------------------------------------------------------
    '借方科目コード
    '---------------------------------------------------------------------------
    ''' <summary>
    ''' 借方科目コードでEnterキーを押した際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariKamokuCode.Enter
        ' The guide area and the F2/F3 key setup made here are undone by the Leave handler's
        ' ClearFunction calls, so they last only while focus is inside this control.
        Try
            '摘要ガイドの表示制御
            Me.ChangeImplantGuideArea(True)
            'ファンクションキーの制御
            Me.SetFunction(FunctionType.F2Key, "")
            Me.SetFunction(FunctionType.F3Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードにフォーカスを設定した際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuCode_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariKamokuCode.GotFocus
        ' The net effect is that isForwardTabMove is always False once focus has landed here, so
        ' the flag only describes the move still in progress.
        Try
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードの整合性チェックを行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="CancelEventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuCode_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles uclKariKamokuCode.Validating
        ' The checks run in order: an unmodified control passes, and empty text passes so that
        ' KeyExit can fill it from the previous row. Only a non-empty code is looked up. Modified
        ' is deliberately not reset here; Validated does that.
        Try
            'Modifiedチェック
            If Not Me.uclKariKamokuCode.Modified Then
                Exit Sub
            End If

            '空チェック
            If Me.uclKariKamokuCode.Text.Equals(String.Empty) Then
                Exit Sub
            End If

            'マスタチェック
            If Me.uclKariKamokuCode.GetKamokuNaibuID.Equals(-1) Then
                ' A lookup result of -1 means the code has no master entry. The control is flagged
                ' and the message key is passed to ReserveShowMessage together with the control.
                Me.uclKariKamokuCode.SetError()
                '科目コードが存在しないメッセージを表示
                Me.ReserveShowMessage("Zai_Err_KamokuCode", Me.uclKariKamokuCode)
                ' Selecting all the text lets the user type over the bad code. Setting Cancel
                ' keeps focus here and, in WinForms, stops Validated from firing, so Modified
                ' stays True and the next exit attempt validates again.
                Me.uclKariKamokuCode.SelectAll()
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードを検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclKariKamokuCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariKamokuCode.Validated
        ' This runs only when Validating did not cancel. Modified is reset before
        ' RefleshLinkByKariKamoku(True), so any validation this control raises during the refresh
        ' sees an unmodified control and exits early.
        Try
            '値に変更がない場合は何もしない
            If Not Me.uclKariKamokuCode.Modified Then
                Exit Sub
            End If

            'Modifiedフラグをリセットする
            Me.uclKariKamokuCode.Modified = False

            '借方科目再表示を行う
            Me.RefleshLinkByKariKamoku(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードの検証が終了した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードからフォーカスを移動する際に検証を行う為のイベントを発生させます。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="GrapeCity.Win.Input.KeyExitEventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuCode.KeyExit
        Try
            ' On Next, an empty account on any row after the first takes the previous row's
            ' NKariKamokuCode. For example, Tab on an empty field at CurrentMeisaiIndex 2 copies
            ' row 1's account and refreshes. At index 0 nothing is copied.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next Then

                '科目コードが未入力かつ0行目でない場合は前行の値を再設定
                If Me.uclKariKamokuCode.Text.Equals(String.Empty) AndAlso 0 < Me.CurrentMeisaiIndex Then

                    ' The value is assigned without setting Modified, so the refresh is called
                    ' directly here rather than being left to Validated.
                    Me.uclKariKamokuCode.DBValue = Me.PreShiwakeDenpyo.NKariKamokuCode
                    '借方科目再表示をサブプロシージャ内で行う
                    Call Me.RefleshLinkByKariKamoku(True)

                Else
                    '処理なし

                End If

                ' The flag stays True until the GotFocus handler of whichever control receives
                ' focus clears it.
                Me.isForwardTabMove = True

                '次に入力可能なコントロールを取得する
                Dim nextControl As Control
                ' The expected next field is the first enabled one in this order: debit
                ' sub-account, debit department, debit input category. If none is enabled, it is
                ' the credit account code.
                If Me.uclKariHojoCode.Enabled Then
                    nextControl = Me.uclKariHojoCode
                ElseIf Me.uclKariBumonCode.Enabled Then
                    nextControl = Me.uclKariBumonCode
                ElseIf Me.uclKariInputKbn.Enabled Then
                    nextControl = Me.uclKariInputKbn
                Else
                    nextControl = Me.uclKashiKamokuCode
                End If

                'フォーカスが移動していない場合は次のコントロールへ移動する
                If Me.ActiveControl IsNot nextControl Then
                    ' nextControl is used only to test whether focus already arrived. The actual
                    ' move is SelectNextControl going forward in tab order from the sender, using
                    ' tab stops only, including nested controls and wrapping, which can land
                    ' somewhere other than nextControl.
                    Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                End If

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                ' Down follows the same next-field logic as Next but never copies the previous
                ' row's account.
                Me.isForwardTabMove = True

                '次に入力可能なコントロールを取得する
                Dim nextControl As Control
                If Me.uclKariHojoCode.Enabled Then
                    nextControl = Me.uclKariHojoCode
                ElseIf Me.uclKariBumonCode.Enabled Then
                    nextControl = Me.uclKariBumonCode
                ElseIf Me.uclKariInputKbn.Enabled Then
                    nextControl = Me.uclKariInputKbn
                Else
                    nextControl = Me.uclKashiKamokuCode
                End If

                'フォーカスが移動していない場合は次のコントロールへ移動する
                If Me.ActiveControl IsNot nextControl Then
                    Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                End If

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Previous OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '0行目でない場合は前行へスクロールする
                If 0 < Me.CurrentMeisaiIndex Then
                    ' On a row after the first, lowering the list scrollbar value by one scrolls
                    ' the list back one row. For example, at CurrentMeisaiIndex 3 the value drops
                    ' by 1; at index 0 it is not changed.
                    Me.vsbDenpyoIchiran.Value -= 1
                End If
                ' Focus is put back on the debit account code after the scroll. On the first row
                ' this means Previous or Up cannot leave the field.
                Me.uclKariKamokuCode.Focus()

            Else
                '処理なし

            End If

        Catch ex As Exception
            ' As in every handler here, the error is shown and swallowed, so a failed copy or
            ' refresh leaves focus wherever it was at that point.
            UIUtil.ShowErrorMessage("借方科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードからフォーカスが外れる際に関連する処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariKamokuCode.Leave
        ' Removes the F2/F3 settings applied by the Enter handler, so the keys do not stay active
        ' on later fields.
        Try
            '初期化
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 埋め込みガイドの行選択イベントが発生した際の処理を行います。
    ''' </summary>
    ''' <param name="selectCode">選択されたコード</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuCode_GuideSelected(ByVal selectCode As Object) Handles uclKariKamokuCode.GuideSelected
        Try

            ' Focus is brought back to the code first so that the next SelectNextControl starts
            ' from this control. Setting Modified True makes Validating look up the chosen code,
            ' and Validated then refreshes from it when focus leaves.
            Me.uclKariKamokuCode.Focus()

            ''埋め込みガイドの行選択時に下記メソッド実行（次項目へ移動）
            Me.uclKariKamokuCode.Modified = True
            '借方補助・部門項目表示制御
            Me.SetEnabledKariHojoAndBumon(Nothing)

            'Tabによるフォーカス移動時の値チェックを行わない
            Me.isForwardTabMove = True

            '値設定後エラーの回避の為に、科目コードからフォーカス移動をする必要がある
            Me.SelectNextControl(Me.uclKariKamokuCode, True, True, True, True)

        Catch ex As Exception
            ' A failure at any step leaves focus on the account code with Modified already True if
            ' that step was reached.
            UIUtil.ShowErrorMessage("借方科目コードで埋め込みガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '---------------------------------------------------------------------------
    '借方補助コード
    '---------------------------------------------------------------------------
    ''' <summary>
    ''' 借方補助コードでEnterキーを押した際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariHojoCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariHojoCode.Enter
        ' Same pattern as the debit account Enter: the guide is shown and F2/F3 are set here, then
        ' cleared by this control's Leave handler.
        Try
            '摘要ガイドの表示制御
            Me.ChangeImplantGuideArea(True)
            'ファンクションキーの制御
            Me.SetFunction(FunctionType.F2Key, "")
            Me.SetFunction(FunctionType.F3Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードにフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードにフォーカスを設定する時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariHojoCode_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariHojoCode.GotFocus
        ' The effect is that the forward-move flag always ends up False once the sub-account
        ' receives focus.
        Try
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードに入力された値の検証を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="CancelEventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariHojoCode_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles uclKariHojoCode.Validating
        ' The checks mirror the debit account: an unmodified or empty value passes, and only a
        ' code whose GetHojoNaibuID returns -1 is rejected. Modified stays set until Validated
        ' runs.
        Try
            'コードへの変更が発生していない場合
            If Not Me.uclKariHojoCode.Modified Then
                Exit Sub
            End If

            '空チェック
            If Me.uclKariHojoCode.Text.Equals(String.Empty) Then
                Exit Sub
            End If

            'マスタチェック
            If Me.uclKariHojoCode.GetHojoNaibuID.Equals(-1) Then
                Me.uclKariHojoCode.SetError()
                '補助コードが存在しないメッセージを表示
                Me.ReserveShowMessage("Zai_Err_HojoCode", Me.uclKariHojoCode)
                Me.uclKariHojoCode.SelectAll()
                ' Cancelling keeps focus on the sub-account and suppresses Validated, so
                ' RefleshLinkByKariHojo is not called with an unknown code.
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードを検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードでの検証が終了した際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariHojoCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariHojoCode.Validated
        ' After a successful check, Modified is cleared before the refresh, so an unchanged
        ' sub-account never triggers RefleshLinkByKariHojo(True, True) a second time.
        Try
            '値に変更がない場合は何もしない
            If Not Me.uclKariHojoCode.Modified Then
                Exit Sub
            End If

            'Modifiedフラグをリセットする
            Me.uclKariHojoCode.Modified = False

            '再表示を行う
            Me.RefleshLinkByKariHojo(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードの検証が終了した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードからフォーカスを移動する際に検証を行う為のイベントを発生させます。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="GrapeCity.Win.Input.KeyExitEventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariHojoCode.KeyExit
        Try
            ' On Next there are three cases. An empty value on a later row is filled from the
            ' previous row. An empty value on the first row gets internal ID 0. A non-empty value
            ' is left as typed. Only the first case can stop the move.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next Then

                '借方補助コードが未入力かつ0行目でない場合は前行の値を再設定
                If Me.uclKariHojoCode.Text.Equals(String.Empty) AndAlso 0 < Me.CurrentMeisaiIndex Then

                    '補助を使用する科目なら
                    Dim selectedRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.KamokuGuide.GetSelectRow(Me.PreShiwakeDenpyo.KariKamokuNaibuID)

                    ' Whether the previous row used sub-accounts is decided from the previous
                    ' row's debit account, KariKamokuNaibuID, looked up through KamokuGuide. If
                    ' the lookup returns Nothing, it is treated like an account without
                    ' sub-accounts and internal ID 0 is set.
                    If selectedRow IsNot Nothing AndAlso selectedRow.HojoShiyoKbn = True Then
                        Me.uclKariHojoCode.DBValue = Me.PreShiwakeDenpyo.NKariHojoCode
                    Else
                        Me.uclKariHojoCode.SetNaibuIDDBValue(0)
                    End If

                    ' -1 is the same "not in master" result that Validating rejects. A blank
                    ' result is simply cleared to DBNull, while a non-blank one goes through the
                    ' error path.
                    If Me.uclKariHojoCode.GetHojoNaibuID = -1 Then
                        If String.Empty.Equals(Me.uclKariHojoCode.Text.TrimEnd()) Then
                            Me.uclKariHojoCode.DBValue = DBNull.Value
                        Else
                            Me.uclKariHojoCode.Modified = True
                            ' Validating is called directly because this path is not a normal
                            ' validation. It marks the error, reserves the message and selects the
                            ' text. Its Cancel result is discarded, and the Exit Sub skips both
                            ' the refresh and setting isForwardTabMove.
                            uclKariHojoCode_Validating(Me.uclKariHojoCode, New System.ComponentModel.CancelEventArgs())
                            Me.uclKariHojoCode.Focus()
                            Exit Sub
                        End If
                    End If

                    '再表示を行う
                    Me.RefleshLinkByKariHojo(True, True)

                ElseIf Me.uclKariHojoCode.Text.Equals(String.Empty) AndAlso 0 = Me.CurrentMeisaiIndex Then
                    ' The first row has no previous row to copy from, so an empty sub-account is
                    ' set to internal ID 0 and the dependent display is refreshed.
                    Me.uclKariHojoCode.SetNaibuIDDBValue(0)
                    '再表示を行う
                    Me.RefleshLinkByKariHojo(True, True)
                End If

                ' Reached by the copy case, the first-row case and the typed case alike, but never
                ' by the error case, which has already exited.
                Me.isForwardTabMove = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                ' Down only marks a forward move; it neither copies nor refreshes the sub-account.
                Me.isForwardTabMove = True

            Else
                '処理なし

            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードからフォーカスが外れる際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariHojoCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariHojoCode.Leave
        Try
            '初期化
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 埋め込みガイドの行選択イベントが発生した際の処理を行います。
    ''' </summary>
    ''' <param name="selectCode">選択されたコード</param>
    ''' <remarks></remarks>
    Private Sub uclKariHojoCode_GuideSelected(ByVal selectCode As Object) Handles uclKariHojoCode.GuideSelected
        Try
            ' Unlike the account guide handler, isForwardTabMove is set before Modified and
            ' SetEnabledKariHojoAndBumon is not called. Setting Modified still makes the
            ' Validating and Validated handlers check and refresh the chosen code.
            Me.uclKariHojoCode.Focus()
            '補助の検証を行わない
            Me.isForwardTabMove = True
            ''埋め込みガイドの行選択時に下記メソッド実行（次項目へ移動）
            Me.uclKariHojoCode.Modified = True

            '値設定後エラーの回避の為に、補助コードからフォーカス移動をする必要がある
            Me.SelectNextControl(Me.uclKariHojoCode, True, True, True, True)

        Catch ex As Exception
            ' The exception is reported and swallowed, so focus may remain on the sub-account if
            ' SelectNextControl was not reached.
            UIUtil.ShowErrorMessage("借方補助コードで埋め込みガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '---------------------------------------------------------------------------
    '借方部門コード
    '---------------------------------------------------------------------------
    ''' <summary>
    ''' 借方部門コードでEnterキーを押した際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariBumonCode.Enter
        ' The guide area and F2/F3 are set on entry and cleared by this control's Leave handler.
        Try
            '摘要ガイドの表示制御
            Me.ChangeImplantGuideArea(True)
            'ファンクションキーの制御
            Me.SetFunction(FunctionType.F2Key, "")
            Me.SetFunction(FunctionType.F3Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードにフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードにフォーカスした時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariBumonCode_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariBumonCode.GotFocus
        ' Once the department receives focus, isForwardTabMove is always False.
        Try
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードに入力された値の検証を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="CancelEventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariBumonCode_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles uclKariBumonCode.Validating
        ' The checks match the other code fields: an unmodified or empty value passes, and only a
        ' non-empty code that GetBumonNaibuID resolves to -1 fails.
        Try
            'コードへの変更が発生していない場合
            If Not Me.uclKariBumonCode.Modified Then
                Exit Sub
            End If

            '空チェック
            If Me.uclKariBumonCode.Text.Equals(String.Empty) Then
                Exit Sub
            End If

            'マスタチェック
            If Me.uclKariBumonCode.GetBumonNaibuID.Equals(-1) Then
                Me.uclKariBumonCode.SetError()
                '部門コードが存在しないメッセージを表示
                Me.ReserveShowMessage("Zai_Err_BumonProjectCode", Me.uclKariBumonCode)
                Me.uclKariBumonCode.SelectAll()
                ' Cancelling keeps focus on the department and stops Validated, so SetShohizeiKbn
                ' is not run for an unknown code.
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードを検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードでの検証が終了した際の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariBumonCode.Validated
        ' Instead of a link refresh, a changed department only re-runs SetShohizeiKbn(False).
        ' Modified is cleared first, so an unchanged value does nothing.
        Try
            '値に変更がない場合は何もしない
            If Not Me.uclKariBumonCode.Modified Then
                Exit Sub
            End If

            'Modifiedフラグをリセットする
            Me.uclKariBumonCode.Modified = False

            '消費税区分表示制御
            Me.SetShohizeiKbn(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードを検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードからフォーカスが移動する際に検証を行う為のイベントを発生させます。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="GrapeCity.Win.Input.KeyExitEventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariBumonCode.KeyExit
        Try
            ' On Next with an empty department on a later row, CopyBumonCode receives the control
            ' together with the previous row's debit account ID and department code, and then
            ' SetShohizeiKbn(False) runs. There is no first-row default and no error path here.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next Then

                '部門コードが未入力かつ0行目でない場合は前行の値を再設定
                If Me.uclKariBumonCode.Text.Equals(String.Empty) AndAlso 0 < Me.CurrentMeisaiIndex Then

                    CopyBumonCode(Me.uclKariBumonCode, Me.PreShiwakeDenpyo.KariKamokuNaibuID, Me.PreShiwakeDenpyo.NKariBumonCode)

                    '消費税区分表示制御
                    Me.SetShohizeiKbn(False)
                Else
                    '処理なし

                End If

                ' The forward-move flag is set whether or not a value was copied.
                Me.isForwardTabMove = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                Me.isForwardTabMove = True
            Else
                '処理なし
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードからフォーカスが外れる際に関連する処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariBumonCode.Leave
        Try
            '初期化
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 埋め込みガイドの行選択イベントが発生した際の処理を行います。
    ''' </summary>
    ''' <param name="selectCode">選択されたコード</param>
    ''' <remarks></remarks>
    Private Sub uclKariBumonCode_GuideSelected(ByVal selectCode As Object) Handles uclKariBumonCode.GuideSelected
        Try
            ' Focus returns to the department so the later SelectNextControl moves on from it.
            ' Modified True makes the lookup and the SetShohizeiKbn update happen when focus
            ' leaves.
            Me.uclKariBumonCode.Focus()
            ''埋め込みガイドの行選択時に下記メソッド実行（次項目へ移動）
            Me.uclKariBumonCode.Modified = True
            'Tabによる移動の場合は値チェックをおこなわない
            Me.isForwardTabMove = True

            '値設定後エラーの回避の為に、部門コードからフォーカス移動をする必要がある
            Me.SelectNextControl(Me.uclKariBumonCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードで埋め込みガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '---------------------------------------------------------------------------
    '借方入力区分
    '---------------------------------------------------------------------------

    ''' <summary>
    ''' 入力区分にEnterキーでフォーカスが移った時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariInputKbn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariInputKbn.Enter
        ' IsShowGuide follows IsShohizeiTabStop(sender, True). The guide area and F2/F3 setup
        ' happen only when it is True, so a category that is skipped shows no guide.
        Try
            '消費税区分がTabストップ対象か？
            If Not Me.IsShohizeiTabStop(sender, True) Then
                Me.uclKariInputKbn.IsShowGuide = False
            Else
                Me.uclKariInputKbn.IsShowGuide = True
            End If

            If Me.uclKariInputKbn.IsShowGuide Then
                '摘要ガイドの表示制御
                Me.ChangeImplantGuideArea(True)
                'ファンクションキーの制御
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            End If

            '変更前の入力区分を保持しておく
            Me.beforeInputKbn = Me.uclKariInputKbn.DBValue

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税区分にフォーカスが移った時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariInputKbn_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariInputKbn.GotFocus
        ' In WinForms, Enter fires before GotFocus, so IsShowGuide has already been decided by the
        ' time this runs. When the category is not a tab stop, focus is sent forward from the
        ' control returned by GetNextShohizei(sender). tabStopShohizeiKbn is reset to False on
        ' every call.
        Try
            '消費税区分がTabストップ対象ではないか？
            If Not Me.IsShohizeiTabStop(sender, True) Then
                Me.SelectNextControl(Me.GetNextShohizei(sender), True, True, True, True)
            End If

            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 入力区分のKeyExitイベント発生時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータを格納している <see cref="GrapeCity.Win.Input.KeyExitEventArgs" /></param>
    ''' <remarks></remarks>
    Private Sub uclKariInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariInputKbn.KeyExit
        Try
            ' Next on an empty category on a later row copies the previous row's NKariInputKbn and
            ' then applies SetShohizeiKbnDefaultSettei(sender). On the first row, or when a value
            ' is present, only the flag is set.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next Then

                '入力区分が未入力かつ0行目でない場合は前行の値を再設定
                If Me.uclKariInputKbn.Text.Equals(String.Empty) AndAlso 0 < Me.CurrentMeisaiIndex Then
                    '前行の値を再設定
                    Me.uclKariInputKbn.DBValue = Me.PreShiwakeDenpyo.NKariInputKbn
                    'デフォルト設定を行う
                    Me.SetShohizeiKbnDefaultSettei(sender)
                Else
                    '処理なし

                End If

                Me.isForwardTabMove = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                ' Down marks a forward move without copying the previous row's category.
                Me.isForwardTabMove = True

            Else
                '処理なし

            End If

        Catch ex As Exception
            ' The error is reported and not rethrown, so the focus change that raised KeyExit
            ' continues.
            UIUtil.ShowErrorMessage("借方入力区分からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
