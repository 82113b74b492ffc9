' Handles the events of the consumption tax amount box and the summary control on this voucher
' input form. The KeyExit handlers record how focus leaves each control in the shared
' isForwardTabMove and isForwardTabMoveByEnter flags. uclTekiyo_Enter and uclTekiyo_GotFocus then
' read those flags to decide whether to show a guide or to skip past the summary control. Each
' Enter handler assigns function keys and the matching Leave handler clears them, so the keys stay
' tied to the focused control. The tax amount goes through Validating, which rejects bad input,
' and then Validated, which may recalculate it.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region "変数"

#End Region

#Region "消費税額"

    ''' <summary>
    ''' Runs only for an edited value while the calculator is closed, and the only check it makes is
    ''' the negative-amount rule.
    ''' </summary>
    Private Sub txtShohizeigaku_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtShohizeigaku.Validating
        Try
            '変更されていなければ戻る
            If Not txtShohizeigaku.Modified OrElse Me.IsShowCalculator Then
                Exit Sub
            End If

            ' Stays unset unless the negative check below fails, and the error branch runs only
            ' once an ID has been assigned.
            Dim errorMessageId As String = String.Empty

            '入力区分がマイナスを許可しない場合、負の入力チェック
            If Not Me.ShiwakeKingakuMinusInputKbn AndAlso
                txtShohizeigaku.CalculateValue < 0 Then
                errorMessageId = Fw.UI.ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(Me.UserContext)
            End If

            '金額欄エラーが発生した場合
            If Not errorMessageId.Equals(String.Empty) Then
                '既存のエラーを消す
                txtShohizeigaku.ClearError()
                ' Clearing first leaves a single error state on the box instead of stacking it on
                ' an earlier one.
                txtShohizeigaku.SetError()

                'エラーメッセージ表示初期設定
                Me.ReserveShowMessage(errorMessageId, txtShohizeigaku)
                txtShohizeigaku.SelectAll()

                ' Cancelling keeps focus in the box and stops Validated from running, so Modified
                ' stays True and the check runs again on the next exit.
                e.Cancel = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額検証が終了した時に発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtShohizeigaku_Validated(sender As Object, e As System.EventArgs) Handles txtShohizeigaku.Validated
        Try
            ' Validated is reached only after a Validating that was not cancelled, so an edited
            ' value that gets here has passed the negative check.
            If Not txtShohizeigaku.Modified Then
                Exit Sub
            End If

            '変更がない状態にする
            txtShohizeigaku.Modified = False

            ' The typed amount is recalculated only when IsOverWrite is set; otherwise it is kept
            ' as entered.
            If txtShohizeigaku.IsOverWrite Then
                '消費税額再計算
                CalcShohizeigaku(False)
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Enter sets both forward flags and RightArrow sets only isForwardTabMove; any other key
    ''' leaves the flags as they were for the next control to read.
    ''' </summary>
    Private Sub txtShohizeigaku_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtShohizeigaku.KeyExit

        Try
            If e.Key = ExitKeys.Enter Then
                Me.isForwardTabMove = True
                isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.RightArrow Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtShohizeigaku_Leave(sender As Object, e As System.EventArgs) Handles txtShohizeigaku.Leave

        Try
            '生成項目クリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.F4Key)
            ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "摘要"

    ''' <summary>
    ''' Enter fires before GotFocus, so the guide setting is decided here before GotFocus may move
    ''' focus onward.
    ''' </summary>
    Private Sub uclTekiyo_Enter(sender As Object, e As System.EventArgs) Handles uclTekiyo.Enter
        Try
            'ガイドを表示しないようにフラグを調整(奇数行の場合)
            If GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove Then
                uclTekiyo.IsShowGuide = False
            Else
                uclTekiyo.IsShowGuide = True
            End If

            ' Either the associative guide (with F2, F3 and SF9 assigned) or the plain guide is
            ' shown; when IsShowGuide is False, neither is.
            If GetGuideDispKbn(sender) AndAlso uclTekiyo.IsShowGuide Then
                '連想摘要ガイドのインボイス特例を設定
                If CheckSeikyuKbnControlKbn(Fw.UI.frmZaiFwShiwakeInputBase.SeikyuControlKbn.Invoice発行事業者) Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                Else
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                End If

                '連想摘要ガイド表示
                ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
                SetFunction(FunctionType.SF9Key, "")
            ElseIf uclTekiyo.IsShowGuide Then
                '摘要のガイド表示
                ChangeImplantGuideArea(False)
            End If

            SetFunction(FunctionType.SF7Key, "")
            ' F7 is offered only outside Reference mode and only when MainInputKbn is True.
            If CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Reference AndAlso MainInputKbn Then
                '消費税再計算
                SetFunction(FunctionType.F7Key, "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要のフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclTekiyo_GotFocus(sender As Object, e As System.EventArgs) Handles uclTekiyo.GotFocus
        Try
            '奇数行の場合
            If GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove Then
                ' The control is skipped and the flags are left set, so the next control also sees
                ' forward movement.
                Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            Else
                ' Otherwise the flags are used up here, so they do not affect later focus changes.
                If isForwardTabMove Then
                    isForwardTabMove = False

                    isForwardTabMoveByEnter = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Records the exit direction the same way as the tax amount box, for the next control's Enter
    ''' and GotFocus.
    ''' </summary>
    Private Sub uclTekiyo_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclTekiyo.KeyExit

        Try
            If e.Key = ExitKeys.Enter Then
                Me.isForwardTabMove = True
                isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.RightArrow Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 摘要からフォーカスがはずれた時に発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub uclTekiyo_Leave(sender As System.Object, e As System.EventArgs) Handles uclTekiyo.Leave

        Try
            '生成項目クリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.F7Key)
            ClearFunction(FunctionType.SF7Key)
            ClearFunction(FunctionType.SF9Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要からフォーカスがはずれる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


End Class
