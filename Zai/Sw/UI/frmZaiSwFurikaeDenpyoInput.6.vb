' Handles the focus, validation, key-exit and guide-selection events for the debit-side entry
' fields on the transfer slip input form: the internal transaction checkbox, account code, sub
' code, department code and input kind. Two shared flags, isForwardTabMove and
' isForwardTabMoveByEnter, are set when a field is left with Enter or Tab or after a guide pick,
' and are cleared by the GotFocus handler of the control that receives focus next. A control can
' therefore tell whether it was reached by forward movement. Each Enter handler sets up the
' embedded guide area and the function keys, and the matching Leave handler clears F2, F3 and SF7.
' Validating rejects codes that resolve to no internal ID and cancels the focus change; Validated
' then resets Modified and refreshes the dependent fields.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Drawing.Printing

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>内部取引区分にフォーカスした時の処理です</summary>
    Private Sub chkNaibuTorihikiKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNaibuTorihikiKbn.GotFocus
        Try
            ' Both the checkbox and its surrounding line box take the focus colour, so the whole
            ' field looks active.
            Me.chkNaibuTorihikiKbn.BackColor = Me.FocusBackColor
            Me.linNaibuTorihikiKbnBox.BackColor = Me.FocusBackColor

            ' When the control's input setting is "2" and focus arrived by forward movement, focus
            ' passes straight to the next control. In that case the flags stay set, and the
            ' control that receives focus consumes them.
            If Me.GetInputSettei(sender).Equals("2") AndAlso Me.isForwardTabMove Then
                Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            Else
                ' Otherwise the forward-move flags are consumed here, so a later focus change that
                ' did not come from Enter or Tab is not treated as forward movement.
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("内部取引区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方科目コードにフォーカスされた時の処理です</summary>
    Private Sub uclKariKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuCode.Enter
        Try
            ' When GetGuideDispKbn allows a guide for this control, the embedded guide area is
            ' shown and F2 and F3 get empty labels. SF7 gets an empty label in either case, and
            ' the Leave handler clears all three keys.
            If Me.GetGuideDispKbn(sender) = True Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            Else
                Me.ChangeImplantGuideArea(False)
            End If
            Me.SetFunction(FunctionType.SF7Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方科目コードにフォーカスが当たった時の処理です</summary>
    Private Sub uclKariKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuCode.GotFocus
        Try
            ' Consumes the flags set by the previous field's KeyExit or guide pick, so the next
            ' focus change starts from a clean state.
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方科目コードを検証する時の処理です</summary>
    Private Sub uclKariKamokuCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariKamokuCode.Validating
        Try
            ' The check runs only for an edited, non-empty code, so a blank code passes.
            ' GetKamokuNaibuID returns -1 when the code resolves to no account, which gives
            ' Zai_Err_KamokuCode. A code that resolves to ShokutiKamokuNaibuID is rejected with
            ' Zai_Err_UsedShokuchiKanjo.
            If uclKariKamokuCode.Modified = True AndAlso uclKariKamokuCode.Text.Equals(String.Empty) = False Then
                Dim naibuID As Integer = Me.uclKariKamokuCode.GetKamokuNaibuID()
                Dim errorMsg As String = String.Empty
                If naibuID = -1 Then
                    errorMsg = "Zai_Err_KamokuCode"
                ElseIf naibuID = Me.ShokutiKamokuNaibuID Then
                    errorMsg = "Zai_Err_UsedShokuchiKanjo"
                End If

                ' On error the field is marked, the message is reserved for later display, and the
                ' text is selected for retyping. Setting Cancel keeps focus here and stops
                ' Validated from running.
                If Not errorMsg.Equals(String.Empty) Then
                    Me.uclKariKamokuCode.SetError()
                    Me.ReserveShowMessage(errorMsg, Me.uclKariKamokuCode)
                    Me.uclKariKamokuCode.SelectAll()
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方科目コードを検証した後処理です</summary>
    Private Sub uclKariKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuCode.Validated
        Try
            ' Validated runs only after Validating did not cancel. Resetting Modified first means
            ' the dependent fields are refreshed once per edit and not on every later focus
            ' change.
            If uclKariKamokuCode.Modified = True Then
                uclKariKamokuCode.Modified = False
                ' A disabled account field does not push its values into the linked fields.
                If uclKariKamokuCode.Enabled = True Then
                    '借方科目関連項目更新
                    Me.RefleshLinkByKariKamoku(True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方科目コードからキー押下でフォーカスが外れた時の処理です</summary>
    Private Sub uclKariKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuCode.KeyExit
        Try
            ' Only Enter and Tab count as forward moves, and only Enter also sets the ByEnter
            ' flag.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.isForwardTabMove = True
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                    Me.isForwardTabMoveByEnter = True
                End If

                ' Works out which control should come next, using the first enabled one in this
                ' order: sub code, department, input kind, credit account code. txtKingaku is the
                ' fallback. For example, with the sub code disabled and the department enabled,
                ' the expected control is uclKariBumonCode.
                Dim nextCtrl As Control
                If uclKariHojoCode.Enabled = True Then
                    nextCtrl = uclKariHojoCode
                ElseIf Me.uclKariBumonCode.Enabled = True Then
                    nextCtrl = Me.uclKariBumonCode
                ElseIf Me.uclKariInputKbn.Enabled = True Then
                    nextCtrl = Me.uclKariInputKbn
                ElseIf Me.uclKashiKamokuCode.Enabled = True Then
                    nextCtrl = Me.uclKashiKamokuCode
                Else
                    nextCtrl = Me.txtKingaku
                End If

                ' If the default key handling has not already put focus on that control, focus
                ' moves forward in tab order from this field instead.
                If Me.ActiveControl IsNot nextCtrl Then
                    Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方科目コードにからフォーカスが外れる時の処理です</summary>
    Private Sub uclKariKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuCode.Leave
        Try
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方科目コードで埋め込みガイドが選択された後代行します</summary>
    Private Sub uclKariKamokuCode_GuideSelected(ByVal selectCode As Object) Handles uclKariKamokuCode.GuideSelected
        Try
            ' Guide picks are ignored in Reference mode. Otherwise focus is brought back and
            ' Modified is set, so Validating and Validated run on the picked code when focus moves
            ' on. SetEnabledKariHojoAndBumon is then called with Nothing, and focus advances as if
            ' Enter had been pressed.
            If Me.CurrentInputAreaMode <> InputAreaMode.Reference Then
                Me.uclKariKamokuCode.Focus()
                Me.uclKariKamokuCode.Modified = True
                Me.SetEnabledKariHojoAndBumon(Nothing)
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
                Me.SelectNextControl(uclKariKamokuCode, True, True, True, True)

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>借方科目コードで"+"、"-"キーを押下した時の処理です</summary>
    Private Sub uclKariKamokuCode_PlusOrMinusKeyPress(ByVal sender As Object, ByVal e As ZaiFwConst.KeyPress) Handles uclKariKamokuCode.PlusOrMinusKeyPress
        Try
            ' The slip number, month and day are captured before ShowInputAreaByIndex and written
            ' back after it, so the new row keeps the current slip's date and number.
            Dim denpyoNumber As Object = txtDenpyoNumber.DBValue
            Dim denpyoMonth As Object = txtDenpyoDateMonth.DBValue
            Dim denpyoDay As Object = txtDenpyoDateDay.DBValue

            ' Only Add mode reacts. Plus toggles InputType between FukugoKari and FukugoKashi
            ' before a new row is opened; Minus switches to Tanisu.
            If Me.CurrentInputAreaMode = InputAreaMode.Add Then
                If e = ZaiFwConst.KeyPress.Plus_Add Then
                    If InputType = TorihikiType.FukugoKari Then
                        InputType = TorihikiType.FukugoKashi
                    Else
                        InputType = TorihikiType.FukugoKari
                    End If
                    ' Focus is moved to the base panel before the new input area is shown.
                    Me.pnlBaseInput.Focus()

                    ShowInputAreaByIndex(GetNewRowIndex(), True, True)

                    txtDenpyoDateMonth.DBValue = denpyoMonth
                    txtDenpyoDateDay.DBValue = denpyoDay
                    ' The date is validated again with the restored month and day before the slip
                    ' number is put back.
                    ValidatedDenpyoDate(False)
                    txtDenpyoNumber.DBValue = denpyoNumber

                    ' After a Plus, SetFocusKamokuCode chooses the code field to focus. After a
                    ' Minus, focus goes straight to the debit account code.
                    Me.SetFocusKamokuCode()
                ElseIf e = ZaiFwConst.KeyPress.Minus_Edit Then '単一仕訳
                    Me.InputType = TorihikiType.Tanisu

                    ShowInputAreaByIndex(GetNewRowIndex(), True, True)

                    txtDenpyoDateMonth.DBValue = denpyoMonth
                    txtDenpyoDateDay.DBValue = denpyoDay
                    ValidatedDenpyoDate(False)
                    txtDenpyoNumber.DBValue = denpyoNumber

                    Me.uclKariKamokuCode.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードで""+""、""-""キーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方補助コードにフォーカスする時の処理です</summary>
    Private Sub uclKariHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.Enter
        Try
            If Me.GetGuideDispKbn(sender) = True Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            Else
                Me.ChangeImplantGuideArea(False)
            End If
            Me.SetFunction(FunctionType.SF7Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方補助コードにフォーカスした時の処理です</summary>
    Private Sub uclKariHojoCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.GotFocus
        Try
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方補助コードを検証する時の処理です</summary>
    Private Sub uclKariHojoCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariHojoCode.Validating
        Try
            ' The same rule as the account code applies here. An edited, non-empty sub code that
            ' GetHojoNaibuID resolves to -1 is rejected, and focus stays on the field. A blank sub
            ' code passes.
            If uclKariHojoCode.Modified = True AndAlso uclKariHojoCode.Text.Equals(String.Empty) = False AndAlso uclKariHojoCode.GetHojoNaibuID() = -1 Then
                uclKariHojoCode.SetError()

                Me.ReserveShowMessage("Zai_Err_HojoCode", Me.uclKariHojoCode)
                uclKariHojoCode.SelectAll()
                e.Cancel = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方補助コードを検証した後処理です</summary>
    Private Sub uclKariHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.Validated
        Try
            ' Unlike the account code, the linked refresh here does not depend on the control
            ' being enabled.
            If uclKariHojoCode.Modified = True Then
                uclKariHojoCode.Modified = False
                Me.RefleshLinkByKariHojo(True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方補助コードからキー押下でフォーカスが外れた時の処理です</summary>
    Private Sub uclKariHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariHojoCode.KeyExit
        Try
            ' On Enter with a blank sub code, when the selected debit account row has
            ' SpaceHojoShiyoKbn set, the internal ID is set to 0 and the linked fields are
            ' refreshed. The blank therefore counts as a real sub code selection. Tab does not do
            ' this.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                Dim kariKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()
                If uclKariHojoCode.Text.Equals(String.Empty) AndAlso kariKamoku.SpaceHojoShiyoKbn Then
                    uclKariHojoCode.SetNaibuIDDBValue(0)
                    Me.RefleshLinkByKariHojo(True, True)
                End If
                ' This handler only sets the flags and leaves the focus move to the control's
                ' default key handling.
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方補助コードからからフォーカスが外れる時の処理です</summary>
    Private Sub uclKariHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.Leave
        Try
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方補助コードで埋め込みガイドが選択された後代行します</summary>
    Private Sub uclKariHojoCode_GuideSelected(ByVal selectCode As Object) Handles uclKariHojoCode.GuideSelected
        Try
            ' As with the account code, Reference mode ignores the pick. Otherwise Modified is
            ' forced, so the picked sub code goes through validation and refresh when focus
            ' advances.
            If Me.CurrentInputAreaMode <> InputAreaMode.Reference Then
                Me.uclKariHojoCode.Focus()
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
                Me.uclKariHojoCode.Modified = True
                Me.SelectNextControl(uclKariHojoCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方部門コードにフォーカスする時の処理です</summary>
    Private Sub uclKariBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.Enter
        Try
            ' Sets up the guide area and function keys in the same way as the account and sub code
            ' fields.
            If Me.GetGuideDispKbn(sender) = True Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            Else
                Me.ChangeImplantGuideArea(False)
            End If
            Me.SetFunction(FunctionType.SF7Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方部門コードにフォーカスした時の処理です</summary>
    Private Sub uclKariBumonCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.GotFocus
        Try
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方部門コードを検証する時の処理です</summary>
    Private Sub uclKariBumonCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariBumonCode.Validating
        Try
            ' Department codes follow the same rule. A non-empty, edited code that resolves to -1
            ' is rejected with Zai_Err_BumonProjectCode.
            If uclKariBumonCode.Modified = True AndAlso uclKariBumonCode.Text.Equals(String.Empty) = False AndAlso uclKariBumonCode.GetBumonNaibuID() = -1 Then
                uclKariBumonCode.SetError()

                Me.ReserveShowMessage("Zai_Err_BumonProjectCode", Me.uclKariBumonCode)
                uclKariBumonCode.SelectAll()
                e.Cancel = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方部門コードを検証した後処理です</summary>
    Private Sub uclKariBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.Validated
        Try
            If uclKariBumonCode.Modified = True Then
                uclKariBumonCode.Modified = False
                ' A changed department only triggers SetShohizeiKbn, with CodeUpdateKbn.Bumon as
                ' the reason for the update; no other linked refresh is run.
                Me.SetShohizeiKbn(False, CodeUpdateKbn.Bumon)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方部門コードからキー押下でフォーカスが外れた時の処理です</summary>
    Private Sub uclKariBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariBumonCode.KeyExit
        Try
            ' Enter marks a forward move made by Enter, while Tab marks only a forward move. The
            ' next control's GotFocus clears both flags.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方部門コードからからフォーカスが外れる時の処理です</summary>
    Private Sub uclKariBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.Leave
        Try
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方部門コードで埋め込みガイドが選択された後代行します</summary>
    Private Sub uclKariBumonCode_GuideSelected(ByVal selectCode As Object) Handles uclKariBumonCode.GuideSelected
        Try
            ' Reference mode ignores the pick. Otherwise Modified is forced so that Validated
            ' recalculates the tax setting for the picked department.
            If Me.CurrentInputAreaMode <> InputAreaMode.Reference Then
                Me.uclKariBumonCode.Focus()
                uclKariBumonCode.Modified = True
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
                Me.SelectNextControl(uclKariBumonCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方入力区分にフォーカスする時の処理です</summary>
    Private Sub uclKariInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Enter
        Try
            ' IsShowGuide follows IsShohizeiTabStop, so the guide is offered only when this field
            ' is a tab stop.
            If Me.IsShohizeiTabStop(sender, True) = False Then
                uclKariInputKbn.IsShowGuide = False
            Else
                uclKariInputKbn.IsShowGuide = True
            End If

            ' When the guide is hidden, the guide area is left as it is; it is not switched either
            ' way.
            If Me.GetGuideDispKbn(sender) = True AndAlso uclKariInputKbn.IsShowGuide = True Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            ElseIf uclKariInputKbn.IsShowGuide = True Then
                Me.ChangeImplantGuideArea(False)
            End If
            Me.SetFunction(FunctionType.SF7Key, "")

            ' The input kind held on entry is recorded on every Enter, before any edit, in
            ' beforeInputKbn.
            Me.beforeInputKbn = uclKariInputKbn.DBValue
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方入力区分にフォーカスした時の処理です</summary>
    Private Sub uclKariInputKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.GotFocus
        Try
            ' When this field is not a tab stop, focus jumps past it, starting from the control
            ' that GetNextShohizei returns. The forward flags are left set for the control that
            ' receives focus.
            If Me.IsShohizeiTabStop(sender, True) = False Then
                Me.SelectNextControl(Me.GetNextShohizei(sender), True, True, True, True)
            Else
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If
            ' tabStopShohizeiKbn is reset on every focus arrival, whether the field was skipped or
            ' not.
            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方入力区分からキー押下でフォーカスが外れた時の処理です</summary>
    Private Sub uclKariInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariInputKbn.KeyExit
        Try
            ' Enter and Tab set the same flags as on the other debit fields. Any other exit key
            ' leaves them unchanged.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方入力区分からフォーカスが外れる時の処理です</summary>
    Private Sub uclKariInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Leave
        Try
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>借方入力区分を検証した後処理です</summary>
    Private Sub uclKariInputKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Validated
        Try
            ' After a changed input kind, the default tax setting is applied first, then the
            ' colour of uclKariSeikyuKbn is reset with an empty value, and finally
            ' KingakuAreaControl(True) runs. Modified is reset first, so this happens once per
            ' edit.
            If uclKariInputKbn.Modified = True Then
                uclKariInputKbn.Modified = False
                '消費税区分の設定
                Me.SetShohizeiKbnDefaultSettei(sender)

                SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")

                Me.KingakuAreaControl(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
