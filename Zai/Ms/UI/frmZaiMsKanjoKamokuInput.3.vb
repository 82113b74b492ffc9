' Drives the closing, cleanup and focus behaviour of a grid-based entry form: shtKanjoKamoku holds
' one record per row, and the function-key bar uclBaseFunction is kept in step with the cell that
' has focus. On close, the form validates and saves pending rows, passes an update flag to
' kanjoInputHolder and releases any exclusion it holds; after close, it disposes every data set
' and clears every reference. ChildFormClosed reloads the data when the child form's holder
' reports an update. Two flags control re-entry: isNoSet makes the sheet's Enter, Leave and
' LeaveCell handlers return at once, and isExecuting stops SelectKamokuCode from being entered
' twice. beforeChangeInputKbn and tmpFurigana carry values between the cell handlers.
Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "DataTable"

#End Region

#Region "DataRow"

#End Region

#Region "変数"
#End Region

    '一つ上の事業年度から取り込んだ日本語を保持する領域

    '排他情報が取得できたかどうか

    '排他情報確保のエラーが発生したかどうか

#Region "開発仕様#171 フォーカス処理でプログラムが暴走対応(1001模様替え) 20121126 勘定科目情報で代表選択でのプログラム暴走を防止する"
#End Region

#Region "課税区分入力制限対応 2013/10/29"
#End Region

    'バグ修正#974 2013/12/05 解決策後で登録を押下後にアラートが出てこない問題

    Private Sub frmZaiMsKanjoKamokuInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The close runs in a fixed order: validate, save, pass on the update flag, then release
        ' the exclusion, so the exclusion is only given up after the data has been written.
        Try
            ' If getting the exclusion failed, the handler returns without validating, saving or
            ' releasing, and the form still closes.
            If Me.hasErrorExclusion Then
                Return
            End If

            'レコードが存在しない場合、スキップされる。
            If 0 < Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count OrElse Me.isActiveErr = True Then
                ' Validation runs only when there are rows to write or isActiveErr is set, so a
                ' form with nothing pending closes without checking.
                If Not Me.IsScreenCheck() Then
                    '入力値チェック結果がNGの場合、終了処理を中止する
                    Me.isNoSet = True

                    ' Focus leaves for pnlCursorIdoSettei and comes back to the sheet while
                    ' isNoSet is True, so the sheet's Leave, Enter and LeaveCell handlers return
                    ' at once and do not clear cell errors or function keys during this round
                    ' trip.
                    Me.pnlCursorIdoSettei.Focus()
                    Me.shtKanjoKamoku.Focus()

                    ' isNoSet is reset before returning, otherwise every later focus change on the
                    ' sheet would be ignored.
                    Me.isNoSet = False
                    ' Cancelling keeps the form open so the user can fix the invalid input.
                    e.Cancel = True
                    Return
                End If
            End If

            'データセーブ処理
            DataSave()

            ' The flag is copied only when DataHolder is set and hasUpdateData is True, so a False
            ' value never overwrites a True already held by kanjoInputHolder.
            If Not Me.DataHolder Is Nothing Then
                If Me.hasUpdateData Then
                    Me.kanjoInputHolder.HasUpdateData = Me.hasUpdateData
                End If
            End If

            ' Release runs only when an exclusion was actually obtained.
            If Me.hasExclusion Then
                Me.ReleaseExclusion()
            End If
        Catch ex As Exception
            ' Any exception is reported and then swallowed, and the close is not cancelled here.
            Framework.UI.UIUtil.ShowErrorMessage("勘定科目情報登録・訂正画面のクローズ処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面が閉じられた場合の処理
    ''' </summary>
    ''' <param name="sender">イベントが発生したオブジェクト</param>
    ''' <param name="e">イベント引数に格納されたデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKanjoKamokuInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the sheet first, then every data set, then nulls the row and holder references;
        ' the holders are nulled, not disposed.
        Try
            'add start b-10161 2014/06/06 
            Furigana = Nothing
            Furigana1 = Nothing
            ' The controller's data is cleared before the controller is disposed, and the sheet
            ' reference is dropped only after that.
            Me.shtKanjoKamoku.Controller.ClearData()
            Me.shtKanjoKamoku.Controller.Dispose()
            Me.shtKanjoKamoku = Nothing
            Me.dgdKanjoKamoku = Nothing
            'add end b-10161 2014/06/06 

            If Not Me.kanjoKamokuData Is Nothing Then
                ' Each data set is disposed only when it is non-null, so a form that never loaded
                ' some of them can still close.
                Me.kanjoKamokuData.Dispose()
            End If
            If Not Me.komonsakiInfoData Is Nothing Then
                Me.komonsakiInfoData.Dispose()
            End If
            If Not Me.komonsakiEarlyShohizeiInfoData Is Nothing Then
                Me.komonsakiEarlyShohizeiInfoData.Dispose()
            End If
            If Not Me.yosoData Is Nothing Then
                Me.yosoData.Dispose()
            End If
            If Not Me.kbnNameInfoData Is Nothing Then
                Me.kbnNameInfoData.Dispose()
            End If
            If Not Me.zeiritsuData Is Nothing Then
                Me.zeiritsuData.Dispose()
            End If
            If Not Me.kazeiKbnData Is Nothing Then
                Me.kazeiKbnData.Dispose()
            End If
            If Not Me.basicInfoData Is Nothing Then
                Me.basicInfoData.Dispose()
            End If
            If Not Me.kanjoKamokuResultData Is Nothing Then
                Me.kanjoKamokuResultData.Dispose()
            End If
            If Not Me.genponData Is Nothing Then
                Me.genponData.Dispose()
            End If
            If Not Me.kanjoKamokuDataLoad Is Nothing Then
                Me.kanjoKamokuDataLoad.Dispose()
            End If
            If Not Me.writeZaiKanjoKamokuData Is Nothing Then
                Me.writeZaiKanjoKamokuData.Dispose()
            End If

            ' References are nulled after disposal so no later handler on this instance can use a
            ' disposed data set.
            Me.kanjoKamokuData = Nothing
            Me.komonsakiInfoData = Nothing
            Me.komonsakiEarlyShohizeiInfoData = Nothing
            Me.yosoData = Nothing
            Me.kbnNameInfoData = Nothing
            Me.zeiritsuData = Nothing
            Me.kazeiKbnData = Nothing
            Me.basicInfoData = Nothing
            Me.kanjoKamokuResultData = Nothing
            Me.genponData = Nothing
            Me.writeZaiKanjoKamokuData = Nothing
            Me.kanjoKamokuDataLoad = Nothing
            Me.zaiFwZeiritsuList = Nothing

            Me.rowZeiritsuHenkoKbn = Nothing
            Me.rowInputKbn = Nothing
            Me.rowKamokuGuide = Nothing

            Me.kanjoInputHolder = Nothing
            Me.hojoInputHolder = Nothing

            ' This is the only Dispose without a null check; if it throws, the catch reports the
            ' error after all the earlier cleanup has already run.
            Me.fw2ShohizeiKbnLogicGW.Dispose()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("勘定科目情報登録・訂正画面のクローズ処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 指定されたフォームが閉じられた場合の処理
    ''' </summary>
    ''' <param name="ChildFormName">フォーム名</param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal ChildFormName As String)
        ' ChildFormName is not read: any child form closing triggers the same refresh.
        Try
            '補助科目が更新されていれば画面に反映する
            If Me.hojoInputHolder.HasUpdateData Then
                ' A new gateway fetches the full data again for the current user context,
                ' replacing the data the form held.
                Me.kanjoKamokuData = (New Ms.UI.ServiceGateway.ZaiMsKanjoKamokuBusinessLogicGW).GetData(Me.UserContext).ZaiKanjoKamokuData
                ' A copy is kept in kanjoKamokuDataLoad as a separate snapshot of what was just
                ' loaded.
                Me.kanjoKamokuDataLoad = CType(Me.kanjoKamokuData.Copy, Zai.Fw.Data.ZaiKanjoKamokuData)

                ' Set so that the Closing handler later passes the update on to kanjoInputHolder.
                Me.hasUpdateData = True
                ' Only column 7 is refreshed, and data row i is written to sheet row i, so the
                ' sheet must have at least as many rows as the table and in the same order.
                For i As Integer = 0 To Me.kanjoKamokuData.M_ZaiKanjoKamoku.Rows.Count - 1
                    Me.shtKanjoKamoku(7, i).Value = Framework.Library.NullReplace.NStr(Me.kanjoKamokuData.M_ZaiKanjoKamoku(i).GokeiTenkiKbn)
                Next
                Me.shtKanjoKamoku.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
            End If
            ' Runs whether or not anything was reloaded, so the stored current values always match
            ' the sheet after a child form closes.
            CurrentValueEvacuation()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("補助登録画面が閉じられた場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclAtamaDashiKamokuCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamokuCode.Enter
        Try
            ' The SF2 and SF3 keys are offered only while this code field has focus; both
            ' Validated and GuideSelected switch them off again.
            Me.uclBaseFunction.SF2KeyText = SF2KeyText
            Me.uclBaseFunction.SF2Enabled = True
            Me.uclBaseFunction.SF3KeyText = SF3KeyText
            Me.uclBaseFunction.SF3Enabled = True

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclAtamaDashiKamokuCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamokuCode.Validated
        Try
#Region "開発仕様#171 フォーカス処理でプログラムが暴走対応(1001模様替え) 20121126 勘定科目情報で代表選択でのプログラム暴走を防止する"
            ' Validated and GuideSelected both call SelectKamokuCode, and focus moves made inside
            ' it can raise them again; the isExecuting guard makes any nested call return at once.
            If Me.isExecuting Then
                Return
            End If
            Me.isExecuting = True
#End Region
            ' The SF keys are cleared before SelectKamokuCode runs, so they are already off if it
            ' moves focus elsewhere.
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3Enabled = False
            Me.SelectKamokuCode()
#Region "開発仕様#171 フォーカス処理でプログラムが暴走対応(1001模様替え) 20121126 勘定科目情報で代表選択でのプログラム暴走を防止する"
            Me.isExecuting = False
#End Region

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("頭出し科目コードからフォーカスが移動した場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' The guard is also reset on failure, otherwise both handlers would ignore every later
            ' selection.
            Me.isExecuting = False
        End Try
    End Sub

    Private Sub uclAtamaDashiKamokuCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclAtamaDashiKamokuCode.GuideSelected
        Try
#Region "開発仕様#171 フォーカス処理でプログラムが暴走対応(1001模様替え) 20121126 勘定科目情報で代表選択でのプログラム暴走を防止する"
            If Me.isExecuting Then
                Return
            End If
            Me.isExecuting = True
#End Region
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3Enabled = False
            Me.SelectKamokuCode()
#Region "開発仕様#171 フォーカス処理でプログラムが暴走対応(1001模様替え) 20121126 勘定科目情報で代表選択でのプログラム暴走を防止する"
            Me.isExecuting = False
#End Region
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("頭出し科目コードで選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Same reset as in Validated, so a failed guide selection does not block later ones.
            Me.isExecuting = False
        End Try
    End Sub

    Private Sub shtKanjoKamoku_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKanjoKamoku.LeaveCell
        Try
            ' isNoSet is set while Closing bounces focus back to the sheet, and it suppresses this
            ' whole handler.
            If Me.isNoSet Then
                Return
            End If

            Me.uclBaseFunction.F6KeyText = String.Empty
            Me.uclBaseFunction.F6Enabled = False

            ' The tax-category guide belongs to column 8 and is removed whenever focus leaves that
            ' column.
            If Me.shtKanjoKamoku.ActivePosition.Column = 8 Then
                Me.guiKazeiKbnGuide.DeleteGuide()
            End If

            If Me.shtKanjoKamoku.ActivePosition.Column = 11 Then
                'シート上にある入力区分のセルの値が変わっていればその区分によって入力制限処理を行う
                If Me.beforeChangeInputKbn.Equals(InputKbnZeinuki) OrElse _
                    Me.beforeChangeInputKbn.Equals(InputKbnZeikomi) Then

                    ' Only a change from tax-excluded or tax-included to tax-exempt in column 11
                    ' clears the input restrictions and may redirect the move.
                    If Me.shtKanjoKamoku.ActiveCell.Text.Equals(InputKbnZeigai) Then
                        '両方入力制限をかけ消したのち再度上の処理で入力制限をかける
                        Me.ClearInputKbn(Me.shtKanjoKamoku.ActivePosition)

                        ' The target cell is rewritten according to the move status: column 14 of
                        ' the same row, column 8 of the same row, or column 14 when the requested
                        ' target cell is disabled.
                        If e.MoveStatus = CType(12, GrapeCity.Win.ElTabelle.MoveStatus) Then
                            e.NewPosition = New GrapeCity.Win.ElTabelle.Position(14, Me.shtKanjoKamoku.ActivePosition.Row)
                        ElseIf e.MoveStatus = CType(13, GrapeCity.Win.ElTabelle.MoveStatus) Then
                            e.NewPosition = New GrapeCity.Win.ElTabelle.Position(8, Me.shtKanjoKamoku.ActivePosition.Row)

                        Else
                            If Not Me.shtKanjoKamoku(e.NewPosition.Column, e.NewPosition.Row).Enabled Then

                                e.NewPosition = New GrapeCity.Win.ElTabelle.Position(14, Me.shtKanjoKamoku.ActivePosition.Row)
                            End If
                        End If
                    End If
                End If


            End If

            ' Clears the error mark on the cell being left, for the columns that
            ' SettleKamokuSheetFocusLost handles.
            Me.SettleKamokuSheetFocusLost(Me.shtKanjoKamoku.ActivePosition)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("勘定科目シートで他のセルに移る前の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub shtKanjoKamoku_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKanjoKamoku.EnteredCell
        Try
            ' Runs first so the values saved for the new cell are in place before the key setup
            ' below.
            CurrentValueEvacuation()

            Dim currentColumn As Integer = Me.shtKanjoKamoku.ActivePosition.Column
            Dim currentRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row

            ' F6 is only switched on here; it is switched off in LeaveCell, so on an unchecked row
            ' it stays off.
            If Me.shtKanjoKamoku(0, currentRow).Text.Equals("Checked") Then
                Me.uclBaseFunction.F6KeyText = F6KeyText
                Me.uclBaseFunction.F6Enabled = True
            End If
            ' Column 8 gets the SF2/SF3 keys and the guide; any other column clears them, which
            ' undoes the setup from a previous column 8 cell.
            If currentColumn = 8 Then
                Me.uclBaseFunction.SF2KeyText = SF2KeyText
                Me.uclBaseFunction.SF2Enabled = True
                Me.uclBaseFunction.SF3KeyText = SF3KeyText
                Me.uclBaseFunction.SF3Enabled = True
                Me.guiKazeiKbnGuide.TargetWorkSheetPosition = Me.shtKanjoKamoku.ActivePosition
                Me.guiKazeiKbnGuide.DisplayGuide()
            Else
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False
            End If
            ' 過去Fのとき、均等ボタン使用不可

            If currentColumn = 3 AndAlso Not Me.IsPastNoEdit Then
                ' F5 is offered only in column 3 and only when IsPastNoEdit is False.
                Me.uclBaseFunction.F5KeyText = F5KeyText
                Me.uclBaseFunction.F5Enabled = True
            Else
                Me.uclBaseFunction.F5KeyText = String.Empty
                Me.uclBaseFunction.F5Enabled = False
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("勘定科目シートで他のセルに移った後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtKanjoKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKanjoKamoku.Enter
        Try
            If Me.isNoSet Then
                Return
            End If
            ' Keeps the grid row highlighted while the sheet has focus; Leave turns this off
            ' again.
            Me.dgdKanjoKamoku.KeepHighlighted = True
            Dim currentRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row

            If Me.shtKanjoKamoku(0, currentRow).Text.Equals("Checked") Then
                Me.uclBaseFunction.F6KeyText = F6KeyText
                Me.uclBaseFunction.F6Enabled = True

            End If

            ' Unlike EnteredCell, this handler only switches keys on and never clears them,
            ' because Leave has already cleared them all.
            If Me.shtKanjoKamoku.ActivePosition.Column = 8 Then
                Me.uclBaseFunction.SF2KeyText = SF2KeyText
                Me.uclBaseFunction.SF2Enabled = True
                Me.uclBaseFunction.SF3KeyText = SF3KeyText
                Me.uclBaseFunction.SF3Enabled = True
                Me.guiKazeiKbnGuide.TargetWorkSheetPosition = Me.shtKanjoKamoku.ActivePosition
                Me.guiKazeiKbnGuide.DisplayGuide()
            End If

            '過去Fのとき、均等ボタン使用不可
            If Me.shtKanjoKamoku.ActivePosition.Column = 3 AndAlso Not Me.IsPastNoEdit Then
                Me.uclBaseFunction.F5KeyText = F5KeyText
                Me.uclBaseFunction.F5Enabled = True
            End If

            ' 過去Eである場合、全ての入力処理は不可
            If Me.shtKanjoKamoku(0, 0).Enabled = False Then
                ' When cell (0,0) is disabled and focus arrives on (0,1), EnteredCell is called
                ' directly so that its value saving and key setup still run.
                If Me.shtKanjoKamoku.ActivePosition.Row = 0 Then
                    If Me.shtKanjoKamoku.ActivePosition.Column = 1 Then
                        Me.shtKanjoKamoku_EnteredCell(sender, e)
                    End If
                End If

            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("勘定科目シートにフォーカスが移動する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtKanjoKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKanjoKamoku.Leave
        Try
            If Me.isNoSet Then
                Return
            End If

            ' Turns off every key and the guide that Enter or EnteredCell may have switched on.
            Me.dgdKanjoKamoku.KeepHighlighted = False
            Me.uclBaseFunction.F6KeyText = String.Empty
            Me.uclBaseFunction.F6Enabled = False

            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False

            Me.guiKazeiKbnGuide.DeleteGuide()

            Me.uclBaseFunction.F5KeyText = String.Empty
            Me.uclBaseFunction.F5Enabled = False

            ' Same tax-exempt check as in LeaveCell, but with no redirection, because focus is
            ' leaving the sheet.
            If Me.shtKanjoKamoku.ActivePosition.Column = 11 Then

                If Me.beforeChangeInputKbn.Equals(InputKbnZeinuki) OrElse _
                     Me.beforeChangeInputKbn.Equals(InputKbnZeikomi) Then

                    If Me.shtKanjoKamoku.ActiveCell.Text.Equals(InputKbnZeigai) Then
                        '両方入力制限をかけ消したのち再度上の処理で入力制限をかける
                        Me.ClearInputKbn(Me.shtKanjoKamoku.ActivePosition)
                    End If
                End If
            End If

            ' Clears any error mark on the last active cell as the sheet loses focus.
            Me.SettleKamokuSheetFocusLost(Me.shtKanjoKamoku.ActivePosition)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("勘定科目シートでフォーカスが移る前の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only columns 0, 9, 11 and 12 have their error mark cleared; leaving (11,3), for example,
    ''' clears (11,3), while any other column does nothing.
    ''' </summary>
    Private Sub SettleKamokuSheetFocusLost(ByVal targetPosition As GrapeCity.Win.ElTabelle.Position)
        Select Case targetPosition.Column
            Case 0
                Me.shtKanjoKamoku.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(0, targetPosition.Row))

            Case 9
                Me.shtKanjoKamoku.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(9, targetPosition.Row))

            Case 11
                Me.shtKanjoKamoku.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(11, targetPosition.Row))
                'Bug674
            Case 12

                Me.shtKanjoKamoku.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(12, targetPosition.Row))
        End Select
    End Sub

    ''' <summary>
    ''' Columns 2, 3 and 4 of the row hold the name, the display name and the furigana.
    ''' </summary>
    Private Sub SetHyojiKamokuName(ByVal targetPosition As GrapeCity.Win.ElTabelle.Position)
        Dim kamokuNameCell As GrapeCity.Win.ElTabelle.Cell = Me.shtKanjoKamoku(2, targetPosition.Row)
        Dim hyojiKamokuNameCell As GrapeCity.Win.ElTabelle.Cell = Me.shtKanjoKamoku(3, targetPosition.Row)
        Dim furigana As GrapeCity.Win.ElTabelle.Cell = Me.shtKanjoKamoku(4, targetPosition.Row)

        If targetPosition.Column = 2 Then
            ' Length is measured in Shift_JIS bytes, where full-width characters take two bytes;
            ' with a limit of 10, a 4-character full-width name (8 bytes) fits and always replaces
            ' the display name, while a 6-character one (12 bytes) is cut to its first 10 bytes,
            ' but only when the display name is empty.
            If System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(Me.shtKanjoKamoku.ActiveCell.Text) <= HyojiKamokuSetKetasu Then
                hyojiKamokuNameCell.Text = GetKintoWariText(Me.shtKanjoKamoku.ActiveCell.Text)
            Else
                If String.Empty.Equals(hyojiKamokuNameCell.Text) Then
                    hyojiKamokuNameCell.Text = Framework.Library.Strings.MidB(Me.shtKanjoKamoku.ActiveCell.Text, 1, HyojiKamokuSetKetasu)
                End If
            End If
            ' Furigana is filled from tmpFurigana only when its cell is empty and the name is
            ' present, so furigana the user typed is never overwritten.
            If String.Empty.Equals(furigana.Text) AndAlso Not String.Empty.Equals(kamokuNameCell.Text) Then
                furigana.Text = Me.tmpFurigana
            End If
        ElseIf targetPosition.Column = 3 Then
            ' Editing column 3 does not change the name; it only fills in missing furigana from
            ' tmpFurigana once a display name exists.
            If String.Empty.Equals(furigana.Text) AndAlso Not String.Empty.Equals(hyojiKamokuNameCell.Text) Then
                furigana.Text = Me.tmpFurigana
            End If
        End If
    End Sub

End Class
