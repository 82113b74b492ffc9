' Drives the account-mapping grid dgdKamokuMapping through function keys and focus events. F6, F7
' and F8 add, insert and delete detail rows and set the grid's Modified flag, F10 validates the
' form, F12 and SF12 close windows, and SF2, SF3, SF6 and SF7 page the lookup guides or the grid.
' Grid and cell enter and leave events run ProcEnteredCell and ProcLeaveCell and switch the
' function-key set between sheet and form modes. A furigana reading result is sent to the lookup
' guide of whichever code cell is active. Leave parks the grid on the "DummyFocus" cell key, and
' Enter moves off it again when focus comes back.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Fw.UI.frmZaiFwFormBase

#Region "ファンクション制御"

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            If Not uclBaseFunction.F6Enabled Then Exit Sub

            ' If ErrorCheckGuide returns False for the current row, no row is added or reused.
            If Not Me.ErrorCheckGuide(dgdKamokuMapping.ActiveMRowIndex) Then Exit Sub

            ' GetEmptyRowIndex returns -1 when the grid has no empty row. Otherwise the cursor
            ' just moves to that row and the grid is not marked modified.
            Dim AddIndex As Integer = GetEmptyRowIndex()

            If AddIndex <> -1 Then
                dgdKamokuMapping.ActivePosition = Me.GetNextPosition(AddIndex)
            Else
                AddEmptyMRow()
                ' The appended row is the last one, so its index is MaxMRows - 1. For example, a
                ' 3-row grid becomes 4 rows and the cursor goes to index 3.
                dgdKamokuMapping.ActivePosition = Me.GetNextPosition(dgdKamokuMapping.MaxMRows - 1)
                dgdKamokuMapping.Modified = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:行追加実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Dim CurrentRowIndex As Integer '行挿入行番号
        Try
            If Not uclBaseFunction.F7Enabled Then Exit Sub

            '行挿入を行うタイミングでの行番号をとっておく
            CurrentRowIndex = dgdKamokuMapping.ActiveMRowIndex

            ' The row index was captured above, before any key action could move the active row,
            ' so the check and the insert both use the row the user was on.
            If Not Me.ErrorCheckGuide(CurrentRowIndex) Then Exit Sub

            '再描画停止
            dgdKamokuMapping.Redraw = False

            ' The insert is bracketed by MultiIns and MultiAdd key actions, the same pattern as
            ' the single-row case of F8. Redraw stays off between them so the intermediate cursor
            ' moves are not painted. Finally turns it back on even when an exception is thrown.
            dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MultiIns)
            dgdKamokuMapping.ActivePosition = GetNextPosition(0)
            ' The empty row is created at the captured index, and the cursor then returns to that
            ' same index, which is now the new row.
            AddEmptyMRow(CurrentRowIndex)
            dgdKamokuMapping.ActivePosition = GetNextPosition(CurrentRowIndex)
            dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MultiAdd)
            dgdKamokuMapping.Modified = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:行挿入実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            '再描画開始
            dgdKamokuMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            If Not uclBaseFunction.F8Enabled Then Exit Sub

            ' On an empty grid there is nothing to delete, so no confirmation is shown.
            If dgdKamokuMapping.MaxMRows = 0 Then Exit Sub

            Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, _
                                                            "Zai_Con_Delete")
            ' Only an explicit No cancels; any other result of the "Zai_Con_Delete" message goes
            ' on to delete.
            If result = DialogResult.No Then Exit Sub

            'ガイドを非表示にします。
            AllGuideClose()

            ' With exactly one row, that row is cleared of errors and reinitialised in place
            ' rather than removed, so the grid never drops below one row. With two or more, the
            ' active row is deleted and the cursor moves to whatever row now holds that index.
            Select Case dgdKamokuMapping.MaxMRows
                Case 1
                    dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MultiIns)
                    ClearMRowError(0)
                    InitMRow(0)
                    dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MultiAdd)
                    dgdKamokuMapping.ActivePosition = GetNextPosition(0)
                Case Is >= 2
                    dgdKamokuMapping.Controller.DeleteLine(dgdKamokuMapping.ActiveMRowIndex)
                    dgdKamokuMapping.ActivePosition = GetNextPosition(dgdKamokuMapping.ActiveMRowIndex)
            End Select

            ' After any deletion, SetShohizeiData is re-run for every remaining row, from index 0
            ' to MaxMRows - 1.
            Dim i As Integer
            For i = 0 To dgdKamokuMapping.MaxMRows - 1
                SetShohizeiData(i, False)
            Next
            dgdKamokuMapping.Modified = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:行削除実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' When focus is on uclAccountKamokuHojo, that control's own validation must pass
            ' before the form-wide ErrorCheck runs.
            If Me.ActiveControl Is uclAccountKamokuHojo Then
                If Not uclAccountKamokuHojo.Validate() Then
                    Exit Sub
                End If
            End If

            'ガイドを非表示にします。
            AllGuideClose()

            If Not ErrorCheck() Then Exit Sub

            ' Focus returns to the header control only after ErrorCheck succeeds. On failure,
            ' focus stays where ErrorCheck left it.
            uclAccountKamokuHojo.Focus()
            Me.ActiveControl = uclAccountKamokuHojo

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' AutoValidate is disabled before Close so that validating the focused control cannot
            ' stop the window from closing.
            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If Not uclBaseFunction.SF2Enabled Then Exit Sub

            ' Select Case True takes the first matching branch. On the header control only its own
            ' list scrolls. On the grid, every guide currently shown scrolls forward, which can be
            ' more than one. SF3 below mirrors this with False for backward.
            Select Case True
                Case Me.ActiveControl Is uclAccountKamokuHojo
                    uclAccountKamokuHojo.PageScroll(True)
                Case Me.ActiveControl Is dgdKamokuMapping
                    If guiKamoku.IsShowGuide Then
                        guiKamoku.PageScroll(True)
                    End If
                    If guiHojo.IsShowGuide Then
                        guiHojo.PageScroll(True)
                    End If
                    If guiBumon.IsShowGuide Then
                        guiBumon.PageScroll(True)
                    End If
                    If guiKazei.IsShowGuide Then
                        guiKazei.PageScroll(True)
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If Not uclBaseFunction.SF3Enabled Then Exit Sub

            Select Case True
                Case Me.ActiveControl Is uclAccountKamokuHojo
                    uclAccountKamokuHojo.PageScroll(False)
                Case Me.ActiveControl Is dgdKamokuMapping
                    If guiKamoku.IsShowGuide Then
                        guiKamoku.PageScroll(False)
                    End If
                    If guiHojo.IsShowGuide Then
                        guiHojo.PageScroll(False)
                    End If
                    If guiBumon.IsShowGuide Then
                        guiBumon.PageScroll(False)
                    End If
                    If guiKazei.IsShowGuide Then
                        guiKazei.PageScroll(False)
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If Not uclBaseFunction.SF6Enabled Then Exit Sub
            ' SF6 and SF7 page the grid's own rows, forward with True and backward with False,
            ' whatever guide is open.
            dgdKamokuMapping.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If Not uclBaseFunction.SF7Enabled Then Exit Sub
            dgdKamokuMapping.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーの動作を定義します。
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            ' AutoValidate is disabled first, for the same reason as F12, before FormController
            ' closes all forms.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "イベント制御"

    ''' <summary>
    ''' シートにフォーカスがきた時の処理を定義します。
    ''' </summary>
    Private Sub dgdKamokuMapping_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKamokuMapping.Enter
        Try

            ' Entering the grid is ignored in the designer and once the form is closed.
            If DesignMode OrElse IsClosed Then Exit Sub

            ' When IsCredit is set, the cell key "Key0_0" is skipped in favour of "Key1_0". The
            ' "DummyFocus" key set by the Leave handler is left by moving to the next column, so a
            ' real cell is active.
            If IsCredit AndAlso dgdKamokuMapping.ActiveCellKey = "Key0_0" Then
                dgdKamokuMapping.ActiveCellKey = "Key1_0"
            ElseIf dgdKamokuMapping.ActiveCellKey = "DummyFocus" Then
                dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.GotoNextCol) 'セルに移動するため。
            End If

            ' The grid's own bindings for F4 and the listed key combinations are removed only
            ' while a row is active.
            If dgdKamokuMapping.ActiveMRowIndex <> -1 Then
                'ファンクション動作定義
                dgdKamokuMapping.Shortcuts.Remove(Keys.F4)
                '未入力クリア
                dgdKamokuMapping.Shortcuts.Remove(Keys.Back Or Keys.Space Or Keys.Alt)
                dgdKamokuMapping.Shortcuts.Remove(Keys.RButton Or Keys.MButton Or Keys.Space Or Keys.Alt)
            End If

            If Not dgdKamokuMapping.ActiveCell Is Nothing Then
                dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Down)
            End If
            ' The sheet function-key set is enabled on entry, and InitFunction in Leave resets it.
            SetFunctionSheet(True)

            ' ProcEnteredCell runs only when the grid itself is the form's active control, the
            ' same guard EnteredCell uses.
            If Me.ActiveControl Is sender Then
                ProcEnteredCell()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートにフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' シートからフォーカスが離れた時の処理を定義します。
    ''' </summary>
    Private Sub dgdKamokuMapping_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKamokuMapping.Leave
        Try
            ' ProcLeaveCell is called with False here and its result is ignored. LeaveCell passes
            ' True and uses the result to cancel the move.
            ProcLeaveCell(False)
            InitFunction()
            ' Parking on "DummyFocus" is what the Enter handler detects when focus returns.
            dgdKamokuMapping.ActiveCellKey = "DummyFocus"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' セルにフォーカスがきた時の処理を定義します。
    ''' </summary>
    Private Sub dgdKamokuMapping_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKamokuMapping.EnteredCell
        Try
            If Me.ActiveControl Is sender Then
                ProcEnteredCell()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' フリガナを表示する
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles Furigana.ResultString
        ' The reading is routed by comparing the active position with the cell positions GetIndex
        ' gives for the kamoku, hojo and bumon code cells, matching both column and row.
        Dim CurPos As GrapeCity.Win.ElTabelle.MPosition
        Dim KamNaibuCode As CellPosition
        Dim HojoNaibuCode As CellPosition
        Dim BuNaibuCode As CellPosition

        Try
            dgdKamokuMapping.Redraw = False 'ティアリング対策

            CurPos = dgdKamokuMapping.ActivePosition
            KamNaibuCode = GetIndex(CellName.KamokuCode)
            HojoNaibuCode = GetIndex(CellName.HojoCode)
            BuNaibuCode = GetIndex(CellName.BumonCode)

            Select Case True
                Case CurPos.Column = KamNaibuCode.Column AndAlso CurPos.Row = KamNaibuCode.Row
                    ' A numeric reading is converted with NullReplace.NInt and looked up as a
                    ' kamoku internal ID, where -1 means not found. On a match, SetKamoku fills
                    ' the row from the guide's selected row and the cursor moves to the next
                    ' column. On no match, the cell is cleared and the guide is searched only if
                    ' it is shown.
                    If IsNumeric(e.ReadString) Then
                        Dim index2 As Integer = guiKamoku.GetKamokuNaibuID(NullReplace.NInt(e.ReadString))
                        If index2 <> -1 Then '科目内部コードチェック完了
                            SetKamoku(CurPos.MRow, guiKamoku.GetSelectRow(index2))
                            '次の列へ
                            dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.GotoNextCol)
                        Else
                            dgdKamokuMapping.ActiveCell.Text = String.Empty
                            If guiKamoku.IsShowGuide Then
                                guiKamoku.SearchGuide(e.ReadString)
                            End If
                        End If
                    Else
                        ' A non-numeric reading, like any reading in the hojo and bumon cells,
                        ' clears the cell and searches the guide only when that guide is shown.
                        ' Otherwise the cell text is left unchanged.
                        If guiKamoku.IsShowGuide Then
                            dgdKamokuMapping.ActiveCell.Text = String.Empty
                            guiKamoku.SearchGuide(e.ReadString)
                        End If
                    End If
                Case CurPos.Column = HojoNaibuCode.Column AndAlso CurPos.Row = HojoNaibuCode.Row
                    If guiHojo.IsShowGuide Then
                        dgdKamokuMapping.ActiveCell.Text = String.Empty
                        guiHojo.SearchGuide(e.ReadString)
                    End If
                Case CurPos.Column = BuNaibuCode.Column AndAlso CurPos.Row = BuNaibuCode.Row
                    If guiBumon.IsShowGuide Then
                        dgdKamokuMapping.ActiveCell.Text = String.Empty
                        guiBumon.SearchGuide(e.ReadString)
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dgdKamokuMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' セルからフォーカスが離れた時の処理を定義します。
    ''' </summary>
    Private Sub dgdKamokuMapping_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdKamokuMapping.LeaveCell
        Try
            '入力ﾁｪｯｸ
            e.Cancel = ProcLeaveCell(True)

            If Not e.Cancel Then
                ' The guide is reset to "none" only when the cell is actually left.
                SetFunctionGuide("none")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルからフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
