' Event handlers for the credit-side line-entry controls of the transfer-slip form: account code,
' sub-account code, department code, input category and tax-rate category. Most controls follow
' one cycle: Enter shows the embedded guide and binds F2, F3 and shift+F7; GotFocus ends a pending
' forced tab move; Validating rejects a code whose internal ID is -1; Validated clears the
' control's Modified flag and refreshes the dependent fields; Leave releases the function keys.
' Guide selection and arrow-key exits set the shared isForwardTabMove and isForwardTabMoveByEnter
' flags, and the GotFocus handler of the control that receives focus clears them. The input and
' tax-rate categories also share tabStopShohizeiKbn, a flag that is cleared on every GotFocus.
Imports System.ComponentModel.Container

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase


#Region "変数定義"

#End Region

#Region "貸方科目コードイベント"

    ''' <summary>
    ''' 貸方科目コードからフォーカスが外れる時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_Leave(sender As Object, e As System.EventArgs) Handles uclKashiKamokuCode.Leave
        ' Releases the F2, F3 and shift+F7 assignments so they do not stay active after focus
        ' leaves the credit account code. The Enter handlers below bind these same three keys for
        ' their own fields.
        Try
            '' ガイドを非表示にする（機能ボタン制御用）
            Call ClearFunction(FunctionType.F2Key)
            Call ClearFunction(FunctionType.F3Key)
            Call ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            ' Any exception is shown as a modal OK/Hand error and then swallowed, so the focus
            ' change that raised Leave still completes. Every handler in this file uses this same
            ' catch pattern.
            Call UIUtil.ShowErrorMessage("貸方科目コードからフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 科目コードで埋め込みガイドを選択している時に呼び出される処理
    ''' </summary>
    ''' <param name="selectCode">選択した番号</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_GuideSelected(ByVal selectCode As Object) Handles uclKashiKamokuCode.GuideSelected
        ' A guide selection has to be turned into a normal edit-and-leave sequence. The handler
        ' focuses the control, marks it modified, updates the enabled state of the linked fields,
        ' arms the tab-move flags and then moves focus forward.
        Try

            ' In Reference mode the row is view-only, so a selection from the guide is ignored and
            ' none of the fields or flags change.
            If MyBase.CurrentInputAreaMode <> InputAreaMode.Reference Then

                '' コントロールにフォーカスをセットする
                uclKashiKamokuCode.Focus()

                '' 科目コードエディットが変更されていることをセット
                uclKashiKamokuCode.Modified = True

                '' 科目コードエディットの内部IDにしたがって、貸方補助貸方部門の使用制御を行う
                Call SetEnabledKashiHojoAndBumon(Nothing)

                '' 科目コードレイアウト生成時の部門、補助、工事、項目のタブオーダーをセットする
                '' （貸方部門がロックされている場合及び評価単価入力の場合、科目コードのEnter時に部門などの次のセルにフォーカスをセットされてしまう為、タブ移動のフラグをセットする）
                MyBase.isForwardTabMove = True
                ' Both flags stay set until the GotFocus handler of the control that next receives
                ' focus clears them. The forward SelectNextControl that follows leaves this
                ' control with Modified set to True, so its Validating and Validated handlers
                ' process the selected code as a real edit.
                Me.isForwardTabMoveByEnter = True

                '' 貸方科目コードの値が正常かどうか検証する
                Call Me.SelectNextControl(uclKashiKamokuCode, True, True, True, True)

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方科目コードで埋め込みガイドを選択した時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目コードで、"+"、"-"キーが押下された時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数(PlusOrMinusType)</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_PlusOrMinusKeyPress(ByVal sender As Object, ByVal e As ZaiFwConst.KeyPress) Handles uclKashiKamokuCode.PlusOrMinusKeyPress
        ' Acts only in Add mode and only for the FukugoKariPlus and TanisuFurikae keys. Any other
        ' key value, and any other mode, leaves the form unchanged.
        Try
            ' Despite its name, updYear holds the slip-number field and not a year. The slip
            ' number, month and day are captured before the input area is rebuilt for the new row,
            ' so they can be written back afterward.
            Dim updYear As Object = txtDenpyoNumber.DBValue
            Dim updMonth As Object = txtDenpyoDateMonth.DBValue
            Dim updDay As Object = txtDenpyoDateDay.DBValue

            ' A new row can only be started this way while a row is being added. In Edit or
            ' Reference mode the key press has no effect.
            If CurrentInputAreaMode = InputAreaMode.Add Then

                ' A compound debit row: the input type is set before ShowInputAreaByIndex so that
                ' the input area is built for a FukugoKari row at the next new-row index.
                If e = ZaiFwConst.KeyPress.FukugoKariPlus Then

                    '' 行追加時に複合仕訳行の入力行を追加する
                    InputType = TorihikiType.FukugoKari

                    '' 選択している行の明細行の科目コードに"+"を押下した際の処理を行う
                    pnlBaseInput.Focus()

                    '' 入力エリアを使用可能状態にする
                    Call ShowInputAreaByIndex(GetNewRowIndex(), True, True) '' ※２

                    '' 以前の値を戻す
                    txtDenpyoDateMonth.DBValue = updMonth
                    ' Month and day are restored before ValidatedDenpyoDate so that the date check
                    ' runs on the values that were on screen. The slip number is written back only
                    ' after that check, so the saved number is what remains in the field.
                    txtDenpyoDateDay.DBValue = updDay
                    '' 伝票日付に対してチェックを行う
                    Call ValidatedDenpyoDate(False)
                    '' 伝票日付、伝票番号は連動する為、同時にチェックする
                    txtDenpyoNumber.DBValue = updYear

                    '' 科目コードレイアウト生成時の部門、補助、工事、項目のタブオーダーをセットする
                    uclKariKamokuCode.Focus() '' ※３

                ElseIf e = ZaiFwConst.KeyPress.TanisuFurikae Then

                    '' 行追加時に単純振替の入力行を追加する
                    InputType = TorihikiType.Tanisu

                    '' 入力エリアを使用可能状態にする
                    Call ShowInputAreaByIndex(GetNewRowIndex(), True, True) '' ※２

                    '' 以前の値を戻す
                    txtDenpyoDateMonth.DBValue = updMonth
                    ' Same restore order as the compound branch, but for a simple transfer row.
                    ' This branch does not move focus to pnlBaseInput before rebuilding the input
                    ' area.
                    txtDenpyoDateDay.DBValue = updDay
                    '' 伝票日付に対してチェックを行う
                    Call ValidatedDenpyoDate(False)
                    '' 伝票日付、伝票番号は連動する為、同時にチェックする
                    txtDenpyoNumber.DBValue = updYear

                    '' 科目コードレイアウト生成時の部門、補助、工事、項目のタブオーダーをセットする
                    Me.uclKariKamokuCode.Focus() '' ※３

                End If

            End If
        Catch ex As Exception
            ' The doubled quotes inside the string literal produce literal "+" and "-" characters
            ' in the message.
            Call UIUtil.ShowErrorMessage("貸方科目コードで""+""、""-""キーを押下した時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "貸方補助コードイベント"

    ''' <summary>
    ''' 貸方補助コードにフォーカスする時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Enter(sender As Object, e As System.EventArgs) Handles uclKashiHojoCode.Enter
        ' The guide and the F2/F3 bindings appear only when GetGuideDispKbn approves the sender.
        ' Shift+F7 is bound in both cases, because the sub-account guide is not shown immediately.
        Try
            '' 明細行入力コントロールエンターイベント
            If GetGuideDispKbn(sender) Then
                '' ガイドの表示
                Call ChangeImplantGuideArea(True)
                '' 機能ボタン制御
                Call SetFunction(FunctionType.F2Key, "")
                ' F2 and F3 are bound with empty captions and only in the guide-shown branch. When
                ' the guide is hidden these two keys stay as the previous Leave left them.
                Call SetFunction(FunctionType.F3Key, "")
            Else
                '' ガイド非表示
                Call ChangeImplantGuideArea(False)
            End If
            '' 機能ボタン制御（補助ガイドはすぐに表示されない為、F7は無条件に使用可）
            Call SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方補助コードにフォーカスする時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方補助コードにフォーカスした時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_GotFocus(sender As Object, e As System.EventArgs) Handles uclKashiHojoCode.GotFocus
        ' Receiving focus ends a forced tab move started elsewhere, whether by a guide selection
        ' or an arrow-key exit.
        Try
            '' タブオーダーの自動変更中にタブオーダーの切替を行っているコントロールにフォーカス
            If MyBase.isForwardTabMove Then
                ''チェックし、タブオーダーを切り替え中のフラグを解除
                MyBase.isForwardTabMove = False
                ' Both flags are cleared together, so the next Enter on a preceding control does
                ' not push focus forward again.
                isForwardTabMoveByEnter = False
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方補助コードにフォーカスした時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方補助コードを検証する時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles uclKashiHojoCode.Validating
        ' Only a modified, non-empty entry is checked. An empty sub-account code passes, and so
        ' does a value that was not retyped. For example, typing an unknown code gives an internal
        ' ID of -1, the edit is marked as an error, and the leave is cancelled.
        Try
            '' 補助コードが入力されているかチェックする
            If (uclKashiHojoCode.Modified = True) AndAlso (Not uclKashiHojoCode.Text.Equals(String.Empty)) Then
                '' 補助コードエディットの内部IDがNG(-1)の場合
                If uclKashiHojoCode.GetHojoNaibuID() = -1 Then
                    '' 入力エリア上のコントロールにエラースタイルをセットする
                    Call uclKashiHojoCode.SetError()
                    '' アクティブコントロールにエラーメッセージを持たせる
                    Call MyBase.ReserveShowMessage("Zai_Err_HojoCode", uclKashiHojoCode)
                    '' 全選択
                    uclKashiHojoCode.SelectAll()
                    '' 検証操作をキャンセル
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            ' Because e.Cancel is left unchanged when an exception occurs, an exception raised
            ' during the check lets focus leave after the error message.
            Call UIUtil.ShowErrorMessage("貸方補助コードを検証する時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方補助コード検証が終了した時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Validated(sender As Object, e As System.EventArgs) Handles uclKashiHojoCode.Validated
        ' Validated runs only after Validating has not cancelled. Clearing Modified first means
        ' the linked refresh happens once per edit, and not again on later focus changes.
        Try
            '' 補助コードが変更されているかチェックする
            If uclKashiHojoCode.Modified Then
                '' 補助コードエディットの変更フラグを解除する
                uclKashiHojoCode.Modified = False
                '' 連動する項目のチェックを行う
                Call RefleshLinkByKashiHojo(True, True)

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方補助コード検証が終了した時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 貸方補助コードで特定のキーが押下された時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiHojoCode.KeyExit
        ' Only the Down and Up exit keys are handled. Down behaves like moving forward (both flags
        ' set), and Up sets only isForwardTabMove.
        Try
            ' On Down, an empty sub-account on an account whose SpaceHojoShiyoKbn is set is
            ' treated as sub-account 0. The internal ID is stored and the linked fields are
            ' refreshed before focus moves on.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '' 次のコントロールへフォーカス
                '' 科目別補助OR0補助、かつ補助コードが空文字の場合、フレスコ時の動作を模倣し、NaibuIDに0をセットする
                Dim currentKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKashiKamokuCode.GetSelectRow()

                ' GetSelectRow returns the row of the account currently chosen in the credit
                ' account code. Its SpaceHojoShiyoKbn decides whether a blank sub-account is
                ' accepted as 0.
                If uclKashiHojoCode.Text.Equals(String.Empty) AndAlso currentKamoku.SpaceHojoShiyoKbn Then
                    ' Setting the internal ID directly bypasses Validating, which skips empty text
                    ' anyway. RefleshLinkByKashiHojo is therefore called here explicitly, because
                    ' Validated would not see a Modified edit.
                    Call uclKashiHojoCode.SetNaibuIDDBValue(0)
                    Call RefleshLinkByKashiHojo(True, True)
                End If

                ' Down sets both flags, like a guide selection. The Up branch sets only
                ' isForwardTabMove.
                isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '' 前のコントロールへフォーカス
                Me.isForwardTabMove = True

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方補助コードからフォーカスが外れる時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiHojoCode.Leave
        ' Same key release as the other Leave handlers. It pairs with the bindings made in
        ' uclKashiHojoCode_Enter.
        Try
            '' ガイドを非表示にする（機能ボタン制御用）
            Call ClearFunction(FunctionType.F2Key)
            Call ClearFunction(FunctionType.F3Key)
            Call ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方補助コードからフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 補助コードで埋め込みガイドを選択している時に呼び出される処理
    ''' </summary>
    ''' <param name="selectCode">選択した番号</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_GuideSelected(ByVal selectCode As Object) Handles uclKashiHojoCode.GuideSelected
        ' The order matters: focus first, then the flags, then Modified, then the forward move.
        ' With this order the Validating and Validated pass triggered by SelectNextControl checks
        ' and refreshes the chosen sub-account.
        Try
            ' Reference mode ignores the selection, as in the account code handler.
            If MyBase.CurrentInputAreaMode <> InputAreaMode.Reference Then
                '' コントロールにフォーカスをセットする
                uclKashiHojoCode.Focus()
                '' タブオーダー変更時のコントロール遷移制御を行う
                '' （追加行の場合、本コントロールにEnter時に次の属性項目にフォーカスがあたる為、その後フォーカスを戻すタブオーダー移動を行う。
                MyBase.isForwardTabMove = True
                ' These flags are cleared again by the GotFocus handler of whichever control
                ' receives focus after the forward move.
                Me.isForwardTabMoveByEnter = True
                '' 補助コードエディットが変更されていることをセット
                uclKashiHojoCode.Modified = True
                '' 選択した補助コードを確定する
                MyBase.SelectNextControl(uclKashiHojoCode, True, True, True, True)

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方補助コードで埋め込みガイドを選択した時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "貸方部門コードイベント"

    ''' <summary>
    ''' 貸方部門コードにフォーカスする時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Enter(sender As Object, e As System.EventArgs) Handles uclKashiBumonCode.Enter
        ' Identical guide and function-key logic to the sub-account Enter. F2 and F3 depend on
        ' GetGuideDispKbn, and shift+F7 is always bound.
        Try
            '' 明細行入力コントロールエンターイベント
            If GetGuideDispKbn(sender) Then
                '' ガイドの表示
                Call ChangeImplantGuideArea(True)
                '' 機能ボタン制御
                Call SetFunction(FunctionType.F2Key, "")
                ' F2 and F3 are bound only when the guide is displayed for the department code.
                Call SetFunction(FunctionType.F3Key, "")
            Else
                '' ガイド非表示
                Call ChangeImplantGuideArea(False)
            End If
            '' 機能ボタン制御（補助ガイドはすぐに表示されない為、F7は無条件に使用可）
            Call SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方部門コードにフォーカスする時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方部門コードにフォーカスした時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_GotFocus(sender As Object, e As System.EventArgs) Handles uclKashiBumonCode.GotFocus
        ' Receiving focus on the department code ends any pending forced tab move.
        Try
            '' タブオーダーの自動変更中にタブオーダーの切替を行っているコントロールにフォーカス
            If MyBase.isForwardTabMove Then
                ''チェックし、タブオーダーを切り替え中のフラグを解除
                MyBase.isForwardTabMove = False
                ' Both tab-move flags are reset at the same moment, as in the sub-account
                ' GotFocus.
                isForwardTabMoveByEnter = False
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方部門コードにフォーカスした時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方部門コードを検証する時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles uclKashiBumonCode.Validating
        ' Same rule as the sub-account check. Only a modified, non-empty code is looked up, and an
        ' internal ID of -1 marks an error, queues the department/project message and cancels the
        ' leave.
        Try
            '' 部門コードが入力されているかチェックする
            If (uclKashiBumonCode.Modified = True) AndAlso (Not uclKashiBumonCode.Text.Equals(String.Empty)) Then
                '' 部門コードエディットの内部IDがNG(-1)の場合
                If uclKashiBumonCode.GetBumonNaibuID() = -1 Then
                    '' 入力エリア上のコントロールにエラースタイルをセットする
                    Call uclKashiBumonCode.SetError()
                    '' アクティブコントロールにエラーメッセージを持たせる
                    Call MyBase.ReserveShowMessage("Zai_Err_BumonProjectCode", uclKashiBumonCode)
                    '' 全選択
                    uclKashiBumonCode.SelectAll()
                    '' 検証操作をキャンセル
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            ' An exception here is reported, and the leave is not cancelled.
            Call UIUtil.ShowErrorMessage("貸方部門コードを検証する時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方部門コード検証が終了した時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Validated(sender As Object, e As System.EventArgs) Handles uclKashiBumonCode.Validated
        ' SetShohizeiKbn receives CodeUpdateKbn.Bumon so it knows the department code caused the
        ' update. It runs once per edit because Modified is cleared first.
        Try
            '' 部門コードを変更した場合
            If uclKashiBumonCode.Modified Then
                '' 部門コードエディットの変更フラグを解除する
                uclKashiBumonCode.Modified = False

                '' 消費税区分の設定が必要な場合、設定する
                Call SetShohizeiKbn(True, CodeUpdateKbn.Bumon)

            End If
        Catch ex As Exception
            ' Reports errors raised while updating the consumption-tax category after a department
            ' change.
            Call UIUtil.ShowErrorMessage("貸方部門コードを検証する時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方部門コードで特定のキーが押下された時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiBumonCode.KeyExit
        ' Only Down and Up are handled. Any other exit key leaves both flags as they are.
        Try
            ' Down arms both flags. Up arms only isForwardTabMove, so isForwardTabMoveByEnter
            ' stays at its previous value.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '' 次のコントロールへフォーカス
                isForwardTabMove = True
                ' Cleared again by the GotFocus handler of the control that receives focus next.
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '' 前のコントロールへフォーカス
                Me.isForwardTabMove = True

            End If
        Catch ex As Exception
            ' Reports an exception raised while setting the flags for an arrow-key exit.
            Call UIUtil.ShowErrorMessage("貸方部門コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方部門コードからフォーカスが外れる時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiBumonCode.Leave
        ' Releases F2, F3 and shift+F7 when focus leaves the department code.
        Try
            '' ガイドを非表示にする（機能ボタン制御用）
            Call ClearFunction(FunctionType.F2Key)
            Call ClearFunction(FunctionType.F3Key)
            Call ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方部門コードからフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードで埋め込みガイドを選択している時に呼び出される処理
    ''' </summary>
    ''' <param name="selectCode">選択した番号</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_GuideSelected(ByVal selectCode As Object) Handles uclKashiBumonCode.GuideSelected
        ' Turns a guide choice into a normal edit of the department code.
        Try
            ' Ignored in Reference mode.
            If MyBase.CurrentInputAreaMode <> InputAreaMode.Reference Then

                '' コントロールにフォーカスをセットする
                uclKashiBumonCode.Focus()
                '' 部門コードエディットが変更されていることをセット
                Me.uclKashiBumonCode.Modified = True
                '' タブオーダー変更時のコントロール遷移制御を行う
                '' （追加行の場合、本コントロールにEnter時に次の属性項目にフォーカスがあたる為、その後フォーカスを戻すタブオーダー移動を行う。
                MyBase.isForwardTabMove = True
                ' Modified is set before the forward move, so Validating and Validated run for the
                ' chosen department and update the tax category.
                Me.isForwardTabMoveByEnter = True

                '' 選択した部門コードを確定する
                MyBase.SelectNextControl(uclKashiBumonCode, True, True, True, True)

            End If
        Catch ex As Exception
            ' Reports an exception raised while applying the department guide choice.
            Call UIUtil.ShowErrorMessage("貸方部門コードで埋め込みガイドを選択した時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "貸方入力区分イベント"

    ''' <summary>
    ''' 貸方入力区分にフォーカスする時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_Enter(sender As Object, e As System.EventArgs) Handles uclKashiInputKbn.Enter
        ' IsShowGuide follows IsShohizeiTabStop(sender, True). When the input category is not a
        ' tab stop for the current row, the guide is switched off, and the guide area is then left
        ' untouched rather than hidden.
        Try
            '' 科目コードエディットの内部ID、入力行、科目コードの品名行属性にあった
            '' 消費税タブオーダーかプロパティを設定している
            If Not IsShohizeiTabStop(sender, True) Then
                '' 非表示設定の場合、ガイドは表示しない
                uclKashiInputKbn.IsShowGuide = False
            Else
                '' 表示設定の場合、ガイドは常に表示する
                uclKashiInputKbn.IsShowGuide = True
            End If

            '' 表示設定の場合、ガイドは常に表示する
            If GetGuideDispKbn(sender) AndAlso uclKashiInputKbn.IsShowGuide Then
                '' ガイドの表示
                Call ChangeImplantGuideArea(True)
                '' 機能ボタン制御
                Call SetFunction(FunctionType.F2Key, "")
                ' F2 and F3 are bound only when GetGuideDispKbn allows it and the control's guide
                ' is enabled.
                Call SetFunction(FunctionType.F3Key, "")
            Else
                '' ガイド非表示
                If uclKashiInputKbn.IsShowGuide Then Call ChangeImplantGuideArea(False)
            End If
            '' 機能ボタン制御（補助ガイドはすぐに表示されない為、F7は無条件に使用可）
            Call SetFunction(FunctionType.SF7Key, "")
            ' The value on entry is kept in beforeInputKbn, so it is available as the category
            ' before this edit.
            beforeInputKbn = uclKashiInputKbn.DBValue
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方入力区分にフォーカスする時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方入力区分にフォーカスした時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_GotFocus(sender As Object, e As System.EventArgs) Handles uclKashiInputKbn.GotFocus
        ' When the input category is not a tab stop, focus is pushed straight on to the control
        ' that GetNextShohizei chooses. In that case the tab-move flags are not cleared here,
        ' because the forced move continues past this control.
        Try
            '' 科目コードエディットの内部ID、入力行、科目コードの品名行属性にあった
            '' 消費税タブオーダーかプロパティを設定している
            If Not IsShohizeiTabStop(sender, True) Then
                ' SelectNextControl starts searching forward from the control that GetNextShohizei
                ' returns, not from the sender. This skips the non-stop tax fields in one move.
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
            Else
                '' タブオーダーの自動変更中にタブオーダーの切替を行っているコントロールにフォーカス
                If isForwardTabMove Then
                    ''チェックし、タブオーダーを切り替え中のフラグを解除
                    isForwardTabMove = False
                    ' The flags are cleared only when the input category really stops focus.
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

            ' tabStopShohizeiKbn is cleared on every GotFocus, skip or not. It acts as a one-time
            ' override that the tax-rate handlers read before it is reset.
            tabStopShohizeiKbn = False

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方入力区分にフォーカスした時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方入力区分で特定のキーが押下された時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiInputKbn.KeyExit
        ' Same arrow-key flag rules as the department code: Down sets both flags, and Up sets only
        ' isForwardTabMove.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '' 次のコントロールへフォーカス
                isForwardTabMove = True
                ' Consumed by the GotFocus handler of the control that receives focus next.
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '' 前のコントロールへフォーカス
                isForwardTabMove = True

            End If
        Catch ex As Exception
            ' Reports an exception raised while handling an arrow-key exit from the input
            ' category.
            Call UIUtil.ShowErrorMessage("貸方入力区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方入力区分からフォーカスが外れる時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiInputKbn.Leave
        ' Releases the function keys bound when focus entered the input category.
        Try
            '' ガイドを非表示にする（機能ボタン制御用）
            Call ClearFunction(FunctionType.F2Key)
            Call ClearFunction(FunctionType.F3Key)
            Call ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方入力区分からフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方入力区分検証が終了した時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_Validated(sender As Object, e As System.EventArgs) Handles uclKashiInputKbn.Validated
        ' After a changed input category, three steps run in order: the default consumption-tax
        ' setting is applied, the billing category is shown as not enterable, and the amount area
        ' is reconfigured. Clearing Modified first keeps this from repeating on the next leave.
        Try
            '' 入力コードを変更した場合
            If uclKashiInputKbn.Modified Then

                '' 入力区分エディットの変更フラグを解除する
                uclKashiInputKbn.Modified = False

                '' 消費税区分が消費税の場合かつ消費税区分/税込/税抜/非課税のうちの
                '' デフォルト設定を行っている場合、設定を行う
                Call SetShohizeiKbnDefaultSettei(sender)

                '' 請求区分を入力不可にする（背景色を変更）
                Call SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")

                '' 金額入力部の制御を行う
                Call KingakuAreaControl(True)

            End If

        Catch ex As Exception
            ' Reports an exception raised during any of the three follow-up steps.
            Call UIUtil.ShowErrorMessage("貸方入力区分の検証が終了した時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方入力区分で埋め込みガイドを選択している時に呼び出される処理
    ''' </summary>
    ''' <param name="selectCode">選択した番号</param>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_GuideSelected(ByVal selectCode As Object) Handles uclKashiInputKbn.GuideSelected
        ' Applies the same three follow-ups as Validated, but before the forward move. The forward
        ' move then reaches Validated only if Modified was set by other means, because this
        ' handler does not set it.
        Try
            ' Ignored in Reference mode, so a view-only row keeps its category and amounts.
            If MyBase.CurrentInputAreaMode <> InputAreaMode.Reference Then

                '' 消費税区分がデフォルト設定を行うものの場合、設定を行う
                Call SetShohizeiKbnDefaultSettei(uclKashiInputKbn)

                '' コントロールにフォーカスをセットする
                uclKashiInputKbn.Focus()

                '' 請求区分を入力不可にする（背景色を変更）
                Call SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")

                '' 金額入力部の制御を行う
                Call KingakuAreaControl(True)

                '' タブオーダー変更時のコントロール遷移制御を行う
                '' （追加行の場合、本コントロールにEnter時に次の属性項目にフォーカスがあたる為、その後フォーカスを戻すタブオーダー移動を行う。
                isForwardTabMove = True
                ' The flags are set after the amount area is reconfigured, just before focus is
                ' moved forward from the input category.
                Me.isForwardTabMoveByEnter = True

                '' 選択した入力区分を確定する
                MyBase.SelectNextControl(uclKashiInputKbn, True, True, True, True)

            End If
        Catch ex As Exception
            ' Reports an exception raised while applying the input-category guide choice.
            Call UIUtil.ShowErrorMessage("貸方入力区分で埋め込みガイドを選択した時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "貸方税率コードイベント"

    ''' <summary>
    ''' 貸方税率区分にフォーカスする時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiZeiritsuKbn_Enter(sender As Object, e As System.EventArgs) Handles uclKashiZeiritsuKbn.Enter
        ' The tax-rate category counts as a tab stop when tabStopShohizeiKbn is set or
        ' IsShohizeiTabStop(sender, False) is true. For example, with the flag set, the guide is
        ' enabled even if the row's settings would skip this field.
        Try
            '' 科目コードエディットの内部ID、入力行、科目コードの品名行属性、単価属性にあった
            '' 消費税タブオーダーかプロパティを設定している
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                '' 非表示設定の場合、ガイドは表示しない
                uclKashiZeiritsuKbn.IsShowGuide = False
            Else
                '' 表示設定の場合、ガイドは常に表示する
                uclKashiZeiritsuKbn.IsShowGuide = True
            End If

            '' 表示設定の場合、ガイドは常に表示する
            If GetGuideDispKbn(sender) AndAlso uclKashiZeiritsuKbn.IsShowGuide Then
                '' ガイドの表示
                Call ChangeImplantGuideArea(True)
                '' 機能ボタン制御
                Call SetFunction(FunctionType.F2Key, "")
                ' F2 and F3 are bound only when the guide is both allowed and enabled for the
                ' tax-rate category.
                Call SetFunction(FunctionType.F3Key, "")
            Else
                '' ガイド非表示
                If uclKashiZeiritsuKbn.IsShowGuide Then Call ChangeImplantGuideArea(False)
            End If
            '' 機能ボタン制御（補助ガイドはすぐに表示されない為、F7は無条件に使用可）
            Call SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            ' Reports an exception raised while preparing the tax-rate guide on Enter.
            Call UIUtil.ShowErrorMessage("貸方税率区分にフォーカスする時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方税率区分にフォーカスした時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiZeiritsuKbn_GotFocus(sender As Object, e As System.EventArgs) Handles uclKashiZeiritsuKbn.GotFocus
        ' Uses the same tab-stop condition as Enter. A skipped tax rate forwards focus from the
        ' control that GetNextShohizei returns and keeps the tab-move flags set.
        Try
            '' 科目コードエディットの内部ID、入力行、科目コードの品名行属性、単価属性にあった
            '' 消費税タブオーダーかプロパティを設定している
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                ' When the tax rate is skipped, the focus search starts from the GetNextShohizei
                ' result, not from this control.
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
            Else
                '' タブオーダーの自動変更中にタブオーダーの切替を行っているコントロールにフォーカス
                If isForwardTabMove Then
                    ''チェックし、タブオーダーを切り替え中のフラグを解除
                    isForwardTabMove = False
                    ' Both flags are cleared only when the tax rate actually keeps focus.
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

            ' The override flag is reset after use, so the next Enter on the tax rate follows
            ' IsShohizeiTabStop alone.
            tabStopShohizeiKbn = False

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方税率区分にフォーカスした時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方税率区分で特定のキーが押下された時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiZeiritsuKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiZeiritsuKbn.KeyExit
        ' Down sets both tab-move flags, and Up sets only isForwardTabMove.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '' 次のコントロールへフォーカス
                isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '' 前のコントロールへフォーカス
                isForwardTabMove = True

            End If
        Catch ex As Exception
            ' Reports an exception raised while handling an arrow-key exit from the tax rate.
            Call UIUtil.ShowErrorMessage("貸方税率区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方税率区分からフォーカスが外れる時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiZeiritsuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiZeiritsuKbn.Leave
        ' Releases F2, F3 and shift+F7 when focus leaves the tax-rate category.
        Try
            '' ガイドを非表示にする（機能ボタン制御用）
            Call ClearFunction(FunctionType.F2Key)
            Call ClearFunction(FunctionType.F3Key)
            Call ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方税率区分からフォーカスが外れる時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方税率区分検証が終了した時に呼びだされるイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclKashiZeiritsuKbn_Validated(sender As Object, e As System.EventArgs) Handles uclKashiZeiritsuKbn.Validated
        ' After a tax-rate change, the extended description is cleared when
        ' CheckSeikyuKbnControlKbn returns False for SEIKYU_UNU_KEISAN. The billing category
        ' colour is then reset and the tax amount is recalculated, so the tax amount follows the
        ' new rate.
        Try
            '' 連動スタイル制御（入力制限）
            '' 税率区分を変更した場合
            If uclKashiZeiritsuKbn.Modified = True Then
                '' 税率区分エディットの変更フラグを解除する
                uclKashiZeiritsuKbn.Modified = False

                '' 請求区分の制御区分をチェック
                If Me.CheckSeikyuKbnControlKbn(frmZaiFwShiwakeInputBase.SeikyuControlKbn.SEIKYU_UNU_KEISAN) = False Then

                    '' 拡張摘要をクリアする
                    txtKakuchoTekiyo.Text = ""

                End If

                '' 請求区分を入力不可にする（背景色を変更）
                Call SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")

                '' 消費税税額の計算を行う
                Call CalcShohizeigaku(False)

            End If
        Catch ex As Exception
            ' Reports an exception raised during the extended-description, billing-colour or
            ' tax-amount steps.
            Call UIUtil.ShowErrorMessage("貸方税率区分の検証が終了した時に例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
