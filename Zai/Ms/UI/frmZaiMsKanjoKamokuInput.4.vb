' Event handlers for the shtKanjoKamoku grid: custom Enter/Tab navigation, syncing code changes
' into kanjoKamokuData and writeZaiKanjoKamokuData, validation when an edit ends, one-row wheel
' scrolling, and applying a value chosen in guiKazeiKbnGuide. Navigation depends on which radio
' button is checked: optCursorIdoSettei0 moves across a row, optCursorIdoSettei1 moves down a
' column and wraps. The handlers share form state: isNoSet makes ValueChanged and MouseUp return
' while code rewrites a cell, isActiveErr records the last validation result, and
' beforeChangeKazeiKbn is the text restored when column 8 fails. GuideClose calls
' shtKanjoKamoku_LeaveEdit directly, so the guide result passes the same checks as typed input.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

#End Region

#Region "変数"

#End Region

    ''' <summary>
    ''' Enter and Tab are taken over completely, Shift reverses the direction, and Delete has its
    ''' own handling in column 13; all other keys fall through to the grid.
    ''' </summary>
    Private Sub shtKanjoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKanjoKamoku.KeyDown
        Try
            'アクティブセル取得
            Dim actRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row
            ' Row and column are read once, before any move, so every branch below tests the cell
            ' the key was pressed in, even after ActivePosition changes.
            Dim actCol As Integer = Me.shtKanjoKamoku.ActivePosition.Column

            '入力キーが押された場合
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                ' Marking the key handled stops the grid's own Enter/Tab move, so only the moves
                ' chosen below take place.
                e.Handled = True

                ' For column 8 the value held by guiKazeiKbnGuide is applied and the tax defaults
                ' are checked before any move; if the check fails the handler returns and the
                ' cursor stays put.
                If actCol = 8 Then
                    Dim selectData As DataSet = guiKazeiKbnGuide.DeleteGuide()

                    ' When DeleteGuide returns Nothing, or IsPastNoEdit is set, the column-8 step
                    ' is skipped but navigation below still runs.
                    If selectData IsNot Nothing AndAlso Not IsPastNoEdit Then
                        ' An empty first field in the first row clears the cell; any other value
                        ' goes through SetTextToNumberEditor as text.
                        If CStr(selectData.Tables(0).Rows(0)(0)).Equals(String.Empty) Then
                            Me.shtKanjoKamoku.ActiveCell.Value = Nothing
                        Else
                            Me.shtKanjoKamoku.SetTextToNumberEditor(
                                NullReplace.NStr(selectData.Tables(0).Rows(0).Item(0)))
                        End If

                        Dim ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData =
                                       CallShohizeiKbnDefaultSettei(actRow, Me.shtKanjoKamoku.ActiveCell.Text)

                        ' A Code of 1 is treated as the error case: the cell is marked, a message
                        ' is shown and the previous value is restored.
                        If ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData.Code.Equals(1) Then

                            isActiveErr = True
                            Dim pos As New GrapeCity.Win.ElTabelle.Position(8, actRow)
                            shtKanjoKamoku.Controller.SetCellError(pos)
                            UIUtil.ShowMessage(Me.UserContext, Err_SyohizeiKazeiKbn, "", "", "", "", "", "")
                            ' isNoSet is raised around the restore so shtKanjoKamoku_ValueChanged
                            ' returns at once and the write table is not changed by the rollback.
                            isNoSet = True
                            Me.shtKanjoKamoku.ActiveCell.Text = beforeChangeKazeiKbn
                            isNoSet = False
                            ' Returning here skips navigation, which keeps focus on the rejected
                            ' cell.
                            Return
                        Else
                            ' Defaults are applied and SetTokureiEnable refreshes the row before
                            ' the move, so the enabled cells searched below match the new value.
                            SetShohizeiKbnDefaultSettei(actRow, ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData, NullReplace.NInt(Me.shtKanjoKamoku.ActiveCell.Text))
                            SetTokureiEnable(actRow)

                            isActiveErr = False
                        End If
                    End If
                End If

                'Shiftを押してる場合
                If e.Shift Then
                    ' Shift on column 0 of the first data row leaves the grid and focuses
                    ' whichever cursor-direction radio button is checked.
                    If actCol = 0 AndAlso actRow = m_StartRowIndex Then
                        If Me.optCursorIdoSettei0.Checked Then
                            Me.optCursorIdoSettei0.Focus()
                        Else
                            Me.optCursorIdoSettei1.Focus()
                        End If
                    Else
                        '移動方向が"右矢印へ"の場合
                        If Me.optCursorIdoSettei0.Checked Then
                            ' In across mode, Shift+Enter/Tab is a single step left.
                            Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeftCell)

                            'セル移動制御(課税区分~CSV出力列)
                        ElseIf 0 <= actCol AndAlso actCol <= 8 Then
                            ' In down mode, columns 0 to 8 move up, and the first data row wraps
                            ' to the previous column on the last row. Column 7 wraps to column 4,
                            ' so columns 5 and 6 are skipped. Example: column 3 on m_StartRowIndex
                            ' goes to column 2 on m_LastRowIndex.
                            If actRow = m_StartRowIndex Then
                                If actCol = 7 Then
                                    '左上から右下に移動
                                    Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, m_LastRowIndex)
                                Else
                                    Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(actCol - 1, m_LastRowIndex)
                                End If
                            Else
                                Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.UpCell)
                            End If

                        Else
                            ' For columns above 8 in down mode, the move goes to the nearest
                            ' visible, enabled cell above in the same column. Failing that,
                            ' earlier columns are scanned down to column 7.
                            Dim flg As Boolean = False

                            '科目コード以降の処理
                            If actRow <> 0 Then
                                ' The upward scan goes to row 0 and passes over hidden rows and
                                ' disabled cells.
                                For i As Integer = actRow - 1 To 0 Step -1
                                    '見出し行以外の場合
                                    If Me.shtKanjoKamoku.Rows(i).Hidden = False Then
                                        'セルが編集可能な場合
                                        If Me.shtKanjoKamoku(actCol, i).Enabled = True Then
                                            Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(actCol, i)
                                            flg = True
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If

                            '課税区分より上方向マスの場合
                            If flg = False Then
                                ' Example: from column 10 with nothing usable above, column 9 is
                                ' scanned from the bottom row up, then column 8, then column 7. If
                                ' no cell qualifies, the active position does not change.
                                For i As Integer = actCol - 1 To 7 Step -1
                                    For j As Integer = Me.shtKanjoKamoku.MaxRows - 1 To 0 Step -1
                                        '見出し行以外の場合
                                        If Me.shtKanjoKamoku.Rows(j).Hidden = False Then
                                            'セルが編集可能な場合
                                            If Me.shtKanjoKamoku(i, j).Enabled = True Then
                                                Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(i, j)
                                                flg = True
                                                Exit For
                                            End If
                                        End If
                                    Next
                                    ' Ends the column loop once the inner loop has found a target.
                                    If flg = True Then
                                        Exit For
                                    End If
                                Next
                            End If
                        End If

                    End If

                Else
                    ' Without Shift, column 14 on the last row leaves the grid for
                    ' btnBaseAffirmation.
                    If actCol = 14 AndAlso actRow = m_LastRowIndex Then
                        Me.btnBaseAffirmation.Focus()
                    Else
                        '移動方向が"右矢印へ"の場合
                        If optCursorIdoSettei0.Checked Then
                            ' In across mode, column 11 holding InputKbnZeigai jumps straight to
                            ' column 14 of the same row, skipping columns 12 and 13.
                            If Me.shtKanjoKamoku.ActivePosition.Column = 11 AndAlso Me.shtKanjoKamoku.ActiveCell.Text.Equals(InputKbnZeigai) Then
                                Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(14, Me.shtKanjoKamoku.ActivePosition.Row)
                            Else
                                ' From column 12 the cursor takes two right steps.
                                ' SetTokureiEnable runs between them, so the second step sees
                                ' enabled states that match the row's current values.
                                If Me.shtKanjoKamoku.ActivePosition.Column = 12 Then
                                    Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RightCell)
                                    Me.SetTokureiEnable(Me.shtKanjoKamoku.ActivePosition.Row)
                                    Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RightCell)
                                Else
                                    Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RightCell)
                                End If
                            End If

                            'セル移動制御(科目～課税区分)
                        ElseIf 0 <= actCol AndAlso actCol <= 4 Then
                            ' In down mode, columns 0 to 4 move down, and the last row wraps to
                            ' the next column on the first data row. Column 4 wraps to column 7,
                            ' mirroring the Shift path. Example: column 2 on m_LastRowIndex goes
                            ' to column 3 on m_StartRowIndex.
                            If actRow = m_LastRowIndex Then
                                If actCol = 4 Then
                                    '左に戻る
                                    Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(7, m_StartRowIndex)
                                Else
                                    '右に移動
                                    Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(actCol + 1, m_StartRowIndex)
                                End If
                            Else
                                Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.DownCell)

                            End If
                        Else
                            ' For columns 5 and above in down mode, the move goes to the nearest
                            ' visible, enabled cell below in the same column. Failing that, later
                            ' columns up to 14 are scanned from row 0 downward.
                            Dim flg As Boolean = False

                            '分類区分以降の処理
                            If actRow <> m_LastRowIndex Then
                                ' The scan stops at MaxRows - 1 and passes over hidden rows and
                                ' disabled cells.
                                For i As Integer = actRow + 1 To Me.shtKanjoKamoku.MaxRows - 1
                                    '見出し行以外の場合
                                    If Me.shtKanjoKamoku.Rows(i).Hidden = False Then
                                        'セルが編集可能な場合
                                        If Me.shtKanjoKamoku(actCol, i).Enabled = True Then
                                            Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(actCol, i)
                                            flg = True
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If

                            '科目課税区分より右方向マスの場合
                            If flg = False Then
                                ' Example: from column 9 with nothing usable below, column 10 is
                                ' scanned from row 0 down, then column 11, and so on to 14. If
                                ' none qualifies, the position is unchanged.
                                For i As Integer = actCol + 1 To 14
                                    For j As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
                                        '見出し行以外の場合
                                        If Me.shtKanjoKamoku.Rows(j).Hidden = False Then
                                            'セルが編集可能な場合
                                            If Me.shtKanjoKamoku(i, j).Enabled = True Then
                                                Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(i, j)
                                                flg = True
                                                Exit For
                                            End If
                                        End If
                                    Next
                                    If flg = True Then
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
            ElseIf (e.KeyCode = Keys.Delete AndAlso actCol = 13) Then
                ' Delete in column 13 steps left, clears the original cell by its saved
                ' coordinates, then steps back right, so the clear is not made on the cell
                ' currently in edit.
                Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeftCell)
                Me.shtKanjoKamoku(actCol, actRow).Value = Nothing
                Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RightCell)
            End If
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so the form stays open.
            UIUtil.ShowErrorMessage("勘定科目シートでキーが押された処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' セルが変更されるときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtKanjoKamoku.ValueChanged
        ' Runs on every cell value change and keeps writeZaiKanjoKamokuData holding one copied
        ' master row per code that has been edited.
        Try

            ' Changes made by the code itself under isNoSet are ignored here.
            If isNoSet Then
                Return
            End If

            Dim actRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row
            Dim actCol As Integer = Me.shtKanjoKamoku.ActivePosition.Column

            ''表示項目表示科目ファイル名設定
            SetHyojiKamokuName(Me.shtKanjoKamoku.ActivePosition)

            ''科目コードを取得
            Dim kamokuCode As String = Me.shtKanjoKamoku(1, actRow).Text

            ' Column 1 holds the code. An empty code, or one already present in another row, ends
            ' the handler before any data is renamed or added.
            If actCol = 1 Then
                If String.Empty.Equals(kamokuCode) Then
                    Return
                End If

                '勘定科目コードの重複チェック----------------------------------------------

                '新しく入力した科目コードが重複していないかチェックする
                For i As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
                    ' The row being edited is excluded, so re-entering a row's own code does not
                    ' count as a duplicate.
                    If Not i = actRow Then
                        If Me.shtKanjoKamoku(1, i).Text = kamokuCode Then
                            Return
                        End If
                    End If
                Next

                ''科目コードが変更されたときに書き込む勘定科目データにも反映する。----------
                Dim ChangeDev() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
                            DirectCast(Me.kanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode = '{0}'", beforeChangeKamokuCode)),  _
                            ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

                ' Only the first master row matching beforeChangeKamokuCode is renamed. No match
                ' leaves the data as it is.
                If ChangeDev.Length <> 0 Then
                    ChangeDev(0).KamokuCode = CInt(NullReplace.NInt(kamokuCode))
                End If

                Dim writeChangeDev() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow =
                            DirectCast(Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode = '{0}'", beforeChangeKamokuCode)),
                            ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

                ' The same rename is made in the write table, so a row copied there earlier
                ' follows the new code.
                If writeChangeDev.Length <> 0 Then
                    writeChangeDev(0).KamokuCode = CInt(NullReplace.NInt(kamokuCode))
                End If

            End If

            ' Column 12 affects which cells in the row are enabled, so SetTokureiEnable refreshes
            ' them.
            If actCol = 12 Then
                SetTokureiEnable(actRow)
            End If

            ''書き込み用に選択された科目を追加する--------------------------------------------
            Dim KamokuCodeNint As Integer = CInt(NullReplace.NInt(kamokuCode))
            ' Every column's change reaches this step: the row's column-1 code is looked up in the
            ' master table, and its full ItemArray is copied into a new write row.
            Dim kamokuDev() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow =
                                    DirectCast(Me.kanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode = {0}", KamokuCodeNint)),
                                        ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

            ' No master row for the code means nothing is queued for writing.
            If kamokuDev.Length = 0 Then
                Return
            End If

            '書き込むデータテーブルを作成-----------------------------------------------------
            Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            row = writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow
            row.ItemArray = kamokuDev(0).ItemArray

            '書き込むデータテーブルに一件も追加されていなければ追加
            If Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count = 0 Then
                Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(row)
            Else
                ''書き込み用データテーブルに既に追加されているか確認-----------------------
                For i As Integer = 0 To Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
                    ''書き込み用データテーブルに存在している場合
                    If kamokuDev(0).KamokuCode = Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku(i).KamokuCode Then
                        Return
                    End If
                Next

                ''データテーブルに追加----------------------------------------------------
                Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(row)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目シートが変更されるときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 編集開始時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) Handles shtKanjoKamoku.EnterEdit
        Try
            ' Clearing tmpFurigana at the start of each edit means only IME results from the
            ' current edit are collected by Furigana_ResultString.
            tmpFurigana = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目シートのEnterEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 編集終了時のチェック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveEditEventArgs) Handles shtKanjoKamoku.LeaveEdit
        ' Setting e.Cancel to True keeps the editor on the failing cell, and isActiveErr records
        ' whether the last check failed.
        Try
            Dim actCol As Integer = Me.shtKanjoKamoku.ActivePosition.Column
            Dim actRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row
            '課税区分デフォルト値セット
            If actCol = 8 Then
                ' Column 8 gets the same default-setting check as the Enter/Tab path, but here
                ' SetTokureiEnable is not called.
                Dim ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData =
                           CallShohizeiKbnDefaultSettei(actRow, Me.shtKanjoKamoku.ActiveCell.Text)

                '課税区分デフォルト値セットエラー判定
                If CInt(ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData.Code) = 1 Then
                    isActiveErr = True
                    Dim pos As New GrapeCity.Win.ElTabelle.Position(8, actRow)
                    shtKanjoKamoku.Controller.SetCellError(pos)
                    UIUtil.ShowMessage(Me.UserContext, Err_SyohizeiKazeiKbn, "", "", "", "", "", "")
                    ' Suppresses ValueChanged while the earlier text is put back.
                    isNoSet = True
                    Me.shtKanjoKamoku.ActiveCell.Text = beforeChangeKazeiKbn
                    isNoSet = False
                    e.Cancel = True
                    Return
                Else
                    SetShohizeiKbnDefaultSettei(
                        actRow, ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData, NullReplace.NInt(Me.shtKanjoKamoku.ActiveCell.Text))

                    isActiveErr = False
                    e.Cancel = False
                End If
            End If

            '使用不可区分のチェック
            If actCol = 0 AndAlso Me.shtKanjoKamoku.ActiveCell.Text = ShiyoUnchecked Then
                ' The usage check runs only for column 0 when its text equals ShiyoUnchecked.
                If Not IsShiyoKbnCheck(actRow, actCol) Then
                    isActiveErr = True
                    e.Cancel = True
                    Return
                End If
                isActiveErr = False
            End If

            '科目コードの空白チェック
            If Not IsKamokuCodeCheck(actRow, actCol) Then
                ' The code check runs for every column, after the column-specific checks have
                ' passed.
                isActiveErr = True
                e.Cancel = True
                Return
            End If
            isActiveErr = False

            ' Column 3 is centered each time an edit of it ends.
            If actCol = 3 Then
                '科目コードを中央に表示
                Me.shtKanjoKamoku(3, actRow).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目シートのLeaveEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目の表示項目設定
    ''' </summary>
    Private Sub shtKanjoKamoku_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKanjoKamoku.MouseUp
        Try
            ' Skipped while isNoSet is raised.
            If Me.isNoSet Then
                Return
            End If

            ' F6 is offered only when the clicked column-0 cell reads "Checked"; any other text
            ' clears and disables it.
            If Me.shtKanjoKamoku.ActivePosition.Column = 0 Then
                If Me.shtKanjoKamoku.ActiveCell.Text.Equals("Checked") Then
                    Me.uclBaseFunction.F6KeyText = F6KeyText
                    Me.uclBaseFunction.F6Enabled = True
                Else
                    Me.uclBaseFunction.F6KeyText = String.Empty
                    Me.uclBaseFunction.F6Enabled = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目シートで他のセルに移った後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKanjoKamoku_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKanjoKamoku.MouseWheel
        Try
            ' The wheel event is marked handled so the grid does not scroll by its own step; the
            ' view moves one row at a time instead.
            DirectCast(e, HandledMouseEventArgs).Handled = True
            '一行下スクロール
            If e.Delta < 0 Then
                ' Scrolling down stops when the top row is already m_LastRowIndex. Otherwise
                ' GetRowIndex decides the new top row from the next index.
                If Me.shtKanjoKamoku.TopLeft.Row.Equals(m_LastRowIndex) Then
                    Exit Sub
                End If

                Me.shtKanjoKamoku.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, GetRowIndex(Me.shtKanjoKamoku.TopLeft.Row + 1, False))
            Else
                ' Scrolling up stops at m_StartRowIndex, and GetRowIndex is asked with True for
                ' the row above.
                If Me.shtKanjoKamoku.TopLeft.Row.Equals(m_StartRowIndex) Then
                    Exit Sub
                End If

                Me.shtKanjoKamoku.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, GetRowIndex(Me.shtKanjoKamoku.TopLeft.Row - 1, True))
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートコンボを設定した際に設定の値を確定する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKanjoKamoku.CellNotify
        Try
            ' On a dropdown notice, the active cell's value is written back into the notifying
            ' cell, so the combo's current value is committed to the sheet.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.DropDown Then
                shtKanjoKamoku.Item(e.Position.Column, e.Position.Row).Value = Me.shtKanjoKamoku.ActiveCell.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("選択したコンボの情報を確定する処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "IMEが使えるようにするために使用するクラス"
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
        Try
            ' Each IME result string is appended, so tmpFurigana builds up across the results of
            ' one edit.
            tmpFurigana += e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目シートでIme入力が行われた場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Applies a value chosen in guiKazeiKbnGuide to the active cell and moves on. The edit mode
    ''' and the SF2/SF3 keys are reset whether or not OK was chosen.
    ''' </summary>
    Private Sub GuiKazeiKbnGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose
        Try

            If isOKClose Then
                ' When IsPastNoEdit is set, an OK result is not applied.
                If IsPastNoEdit Then
                Else
                    Dim actRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row
                    Me.shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.ComboBox
                    shtKanjoKamoku.SetTextToNumberEditor(
                            NullReplace.NStr(selectData.Tables(0).Rows(0).Item(0)))
                    ' LeaveEdit is called directly so the chosen value passes the column-8 default
                    ' check. It reads ActivePosition, so it must run before the cursor moves
                    ' below.
                    shtKanjoKamoku_LeaveEdit(shtKanjoKamoku, New GrapeCity.Win.ElTabelle.LeaveEditEventArgs(Me.shtKanjoKamoku.ActivePosition, GrapeCity.Win.ElTabelle.MoveStatus.Undefined, False))

                    If Me.optCursorIdoSettei1.Checked Then
                        ' In down mode the last row goes to btnBaseAffirmation; other rows go to
                        ' column 8 of the row GetRowIndex returns for actRow + 1.
                        If actRow = m_LastRowIndex Then
                            Me.btnBaseAffirmation.Focus()
                        Else
                            ''再度選択された行に移る
                            Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(8, GetRowIndex(actRow + 1, False))
                        End If
                    Else
                        ''移動方向が"右矢印へ"の場合
                        Dim j As Integer = 9
                        ' In across mode the first enabled column from 9 to 14 on the same row
                        ' becomes active. Example: if 9 and 10 are disabled, 11 is chosen; if none
                        ' is enabled, the position stays.
                        Do Until j > 14
                            If Me.shtKanjoKamoku(j, actRow).Enabled Then
                                Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(j, actRow)

                                Exit Do
                            Else
                                j = j + 1
                            End If
                        Loop
                    End If

                End If
            End If

            ' Edit mode is reset after every close, undoing the ComboBox mode set above.
            If IsPastNoEdit Then
                Me.shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.None

            Else
                Me.shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Input
            End If
            ' The SF2 and SF3 function keys are cleared and disabled after the guide closes.
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分ガイドを閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キー押下時の処理（基底フォームから呼ばれる）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            ' F5 acts only in column 3 and replaces the cell text with the result of
            ' GetKintoWariText on that text.
            If shtKanjoKamoku.ActivePosition.Column <> 3 Then
                Exit Sub
            End If

            shtKanjoKamoku.ActiveCell.Text = GetKintoWariText(shtKanjoKamoku.ActiveCell.Text)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
