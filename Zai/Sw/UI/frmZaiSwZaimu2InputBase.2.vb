' Handles focus, key and validation events for the header inputs txtDenpyoNumber,
' txtDenpyoDateMonth, txtDenpyoDateDay, chkNaibuTorihikiKbn and uclKariKamokuCode, and also
' handles list scrolling, resizing and disposal cleanup. Enter handlers set up the function keys
' and the guide area, and Leave handlers clear SF5/SF6 again. KeyExit and dialog-key handlers set
' isForwardTabMove and isForwardTabMoveByEnter before focus moves. The next control's GotFocus
' then either skips ahead with the flags kept or clears them. While FixKomokuKbn is set, Enter/Tab
' and Shift+Tab/BackTab go to EditAffirmation instead of normal movement. Blank fields confirmed
' with Enter, and fields in IsKoteiCopy mode, take their values from PreShiwakeDenpyo.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.Win.MultiRow
Imports AppDialog = Jalnorex.Ixvorio.Framework.UI.JalnorexMessageBox
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data


Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ' 再描画を行うかどうか

    ''' <summary>
    ''' 再描画を行うかどうかを取得、設定します
    ''' </summary>
    Protected Property IsReBindEnable() As Boolean
        Get
            ' Only wraps m_isReBindEnable with no checks; no handler in this file reads it.
            Return m_isReBindEnable
        End Get
        Set(ByVal value As Boolean)
            m_isReBindEnable = value
        End Set
    End Property

#Region " 変数定義 "

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' 前伝票行
    ''' </summary>
    Protected Overridable ReadOnly Property PreShiwakeDenpyo() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' This base version yields Nothing, so every copy-from-previous step below skips its
            ' assignment until a subclass overrides this property; each caller checks for Nothing
            ' first.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' 前伝票行(削除済伝票を除いて検索)
    ''' </summary>
    Protected Overridable ReadOnly Property PreShiwakeDenpyoNoDelete() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Like PreShiwakeDenpyo, this base version is Nothing and needs an override to supply
            ' a row.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' 現伝票行
    ''' </summary>
    Protected Overridable ReadOnly Property CurrentShiwakeDenpyo() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Nothing in the base class; subclasses that track the row being edited must override
            ' it.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' 単一仕訳情報データ
    ''' </summary>
    Protected Overridable Property TannitsuShiwakeData() As CZaiTannitsuInfoData
        Get
            ' Unlike the three row properties above, this one is backed by a field, so a value
            ' that is set is returned unchanged.
            Return _TannitsuShiwakeData
        End Get
        Set(ByVal value As CZaiTannitsuInfoData)
            _TannitsuShiwakeData = value
        End Set
    End Property

#End Region

#Region " メソッドの定義 "

    Private Sub frmZaiSwZaimu2InputBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Disposed

        Try
            ' Cleanup runs only when isClosedEnd is True; any other disposal leaves these
            ' references as they are.
            If Not Me.isClosedEnd Then Exit Sub

            ' Exceptions while clearing are caught and ignored, so disposal never shows a dialog.
            myProgress = Nothing

            jigyoNendoData = Nothing

            beforeInputKbn = Nothing


        Catch ex As Exception
        End Try

    End Sub


#End Region

    Private Sub vsbDenpyoIchiran_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
        Handles vsbDenpyoIchiran.Scroll
        Try
            ' One page equals the number of rows currently displayed, so PageUp/PageDown move the
            ' list by a whole screen.
            Dim nDispRowCount As Integer = GetDispRowCount()

            ' Pageup(上)
            If e.Type = ScrollEventType.LargeDecrement Then
                Dim esbActiveSheet As JalnorexScrollBar = CType(sender, JalnorexScrollBar)
                ' Clamps to Minimum, for example Value 5 with 8 visible rows gives 5 - 8 = -3,
                ' below 0, so NewValue becomes 0; Value 10 gives 2.
                If esbActiveSheet.Value - nDispRowCount < esbActiveSheet.Minimum Then
                    e.NewValue = esbActiveSheet.Minimum
                Else
                    e.NewValue = esbActiveSheet.Value - nDispRowCount
                End If
                ' Pagedown(下)
            ElseIf e.Type = ScrollEventType.LargeIncrement Then
                Dim esbActiveSheet As JalnorexScrollBar = CType(sender, JalnorexScrollBar)
                ' Clamps to Maximum, for example Maximum 50, Value 45 and 8 rows gives 53, so
                ' NewValue becomes 50. Other scroll types keep the default NewValue.
                If esbActiveSheet.Value + nDispRowCount > esbActiveSheet.Maximum Then
                    e.NewValue = esbActiveSheet.Maximum
                Else
                    e.NewValue = esbActiveSheet.Value + nDispRowCount
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧のスクロールバー変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmZaiSwZaimu2InputBase_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.SizeChanged
        Try
            ' A resize raised during teardown would rebind controls that are being disposed, so it
            ' is skipped.
            If Me.Disposing Then Exit Sub

            ' Redraw is switched off around the rebind so the grid paints once at the end instead
            ' of once per change.
            Me.dgdShiwakeList.Redraw = False

            Me.ReBindShiwakeDenpyo(True)

            Me.dgdShiwakeList.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面のサイズが変更された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtKessanKbn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKessanKbn.DoubleClick
        Try
            ' A double click is a mouse shortcut for the same KessanKbnChange routine.
            KessanKbnChange()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("決算区分のダブルクリック時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoNumber_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDenpyoNumber.Enter
        Try
            ' SF6 is offered only when a list exists and holds at least one entry;
            ' txtDenpyoNumber_Leave clears it again.
            If ShiwakeDataView IsNot Nothing Then

                If Not ShiwakeDataView.Count.Equals(0) Then

                    SetFunction(FunctionType.SF6Key, "")

                End If

            End If

            ChangeImplantGuideArea(False)

            SetFunctionSF5Key(Nothing)

            ' Entering this field resets both forward-move flags, so a stale flag from an earlier
            ' move cannot make a later GotFocus skip a control.
            isForwardTabMove = False
            isForwardTabMoveByEnter = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtDenpyoNumber.Validating
        Try
            ' A blank value passes here and is handled in KeyExit; only an explicit zero is
            ' rejected.
            If txtDenpyoNumber.Value IsNot Nothing Then
                If txtDenpyoNumber.CalculateValue = 0 Then
                    txtDenpyoNumber.SetError()

                    UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")

                    ' Cancelling keeps focus in the box until the zero is replaced.
                    e.Cancel = True
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtDenpyoNumber.KeyExit
        Dim currentPanel As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing
        Dim nCurrentShiwakeIndex As Integer = Nothing
        Try
            ' While FixKomokuKbn is set, Enter or Tab calls EditAffirmation(True) and returns
            ' before any movement flags are touched.
            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                    EditAffirmation(True)
                    Exit Sub
                End If
            End If

            If FixKomokuKbn Then
                ' Shift+Tab or BackTab calls EditAffirmation(False) in the same mode.
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.BackTab Then

                    EditAffirmation(False)

                    Exit Sub
                End If
            End If

            If Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' Enter on a blank box fills in NDenpyoNumber from PreShiwakeDenpyo when such a
                ' row exists; otherwise the box stays blank.
                If Me.txtDenpyoNumber.Text.Equals(String.Empty) Then
                    currentPanel = Me.PreShiwakeDenpyo
                    If currentPanel IsNot Nothing Then
                        Me.txtDenpyoNumber.DBValue = currentPanel.NDenpyoNumber
                    End If
                End If
                ' Both flags are set so the next control's GotFocus knows the move was forward and
                ' came from Enter.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True

            ElseIf Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                ' Tab marks only a forward move; isForwardTabMoveByEnter keeps its value.
                isForwardTabMove = True

            ElseIf Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.BackTab Then

                ' BackTab already returned above when FixKomokuKbn is set, so this branch runs
                ' only in normal mode. It looks for the entry before CurrentDenpyoIndex, and -1
                ' means there is none.
                nCurrentShiwakeIndex = GetNextShiwakeIndex(CurrentDenpyoIndex, False)

                If nCurrentShiwakeIndex <> -1 Then
                    ' While the monthly selector is visible, the list scrolls up one row instead
                    ' of loading the earlier entry into the input area.
                    If GetsujiSelector1.Visible Then '月次選択表示中なら表示を1つ上にずらす
                        vsbDenpyoIchiran.Value -= 1
                    Else
                        ShowInputAreaByIndex(nCurrentShiwakeIndex, False, True, False)
                    End If
                Else
                    ShowInfoPanel("≪先頭の仕訳です≫", 5, False, True)
                End If

                ' Focus is put back on the number box, so Shift+Tab browses entries instead of
                ' leaving the field.
                Me.txtDenpyoNumber.Select()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoNumber.Leave
        Try
            ClearFunction(FunctionType.SF6Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Private Sub txtDenpyoDateMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDenpyoDateMonth.Enter
        Try

            ' Unlike txtDenpyoNumber, this field passes itself to SetFunctionSF5Key, so SF5 is set
            ' up for this control.
            SetFunctionSF5Key(sender)

            ' ShiwakeDataView is not checked for Nothing here, unlike in txtDenpyoNumber_Enter.
            If Not ShiwakeDataView.Count.Equals(0) Then

                SetFunction(FunctionType.SF6Key, "")

            End If

            ChangeImplantGuideArea(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateMonth_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDenpyoDateMonth.GotFocus
        Dim C_ZaiTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing

        Try
            ' In copy mode the month comes from PreShiwakeDenpyo and focus moves on at once, so
            ' the user never edits this field.
            If IsKoteiCopy(sender) Then

                C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                If C_ZaiTannitsuInfoRow IsNot Nothing Then
                    ' The current value is compared with DenpyoMonth, and NDenpyoMonth is written.
                    ' The date is revalidated only when these differ, which avoids work when the
                    ' value already matches.
                    If txtDenpyoDateMonth.CalculateValue <> C_ZaiTannitsuInfoRow.DenpyoMonth Then
                        txtDenpyoDateMonth.DBValue = C_ZaiTannitsuInfoRow.NDenpyoMonth
                        ValidatedDenpyoDate(True, True)
                    End If
                End If

                ' The forward-move flags are left unchanged, so the next control sees the same
                ' move.
                SelectNextControl(CType(sender, Control), True, True, True, True)

            Else
                ' Focus stays here, so any pending forward-move flags are consumed and cleared.
                If isForwardTabMove Then
                    isForwardTabMove = False
                    isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtDenpyoDateMonth.Validating

        Try
            ' Unedited values skip the range check, so a loaded month is never rejected here.
            If Not txtDenpyoDateMonth.Modified Then Exit Sub

            If txtDenpyoDateMonth.Value IsNot Nothing Then
                ' Accepts 1 through 13; for example, 0 or 14 sets the error state, shows
                ' Zai_Err_TsukiHanni and keeps focus.
                If txtDenpyoDateMonth.CalculateValue < 1 OrElse txtDenpyoDateMonth.CalculateValue > 13 Then
                    txtDenpyoDateMonth.SetError()

                    UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")

                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoDateMonth.Validated

        Try
            If Not txtDenpyoDateMonth.Modified Then Exit Sub

            ' Modified is cleared before revalidating, so a later Validated without a new edit
            ' leaves at the first check and does not run ValidatedDenpyoDate again.
            txtDenpyoDateMonth.Modified = False

            ValidatedDenpyoDate(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtDenpyoDateMonth.KeyExit

        Dim C_ZaiTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing
        Try
            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                    EditAffirmation(True)
                    Exit Sub
                End If
            End If

            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.BackTab Then
                    EditAffirmation(False)

                    Exit Sub
                End If
            End If

            If Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                ' Enter on a blank month copies NDenpyoMonth from PreShiwakeDenpyo and revalidates
                ' the date at once, because this assignment does not pass through the Validated
                ' path.
                If Me.txtDenpyoDateMonth.Text.Equals(String.Empty) Then
                    C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                    If C_ZaiTannitsuInfoRow IsNot Nothing Then
                        Me.txtDenpyoDateMonth.DBValue = C_ZaiTannitsuInfoRow.NDenpyoMonth
                        ValidatedDenpyoDate(True, True)
                    End If
                End If

                isForwardTabMove = True
                isForwardTabMoveByEnter = True

            ElseIf Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                isForwardTabMove = True

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDenpyoDateMonth.Leave
        Try

            ' Clears both keys that this field's Enter handler set up.
            ClearFunction(FunctionType.SF5Key)
            ClearFunction(FunctionType.SF6Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateDay_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoDateDay.Enter
        Try

            SetFunctionSF5Key(sender)

            ' Same setup as the month field; SF6 appears only when ShiwakeDataView has at least
            ' one entry.
            If Not ShiwakeDataView.Count.Equals(0) Then

                SetFunction(FunctionType.SF6Key, "")

            End If

            ChangeImplantGuideArea(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateDay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDenpyoDateDay.GotFocus
        Dim C_ZaiTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing
        Try
            ' Copy mode for the day works like the month: compare with DenpyoDay, write
            ' NDenpyoDay, revalidate, then skip forward.
            If IsKoteiCopy(sender) Then

                C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                If C_ZaiTannitsuInfoRow IsNot Nothing Then
                    If txtDenpyoDateDay.CalculateValue <> C_ZaiTannitsuInfoRow.DenpyoDay Then

                        txtDenpyoDateDay.DBValue = C_ZaiTannitsuInfoRow.NDenpyoDay
                        ValidatedDenpyoDate(True, True)
                    End If
                End If

                SelectNextControl(CType(sender, Control), True, True, True, True)

            Else
                ' When the field keeps focus, the flags set by the previous control's KeyExit are
                ' cleared here.
                If isForwardTabMove Then
                    isForwardTabMove = False
                    isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateDay_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoDateDay.Validated
        Try
            ' No range check runs for the day before this point; this handler revalidates the date
            ' only after an edit.
            If Not txtDenpyoDateDay.Modified Then Exit Sub

            ' Clearing Modified first keeps ValidatedDenpyoDate to one run per edit.
            txtDenpyoDateDay.Modified = False

            ValidatedDenpyoDate(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateDay_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtDenpyoDateDay.KeyExit

        Dim C_ZaiTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing
        Try
            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                    EditAffirmation(True)
                    Exit Sub
                End If
            End If

            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.BackTab Then
                    EditAffirmation(False)
                    Exit Sub
                End If
            End If

            If Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                ' A blank day confirmed with Enter takes NDenpyoDay from PreShiwakeDenpyo and is
                ' revalidated right away.
                If Me.txtDenpyoDateDay.Text.Equals(String.Empty) Then
                    C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                    If C_ZaiTannitsuInfoRow IsNot Nothing Then
                        Me.txtDenpyoDateDay.DBValue = C_ZaiTannitsuInfoRow.NDenpyoDay
                        ValidatedDenpyoDate(True, True)
                    End If
                End If

                isForwardTabMove = True
                isForwardTabMoveByEnter = True

            ElseIf Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtDenpyoDateDay_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDenpyoDateDay.Leave
        Try

            ' Matches txtDenpyoDateDay_Enter by clearing SF5 and SF6.
            ClearFunction(FunctionType.SF5Key)
            ClearFunction(FunctionType.SF6Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkNaibuTorihikiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkNaibuTorihikiKbn.Enter

        Try

            ChangeImplantGuideArea(False)

            ' Passing Nothing to SetFunctionSF5Key gives this checkbox no field-specific SF5
            ' setup.
            SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("内部取引区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkNaibuTorihikiKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkNaibuTorihikiKbn.GotFocus
        Try

            ' The checkbox and its surrounding line box both take the focus colour.
            Me.chkNaibuTorihikiKbn.BackColor = FocusBackColor

            Me.linNaibuTorihikiKbnBox.BackColor = FocusBackColor

            ' An input setting of "2" together with a forward move makes the checkbox skip itself.
            ' The flags stay set, so the following control continues the same skip logic.
            If GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove Then

                Me.SelectNextControl(CType(sender, Control), True, True, True, True)
            Else
                If isForwardTabMove Then
                    isForwardTabMove = False
                    isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("内部取引区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Function ProcessDialogKeyNaibuTorihikiKbn(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try

            If keyData = System.Windows.Forms.Keys.Enter Then

                ' An unchecked box confirmed with Enter takes NaibuTorihikiKbn from
                ' PreShiwakeDenpyo; a checked box is kept as it is.
                If Not Me.chkNaibuTorihikiKbn.Checked Then

                    Dim C_ZaiTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.PreShiwakeDenpyo

                    If C_ZaiTannitsuInfoRow IsNot Nothing Then
                        Me.chkNaibuTorihikiKbn.Checked = C_ZaiTannitsuInfoRow.NaibuTorihikiKbn
                    End If
                End If

                ' The flags are set before SelectNextControl, so the next control's GotFocus sees
                ' an Enter-driven forward move.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                ' 2012/07/18 Start Mantis No.3342 修正
                Me.SelectNextControl(Me.chkNaibuTorihikiKbn, True, True, True, True)
                ' 2012/07/18 Mantis No.3342 End

                Return True

            ElseIf keyData = System.Windows.Forms.Keys.Tab Then

                ' The flag is set before moving, so the next control's GotFocus sees a forward
                ' move by Tab.
                isForwardTabMove = True

                ' Tab moves focus forward here, but the function still returns False, so the key
                ' is reported as not handled.
                Me.SelectNextControl(Me.chkNaibuTorihikiKbn, True, True, True, True)

            ElseIf keyData = (System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Tab) Then

                ' Shift+Tab moves backward without touching the forward-move flags, and also
                ' returns False.
                Me.SelectNextControl(Me.chkNaibuTorihikiKbn, False, True, True, True)

            End If

            ' Any other key also returns False. If an exception is caught, the function falls
            ' through and returns False, the default value for Boolean.
            Return False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("内部取引区分のキー入力時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Private Sub uclKariKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles uclKariKamokuCode.Enter
        Try

            ' In copy mode IsShowGuide is False, so none of the guide-area changes below run for
            ' this field.
            If IsKoteiCopy(sender) Then

                uclKariKamokuCode.IsShowGuide = False
            Else
                uclKariKamokuCode.IsShowGuide = True

            End If

            ' When GetGuideDispKbn allows it, the embedded guide area opens and F2/F3 are set up.
            ' Otherwise the guide area is closed, but only if guides are enabled.
            If GetGuideDispKbn(sender) AndAlso uclKariKamokuCode.IsShowGuide Then

                ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")

            ElseIf uclKariKamokuCode.IsShowGuide Then

                ChangeImplantGuideArea(False)

            End If

            ' SF7 and SF5 are set up on every entry, whether or not a guide is shown.
            SetFunction(FunctionType.SF7Key, "")

            SetFunctionSF5Key(sender)

            If Not ShiwakeDataView.Count.Equals(0) Then

                SetFunction(FunctionType.SF6Key, "")

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


End Class
