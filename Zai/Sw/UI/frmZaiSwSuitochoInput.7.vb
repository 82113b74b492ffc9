' Handles keyboard, focus and guide events for the counterparty billing category field and the
' summary field on a journal entry form. Pressing Enter in either field, when it is empty and the
' current slip is not the first, can fill in the previous slip's value. After the billing
' category, focus goes to txtNyukingaku or txtShukkingaku according to isSeikyuKbnFocusMode, and
' the mode is then reset. The handlers share isForwardTabMove and isForwardTabMoveByEnter, which
' record how focus should move next. The summary field registers function keys in Enter, and its
' Leave handler clears every one of them again.
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.SvcConnector
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "相手方請求区分"

    ''' <summary>相手方請求区分のキー押下時の処理</summary>
    Private Sub uclAitekataSeikyuKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAitekataSeikyuKbn.KeyExit
        ' Only from the second slip onward (CurrentDenpyoIndex 2 or more) does Enter copy
        ' PreShiwakeDenpyo.NAiteSeikyuKbn into an empty field. At index 1 the field stays empty. A
        ' focus mode of 1 sends focus to the deposit amount, any other non-zero value sends it to
        ' the withdrawal amount, and 0 means there is no pending redirect.
        Try
            '相手方請求区分からキー押下でフォーカスが外れる時処理する
            If e.Key = ExitKeys.Enter Then
                '相手方請求区分が未入力の場合
                If uclAitekataSeikyuKbn.Text.Equals(String.Empty) AndAlso 1 < CurrentDenpyoIndex Then
                    '前伝票の相手方請求区分の値を設定する
                    uclAitekataSeikyuKbn.DBValue = PreShiwakeDenpyo.NAiteSeikyuKbn

                    '相手方請求区分の背景色を更新する
                    SetSeikyuKbnBackColor("")

                    '金額領域のコントロールの使用可否を制御する
                    KingakuAreaControl(True)
                End If

                '相手方請求区分のキー押下でフォーカスが外れる時単独処理する
                If Not isSeikyuKbnFocusMode = Nothing And Not isSeikyuKbnFocusMode = 0 Then
                    '相手方請求区分がキー押下されている場合、移動先項目にフォーカスする
                    If isSeikyuKbnFocusMode = 1 Then
                        txtNyukingaku.Select()
                    Else
                        txtShukkingaku.Select()
                    End If

                    ' Resetting the mode makes the redirect happen once. The next exit from this
                    ' field takes the flag-setting branch instead.
                    isSeikyuKbnFocusMode = 0

                    '前へのフォーカス移動制御フラグをOFFにする
                    isForwardTabMove = False
                    ' Focus was moved explicitly here, so both forward-move flags are turned OFF.
                    isForwardTabMoveByEnter = False
                Else
                    '前へのフォーカス移動制御フラグをONにする
                    isForwardTabMove = True

                    'エンター押下等の処理を行う。
                    isForwardTabMoveByEnter = True
                End If

            ElseIf e.Key = ExitKeys.Down Then
                '下キーを押下した時
                If Not isSeikyuKbnFocusMode = Nothing And Not isSeikyuKbnFocusMode = 0 Then
                    ' The Down key follows the same redirect as Enter but never copies the
                    ' previous slip's value. With no redirect pending, it sets only
                    ' isForwardTabMove and leaves isForwardTabMoveByEnter unchanged.
                    If isSeikyuKbnFocusMode = 1 Then
                        '入金額を選択する
                        txtNyukingaku.Select()
                    Else
                        '出金額を選択する
                        txtShukkingaku.Select()
                    End If

                    isSeikyuKbnFocusMode = 0

                    '前へのフォーカス移動制御フラグをOFFにする
                    isForwardTabMove = False
                    isForwardTabMoveByEnter = False
                Else
                    '前へのフォーカス移動制御フラグをON
                    isForwardTabMove = True
                End If
            End If
        Catch ex As Exception
            ' The exception is shown in a message box and not rethrown, so any flags already
            ' changed before the failure keep their new values.
            UIUtil.ShowErrorMessage("相手方請求区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leave fires on any focus departure, by mouse as well as by key. It re-enables the amount
    ''' area even when KeyExit did not run.
    ''' </summary>
    Private Sub uclAitekataSeikyuKbn_Leave(sender As Object, e As System.EventArgs) Handles uclAitekataSeikyuKbn.Leave
        Try
            '相手方請求区分からフォーカスが外れる時処理する
            KingakuAreaControl(True)

            ' Removes the F2, F3 and SF7 registrations so they do not stay active on the next
            ' control.
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方請求区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>相手方請求区分で埋め込みガイドを選択した時の処理</summary>
    Private Sub uclAitekataSeikyuKbn_GuideSelected(ByVal SelectCode As Object) Handles uclAitekataSeikyuKbn.GuideSelected
        ' Selecting a value from the embedded guide is ignored in reference mode.
        Try
            '参照モードの場合は処理しない
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            ' The field takes focus first, so a redirect or the next-control search below starts
            ' from it.
            uclAitekataSeikyuKbn.Focus()

            If isSeikyuKbnFocusMode <> 0 Then
                '移動先項目にフォーカスする
                If isSeikyuKbnFocusMode = 1 Then
                    txtNyukingaku.Select()
                Else
                    txtShukkingaku.Select()
                End If

                isSeikyuKbnFocusMode = 0

                '前へのフォーカス移動制御フラグをOFFにする
                isForwardTabMove = False
                isForwardTabMoveByEnter = False
                ' Leaving here skips SelectNextControl, so focus is not moved a second time after
                ' the redirect.
                Exit Sub
            Else
                '前へのフォーカス移動制御フラグをONにする
                isForwardTabMove = True
                isForwardTabMoveByEnter = True
            End If

            ' Moves forward to the next tab stop, searching nested controls and wrapping past the
            ' last control.
            MyBase.SelectNextControl(uclAitekataSeikyuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方請求区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "摘要"

    ''' <summary>摘要のフォーカスした時の処理</summary>
    Private Sub uclTekiyo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclTekiyo.Enter
        Try
            ''摘要から埋め込み摘要ガイドが表示の処理
            '摘要と工程記号が次のような場合に、埋め込み摘要ガイドが表示しない
            If IsKoteiCopy(sender) OrElse IsSkip(sender) Then
                ' No guide is shown when IsKoteiCopy or IsSkip holds for this field. In that case
                ' neither ChangeImplantGuideArea call below runs.
                uclTekiyo.IsShowGuide = False
            Else
                uclTekiyo.IsShowGuide = True
            End If

            'メニュー設定ファイル(GuideDisp.ini)の摘要ガイド表示区分がTrueの場合、摘要にフォーカスした時にガイドエリアを表示する。

            'メニュー設定ファイル(GuideDisp.ini)の摘要ガイド表示区分がTrueの場合、
            'かつ現在表示しているガイドエリアが摘要簡易ガイドの時、連想摘要ガイドに切り替える
            If GetGuideDispKbn(sender) AndAlso uclTekiyo.IsShowGuide Then
                ' True is passed when the guide display setting is on, and False when only the
                ' guide itself is allowed.
                ChangeImplantGuideArea(True)

            ElseIf uclTekiyo.IsShowGuide Then

                '摘要ガイドエリアを表示する
                ChangeImplantGuideArea(False)

            End If

            ' F2 and F3 are registered only when the embedded guide area is in use, and either the
            ' display setting is on or one of the four summary or business partner guides is
            ' already visible.
            If UseImplantGuideArea Then
                '(ガイド表示区分がTrueの場合、または現在表示中のガイドエリアの中身が摘要ガイドの場合)
                If GetGuideDispKbn(sender) OrElse (RensoTekiyoGuide.Visible OrElse _
                                                KeyTekiyoGuide.Visible OrElse _
                                                CodeTekiyoGuide.Visible OrElse _
                                                TorihikisakiGuide.Visible) Then
                    'インボイス特例の設定
                    If CheckSeikyuKbnControlKbn(SeikyuControlKbn.InvoiceKbn) Then
                        ' The associative summary guide follows the invoice setting of the billing
                        ' category control.
                        RensoTekiyoGuide.IsInvoiceTokurei = True
                    Else
                        RensoTekiyoGuide.IsInvoiceTokurei = False
                    End If

                    SetFunction(FunctionType.F2Key, "")
                    SetFunction(FunctionType.F3Key, "")

                    '(ガイド表示区分がTrueの場合、またはキー摘要ガイドが非表示の場合)
                    If (GetGuideDispKbn(sender) OrElse Not KeyTekiyoGuide.Visible) Then
                        ' SF9 is added only when the display setting is on or the key summary
                        ' guide is hidden.
                        SetFunction(FunctionType.SF9Key, "")
                    End If
                End If
            End If

            '工程コピー・SKを実行する
            SetFunction(FunctionType.SF7Key, "")

            '科目確定
            SetFunctionSF5Key(sender)

            '仕訳に科目を追加
            If CurrentInputAreaMode <> InputAreaMode.Reference AndAlso MainInputKbn Then
                ' F7 is offered only outside reference mode and when MainInputKbn is set. SF6
                ' follows for any journal row count other than 1, including 0.
                SetFunction(FunctionType.F7Key, "")
            End If

            '仕訳が1件でない場合
            If Not ShiwakeDataView.Count.Equals(1) Then
                '仮伝票前
                SetFunction(FunctionType.SF6Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要のフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>摘要にフォーカスした時の処理</summary>
    Private Sub uclTekiyo_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclTekiyo.GotFocus
        ' In WinForms, Enter fires before GotFocus. The guide decision above is therefore made
        ' before ExecKoteiCopySkip runs for the same sender.
        Try
            ''工程コピーする
            ExecKoteiCopySkip(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>摘要のキー押下時の処理</summary>
    Private Sub uclTekiyo_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclTekiyo.KeyExit
        ' While FixKomokuKbn is set, Enter or Down confirms the pending account and Left or PgUp
        ' cancels it. Each of these keys returns without touching the focus flags, and any other
        ' key does nothing.
        Try
            ''科目確定入力有りの場合
            If FixKomokuKbn Then
                '科目確定確認継続処理
                If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Down Then
                    EditAffirmation(True)
                    Exit Sub
                End If
            End If

            ''科目確定入力有りの場合
            If FixKomokuKbn Then
                '科目確定確認中止処理
                If e.Key = ExitKeys.Left OrElse e.Key = ExitKeys.Pg_Up Then
                    EditAffirmation(False)
                    Exit Sub
                End If
            End If

            ''科目確定入力無しの場合
            If Not FixKomokuKbn Then
                ' The date check runs on every Enter, even when the summary is already filled in.
                ' A month or day that cannot be converted throws, and the Catch below handles it.
                If e.Key = ExitKeys.Enter Then
                    '摘要からキー押下でフォーカスが外れる時処理する
                    Dim isKakuteiGappiLess As Boolean = TsukisuCalcGW.IsKakuteiGappiDBLess( _
                                                                            UserContext _
                                                                            , CType(KiKbn, Int32) _
                                                                            , Convert.ToInt32(txtDenpyoDateMonth.CalculateValue) _
                                                                            , Convert.ToInt32(txtDenpyoDateDay.CalculateValue) _
                                                                            , ShiwakeInputStartMonth _
                                                                            , ShiwakeKakuteiTsukiData)

                    '摘要が未入力の場合
                    If (uclTekiyo.Text.Equals(String.Empty) AndAlso 1 < CurrentDenpyoIndex) AndAlso _
                      Not isKakuteiGappiLess AndAlso _
                      Not GetUseOtherUserFlg(-1) AndAlso _
                      Not GetChangeUnFixLock(0) Then

                        '前伝票の摘要の値を設定する
                        Dim preDenpyoRow As CZaiChoboInfoData.C_ZaiChoboInfoRow = Me.PreShiwakeDenpyo
                        ' The copy needs an empty field, a slip index of 2 or more, a slip date
                        ' not below the fixed date, GetUseOtherUserFlg(-1) False and
                        ' GetChangeUnFixLock(0) False. It is also skipped when there is no
                        ' previous slip row.
                        If preDenpyoRow IsNot Nothing Then
                            uclTekiyo.DBValue = preDenpyoRow.NTekiyo
                        End If

                    End If

                    '前へのフォーカス移動制御フラグをONにする
                    isForwardTabMove = True
                    ' Both flags are set whether or not a value was copied.
                    isForwardTabMoveByEnter = True
                ElseIf e.Key = ExitKeys.Down Then
                    '前へのフォーカス移動制御フラグをONにする
                    isForwardTabMove = True
                End If

            End If

        Catch ex As Exception
            ' The error is reported, and the copied summary or flags set before the failure
            ' remain.
            UIUtil.ShowErrorMessage("摘要からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>摘要からフォーカスがはずれる時の処理</summary>
    Private Sub uclTekiyo_Leave(sender As Object, e As System.EventArgs) Handles uclTekiyo.Leave
        Try
            ' All seven keys are cleared unconditionally, including any that uclTekiyo_Enter
            ' skipped because its conditions were not met.
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.F7Key)
            ClearFunction(FunctionType.SF5Key)
            ClearFunction(FunctionType.SF6Key)
            ClearFunction(FunctionType.SF7Key)
            ClearFunction(FunctionType.SF9Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要からフォーカスがはずれる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
