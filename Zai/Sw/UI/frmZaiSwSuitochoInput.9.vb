' Event handlers for a ledger entry form's deposit amount (txtNyukingaku), withdrawal amount
' (txtShukkingaku) and consumption tax amount (txtShohizeigaku) editors, plus a shared Leave
' handler for background colours, the confirm button and the F4 calculator key. The two amounts
' exclude each other. Validating rejects a zero or negative value by cancelling the focus change.
' Validated then clears the other amount, swaps TabStop to the filled side, and recalculates the
' tax, read-only states and CalcGenzaiZandaka. Forward movement runs through the shared flags
' isForwardTabMove and isForwardTabMoveByEnter: KeyExit handlers set them, GotFocus handlers
' either pass focus on or reset them so movement stops.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.JalnorexFWApplicationDef
Imports Jalnorex.Ixvorio.Framework.Library.JalnorexFrameworkDef
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " 入金額が入力されている時、Tab/改行の時はフォーカスすぐ変える "
    '' <summary>
    ''入金額にフォーカスした時の動作
    ''</summary>
    Private Sub txtNyukingaku_GotFocus(sender As Object, e As EventArgs) Handles txtNyukingaku.GotFocus

        Try
            ' ガイド表示領域を通常に戻す
            ChangeImplantGuideArea(False)

            ' Only acts when focus arrived through a forward move flagged by a KeyExit handler;
            ' focus from a mouse click or other source leaves the flags untouched and stays here.
            If Me.isForwardTabMove = True Then
                ' The empty-row rule applies only to new lines (Add or Insert); in Edit or
                ' Reference mode the code falls through to the TabStop check below.
                If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                    ' Both amounts empty means the row has no side chosen yet, so the field is
                    ' picked by nyuShukkinKbn rather than by which amount holds a value.
                    If Me.txtNyukingaku.DBValue.Equals(DBNull.Value) AndAlso
                        Me.txtShukkingaku.DBValue.Equals(DBNull.Value) Then
                        ' On a withdrawal-type ledger the deposit field is passed over, so a
                        ' forward move continues to the next control (normally the withdrawal
                        ' amount). On any other type, the flags are reset and focus stays here.
                        If nyuShukkinKbn = NyuShukkinType.Shukkin Then
                            ' 貸方の時、コントロールのTabStopに関係なく対象外の項目を飛ばす
                            Me.SelectNextControl(sender, True, True, True, True)
                        Else
                            ' Resetting both flags stops the forward chain here; if left set, the
                            ' next control to gain focus would also pass focus on.
                            Me.isForwardTabMove = False
                            Me.isForwardTabMoveByEnter = False
                        End If
                        Exit Sub
                    End If
                End If
                ' After Validated moves TabStop to the withdrawal side, this field has TabStop
                ' False, so a forward move keeps going. While this field is a tab stop, the chain
                ' ends here.
                If Me.txtNyukingaku.TabStop = False Then
                    ' TabStop=FalseのコントロールからTabされていた場合、TabStop=Trueのコントロールに移動するまでTab移動を実行
                    Me.SelectNextControl(sender, True, True, True, True)
                Else
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "入金額にフォーカスした時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' 入金額にフォーカス中でキー押下した時ののイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtNyukingaku_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNyukingaku.KeyDown
        Try
            ' Space does not reach the numeric editor as input. When the selected tax-category row
            ' allows a billing category (SeikyuYukoKbn "1"), focus jumps to the billing category
            ' control instead.
            If e.KeyData = Keys.Space Then
                ' GetSelectRow is called twice; a Nothing row or any SeikyuYukoKbn other than "1"
                ' ignores Space entirely.
                If uclAitekataKazeiKbn.GetSelectRow IsNot Nothing AndAlso uclAitekataKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    ' スペースキー押下していることを保存
                    isSeikyuKbnFocusMode = 1
                    Me.uclAitekataSeikyuKbn.Focus()
                End If
            ElseIf e.KeyData = Keys.Right Then
                ' Right only moves when both amounts are empty. The withdrawal field may have
                ' TabStop False from an earlier entry, so it is re-enabled first, or
                ' SelectNextControl (tab-stop-only) would skip it.
                If Me.txtNyukingaku.Value Is Nothing AndAlso Me.txtShukkingaku.Value Is Nothing Then
                    ' 無効にしていたTabStop=Trueを有効にする(出金額が入力行に1件も入っていない状況の時)
                    Me.txtShukkingaku.TabStop = True
                    Me.SelectNextControl(Me.txtNyukingaku, True, True, True, True)
                End If
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "入金額でキー押下した時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
    ''' <summary>
    ''' 入金額の値を変更している時ののイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtNyukingaku_Validating(sender As Object, e As CancelEventArgs) Handles txtNyukingaku.Validating

        Try
            ' Checks run only on user edits and not while the calculator is open; IsShowCalculator
            ' being True skips validation so the calculator can take focus.
            If Not Me.txtNyukingaku.Modified OrElse IsShowCalculator = True Then
                Exit Sub
            End If
            ' An empty deposit is not checked here; Validated clears it instead.
            If Me.txtNyukingaku.Value Is Nothing Then
                Exit Sub
            End If
            ' If a withdrawal is still present, the deposit value is not checked here. Validated
            ' then clears the withdrawal, so only the remaining amount is a valid one-sided entry.
            If Me.txtShukkingaku.Value IsNot Nothing Then
                Exit Sub
            End If
            ''エラーメッセージoutput格納用
            Dim errMsg As String = String.Empty

            '' 0金額入力区分が"不可"、入金額(出金額)の値が0の場合
            If Me.ShiwakeKingakuZeroInputKbn = False AndAlso Me.txtNyukingaku.CalculateValue = 0 Then
                ' "0円で入力することはできません。"
                errMsg = "Zai_Err_DenpyoKingakuZero"
                '' ▼2019/04/17 マイナス金額入力区分が"不可"、入金額(出金額)の値がマイナスの場合  Add Start
            ElseIf Me.ShiwakeKingakuMinusInputKbn = False AndAlso Me.txtNyukingaku.CalculateValue < 0 Then
                ' "マイナスで入力することはできません。"
                errMsg = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)
                '' ▲2019/04/17 マイナス金額入力区分が"不可"、入金額(出金額)の値がマイナスの場合  Add End
            End If

            ' The zero check comes first. For 0 with zero input disallowed, the ID
            ' "Zai_Err_DenpyoKingakuZero" is used even if negatives are also disallowed. For -500
            ' with negatives disallowed, the ID comes from
            ' ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID. For 1200, errMsg stays empty and focus may
            ' leave.
            If Not (errMsg.Equals(String.Empty)) Then
                ' ClearError before SetError resets any earlier error state on the editor, so the
                ' error mark is applied fresh.
                Me.txtNyukingaku.ClearError()
                Me.txtNyukingaku.SetError()
                ' The message is queued with the editor it belongs to rather than shown at once
                ' through a message box.
                ReserveShowMessage(errMsg, txtNyukingaku)
                Me.txtNyukingaku.SelectAll()
                ' Cancelling keeps focus in the deposit field, and Validated does not run for this
                ' attempt, so the other amount and the tax stay unchanged.
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "入金額の検証時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' Runs after a Validating that was not cancelled, and applies the accepted deposit to the rest
    ''' of the row.
    ''' </summary>
    Private Sub txtNyukingaku_Validated(sender As Object, e As EventArgs) Handles txtNyukingaku.Validated

        Try

            ' Modified is cleared right after this check, so a later Validated with no new edit
            ' does nothing, and the tax is not recalculated twice.
            If Not Me.txtNyukingaku.Modified Then
                Exit Sub
            End If
            Me.txtNyukingaku.Modified = False

            ' An empty value is normalised with Clear. TabStop and the withdrawal amount are left
            ' unchanged, so both fields stay available.
            If Me.txtNyukingaku.Value Is Nothing Then
                Me.txtNyukingaku.Clear()
            Else

                ' Entering a deposit wipes any withdrawal and its error mark, so the row never
                ' holds both amounts.
                Me.txtShukkingaku.Clear()
                Me.txtShukkingaku.ClearError()

                ' TabStopを設定する(設定:入金、解除:出金)
                txtShukkingaku.TabStop = False
                ' Only the filled side stays a tab stop. The GotFocus and arrow-key handlers check
                ' this to decide whether the other side is skipped.
                txtNyukingaku.TabStop = True

                ' 消費税額の値が0でない場合
                If Me.txtShohizeigaku.CalculateValue <> 0 Then
                    ' 消費税額の上書き区分が"不可"の場合
                    If Me.txtShohizeigaku.ViewOnly Then
                        ' 消費税額計算処理.
                        Call CalcShohizeigaku(False)
                        ' 消費税額の上書き区分が"可"の場合
                    Else
                        ' テキストボックス上書き区分が上書きの場合
                        If Me.txtShohizeigaku.IsOverWrite Then
                            ' 消費税額を設定
                        Else
                            ' 消費税額計算処理.
                            Call CalcShohizeigaku(False)
                        End If
                    End If
                    ' 消費税額の値が0の場合
                Else
                    ' 消費税額計算処理.
                    Call CalcShohizeigaku(False)
                End If

            End If

            ' 入金額の読み取り専用判定
            Call SetReadOnlyNyukingaku()
            ' 出金額の読み取り専用判定
            Call SetReadOnlyShukkingaku()

            ' Runs after every modified Validated, including the cleared case, so the figure from
            ' CalcGenzaiZandaka reflects the current row.
            Call CalcGenzaiZandaka()

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "入金額の検証が終了した時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 入金額からKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtNyukingaku_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtNyukingaku.KeyExit

        Try
            ' 固定枠でない場合かつエンターキーの時
            If FixKomokuKbn = False AndAlso e.Key = ExitKeys.Enter Then
                ' 次へ移動する時には一つ先のコントロールをフォーカスする
                Me.isForwardTabMove = True
                isForwardTabMoveByEnter = True
                Call Me.SelectNextControl(txtNyukingaku, True, True, True, True)

                ' 右方向キーの時
            ElseIf e.Key = ExitKeys.Right Then
                ' 次へ移動する時には一つ先のコントロールをフォーカスする
                Me.isForwardTabMove = True
                Call Me.SelectNextControl(txtNyukingaku, True, True, True, True)
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "入金額からキー押下でフォーカスが外れる時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 項目:入金額からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender">呼び出し元のコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks></remarks>
    Private Sub txtNyukingaku_Leave(sender As Object, e As EventArgs) Handles txtNyukingaku.Leave

        Try
            ' ファンクションをクリアする
            ClearFunction(FunctionType.F4Key)
        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "入金額からフォーカスが外れる時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

