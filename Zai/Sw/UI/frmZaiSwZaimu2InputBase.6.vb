' Handles focus, key and validation events for the credit-side tax controls uclKashiInputKbn,
' uclKashiZeiritsuKbn, uclKashiKazeiKbn and uclKashiSeikyuKbn, and for entry into txtKingaku, on a
' journal input form. Edits to these categories re-derive dependent category values and
' recalculate consumption tax through CalcShohizeigaku, and each Validating/Validated step is
' gated on the control's Modified flag. Forward navigation is coordinated through the form fields
' isForwardTabMove, isForwardTabMoveByEnter and tabStopShohizeiKbn: KeyExit and GuideSelected set
' them before focus moves, and the next tax control's GotFocus either skips past itself or
' consumes them. Every handler catches any exception and only shows a message, so steps already
' done before a failure stay applied.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region "貸方項目"


    ''' <summary>
    ''' Runs after the credit input category passes validation. It reapplies the default
    ''' consumption-tax categories through SetShohizeiKbnDefaultSettei, passing the sender control,
    ''' and then refreshes uclKashiSeikyuKbn's background colour and the amount area.
    ''' </summary>
    Private Sub uclKashiInputKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiInputKbn.Validated
        Try
            ' Only a user edit triggers the re-derivation, so tabbing through the control without
            ' changing it leaves the dependent values as they are.
            If Not uclKashiInputKbn.Modified Then
                Exit Sub
            End If

            ' Cleared before the follow-up calls, so later validations do nothing until the value
            ' is edited again.
            uclKashiInputKbn.Modified = False

            '消費税区分を再設定
            SetShohizeiKbnDefaultSettei(sender)

            ' Runs after the defaults are reapplied, so the colour reflects whatever
            ' uclKashiSeikyuKbn now holds.
            SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")
            KingakuAreaControl(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles a guide pick for the input category. It does the same re-derivation as Validated,
    ''' then sets the forward-move flags and advances focus itself, as KeyExit would for the Enter
    ''' key.
    ''' </summary>
    Private Sub uclKashiInputKbn_GuideSelected(ByVal SelectCode As Object) _
        Handles uclKashiInputKbn.GuideSelected
        Try
            ' In Reference mode the selection is ignored, so the displayed values are not changed.
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            '消費税区分を再設定
            SetShohizeiKbnDefaultSettei(uclKashiInputKbn)

            ' Focus is put back on this control first, so SelectNextControl below starts from it
            ' rather than from whichever control currently has focus.
            uclKashiInputKbn.Focus()
            SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")

            KingakuAreaControl(True)

            ' Both flags are set before SelectNextControl, so the GotFocus of the control reached
            ' treats this as a forward move and resets them.
            Me.isForwardTabMove = True
            '次の項目にフォーカスを移動
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(uclKashiInputKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方入力区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Decides on entry whether the embedded guide is offered. When neither tabStopShohizeiKbn nor
    ''' IsShohizeiTabStop allows a stop here, IsShowGuide is turned off, because GotFocus will move
    ''' focus straight on.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiZeiritsuKbn.Enter
        Try
            'ピッタリ金額ボタン、差額一致ボタンがOFFの時はフォーカスを受け付けない
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                uclKashiZeiritsuKbn.IsShowGuide = False
            Else
                uclKashiZeiritsuKbn.IsShowGuide = True
            End If

            ' The guide area is switched on, and F2/F3 are set with empty labels, only when
            ' GetGuideDispKbn allows it for this control and the guide is enabled. With the guide
            ' disabled, the guide area is left unchanged.
            If GetGuideDispKbn(sender) AndAlso uclKashiZeiritsuKbn.IsShowGuide Then
                ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")

            ElseIf uclKashiZeiritsuKbn.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            ' SF7 and SF5 are set on every entry, whether or not the guide is shown. Leave clears
            ' F2, F3 and SF7 again.
            SetFunction(FunctionType.SF7Key, "")
            SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' When the control is not a tab stop, focus jumps on with SelectNextControl starting from the
    ''' control GetNextShohizei returns, so the following tax category controls can be passed over
    ''' as well. Otherwise a pending forward move is consumed by resetting both flags.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiZeiritsuKbn.GotFocus

        Try
            '消費税区分がはいっていない時は、消費税区分を含めてフォーカスを受け付けない
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
            ElseIf Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

            ' tabStopShohizeiKbn holds for only one focus arrival. It is reset whichever branch
            ' ran, so the next tax control decides again from IsShohizeiTabStop.
            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Records the key used to leave the control, so the next control's GotFocus knows focus moved
    ''' forward. Only Enter also sets isForwardTabMoveByEnter.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclKashiZeiritsuKbn.KeyExit
        Dim preDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '区分設定の両候補が空の場合、前伝票の値が残ったままになる為、クリアする
                If uclKashiZeiritsuKbn.Text.Equals(String.Empty) Then
                    preDenpyo = Me.PreShiwakeDenpyo
                    If preDenpyo IsNot Nothing Then
                        uclKashiZeiritsuKbn.DBValue = preDenpyo.NKashiZeiritsuKbn
                        CalcShohizeigaku(False)
                    End If
                End If

                '次の項目にフォーカスを移動
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclKashiZeiritsuKbn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiZeiritsuKbn.Leave
        Try
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates consumption tax only when the rate category was actually edited. Modified is
    ''' reset first, so repeated validations do nothing.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiZeiritsuKbn.Validated
        Try
            If Not uclKashiZeiritsuKbn.Modified Then
                Exit Sub
            End If

            uclKashiZeiritsuKbn.Modified = False
            CalcShohizeigaku(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles a guide pick for the rate category. It recalculates tax for the chosen value and
    ''' advances focus, like the input category handler, but it does not re-derive the other
    ''' categories.
    ''' </summary>
    Private Sub uclKashiZeiritsuKbn_GuideSelected(ByVal SelectCode As Object) _
        Handles uclKashiZeiritsuKbn.GuideSelected
        Try
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            uclKashiZeiritsuKbn.Focus()

            ' Runs after Focus, so the calculation sees this control as the active one and
            ' SelectNextControl starts from it.
            CalcShohizeigaku(False)

            Me.isForwardTabMove = True
            '次の項目にフォーカスを移動
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(uclKashiZeiritsuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方税率区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guide and function-key setup on entry as uclKashiZeiritsuKbn_Enter.
    ''' </summary>
    Private Sub uclKashiKazeiKbn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiKazeiKbn.Enter
        Try
            'ピッタリ金額ボタン、差額一致ボタンがOFFの時はフォーカスを受け付けない
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                uclKashiKazeiKbn.IsShowGuide = False
            Else
                uclKashiKazeiKbn.IsShowGuide = True
            End If

            If GetGuideDispKbn(sender) AndAlso uclKashiKazeiKbn.IsShowGuide Then
                ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf uclKashiKazeiKbn.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            SetFunction(FunctionType.SF7Key, "")
            SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same skip-or-consume logic as the rate category's GotFocus, including the jump that
    ''' starts from GetNextShohizei.
    ''' </summary>
    Private Sub uclKashiKazeiKbn_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiKazeiKbn.GotFocus
        Try
            '消費税区分がはいっていない時は、消費税区分を含めてフォーカスを受け付けない
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
            ElseIf Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checks a changed taxation category against the other credit categories through
    ''' CallKazeiKbnBetsuShohizeiKbnDefault. Modified is left set here so that Validated still runs
    ''' its step afterwards.
    ''' </summary>
    Private Sub uclKashiKazeiKbn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles uclKashiKazeiKbn.Validating
        Dim outData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        Try
            If Not uclKashiKazeiKbn.Modified Then
                Exit Sub
            End If


            ' A blank taxation category is accepted without a lookup, and the other categories
            ' keep their values.
            If uclKashiKazeiKbn.DBValue IsNot DBNull.Value Then
                ' YosoKbn comes from the selected row of uclKashiKamokuCode, or is an empty string
                ' when no account row is selected. The other categories are passed as they
                ' currently stand, strings through NStr and the taxation category through NInt.
                outData = CallKazeiKbnBetsuShohizeiKbnDefault(Me.ValidDate,
                                                              If(uclKashiKamokuCode.GetSelectRow() Is Nothing, String.Empty,
                                                                  uclKashiKamokuCode.GetSelectRow().YosoKbn),
                                                              NullReplace.NStr(uclKashiInputKbn.DBValue),
                                                              NullReplace.NStr(uclKashiZeiritsuKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue),
                                                              NullReplace.NStr(uclKashiSeikyuKbn.DBValue))
                ' Code 0 means the combination is accepted. The returned InputKbn, ZeiritsuKbn and
                ' SeikyuKbn then overwrite the three credit controls, and tax is recalculated from
                ' them.
                If outData.Code.Equals(0) Then
                    uclKashiInputKbn.DBValue = outData.InputKbn
                    uclKashiZeiritsuKbn.DBValue = outData.ZeiritsuKbn
                    uclKashiSeikyuKbn.DBValue = outData.SeikyuKbn
                    CalcShohizeigaku(False)
                Else
                    ' Any other code marks the control in error, queues the
                    ' Zai_Err_SyohizeiKazeiKbn message for it and cancels validation. Focus then
                    ' stays here with the text selected, and Validated is not raised. Modified
                    ' stays set, so the check repeats on the next attempt.
                    uclKashiKazeiKbn.ClearError()
                    uclKashiKazeiKbn.SetError()

                    '貸借課税区分不整合のエラー処理
                    ReserveShowMessage("Zai_Err_SyohizeiKazeiKbn", uclKashiKazeiKbn)
                    uclKashiKazeiKbn.SelectAll()

                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a change passes Validating. It updates uclTekiyo through
    ''' AddTokuteiKazeiShiireToTokiyo from both uclKashiKazeiKbn and uclKariKazeiKbn, then clears
    ''' Modified.
    ''' </summary>
    Private Sub uclKashiKazeiKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiKazeiKbn.Validated
        Try
            If Not uclKashiKazeiKbn.Modified Then
                Exit Sub
            End If

            '摘要に自動で貸方特定課税仕入を追加(特定課税仕入の場合同じ)
            AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))

            ' Cleared last, so if AddTokuteiKazeiShiireToTokiyo throws, the flag stays set and the
            ' step runs again on the next validation.
            uclKashiKazeiKbn.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分で検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' On Enter with an empty taxation category, the value is restored from the previous voucher
    ''' row. The uclTekiyo update and the default lookup then run here directly, because Modified is
    ''' not set by this assignment.
    ''' </summary>
    Private Sub uclKashiKazeiKbn_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclKashiKazeiKbn.KeyExit
        Dim preDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim outData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '区分設定の両候補が空の場合、前伝票の値が残ったままになる為、クリアする
                If uclKashiKazeiKbn.DBValue Is DBNull.Value Then
                    preDenpyo = Me.PreShiwakeDenpyo
                    If preDenpyo IsNot Nothing Then
                        uclKashiKazeiKbn.DBValue = preDenpyo.NKashiKazeiKbn
                        '貸方特定課税仕入れを摘要に追加。
                        AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))

                        outData = CallKazeiKbnBetsuShohizeiKbnDefault(Me.ValidDate,
                                                                      If(uclKashiKamokuCode.GetSelectRow() Is Nothing, String.Empty,
                                                                          uclKashiKamokuCode.GetSelectRow().YosoKbn),
                                                                      NullReplace.NStr(uclKashiInputKbn.DBValue),
                                                                      NullReplace.NStr(uclKashiZeiritsuKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue),
                                                                      NullReplace.NStr(uclKashiSeikyuKbn.DBValue))
                        ' Unlike Validating, a non-zero code here leaves the other categories
                        ' unchanged and raises no error.
                        If outData.Code.Equals(0) Then
                            uclKashiInputKbn.DBValue = outData.InputKbn
                            uclKashiZeiritsuKbn.DBValue = outData.ZeiritsuKbn
                            uclKashiSeikyuKbn.DBValue = outData.SeikyuKbn
                            CalcShohizeigaku(False)
                        End If
                    End If
                End If

                '次の項目にフォーカスを移動
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclKashiKazeiKbn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiKazeiKbn.Leave
        Try
            ' Leaving the taxation category refreshes the amount area through KingakuAreaControl
            ' and clears the function keys set on Enter.
            KingakuAreaControl(True)

            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclKashiKazeiKbn_GuideSelected(ByVal SelectCode As Object) _
        Handles uclKashiKazeiKbn.GuideSelected
        Dim outData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        Try
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            uclKashiKazeiKbn.Focus()

            ' The lookup runs on the control's current DBValue without the DBNull check that
            ' Validating makes. A non-zero code is ignored, and the uclTekiyo update below runs
            ' either way.
            outData = CallKazeiKbnBetsuShohizeiKbnDefault(Me.ValidDate,
                                                          If(uclKashiKamokuCode.GetSelectRow() Is Nothing, String.Empty,
                                                              uclKashiKamokuCode.GetSelectRow().YosoKbn),
                                                          NullReplace.NStr(uclKashiInputKbn.DBValue),
                                                          NullReplace.NStr(uclKashiZeiritsuKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue),
                                                          NullReplace.NStr(uclKashiSeikyuKbn.DBValue))
            If outData.Code.Equals(0) Then
                uclKashiInputKbn.DBValue = outData.InputKbn
                uclKashiZeiritsuKbn.DBValue = outData.ZeiritsuKbn
                uclKashiSeikyuKbn.DBValue = outData.SeikyuKbn
                CalcShohizeigaku(False)
            End If

            '貸方特定課税仕入れを摘要に追加。
            AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))

            Me.isForwardTabMove = True
            '次の項目にフォーカスを移動
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(uclKashiKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '貸方請求区分
    Private Sub uclKashiSeikyuKbn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiSeikyuKbn.Enter
        Try
            'ピッタリ金額ボタン、差額一致ボタンがOFFの時はフォーカスを受け付けない
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                uclKashiSeikyuKbn.IsShowGuide = False
            Else
                uclKashiSeikyuKbn.IsShowGuide = True
            End If

            If GetGuideDispKbn(sender) AndAlso uclKashiSeikyuKbn.IsShowGuide Then
                ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf uclKashiSeikyuKbn.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            SetFunction(FunctionType.SF7Key, "")
            SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other tax controls, the skip starts SelectNextControl from this control itself
    ''' rather than from GetNextShohizei.
    ''' </summary>
    Private Sub uclKashiSeikyuKbn_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiSeikyuKbn.GotFocus
        Try
            '消費税区分がはいっていない時は、消費税区分を含めてフォーカスを受け付けない
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            ElseIf Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' When uclKashiSeikyuKbn is empty on Enter, it takes the previous voucher row's value. Its
    ''' background colour and the amount area are then refreshed to match, and no tax recalculation
    ''' follows.
    ''' </summary>
    Private Sub uclKashiSeikyuKbn_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclKashiSeikyuKbn.KeyExit
        Dim preDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '区分設定の両候補が空の場合、前伝票の値が残ったままになる為、クリアする
                If uclKashiSeikyuKbn.Text.Equals(String.Empty) Then
                    preDenpyo = Me.PreShiwakeDenpyo
                    If preDenpyo IsNot Nothing Then
                        uclKashiSeikyuKbn.DBValue = preDenpyo.NKashiSeikyuKbn
                        SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")
                        KingakuAreaControl(True)
                    End If
                End If

                '次の項目にフォーカスを移動
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclKashiSeikyuKbn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclKashiSeikyuKbn.Leave
        Try
            ' Leaving refreshes the amount area through KingakuAreaControl and clears the keys set
            ' on Enter.
            KingakuAreaControl(True)

            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' A guide pick here only advances focus. No recalculation, colour refresh or amount area
    ''' update is done.
    ''' </summary>
    Private Sub uclKashiSeikyuKbn_GuideSelected(ByVal SelectCode As Object) _
        Handles uclKashiSeikyuKbn.GuideSelected
        Try
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            uclKashiSeikyuKbn.Focus()

            Me.isForwardTabMove = True
            '次の項目にフォーカスを移動
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(uclKashiSeikyuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' On entering the amount field with guides enabled, RensoTekiyoGuide is shown in the guide
    ''' area. Any other current guide is hidden first, while an already current
    ''' ZaiFwImplantGuideRensoTekiyo is not hidden before ShowGuide.
    ''' </summary>
    Private Sub txtKingaku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles txtKingaku.Enter
        Try
            If GetGuideDispKbn(sender) Then
                ChangeImplantGuideArea(True)
                If Not TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo Then
                    HideGuide()
                End If

                ' IsInvoiceTokurei follows CheckSeikyuKbnControlKbn for the SeikyuKbn setting. It
                ' is assigned before ShowGuide, so the guide is shown with the current value.
                If CheckSeikyuKbnControlKbn(frmZaiFwShiwakeInputBase.SeikyuControlKbn.SeikyuKbn) Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                Else
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                End If

                Me.RensoTekiyoGuide.ShowGuide()

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            Else
                ChangeImplantGuideArea(False)
            End If

            ' F4 is labelled 電卓 regardless of the guide state.
            SetFunction(FunctionType.F4Key, "電卓")
            SetFunction(FunctionType.SF7Key, "")
            SetFunctionSF5Key(Nothing)

            ' SF6 is set only when ShiwakeDataView has at least one row. Otherwise it is left as
            ' it was.
            If Not Me.ShiwakeDataView.Count.Equals(0) Then
                SetFunction(FunctionType.SF6Key, "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
