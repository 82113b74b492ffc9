' Drives focus, validation and function-key state for the header fields of this input form: the
' ledger account, sub-account and department codes, the settlement-class field, and the voucher
' number, month and day. The sub-account and department fields share one cycle: Enter shows an
' embedded guide and sets F2/F3/F6, Validating rejects codes that resolve to internal ID -1, and
' Validated refreshes links and calls ChangeChoboKamoku. KeyExit on all three code fields keeps
' focus among the codes until IsChoboKamokuInput holds and GetsujiSelector1 has a selection, at
' which point SelectFirstInputControl takes over. The voucher fields instead branch on
' FixKomokuKbn: they either hand Enter/Tab to EditAffirmation or set the isForwardTabMove flags,
' which the voucher-number Enter handler clears. Each handler wraps its work in Try/Catch and
' reports any exception through UIUtil.ShowErrorMessage instead of letting it propagate.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "モジュール変数"
    'タブにより前項目へ移動したかのフラグ

    'ガイドから帳簿科目に変更したかのフラグ
#End Region

#Region "帳簿科目"
    ''' <summary>
    ''' Moves focus among the three ledger code fields. Shift+Enter or Shift+Tab steps back to
    ''' whichever of the department and sub-account fields is enabled first, in that order, or else
    ''' stays on the account. Enter or Tab leaves the code group only when four things hold: the
    ''' account counts as entered (IsChoboKamokuInput), GetsujiSelector1 has a selection, the input
    ''' area is not Disabled, and the account has no error.
    ''' </summary>
    Private Sub uclKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKamokuCode.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter _
                OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then

                If Me.uclBumonCode.Enabled Then
                    uclBumonCode.Focus()
                ElseIf Me.uclHojoCode.Enabled Then
                    uclHojoCode.Focus()
                Else
                    Me.uclKamokuCode.Focus()
                End If

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
                OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then


                ' While the account is error-free but neither flagged as changed nor counted as
                ' entered, focus goes on to the sub-account or department field. If the target is
                ' the department field, its embedded guide is also opened unless BumonGuide is
                ' already the current guide.
                If Me.isChangeChoboKamoku = False AndAlso _
                    Me.IsChoboKamokuInput() = False AndAlso _
                    Me.uclKamokuCode.IsError = False Then

                    If Me.uclHojoCode.Enabled Then
                        Me.uclHojoCode.Focus()

                    ElseIf Me.uclBumonCode.Enabled Then
                        Me.uclBumonCode.Focus()
                        If Me.uclKamokuCode.IsError = False _
                            AndAlso MyBase.CurrentImplantGuide IsNot MyBase.BumonGuide Then
                            Me.ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.Bumon, Me.uclBumonCode)
                        End If

                    Else
                        Me.uclKamokuCode.Focus()
                    End If

                ElseIf MyBase.GetsujiSelector1.GetSelectedCount <> 0 _
                    AndAlso Me.IsChoboKamokuInput _
                    AndAlso Me.CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Disabled _
                    AndAlso uclKamokuCode.IsError = False Then

                    ' Reached only when all four conditions hold, for example an error-free
                    ' entered account with GetSelectedCount returning 1 and the area in any mode
                    ' but Disabled. A count of 0 falls to the Else branch and keeps focus on the
                    ' account.
                    Me.SelectFirstInputControl()

                Else
                    Me.uclKamokuCode.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿科目からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a code is picked from the account field's embedded guide. It refreshes the links
    ''' for the picked account, applies the change, moves focus much as a forward KeyExit would, and
    ''' then resets the labels through ReSetKingakuLabel.
    ''' </summary>
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectCode As System.Object) Handles uclKamokuCode.GuideSelected
        Try
            Me.RefleshLinkByChoboKamoku()

            ' CheckProjectMiseikojiKamoku is consulted only when focus was not on the account
            ' field at the time of the pick. A True result ends the handler before
            ' ChangeChoboKamoku, the focus move and ReSetKingakuLabel.
            If Not Me.ActiveControl Is uclKamokuCode Then
                If Me.CheckProjectMiseikojiKamoku() Then
                    Return
                End If
            End If

            Me.ChangeChoboKamoku()

            ' Unlike KeyExit, this path does not test IsError and has no fallback. If neither the
            ' sub-account nor the department field is enabled, focus is left where it is.
            If Me.isChangeChoboKamoku = False AndAlso _
                Me.IsChoboKamokuInput = False Then

                If Me.uclHojoCode.Enabled Then
                    Me.uclHojoCode.Focus()

                ElseIf Me.uclBumonCode.Enabled Then
                    Me.uclBumonCode.Focus()
                    If Me.uclKamokuCode.IsError = False _
                        AndAlso MyBase.CurrentImplantGuide IsNot MyBase.BumonGuide Then

                        Me.ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.Bumon, Me.uclBumonCode)
                    End If
                End If
            End If
            ' Runs on every path that gets past the CheckProjectMiseikojiKamoku check, whether or
            ' not focus moved.
            Me.ReSetKingakuLabel()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿科目コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "帳簿補助"
    ''' <summary>
    ''' Clears isChangeChoboKamoku on entry, so a value left by an earlier field does not steer this
    ''' field's KeyExit unless the flag is set again. It also switches the guide area on and sets up
    ''' the function keys.
    ''' </summary>
    Private Sub uclHojoCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclHojoCode.Enter

        Try
            Me.isChangeChoboKamoku = False

            Me.ChangeImplantGuideArea(True)

            ' Reads the first row of M_ZaiBasicInfo, so that table must hold at least one row.
            ' When HojoGuideDispKbn is False, the sub-account guide is displayed here and
            ' StackerBeforeImplantGuide is cleared.
            If BasicInfoData.M_ZaiBasicInfo(0).HojoGuideDispKbn = False Then
                MyBase.DisplayGuide(ZaiFwConst.ImplantGuideNumber.Hojo, uclHojoCode, True)
                Me.StackerBeforeImplantGuide = Nothing
            End If

            'ファンクションキー表示
            Me.SetFunction(frmZaiSwShiwakeInputBase.FunctionType.F2Key, "")
            Me.SetFunction(frmZaiSwShiwakeInputBase.FunctionType.F3Key, "")
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.F6Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿補助にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' An untouched (Modified False) or blank field passes, so an empty sub-account is allowed. Any
    ''' other text whose GetHojoNaibuID is -1 marks the field as errored, registers Zai_Err_HojoCode
    ''' through ReserveShowMessage, selects the text for retyping and cancels so that focus stays.
    ''' Modified is not cleared here, so the Validated handler can still see the edit.
    ''' </summary>
    Private Sub uclHojoCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclHojoCode.Validating
        Try
            If Me.uclHojoCode.Modified = False Then Return
            If Me.uclHojoCode.Text.Equals(String.Empty) Then Return
            If Me.uclHojoCode.GetHojoNaibuID = -1 Then

                Me.uclHojoCode.SetError()
                MyBase.ReserveShowMessage("Zai_Err_HojoCode", uclHojoCode)
                uclHojoCode.SelectAll()
                e.Cancel = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿補助を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' WinForms raises Validated only when Validating did not cancel. Clearing Modified first makes
    ''' a repeat Validated without a new edit return at once; the links are then refreshed before
    ''' ChangeChoboKamoku applies the new code.
    ''' </summary>
    Private Sub uclHojoCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclHojoCode.Validated
        Try
            If Me.uclHojoCode.Modified = False Then Return
            Me.uclHojoCode.Modified = False

            Me.RefleshLinkByChoboHojo()
            Me.ChangeChoboKamoku()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿補助を検証した後で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+Enter or Shift+Tab goes back to the department field, or to the account when the
    ''' department field is disabled. Enter or Tab moves to the department field or the account
    ''' while the code is neither flagged changed nor counted as entered. Otherwise
    ''' SelectFirstInputControl runs only if GetsujiSelector1 has a selection and IsChoboKamokuInput
    ''' holds; unlike the account field, no input-area-mode or IsError test is made.
    ''' </summary>
    Private Sub uclHojoCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclHojoCode.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter _
              OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then

                If Me.uclBumonCode.Enabled Then
                    uclBumonCode.Focus()
                Else
                    Me.uclKamokuCode.Focus()
                End If

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
              OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                If Me.isChangeChoboKamoku = False AndAlso _
                    Me.IsChoboKamokuInput = False Then

                    If Me.uclBumonCode.Enabled Then
                        Me.uclBumonCode.Focus()
                    Else
                        Me.uclKamokuCode.Focus()
                    End If

                Else
                    If MyBase.GetsujiSelector1.GetSelectedCount <> 0 _
                        AndAlso Me.IsChoboKamokuInput Then
                        Me.SelectFirstInputControl()
                    Else
                        Me.uclKamokuCode.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿補助からキー押下でフォーカスが外れる時の処理", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' After a pick from the sub-account guide, focus moves to the department field only when that
    ''' field is enabled and the code is neither flagged changed nor counted as entered; otherwise
    ''' focus is not moved here.
    ''' </summary>
    Private Sub uclHojoCode_GuideSelected(ByVal SelectCode As System.Object) Handles uclHojoCode.GuideSelected
        Try
            Me.RefleshLinkByChoboHojo()

            Me.ChangeChoboKamoku()

            If Me.isChangeChoboKamoku = False AndAlso _
                Me.IsChoboKamokuInput = False AndAlso _
                Me.uclBumonCode.Enabled Then

                Me.uclBumonCode.Focus()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿補助コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "帳簿部門"
    ''' <summary>
    ''' Same entry setup as the sub-account field, but gated by BumonGuideDispKbn and showing the
    ''' department guide.
    ''' </summary>
    Private Sub uclBumonCode_Enter(sender As Object, e As EventArgs) Handles uclBumonCode.Enter
        Try
            Me.isChangeChoboKamoku = False

            Me.ChangeImplantGuideArea(True)

            If BasicInfoData.M_ZaiBasicInfo(0).BumonGuideDispKbn = False Then
                MyBase.DisplayGuide(ZaiFwConst.ImplantGuideNumber.Bumon, uclBumonCode, True)
                Me.StackerBeforeImplantGuide = Nothing
            End If

            'ファンクションキー表示
            Me.SetFunction(frmZaiSwShiwakeInputBase.FunctionType.F2Key, "")
            Me.SetFunction(frmZaiSwShiwakeInputBase.FunctionType.F3Key, "")
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.F6Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿プロジェクトにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the sub-account check: an untouched or blank field passes. A code whose
    ''' GetBumonNaibuID is -1 is marked as errored, reported with the Zai_Err_ProjectCode message
    ''' key, and keeps focus by cancelling.
    ''' </summary>
    Private Sub uclBumonCode_Validating(sender As Object, e As CancelEventArgs) Handles uclBumonCode.Validating
        Try
            If Me.uclBumonCode.Modified = False Then Return
            If Me.uclBumonCode.Text.Equals(String.Empty) Then Return

            If Me.uclBumonCode.GetBumonNaibuID = -1 Then
                Me.uclBumonCode.SetError()
                MyBase.ReserveShowMessage("Zai_Err_ProjectCode", uclBumonCode)
                Me.uclBumonCode.SelectAll()
                e.Cancel = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿プロジェクトを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the sub-account Validated handler, including calling RefleshLinkByChoboHojo
    ''' before ChangeChoboKamoku.
    ''' </summary>
    Private Sub uclBumonCode_Validated(sender As Object, e As EventArgs) Handles uclBumonCode.Validated
        Try
            If Me.uclBumonCode.Modified = False Then Return
            Me.uclBumonCode.Modified = False

            Me.RefleshLinkByChoboHojo()
            Me.ChangeChoboKamoku()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿プロジェクトを検証した後で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Backward keys go to the sub-account field, or to the account if that field is disabled.
    ''' Forward keys go to the sub-account field or the account while the code is not yet complete;
    ''' otherwise they reach SelectFirstInputControl under the same GetsujiSelector1 and
    ''' IsChoboKamokuInput test as the sub-account field.
    ''' </summary>
    Private Sub uclBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCode.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter _
                OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then

                If Me.uclHojoCode.Enabled Then
                    uclHojoCode.Focus()
                Else
                    Me.uclKamokuCode.Focus()
                End If

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
                OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                If Me.isChangeChoboKamoku = False AndAlso _
                    Me.IsChoboKamokuInput = False Then

                    If Me.uclHojoCode.Enabled Then
                        Me.uclHojoCode.Focus()
                    Else
                        Me.uclKamokuCode.Focus()
                    End If

                Else
                    If MyBase.GetsujiSelector1.GetSelectedCount <> 0 _
                        AndAlso Me.IsChoboKamokuInput Then
                        Me.SelectFirstInputControl()
                    Else
                        Me.uclKamokuCode.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿部門からキー押下でフォーカスが外れる時の処理", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other guide handlers, this one refreshes links and applies the code but never
    ''' moves focus.
    ''' </summary>
    Private Sub uclBumonCode_GuideSelected(ByVal SelectCode As System.Object) Handles uclBumonCode.GuideSelected
        Try
            Me.RefleshLinkByChoboHojo()

            Me.ChangeChoboKamoku()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿プロジェクトコードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "決算区分"
    ''' <summary>
    ''' Double-clicking the settlement-class field hands all work to KessanKbnChange.
    ''' </summary>
    Private Sub txtKessanKbn_DoubleClick(sender As Object, e As EventArgs) Handles txtKessanKbn.DoubleClick
        Try
            Me.KessanKbnChange()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "決算区分のダブルクリック時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "伝票番号"
    ''' <summary>
    ''' SF6 gets an empty caption only when the view is not Nothing and its count is anything but 1,
    ''' for example 0 or 3 rows. The guide area is switched off, and both forward-move flags are
    ''' cleared so a value left by an earlier key exit does not carry into this field.
    ''' </summary>
    Private Sub txtDenpyoNumber_Enter(sender As Object, e As EventArgs) Handles txtDenpyoNumber.Enter
        Try
            If Not Me.ShiwakeDataView Is Nothing AndAlso Me.ShiwakeDataView.Count.Equals(1) = False Then
                Me.SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF6Key, "")
            End If

            Me.ChangeImplantGuideArea(False)
            Me.isForwardTabMove = False
            Me.isForwardTabMoveByEnter = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票番号にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' A value of 0 is rejected with Zai_Err_DenpyoNumberZero and keeps focus, while a blank field
    ''' (Value Nothing) passes. The message is shown at once through UIUtil.ShowMessage rather than
    ''' through ReserveShowMessage.
    ''' </summary>
    Private Sub txtDenpyoNumber_Validating(sender As Object, e As CancelEventArgs) Handles txtDenpyoNumber.Validating
        Try
            If Me.txtDenpyoNumber.Value IsNot Nothing AndAlso Me.txtDenpyoNumber.CalculateValue = 0 Then
                Me.txtDenpyoNumber.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
                e.Cancel = True
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "伝票番号検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' With FixKomokuKbn True, every exit key is handed to EditAffirmation and nothing else runs:
    ''' True is passed for Enter or Tab, and False for the shifted keys.
    ''' </summary>
    Private Sub txtDenpyoNumber_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumber.KeyExit
        Try
            If Me.FixKomokuKbn = True Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                    Me.EditAffirmation(True)
                    Return
                End If
            End If

            If Me.FixKomokuKbn = True Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                    Me.EditAffirmation(False)
                    Return
                End If
            End If

            If Me.FixKomokuKbn = False Then

                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                    ' A blank number is filled from the previous voucher: at CurrentDenpyoIndex 3
                    ' it takes PreShiwakeDenpyo.NDenpyoNumber, while at index 1 it stays blank.
                    ' Enter then sets both forward-move flags.
                    If Me.txtDenpyoNumber.Text.Equals(String.Empty) AndAlso _
                        1 < Me.CurrentDenpyoIndex Then
                        Me.txtDenpyoNumber.DBValue = Me.PreShiwakeDenpyo.NDenpyoNumber
                    End If

                    'タブ辿り先設定 
                    Me.isForwardTabMove = True
                    Me.isForwardTabMoveByEnter = True
                    Return

                End If

                ' Tab sets only isForwardTabMove and leaves isForwardTabMoveByEnter False, so a
                ' Tab exit leaves the flags in a different state from an Enter exit.
                If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                    'タブ辿り先設定  
                    Me.isForwardTabMove = True
                    Return
                End If
            End If

            If Me.FixKomokuKbn = False Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then

                    ' When CurrentDenpyoIndex is above 1, backward keys step back one voucher by
                    ' decrementing the vsbDenpyoIchiran value. At index 1, an information panel
                    ' reports the start of the list instead. Either way, focus is put back on the
                    ' voucher number.
                    If 1 < Me.CurrentDenpyoIndex Then
                        Me.vsbDenpyoIchiran.Value -= 1

                    Else
                        Me.ShowInfoPanel("≪先頭の仕訳です≫", 5, False, True)
                    End If
                    Me.txtDenpyoNumber.Select()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票番号からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the SF6 key that the Enter handler may have set.
    ''' </summary>
    Private Sub txtDenpyoNumber_Leave(sender As Object, e As EventArgs) Handles txtDenpyoNumber.Leave
        Try
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.SF6Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(
               "伝票番号からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "伝票日付(月)"
    ''' <summary>
    ''' Sets SF5 through SetFunctionSF5Key, sets SF6 under the same count rule as the voucher
    ''' number, and switches the guide area off.
    ''' </summary>
    Private Sub txtDenpyoDateMonth_Enter(sender As Object, e As EventArgs) Handles txtDenpyoDateMonth.Enter
        Try
            Me.SetFunctionSF5Key(sender)

            If Me.ShiwakeDataView.Count.Equals(1) = False Then
                Me.SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF6Key, "")
            End If

            Me.ChangeImplantGuideArea(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(月)にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' WinForms raises GotFocus after Enter, so ExecKoteiCopy runs once the function keys and guide
    ''' area have already been set.
    ''' </summary>
    Private Sub txtDenpyoDateMonth_GotFocus(sender As Object, e As EventArgs) Handles txtDenpyoDateMonth.GotFocus
        Try
            Me.ExecKoteiCopy(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(月)にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only edited, non-blank months are range-checked. CalculateValue must lie between 1 and 13,
    ''' so 0 or 14 raises Zai_Err_TsukiHanni and keeps focus, while 13 passes.
    ''' </summary>
    Private Sub txtDenpyoDateMonth_Validating(sender As Object, e As CancelEventArgs) Handles txtDenpyoDateMonth.Validating
        Try
            If Me.txtDenpyoDateMonth.Modified = False Then Return

            If Me.txtDenpyoDateMonth.Value IsNot Nothing Then
                If Me.txtDenpyoDateMonth.CalculateValue < 1 OrElse 13 < Me.txtDenpyoDateMonth.CalculateValue Then
                    Me.txtDenpyoDateMonth.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
                    e.Cancel = True
                    Return
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(月)を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clears Modified, then reruns the voucher date follow-up through ValidatedDenpyoDate(True,
    ''' True).
    ''' </summary>
    Private Sub txtDenpyoDateMonth_Validated(sender As Object, e As EventArgs) Handles txtDenpyoDateMonth.Validated
        Try
            If Me.txtDenpyoDateMonth.Modified = False Then Return
            Me.txtDenpyoDateMonth.Modified = False

            Me.ValidatedDenpyoDate(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(月)を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same FixKomokuKbn split as the voucher number. With FixKomokuKbn False, Enter on a
    ''' blank month at CurrentDenpyoIndex 2 or more copies PreShiwakeDenpyo.NDenpyoMonth and calls
    ''' ValidatedDenpyoDate directly rather than waiting for Validated. The shifted keys take no
    ''' action here, unlike on the voucher number.
    ''' </summary>
    Private Sub txtDenpyoDateMonth_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoDateMonth.KeyExit
        Try
            If Me.FixKomokuKbn = True Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                    Me.EditAffirmation(True)
                    Return
                End If
            End If

            If Me.FixKomokuKbn = True Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                    Me.EditAffirmation(False)
                    Return
                End If
            End If

            If Me.FixKomokuKbn = False Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                    If Me.txtDenpyoDateMonth.Text.Equals(String.Empty) AndAlso _
                        1 < Me.CurrentDenpyoIndex Then
                        Me.txtDenpyoDateMonth.DBValue = Me.PreShiwakeDenpyo.NDenpyoMonth
                        Me.ValidatedDenpyoDate(True, True)
                    End If

                    'タブ辿り先設定 
                    Me.isForwardTabMove = True
                    Me.isForwardTabMoveByEnter = True
                    Return
                End If
            End If

            ' Reached on Tab only when FixKomokuKbn is False, because a True value already
            ' returned above; here Tab sets just isForwardTabMove.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                'タブ辿り先設定  
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(月)からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Removes both SF5 and SF6, matching the keys the Enter handler sets.
    ''' </summary>
    Private Sub txtDenpyoDateMonth_Leave(sender As Object, e As EventArgs) Handles txtDenpyoDateMonth.Leave
        Try
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.SF5Key)
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.SF6Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(月)からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "伝票日付（日）"

    ''' <summary>
    ''' Same entry setup as the month field: SF5, SF6 under the count rule, and the guide area
    ''' switched off.
    ''' </summary>
    Private Sub txtDenpyoDateDay_Enter(sender As Object, e As EventArgs) Handles txtDenpyoDateDay.Enter
        Try
            Me.SetFunctionSF5Key(sender)
            If Me.ShiwakeDataView.Count.Equals(1) = False Then
                Me.SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF6Key, "")
            End If
            Me.ChangeImplantGuideArea(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(日)にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' As with the month field, ExecKoteiCopy runs on GotFocus, after the Enter setup.
    ''' </summary>
    Private Sub txtDenpyoDateDay_GotFocus(sender As Object, e As EventArgs) Handles txtDenpyoDateDay.GotFocus
        Try
            Me.ExecKoteiCopy(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(日)にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same follow-up as the month field: an edited day clears Modified and reruns
    ''' ValidatedDenpyoDate(True, True).
    ''' </summary>
    Private Sub txtDenpyoDateDay_Validated(sender As Object, e As EventArgs) Handles txtDenpyoDateDay.Validated
        Try
            If Me.txtDenpyoDateDay.Modified = False Then Return
            Me.txtDenpyoDateDay.Modified = False

            Me.ValidatedDenpyoDate(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
               "伝票日付(日)を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