#Region " 出金額が入力されている時、Tab/改行の時はフォーカスすぐ変える "

    ''' <summary>
    ''' 出金額がフォーカス取得時の処理
    ''' </summary>
    ''' <param name="sender">呼び出し元のコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks></remarks>
    Private Sub txtShukkingaku_Enter(sender As Object, e As EventArgs) Handles txtShukkingaku.Enter

        Try
            ' ファンクションを出力する
            SetFunction(FunctionType.F4Key, "電卓")

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "出金額がフォーカス取得時の処理で例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub


    Private Sub txtShukkingaku_GotFocus(sender As Object, e As EventArgs) Handles txtShukkingaku.GotFocus
        Try
            ' ガイド表示領域を通常に戻す
            ChangeImplantGuideArea(False)

            ' The withdrawal field is always the end of a forward chain: it only resets the flags
            ' and never passes focus on.
            If Me.isForwardTabMove = True Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "出金額にフォーカスした時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
    ''' <summary>
    ''' 出金額にフォーカス中でキー押下した時ののイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShukkingaku_KeyDown(sender As Object, e As KeyEventArgs) Handles txtShukkingaku.KeyDown
        Try
            If e.KeyData = Keys.Space Then
                ' Same Space rule as the deposit field, but isSeikyuKbnFocusMode is set to 2 to
                ' record the withdrawal side as the origin.
                If uclAitekataKazeiKbn.GetSelectRow IsNot Nothing AndAlso uclAitekataKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    ' スペースキー押下していることを保存
                    isSeikyuKbnFocusMode = 2
                    Me.uclAitekataSeikyuKbn.Focus()
                End If
            ElseIf e.KeyData = Keys.Left Then
                ' Left moves backward only when both amounts are empty, re-enabling the deposit's
                ' TabStop first so the backward tab-stop search can land on it.
                If Me.txtNyukingaku.Value Is Nothing AndAlso Me.txtShukkingaku.Value Is Nothing Then
                    '' 無効にしていたTabStop=Trueを有効にする(入金額が入力行に1件も入っていない状況の時)
                    Me.txtNyukingaku.TabStop = True
                    Me.SelectNextControl(Me.txtShukkingaku, False, True, True, True)
                End If
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "出金額でキー押下した時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub txtShukkingaku_Validating(sender As Object, e As CancelEventArgs) Handles txtShukkingaku.Validating

        Try

            ' The same rules as the deposit Validating, applied to the withdrawal: skip when
            ' unedited, when the calculator is open, when empty, or when a deposit is still
            ' present.
            If Not Me.txtShukkingaku.Modified OrElse IsShowCalculator = True Then
                Exit Sub
            End If

            If Me.txtShukkingaku.Value Is Nothing Then
                Exit Sub
            End If

            If Me.txtNyukingaku.Value IsNot Nothing Then
                Exit Sub
            End If

            ''エラーメッセージoutput格納用
            Dim errMsg As String = String.Empty

            '' 0金額入力区分が"不可"、入金額(出金額)の値が0の場合
            If Me.ShiwakeKingakuZeroInputKbn = False AndAlso Me.txtShukkingaku.CalculateValue = 0 Then
                ' "0円で入力することはできません。"
                errMsg = "Zai_Err_DenpyoKingakuZero"
                '' ▼2019/04/17 マイナス金額入力区分が"不可"、入金額(出金額)の値がマイナスの場合  Add Start
            ElseIf Me.ShiwakeKingakuMinusInputKbn = False AndAlso Me.txtShukkingaku.CalculateValue < 0 Then
                ' "マイナスで入力することはできません。"
                errMsg = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)
                '' ▲2019/04/17 マイナス金額入力区分が"不可"、入金額(出金額)の値がマイナスの場合  Add End
            End If

            ' A non-empty errMsg means the value failed; e.Cancel keeps focus here and blocks
            ' txtShukkingaku_Validated, so the deposit is not cleared.
            If Not (errMsg.Equals(String.Empty)) Then
                Me.txtShukkingaku.ClearError()
                Me.txtShukkingaku.SetError()
                ReserveShowMessage(errMsg, txtShukkingaku)
                '' 配下コントロール全選択
                Me.txtShukkingaku.SelectAll()

                '' フォーカス喪失時、強制的にフォーカス設定
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "出金額の検証時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' The withdrawal version of the deposit's Validated, with the roles swapped: it clears the
    ''' deposit and makes the withdrawal the only tab stop.
    ''' </summary>
    Private Sub txtShukkingaku_Validated(sender As Object, e As EventArgs) Handles txtShukkingaku.Validated

        Try
            If Not Me.txtShukkingaku.Modified Then
                Exit Sub
            End If
            Me.txtShukkingaku.Modified = False

            If Me.txtShukkingaku.Value Is Nothing Then
                Me.txtShukkingaku.Clear()
            Else

                ' Clearing the deposit here keeps the two amounts exclusive; a row switched from
                ' deposit to withdrawal loses its deposit value.
                Me.txtNyukingaku.Clear()
                Me.txtNyukingaku.ClearError()

                ' TabStopを設定する(設定:入金、解除:出金)
                txtNyukingaku.TabStop = False
                ' After this, txtNyukingaku_GotFocus sees TabStop False during a forward move and
                ' passes focus on.
                txtShukkingaku.TabStop = True

                ' 消費税額の値が0でない場合
                If Me.txtShohizeigaku.CalculateValue <> 0 Then
                    ' 消費税額の上書き区分が"不可"の場合
                    If Me.txtShohizeigaku.ViewOnly Then
                        ' 消費税額計算処理.
                        Call CalcShohizeigaku(False)
                        ' 消費税額の上書き区分が"可"の場合
                    Else
                        ' テキストボックス上書き区分が上書きの場合
                        If Me.txtShohizeigaku.IsOverWrite Then
                            ' 消費税額を設定
                        Else
                            ' 消費税額計算処理.
                            Call CalcShohizeigaku(False)
                        End If
                    End If
                    ' 消費税額の値が0の場合
                Else
                    ' 消費税額計算処理.
                    Call CalcShohizeigaku(False)
                End If

            End If

            ' 入金額の読み取り専用判定
            Call SetReadOnlyNyukingaku()
            ' 出金額の読み取り専用判定
            Call SetReadOnlyShukkingaku()

            ' Runs for both the cleared and the filled case, after the read-only states are
            ' updated.
            Call CalcGenzaiZandaka()

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "出金額の検証が終了した時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub


    ''' <summary>
    ''' 出金額からKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShukkingaku_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtShukkingaku.KeyExit

        Try
            ' 固定枠でない場合かつエンターキーの時
            If FixKomokuKbn = False AndAlso e.Key = ExitKeys.Enter Then
                ' 次へ移動する時には一つ先のコントロールをフォーカスする
                Me.isForwardTabMove = True
                isForwardTabMoveByEnter = True

                ' 右方向の矢印キーの時
            ElseIf e.Key = ExitKeys.Right Then
                ' Tab移動する場合の一つ先のフォーカス制御フラグ
                Me.isForwardTabMove = True

            ElseIf e.Key = ExitKeys.Up OrElse e.Key = ExitKeys.Left Then
                '' 上方向・左方向キーが押下された時
                Me.SelectNextControl(sender, False, True, True, True)
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "出金額からキー押下でフォーカスが外れる時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub


    ''' <summary>
    ''' 項目:出金額からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender">呼び出し元のコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks></remarks>
    Private Sub txtShukkingaku_Leave(sender As Object, e As EventArgs) Handles txtShukkingaku.Leave

        Try
            ' ファンクションをクリアする
            ClearFunction(FunctionType.F4Key)

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "出金額からフォーカスが外れる時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region " 消費税額"
    ''' <summary>
    ''' F4 is shown as the calculator for the tax field; txtShohizeigaku_Leave removes it.
    ''' </summary>
    Private Sub txtShohizeigaku_Enter(sender As Object, e As EventArgs) Handles txtShohizeigaku.Enter

        Try
            ' ファンクションを出力する
            SetFunction(FunctionType.F4Key, "電卓")

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "消費税額にフォーカスした時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub txtShohizeigaku_GotFocus(sender As Object, e As EventArgs) Handles txtShohizeigaku.GotFocus
        Try
            ' ガイド表示領域を通常に戻す
            ChangeImplantGuideArea(False)

            ' During any forward move the tax field is skipped. Focus goes on to the next control
            ' first, then the flags are reset so that control's own GotFocus does not skip again.
            If Me.isForwardTabMove = True Then
                Me.SelectNextControl(sender, True, True, True, True)

                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "消費税額にフォーカスした時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 消費税額にフォーカス中でキー押下した時ののイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_KeyDown(sender As Object, e As KeyEventArgs) Handles txtShohizeigaku.KeyDown
        Try
            ' Space switches overwrite mode only when the editor supports it and its value is not
            ' frozen. Each press flips IsOverWrite, which raises OverWriteCheckedChanged.
            If e.KeyCode = Keys.Space Then
                If Me.txtShohizeigaku.UseOverWrite Then
                    If Me.txtShohizeigaku.IsValueFreeze = False Then
                        Me.txtShohizeigaku.IsOverWrite = Not Me.txtShohizeigaku.IsOverWrite
                    End If
                End If
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "消費税額でキー押下した時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub txtShohizeigaku_OverWriteCheckedChanged() Handles txtShohizeigaku.OverWriteCheckedChanged
        Try
            ' Amount-area control runs only when ChoboKamokuNaibuId is not -1; with -1 the switch
            ' changes the flag but nothing else.
            If Me.ChoboKamokuNaibuId <> -1 Then
                KingakuAreaControl(True)
            End If
        Catch ex As Exception
            Dim errMsg As String = "消費税額の上書き切換え時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtShohizeigaku_Validating(sender As Object, e As CancelEventArgs) Handles txtShohizeigaku.Validating

        Try
            If Not Me.txtShohizeigaku.Modified OrElse IsShowCalculator = True Then
                Exit Sub
            End If

            ''エラーメッセージoutput格納用
            Dim errMsg As String = String.Empty

            '' ▼2019/04/17 マイナス金額入力区分が"不可"、入金額(出金額)の値がマイナスの場合  Add Start
            Dim occurKingaku As Decimal

            ' The sign checked is the deposit's when a deposit exists, otherwise the tax's own.
            ' For example, deposit 1000 with tax -50 passes, while an empty deposit with tax -50
            ' fails when negatives are disallowed.
            If Me.txtNyukingaku.DBValue.Equals(DBNull.Value) = True Then
                occurKingaku = Me.txtShohizeigaku.CalculateValue
            Else
                occurKingaku = Me.txtNyukingaku.CalculateValue
            End If

            ' No zero check applies to the tax; only negative values, and only when
            ' ShiwakeKingakuMinusInputKbn is False.
            If Me.ShiwakeKingakuMinusInputKbn = False AndAlso occurKingaku < 0 Then
                ' "マイナスで入力することはできません。"
                errMsg = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)
            End If
            '' ▲2019/04/17 マイナス金額入力区分が"不可"、入金額(出金額)の値がマイナスの場合  Add End

            If Not (errMsg.Equals(String.Empty)) Then
                Me.txtShohizeigaku.ClearError()
                Me.txtShohizeigaku.SetError()
                ReserveShowMessage(errMsg, txtShohizeigaku)
                '' 配下コントロール全選択
                Me.txtShohizeigaku.SelectAll()
                ' Cancelling keeps focus on the tax field and skips its Validated, so
                ' CalcShohizeigaku is not called with the rejected value.
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "消費税額検証時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub txtShohizeigaku_Validated(sender As Object, e As EventArgs) Handles txtShohizeigaku.Validated
        Try

            If Not Me.txtShohizeigaku.Modified Then
                Exit Sub
            End If

            ' Clearing Modified first means a repeated Validated without a new edit does not
            ' trigger another calculation.
            Me.txtShohizeigaku.Modified = False

            '' 有効判定&上書き判定
            If Me.txtShohizeigaku.IsOverWrite Then
                ' 消費税額計算処理.
                Call CalcShohizeigaku(False)
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "消費税額の検証が終了した時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額からKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtShohizeigaku.KeyExit

        Try
            ' 項目の表示状態
            If FixKomokuKbn = True Then
                ' Fキー検証処理(否"確定"・否"編集"時)
                ' 確定ボタン押下判定.ENTER/右方向キーが押下された場合
                If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Right Then
                    ' 処理実行.
                    Call EditAffirmation(True)
                    Exit Sub
                End If
            End If

            ' 項目の表示状態
            If FixKomokuKbn = True Then
                ' Fキー検証処理(否"確定"・否"編集"時)
                ' 確定ボタン押下判定.上に上がってきた場合
                If e.Key = ExitKeys.Up OrElse e.Key = ExitKeys.Left Then
                    ' 処理実行
                    Call EditAffirmation(False)
                    Exit Sub
                End If
                ' 固定枠でない場合かつエンターキーの時
            ElseIf FixKomokuKbn = False AndAlso e.Key = ExitKeys.Enter Then
                ' 一つ選択を送る
                Me.isForwardTabMove = True
                isForwardTabMoveByEnter = True
                Exit Sub
                ' 右方向キーが押された時
            ElseIf e.Key = ExitKeys.Right Then
                Me.isForwardTabMove = True
                Exit Sub
            End If


        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "消費税額からキー押下でフォーカスが外れる時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 項目:消費税額からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender">呼び出し元のコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Leave(sender As Object, e As EventArgs) Handles txtShohizeigaku.Leave

        Try
            ' ファンクションをクリアする
            ClearFunction(FunctionType.F4Key)

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "消費税額からフォーカスが外れる時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region " シート背景色制御用"

    ''' <summary>
    ''' 背景色を制御する処理
    ''' </summary>
    ''' <param name="sender">呼び出し元のコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks></remarks>
    Private Sub BackColorController(sender As Object, e As EventArgs) _
        Handles _
                chkNaibuTorihikiKbn.Leave, _
                txtDenpyoDateDay.Leave, _
                txtDenpyoNumber.Leave, _
                txtDenpyoDateMonth.Leave, _
                uclTekiyo.Leave, _
                uclAitekataBumonCode.Leave, _
                uclAitekataInputKbn.Leave, _
                uclAitekataKazeiKbn.Leave, _
                uclAitekataSeikyuKbn.Leave, _
                uclAitekataZeiritsuKbn.Leave, _
                uclAitekataHojoCode.Leave, _
                uclAitekataKamokuCode.Leave, _
                txtNyukingaku.Leave, _
                txtShukkingaku.Leave

        Try
            ' On a fixed row every control gets the "0" skip colour. Both the error check and
            ' SetShohizeiTabStopKbn are skipped.
            If FixKomokuKbn Then
                CType(sender, Control).BackColor = GetSkipColor("0")
                Exit Sub
            End If
            ' A control in error keeps its error colour, and SetShohizeiTabStopKbn is not run for
            ' this Leave.
            If Me.IsError(sender) = True Then
                Exit Sub
            End If
            ' In Reference mode the voucher number always shows the read-only colour, whatever its
            ' input setting.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference AndAlso sender Is txtDenpyoNumber Then
                Me.txtDenpyoNumber.BackColor = ReadOnlyBackColor

            ElseIf sender Is uclAitekataZeiritsuKbn AndAlso GetInputSettei(sender).Equals("2") AndAlso tabStopAitekataZeiritsuKbn Then
                ' A tax-rate or tax-category control with input setting "2" gets the "0" colour
                ' only while its tab-stop flag is True; otherwise it falls to the general
                ' setting-based colour below.
                Me.uclAitekataZeiritsuKbn.BackColor = GetSkipColor("0")

            ElseIf sender Is uclAitekataKazeiKbn AndAlso GetInputSettei(sender).Equals("2") AndAlso tabStopAitekataKazeiKbn Then
                Me.uclAitekataKazeiKbn.BackColor = GetSkipColor("0")

            ElseIf sender Is txtNyukingaku OrElse sender Is txtShukkingaku Then
                ' Both amount editors always take the "0" colour on leave, whatever their input
                ' setting.
                CType(sender, JalnorexNumericEditor).BackColor = GetSkipColor("0")

            ElseIf sender Is Me.chkNaibuTorihikiKbn Then
                ' The checkbox and its surrounding line box are coloured together from the
                ' checkbox's input setting so they match.
                Me.chkNaibuTorihikiKbn.BackColor = GetSkipColor(GetInputSettei(sender))
                Me.linNaibuTorihikiKbnBox.BackColor = GetSkipColor(GetInputSettei(sender))
            ElseIf (sender Is Me.uclAitekataSeikyuKbn) Then
                ' The billing category control is coloured by SetSeikyuKbnBackColor instead of by
                ' its input setting.
                SetSeikyuKbnBackColor("")
            Else
                CType(sender, Control).BackColor = GetSkipColor(GetInputSettei(sender))
            End If

            ' Runs after every colour change that gets this far, so the tax fields' tab-stop state
            ' is refreshed whenever one of these controls loses focus.
            Call SetShohizeiTabStopKbn()
        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "背景色を管理する処理中に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " 確定ボタンにフォーカスを当てた時、Tabフラグを初期化 "

    ''' <summary>
    ''' 確定ボタンにフォーカスした時のイベント
    ''' </summary>
    ''' <param name="sender">呼び出し元のコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Enter(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Enter
        Try
            '' ガイド表示領域を通常に戻す
            Call ChangeImplantGuideArea(False)

            ' Reaching the confirm button ends any forward movement; if the flags stayed set, the
            ' next field to get focus after confirming would pass focus on at once.
            isForwardTabMove = False
            isForwardTabMoveByEnter = False

        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "確認ボタンにフォーカスした時に例外が発生しました。"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確定ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">呼び出し元のコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Try

            ' Add and Insert confirm a new line, while Edit and Reference confirm an existing one.
            ' In any other mode, clicking does nothing.
            If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                Call AddAffirmation()
            ElseIf Me.CurrentInputAreaMode = InputAreaMode.Edit OrElse Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Call EditAffirmation(True)
            End If

        Catch ex As Exception
            ' 例外が発生した時
            Call AffirmationException(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' F4:電卓
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_F4KeyDown() Handles Me.F4KeyDown
        Try
            '入金額
            If Me.ActiveControl Is txtNyukingaku Then
                If txtNyukingaku.ReadOnly = False Then
                    ShowCalculator(txtNyukingaku)
                End If
                Exit Sub
            End If

            '出金額
            If Me.ActiveControl Is txtShukkingaku Then
                If txtShukkingaku.ReadOnly = False Then
                    ShowCalculator(txtShukkingaku)
                End If
                Exit Sub
            End If

            '消費税額
            If Me.ActiveControl Is txtShohizeigaku Then
                'フリーズ中の場合電卓を押下しない
                If txtShohizeigaku.ViewOnly = False Then
                    ' The tax calculator needs an editable field (not ViewOnly) that is either
                    ' plain or in overwrite mode, and not frozen; for example, UseOverWrite True
                    ' with IsOverWrite False does not open it.
                    If txtShohizeigaku.UseOverWrite = False OrElse txtShohizeigaku.IsOverWrite Then
                        If txtShohizeigaku.IsValueFreeze = False Then
                            ShowCalculator(txtShohizeigaku)
                        End If
                    End If
                End If
                Exit Sub
            End If


        Catch ex As Exception
            ' 例外が発生した時
            Dim errMsg As String = "F4:電卓が押下された時に例外が発生しました"
            UIUtil.ShowErrorMessage(errMsg, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
End Class
