' Handles focus, validation and key-exit events for the credit-side entry fields of a journal
' entry form: account code, subsidiary code, department code, input category, tax rate category
' and taxation category. Handlers of the same kind share one pattern: Enter shows the embedded
' guide and sets empty F2/F3 labels (the tax fields do this only when they are a stop), Leave
' clears F2/F3, Validating rejects a code whose internal ID is -1, and Validated clears Modified
' and refreshes the dependent items. Leaving an empty field with the backward key on a detail line
' after the first copies that field's value from PreShiwakeDenpyo. The isForwardTabMove flag is
' raised by KeyExit and GuideSelected and lowered by some GotFocus handlers. tabStopShohizeiKbn
' works as a one-shot override that the tax-field GotFocus handlers reset.
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase


    '貸方請求区分にTabストップ可能かどうか

    ''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Tabキーを押下して他のフィールドを経由しての移動か

    '貸方入力区分の変更前の値

    '消費税区分にTabストップ可能かどうか


    Private Sub uclKashiKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles uclKashiKamokuCode.KeyExit
        ' Both exit directions choose the same next stop: the first enabled control among
        ' subsidiary code, department code and input category, falling back to the amount box
        ' txtKingaku. If focus is not already on that target, focus moves forward from this field.
        Try
            'キー押下されたキーが左Tabキーの場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.PrevControl Then
                '入力コードがない場合、前明細からコピーを行う
                If Me.uclKashiKamokuCode.Text.Equals(String.Empty) AndAlso _
                   CurrentMeisaiIndex > 0 Then
                    '貸方科目コードに前の明細の値を設定
                    Me.uclKashiKamokuCode.DBValue = Me.PreShiwakeDenpyo.NKashiKamokuCode
                    '貸方科目が変わった場合、関連する項目をクリア
                    Me.RefleshLinkByKashiKamoku(True)
                End If
                ' Raised here and lowered by the GotFocus handlers of the subsidiary code,
                ' department code and tax rate fields, so it stays set only until one of those
                ' fields takes focus.
                isForwardTabMove = True
                ' フックコントロールを退避
                ' 貸方補助コード
                ' 貸方部門コード
                ' 貸方入力区分
                ' もしくは 貸方金額
                Dim target As Control
                ' For example, with the subsidiary code disabled and the department code enabled,
                ' the target is uclKashiBumonCode. With all three disabled, the target is the
                ' amount box.
                If uclKashiHojoCode.Enabled Then
                    target = uclKashiHojoCode
                ElseIf uclKashiBumonCode.Enabled Then
                    target = uclKashiBumonCode
                ElseIf uclKashiInputKbn.Enabled Then
                    target = uclKashiInputKbn
                Else
                    target = Me.txtKingaku
                End If
                ' Compares by reference. No move happens when the target already holds focus.
                If Not Me.ActiveControl Is target Then
                    ' The arguments mean: move forward, consider only tab-stop controls, include
                    ' nested containers, and wrap at the end of the order.
                    Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                End If
                'キー押下されたキーが右Tabキーの場合
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.NextControl Then
                ' The forward branch repeats the same target choice but never copies from the
                ' previous line.
                isForwardTabMove = True
                ' フックコントロールを退避
                ' 貸方補助コード
                ' 貸方部門コード
                ' 貸方入力区分
                ' もしくは 金額
                Dim target As Control
                If uclKashiHojoCode.Enabled Then
                    target = uclKashiHojoCode
                ElseIf uclKashiBumonCode.Enabled Then
                    target = uclKashiBumonCode
                ElseIf uclKashiInputKbn.Enabled Then
                    target = uclKashiInputKbn
                Else
                    target = Me.txtKingaku
                End If
                If Not Me.ActiveControl Is target Then
                    Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                End If
            End If
        Catch ex As Exception
            ' Exceptions are shown in a dialog and not rethrown, so the key event ends normally.
            UIUtil.ShowErrorMessage("貸方科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the F2 and F3 assignments when focus leaves the account code, whichever way it
    ''' leaves.
    ''' </summary>
    Private Sub uclKashiKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuCode.Leave
        Try
            '各ファンクションキーをクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コードからフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Modified is forced to True so that handlers which return early when Modified is False treat
    ''' the pick as an edit. The subsidiary and department fields are enabled for the chosen code
    ''' before the forward move, so SelectNextControl can stop on them.
    ''' </summary>
    Private Sub uclKashiKamokuCode_GuideSelected(ByVal selectCode As System.Object) Handles uclKashiKamokuCode.GuideSelected
        Try
            'フォーカスセット
            Me.uclKashiKamokuCode.Focus()
            'Modifiedを明示的にセットする
            Me.uclKashiKamokuCode.Modified = True

            'コードに従い、貸方にスムーズに進めるようにする
            Me.SetEnabledKashiHojoAndBumon(Nothing)

            '埋め込みガイドを選択した時は、場合、タブストップを考慮する必要はない
            Me.isForwardTabMove = True
            'SelectNextControlメソッドを実行
            Me.SelectNextControl(Me.uclKashiKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コードで埋め込みガイドを選択した時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' F2 and F3 are given empty labels while the guide area is shown. Leave clears both again.
    ''' </summary>
    Private Sub uclKashiHojoCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiHojoCode.Enter
        Try
            'ガイド表示を行う
            ChangeImplantGuideArea(True)

            '各ファンクションキーを設定
            SetFunction(FunctionType.F2Key, "")
            SetFunction(FunctionType.F3Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方補助コードにフォーカスする時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only lowers isForwardTabMove. The next KeyExit or guide pick raises it again.
    ''' </summary>
    Private Sub uclKashiHojoCode_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiHojoCode.GotFocus
        Try
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方補助コードにフォーカスした時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' An empty text passes this check. Only a non-empty code that does not resolve is rejected. If
    ''' an exception occurs before e.Cancel is set, Cancel stays False and focus can still leave
    ''' after the error dialog.
    ''' </summary>
    Private Sub uclKashiHojoCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKashiHojoCode.Validating
        Try
            'Modified以外、何もしない
            If Not Me.uclKashiHojoCode.Modified Then Return

            '入力された番号で選択が出来ない場合
            If Not Me.uclKashiHojoCode.Text.Equals(String.Empty) Then
                ' GetHojoNaibuID returns -1 for an unmatched code. For example, a typed code with
                ' no subsidiary behind it gives -1, the field is flagged, its text is selected for
                ' retyping and leaving is cancelled.
                If Me.uclKashiHojoCode.GetHojoNaibuID.Equals(-1) Then
                    'エラー設定
                    Me.uclKashiHojoCode.SetError()
                    'フォーカスする時にエラーメッセージを表示する
                    Me.ReserveShowMessage("Zai_Err_HojoCode", Me.uclKashiHojoCode)
                    '入力を全選択とする
                    Me.uclKashiHojoCode.SelectAll()

                    ' A cancelled validation stops the Validated event, so Modified stays True and
                    ' the check runs again on the next attempt to leave.
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方補助コードを検証する時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Modified is cleared before the refresh, so a later Validated without a new edit returns at
    ''' once, even if the refresh fails.
    ''' </summary>
    Private Sub uclKashiHojoCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiHojoCode.Validated
        Try
            'Modified以外、何もしない
            If Not Me.uclKashiHojoCode.Modified Then Return

            'Modifiedをクリアする
            Me.uclKashiHojoCode.Modified = False

            '貸方補助コードの値によって、仕訳呈示項目を表示非表示する
            Me.RefleshLinkByKashiHojo(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方補助コード検証が終了した時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' On a backward exit from an empty field, the copied value depends on the previous line's
    ''' account. NKashiHojoCode is copied when that account has HojoShiyoKbn set. Otherwise internal
    ''' ID 0 is set. On the first line, an empty field is set to ID 0 directly. Each path refreshes
    ''' the linked display items, unless the copied code fails to resolve.
    ''' </summary>
    Private Sub uclKashiHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles _
        uclKashiHojoCode.KeyExit
        Try
            'キー押下されたキーが左Tabキーの場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.PrevControl Then
                'コードが空白である場合
                If Me.uclKashiHojoCode.Text.Equals(String.Empty) AndAlso _
                    CurrentMeisaiIndex > 0 Then
                    '貸方補助コードに前の明細の値を設定

                    '貸方科目コードを保持するデータセットに対して、補助を使用する場合
                    Dim row As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.KamokuGuide.GetSelectRow(Me.PreShiwakeDenpyo.KashiKamokuNaibuID)
                    ' A Nothing row (the previous account's internal ID is not found by
                    ' KamokuGuide) is handled the same way as an account without subsidiaries.
                    If row IsNot Nothing AndAlso row.HojoShiyoKbn Then
                        '値を戻し方をコードまたは内部IDでに統一
                        Me.uclKashiHojoCode.DBValue = Me.PreShiwakeDenpyo.NKashiHojoCode
                    Else
                        ' Internal ID 0 is written when the previous account takes no subsidiary
                        ' or cannot be found.
                        Me.uclKashiHojoCode.SetNaibuIDDBValue(0)
                    End If

                    '戻す値が無登録の場合
                    If uclKashiHojoCode.GetHojoNaibuID = -1 Then

                        '入力していない時、nullを入れる
                        If "".Equals(uclKashiHojoCode.Text.TrimEnd) Then
                            ' A blank result is stored as DBNull and then still falls through to
                            ' the refresh below.
                            uclKashiHojoCode.DBValue = DBNull.Value

                        Else
                            '値を設定したことによって、Validatingイベントを実行 (正確ではないが、相当する動作)
                            Me.uclKashiHojoCode.Modified = True
                            ' Calls the Validating handler directly with a new CancelEventArgs,
                            ' whose Cancel is never read. Because Modified was just set and the
                            ' text is not empty, the handler flags the error and reserves the
                            ' message.
                            Me.uclKashiHojoCode_Validating(Me.uclKashiHojoCode, New System.ComponentModel.CancelEventArgs)

                            'フォーカスセット
                            Me.uclKashiHojoCode.Focus()
                            ' Returning here skips the refresh and leaves isForwardTabMove as it
                            ' was, while focus stays on the unresolved code.
                            Return
                        End If
                    End If

                    '貸方補助コードの値によって、仕訳呈示項目を表示非表示
                    Me.RefleshLinkByKashiHojo(True, True)
                ElseIf Me.uclKashiHojoCode.Text.Equals(String.Empty) AndAlso _
                   CurrentMeisaiIndex = 0 Then
                    '補助コードに0を設定
                    Me.uclKashiHojoCode.SetNaibuIDDBValue(0)

                    '補助コードの値によって、仕訳呈示項目を表示非表示
                    Me.RefleshLinkByKashiHojo(True, True)
                End If

                ' The flag is raised after any copy or refresh has finished, for both the copy and
                ' no-copy cases.
                isForwardTabMove = True

                'キー押下されたキーが右Tabキーの場合
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.NextControl Then
                ' A forward exit does no copying. It only raises the flag.
                isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the F2 and F3 labels set by Enter.
    ''' </summary>
    Private Sub uclKashiHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiHojoCode.Leave
        Try
            '各ファンクションキーをクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方補助コードからフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the account guide pick but does not enable other fields. Modified is set after
    ''' focusing, so the Validating and Validated handlers above check the picked code when
    ''' SelectNextControl moves focus away.
    ''' </summary>
    Private Sub uclKashiHojoCode_GuideSelected(ByVal selectCode As System.Object) Handles uclKashiHojoCode.GuideSelected
        Try
            'フォーカスセット
            Me.uclKashiHojoCode.Focus()

            Me.isForwardTabMove = True

            'Modifiedを明示的にセットする
            Me.uclKashiHojoCode.Modified = True
            'SelectNextControlメソッドを実行
            MyBase.SelectNextControl(Me.uclKashiHojoCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方補助コードで埋め込みガイドを選択した時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' Same guide and function-key setup as the subsidiary code Enter.
    ''' </summary>
    Private Sub uclKashiBumonCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiBumonCode.Enter
        Try
            'ガイド表示を行う
            ChangeImplantGuideArea(True)

            '各ファンクションキーを設定
            SetFunction(FunctionType.F2Key, "")
            SetFunction(FunctionType.F3Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードにフォーカスする時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only lowers isForwardTabMove, as the subsidiary code GotFocus does.
    ''' </summary>
    Private Sub uclKashiBumonCode_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiBumonCode.GotFocus
        Try
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードにフォーカスした時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' GetBumonNaibuID returns -1 for an unmatched department. The message key
    ''' Zai_Err_BumonProjectCode is reserved, and cancelling also suppresses Validated, so Modified
    ''' stays True.
    ''' </summary>
    Private Sub uclKashiBumonCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKashiBumonCode.Validating
        Try
            'Modified以外、何もしない
            If Not Me.uclKashiBumonCode.Modified Then Return

            '入力された番号で選択が出来ない場合
            If Not Me.uclKashiBumonCode.Text.Equals(String.Empty) Then
                If Me.uclKashiBumonCode.GetBumonNaibuID.Equals(-1) Then
                    'エラー設定
                    Me.uclKashiBumonCode.SetError()
                    'フォーカスする時にエラーメッセージを表示する
                    Me.ReserveShowMessage("Zai_Err_BumonProjectCode", Me.uclKashiBumonCode)
                    '入力を全選択とする
                    Me.uclKashiBumonCode.SelectAll()

                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードを検証する時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SetShohizeiKbn(True) runs only after a real edit, once Modified has been cleared.
    ''' </summary>
    Private Sub uclKashiBumonCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiBumonCode.Validated
        Try
            'Modified以外、何もしない
            If Not Me.uclKashiBumonCode.Modified Then Return

            'Modifiedをクリアする
            Me.uclKashiBumonCode.Modified = False

            '消費税区分のTabストップ設定
            Me.SetShohizeiKbn(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードを検証する時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The backward copy goes through CopyBumonCode, which gets the previous line's account
    ''' internal ID along with its department code, instead of assigning DBValue directly as the
    ''' other fields do. The tax category stops are then recalculated with SetShohizeiKbn(True).
    ''' </summary>
    Private Sub uclKashiBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclKashiBumonCode.KeyExit
        Try
            'キー押下されたキーが左Tabキーの場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.PrevControl Then
                'コードが空白である場合
                If Me.uclKashiBumonCode.Text.Equals(String.Empty) AndAlso _
                    CurrentMeisaiIndex > 0 Then
                    '科目コードを確定し、科目に対応した部門であるか検証を行い、問題なければ前の明細の値を設定
                    Me.CopyBumonCode(Me.uclKashiBumonCode, Me.PreShiwakeDenpyo.KashiKamokuNaibuID, _
                        Me.PreShiwakeDenpyo.NKashiBumonCode)
                    '消費税区分のTabストップ設定
                    Me.SetShohizeiKbn(True)
                End If

                ' Raised in the backward branch whether or not a copy took place.
                isForwardTabMove = True

                'キー押下されたキーが右Tabキーの場合
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.NextControl Then
                isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードからキー押下でフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the F2 and F3 labels set by Enter.
    ''' </summary>
    Private Sub uclKashiBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiBumonCode.Leave
        Try
            '各ファンクションキーをクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードからフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Modified is set so the department checks run when the forward move takes focus away.
    ''' </summary>
    Private Sub uclKashiBumonCode_GuideSelected(ByVal selectCode As System.Object) Handles uclKashiBumonCode.GuideSelected
        Try
            'フォーカスセット
            Me.uclKashiBumonCode.Focus()

            'Modifiedを明示的にセットする
            Me.uclKashiBumonCode.Modified = True

            Me.isForwardTabMove = True
            'SelectNextControlメソッドを実行
            MyBase.SelectNextControl(Me.uclKashiBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方部門コードで埋め込みガイドを選択した時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' IsShohizeiTabStop(sender, True) decides whether this field is a stop. When it is not, the
    ''' guide is hidden and F2/F3 stay unset, because GotFocus moves focus on past the field.
    ''' </summary>
    Private Sub uclKashiInputKbn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiInputKbn.Enter
        Try
            'タブストップ不可は、一旦埋め込みガイド表示をOFFにする
            If Not Me.IsShohizeiTabStop(sender, True) Then
                Me.uclKashiInputKbn.IsShowGuide = False
            Else
                Me.uclKashiInputKbn.IsShowGuide = True
            End If

            If Me.uclKashiInputKbn.IsShowGuide Then
                'ガイド表示を行う
                ChangeImplantGuideArea(True)

                '各ファンクションキーを設定
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            End If

            ' Records the value held on entry in beforeInputKbn, whether or not the guide is
            ' shown.
            Me.beforeInputKbn = Me.uclKashiInputKbn.DBValue

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分にフォーカスする時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' When the field is not a stop, the forward move starts from the control returned by
    ''' GetNextShohizei, not from this field. tabStopShohizeiKbn is reset on every arrival, although
    ''' this handler does not read it.
    ''' </summary>
    Private Sub uclKashiInputKbn_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiInputKbn.GotFocus
        Try
            'Tabストップしない場合
            If Me.IsShohizeiTabStop(sender, True) = False Then
                'SelectNextControlメソッドを実行
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
            End If

            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分にフォーカスした時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' After NKashiInputKbn is copied, SetShohizeiKbnDefaultSettei is called with this field as
    ''' sender. A forward exit only raises the flag.
    ''' </summary>
    Private Sub uclKashiInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles _
        uclKashiInputKbn.KeyExit
        Try
            'キー押下されたキーが左Tabキーの場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.PrevControl Then
                'コードが空白である場合
                If Me.uclKashiInputKbn.Text.Equals(String.Empty) AndAlso _
                   Me.CurrentMeisaiIndex > 0 Then
                    '貸方入力区分に前の明細の値を設定
                    Me.uclKashiInputKbn.DBValue = Me.PreShiwakeDenpyo.NKashiInputKbn
                    '消費税区分のデフォルト設定
                    Me.SetShohizeiKbnDefaultSettei(sender)

                End If

                isForwardTabMove = True

                'キー押下されたキーが右Tabキーの場合
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.NextControl Then
                isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分からキー押下でフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the F2 and F3 labels, including when Enter left them unset.
    ''' </summary>
    Private Sub uclKashiInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiInputKbn.Leave
        Try
            '各ファンクションキーをクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分からフォーカスが外れる時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for an edited value. The tax defaults are set first, so SetSeikyuKbnBackColor
    ''' reads uclKashiKazeiKbn.DBValue after that step. The amount area is adjusted last.
    ''' </summary>
    Private Sub uclKashiInputKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiInputKbn.Validated
        Try
            'Modified以外、何もしない
            If Not Me.uclKashiInputKbn.Modified Then Return

            'Modifiedをクリアする
            Me.uclKashiInputKbn.Modified = False

            '消費税区分のデフォルト設定
            Me.SetShohizeiKbnDefaultSettei(sender)

            '請求書区分のTabストップ及び背景色設定
            Me.SetSeikyuKbnBackColor(uclKashiSeikyuKbn, tabStopKashiSeikyuKbn, uclKashiKazeiKbn.DBValue)

            '金額欄のコントロール制御を行う
            Me.KingakuAreaControl(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分の検証が終了した時に例外が発生しました", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' This guide pick runs the tax defaults, billing-category settings and amount-area control
    ''' itself before the forward move. Unlike the code-field guide picks, it does not set Modified
    ''' here.
    ''' </summary>
    Private Sub uclKashiInputKbn_GuideSelected(ByVal selectCode As System.Object) Handles uclKashiInputKbn.GuideSelected
        Try
            '消費税区分のデフォルト設定
            Me.SetShohizeiKbnDefaultSettei(Me.uclKashiInputKbn)

            'フォーカスセット
            Me.uclKashiInputKbn.Focus()
            '請求書区分のTabストップ及び背景色設定
            Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, Me.tabStopKashiSeikyuKbn, Me.uclKashiKazeiKbn.DBValue)
            '金額欄のコントロール制御を行う
            Me.KingakuAreaControl(True)

            Me.isForwardTabMove = True
            'SelectNextControlメソッドを実行
            MyBase.SelectNextControl(Me.uclKashiInputKbn, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分で埋め込みガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' The guide is hidden only when tabStopShohizeiKbn is False and IsShohizeiTabStop(sender,
    ''' False) is also False, so a True override flag makes the field a stop. For example, with the
    ''' override False and IsShohizeiTabStop True, the field is a stop and the guide is shown.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiZeiritsuKbn.Enter
        Try
            'タブストップ不可は、一旦埋め込みガイド表示をOFFにする
            If Not Me.tabStopShohizeiKbn AndAlso Not Me.IsShohizeiTabStop(sender, False) Then
                Me.uclKashiZeiritsuKbn.IsShowGuide = False
            Else
                Me.uclKashiZeiritsuKbn.IsShowGuide = True
            End If

            If Me.uclKashiZeiritsuKbn.IsShowGuide Then
                'ガイド表示を行う
                ChangeImplantGuideArea(True)

                '各ファンクションキーを設定
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same stop condition as Enter. When skipping, focus moves forward from this field
    ''' itself and isForwardTabMove stays raised. Otherwise the flag is lowered. The override is
    ''' cleared afterwards, so it lasts for one focus arrival.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiZeiritsuKbn.GotFocus
        Try
            'Tabストップしない場合
            If Not Me.tabStopShohizeiKbn AndAlso _
            Not Me.IsShohizeiTabStop(sender, False) Then
                'SelectNextControlメソッドを実行
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)
            Else
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                End If
            End If

            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分にフォーカスした時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies NKashiZeiritsuKbn from the previous line with no follow-up recalculation, unlike the
    ''' input category.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles _
        uclKashiZeiritsuKbn.KeyExit
        Try
            'キー押下されたキーが左Tabキーの場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.PrevControl Then
                '入力コードがない場合、前明細からコピーを行う
                If Me.uclKashiZeiritsuKbn.Text.Equals(String.Empty) AndAlso _
                   Me.CurrentMeisaiIndex > 0 Then

                    Me.uclKashiZeiritsuKbn.DBValue = Me.PreShiwakeDenpyo.NKashiZeiritsuKbn

                End If

                isForwardTabMove = True
                'キー押下されたキーが右Tabキーの場合
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.NextControl Then
                isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分からキー押下でフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the F2 and F3 labels on leaving.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiZeiritsuKbn.Leave
        Try
            '各ファンクションキーをクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Focuses and moves forward without setting Modified, unlike the code-field guide picks.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_GuideSelected(ByVal selectCode As System.Object) Handles uclKashiZeiritsuKbn.GuideSelected
        Try
            'フォーカスセット
            Me.uclKashiZeiritsuKbn.Focus()

            Me.isForwardTabMove = True
            'SelectNextControlメソッドを実行
            MyBase.SelectNextControl(Me.uclKashiZeiritsuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分で埋め込みガイドを選択した時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same stop condition and guide handling as the tax rate category Enter, including
    ''' the override from tabStopShohizeiKbn.
    ''' </summary>
    Private Sub uclKashiKazeiKbn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKashiKazeiKbn.Enter
        Try
            'タブストップ不可は、一旦埋め込みガイド表示をOFFにする
            If Not Me.tabStopShohizeiKbn AndAlso Not Me.IsShohizeiTabStop(sender, False) Then
                Me.uclKashiKazeiKbn.IsShowGuide = False
            Else
                Me.uclKashiKazeiKbn.IsShowGuide = True
            End If

            If Me.uclKashiKazeiKbn.IsShowGuide Then
                'ガイド表示を行う
                ChangeImplantGuideArea(True)

                '各ファンクションキーを設定
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分にフォーカスする時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
