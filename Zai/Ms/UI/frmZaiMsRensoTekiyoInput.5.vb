' Handles the function keys and the confirm button for an editable grid, dgdRensoTekiyo, whose
' rows are backed by M_ZaiTekiyoRenso rows filtered by kamokuNaibuID. F6 adds a row, F7 inserts
' one, F8 deletes the selection, Shift+F8 copies the row above, Shift+F9 resets the grid, and the
' other Shift keys page through the grid or guides. Most editing handlers follow the same order:
' commit the cell with EnterCell, stop if isKazeiKbnError is set, switch to NotEdit, and turn
' Redraw off. They then raise isNoLeaveCell while moving the cursor by code and set isUpdate once
' the grid changes. rowNumber holds the grid rows of loaded data and is kept in step when rows are
' inserted or deleted.
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoRensoData
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.Collections.Generic
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmZaiMsRensoTekiyoInput
    Inherits TreePageBase2

#Region " イベントプロシージャ "

#Region " Fxキー押下処理 "
    ''' <summary>
    ''' F6キー押下処理（追加処理）
    ''' </summary>
    Private Sub F6KeyDown() Handles MyBase.F6KeyDown
        Try
            ' Commits the cell being edited; if that leaves the KazeiKbn check failing, the add is
            ' abandoned and the grid is left as it is.
            dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterCell)
            If isKazeiKbnError Then
                Exit Sub
            End If
            Dim rowIndex As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim colIndex As Integer = dgdRensoTekiyo.ActivePosition.Column
            ' Switching to NotEdit and entering again closes any open editor before the cursor is
            ' moved by code; EditType goes back to TextBox before each successful return.
            dgdRensoTekiyo.EditType = EditType.NotEdit
            dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterCell)
            dgdRensoTekiyo.Redraw = False
            isNoLeaveCell = True
            dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 0, 0)

            ' Leaving column 2 by code clears the Shift+F2/Shift+F3 captions, disables those keys
            ' and removes guiKazeiKbnGuide, so paging keys stop acting on a guide that is no
            ' longer shown.
            If colIndex = 2 Then
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()
            End If

            ' Reuses the first row whose first three columns are blank after RemoveSpace. For
            ' example, with rows 0–4 filled and row 5 empty, the cursor lands on row 5 and no line
            ' is added; isUpdate is not set in that case.
            Dim existBlankRow As Boolean = False
            For indexI As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
                If String.Empty.Equals(RemoveSpace(dgdRensoTekiyo(indexI, 0, 0).Text)) _
                    AndAlso String.Empty.Equals(RemoveSpace(dgdRensoTekiyo(indexI, 1, 0).Text)) _
                    AndAlso String.Empty.Equals(RemoveSpace(dgdRensoTekiyo(indexI, 2, 0).Text)) Then

                    dgdRensoTekiyo.ActivePosition = New MPosition(indexI, 0, 0)
                    existBlankRow = True
                    Exit For
                End If
            Next

            If existBlankRow Then
                dgdRensoTekiyo.Redraw = True
                dgdRensoTekiyo.EditType = EditType.TextBox
                isNoLeaveCell = False
                Exit Sub
            End If

            ' With no blank row, a line is added and the cursor moves to the new last row before
            ' RowAddInsert sets it up; with 20 rows, the new row is index 20.
            dgdRensoTekiyo.ActivePosition = New MPosition(dgdRensoTekiyo.MaxMRows - 1, 0, 0)

            dgdRensoTekiyo.Controller.AddLine()

            dgdRensoTekiyo.ActivePosition = New MPosition(dgdRensoTekiyo.MaxMRows - 1, 0, 0)

            RowAddInsert(dgdRensoTekiyo.MaxMRows - 1)

            isNoLeaveCell = False
            isUpdate = True
            dgdRensoTekiyo.Redraw = True
            dgdRensoTekiyo.EditType = EditType.TextBox

        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("F6KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
    ''' <summary>
    ''' F7キー押下処理（挿入）
    ''' </summary>
    Private Sub F7KeyDown() Handles MyBase.F7KeyDown
        Try
            dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterCell)
            If isKazeiKbnError Then
                Exit Sub
            End If
            ' The row is read before edit mode is left; the new line goes at this index and the
            ' current row moves down.
            Dim rowIndex As Integer = dgdRensoTekiyo.ActivePosition.MRow
            dgdRensoTekiyo.EditType = EditType.NotEdit
            dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterCell)
            dgdRensoTekiyo.Redraw = False

            If dgdRensoTekiyo.ActivePosition.Column = 2 Then
                guiKazeiKbnGuide.DeleteGuide()
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
            End If
            ' The flag is raised only for the cursor move and lowered again before InsertLine.
            isNoLeaveCell = True
            dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 0, 0)
            isNoLeaveCell = False

            dgdRensoTekiyo.Controller.InsertLine(rowIndex)

            RowAddInsert(rowIndex)

            '選択行より後の行を1つずつスライド
            If Not (rowNumber.Count).Equals(0) AndAlso rowIndex <= CInt(rowNumber(rowNumber.Count - 1)) Then
                For indexI As Integer = 0 To rowNumber.Count - 1
                    If rowIndex <= CInt(rowNumber(indexI)) Then
                        rowNumber(indexI) = CInt(rowNumber(indexI)) + 1
                    End If

                Next
            End If
            isUpdate = True
            dgdRensoTekiyo.Redraw = True
            dgdRensoTekiyo.EditType = EditType.TextBox

        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("F7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
    ''' <summary>
    ''' F8キー押下処理（削除）
    ''' </summary>
    Private Sub F8KeyDown() Handles MyBase.F8KeyDown
        Try
            ' Nothing changes unless the user answers Yes to MsgDelete.
            If DialogResult.Yes = UIUtil.ShowMessage(userContext, MsgDelete, "", "", "", "", "", "") Then
                ' The selection is read before edit mode is left. Each range contributes every row
                ' from its top to its bottom, so a selection of rows 3–5 adds 3, 4 and 5.
                Dim selectRange() As MRange = dgdRensoTekiyo.GetSelectionRanges()
                ' When the KazeiKbn check has failed, the active cell's text is cleared and the
                ' flag reset before deleting.
                If isKazeiKbnError Then
                    dgdRensoTekiyo.ActiveCell.Text = String.Empty
                    isKazeiKbnError = False
                End If
                Dim deleteRows As ArrayList = New ArrayList
                For indexI As Integer = 0 To selectRange.Length - 1
                    For indexJ As Integer = selectRange(indexI).TopLeftPosition.MRow To selectRange(indexI).BottomRightPosition.MRow
                        deleteRows.Add(indexJ)
                    Next
                Next

                dgdRensoTekiyo.EditType = EditType.NotEdit
                dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterCell)
                dgdRensoTekiyo.Redraw = False

                ' Snapshot of the data-table rows for the current kamokuNaibuID; data(j) is paired
                ' with rowNumber(j) by position.
                Dim data() As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow _
                     = DirectCast(tekiyoRensoData.M_ZaiTekiyoRenso.Select(
                     String.Format("KamokuNaibuID = {0}", kamokuNaibuID)), ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow())

                ' Rows are deleted from the highest index down, so each DeleteLine leaves the
                ' indexes still waiting to be deleted unchanged.
                deleteRows.Sort()
                For indexI As Integer = deleteRows.Count - 1 To 0 Step -1
                    ' Only a deleted row at or below the last rowNumber entry can touch loaded
                    ' rows. Walking rowNumber backwards, an equal entry removes its data-table row
                    ' and the entry itself, and larger entries drop by one. For example, {1, 3, 4}
                    ' with row 3 deleted becomes {1, 3}.
                    If Not (rowNumber.Count).Equals(0) AndAlso CInt(deleteRows(indexI)) <= CInt(rowNumber(rowNumber.Count - 1)) Then
                        For indexJ As Integer = rowNumber.Count - 1 To 0 Step -1
                            If CInt(deleteRows(indexI)).Equals(CInt(rowNumber(indexJ))) Then
                                tekiyoRensoData.M_ZaiTekiyoRenso.RemoveM_ZaiTekiyoRensoRow(data(indexJ))
                                rowNumber.Remove(rowNumber(indexJ))
                            ElseIf CInt(deleteRows(indexI)) < CInt(rowNumber(indexJ)) Then
                                rowNumber(indexJ) = CInt(rowNumber(indexJ)) - 1
                            End If
                        Next
                    End If
                    dgdRensoTekiyo.Controller.DeleteLine(CInt(deleteRows(indexI)))
                Next

                ' Blank rows are added back, each set up by RowAddInsert, until the grid again has
                ' GridMinimumRowCount rows.
                If dgdRensoTekiyo.MaxMRows < GridMinimumRowCount Then
                    For indexI As Integer = dgdRensoTekiyo.MaxMRows To GridMinimumRowCount - 1
                        dgdRensoTekiyo.Controller.AddLine()
                        RowAddInsert(dgdRensoTekiyo.MaxMRows - 1)
                    Next
                End If
                isNoLeaveCell = True
                If dgdRensoTekiyo.ActivePosition.Column = 2 Then
                    guiKazeiKbnGuide.DeleteGuide()
                    uclBaseFunction.SF2KeyText = String.Empty
                    uclBaseFunction.SF2Enabled = False
                    uclBaseFunction.SF3KeyText = String.Empty
                    uclBaseFunction.SF3Enabled = False
                End If
                ' The cursor goes to the lowest deleted row. If that index now equals MaxMRows it
                ' is past the end, so the row above is used; for example, deleting row 9 of 10
                ' with no refill lands on row 8.
                If dgdRensoTekiyo.MaxMRows.Equals(CInt(deleteRows(0))) Then
                    dgdRensoTekiyo.ActivePosition = New MPosition(CInt(deleteRows(0)) - 1, 0, 0)
                Else
                    dgdRensoTekiyo.ActivePosition = New MPosition(CInt(deleteRows(0)), 0, 0)
                End If
                isNoLeaveCell = False
                isUpdate = True
                dgdRensoTekiyo.Redraw = True
                dgdRensoTekiyo.EditType = EditType.TextBox
            End If
        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("F8KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            ' Redraw is switched back on even when the deletion throws.
            dgdRensoTekiyo.Redraw = True
        End Try
    End Sub
    ''' <summary>
    ''' シフト＋F2押下処理（前課コード）
    ''' </summary>
    Private Sub SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            ' Both uclKamokuCode and guiKazeiKbnGuide page in the same direction: True here, False
            ' for Shift+F3.
            uclKamokuCode.PageScroll(True)
            guiKazeiKbnGuide.PageScroll(True)
        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF2KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
    ''' <summary>
    ''' シフト＋F3押下処理（次課コード）
    ''' </summary>
    Private Sub SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            uclKamokuCode.PageScroll(False)
            guiKazeiKbnGuide.PageScroll(False)
        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF3KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    'ElTabelleの標準機能のファンクションキーを使用すると編集中のデータがクリアされるバグあり。
    'ElTabelleのファンクションキーを無効にした為、改めて追加。
    ''' <summary>
    ''' シフト＋F6キー押下処理（次ページ）
    ''' </summary>
    Private Sub SF6KeyDown() Handles MyBase.SF6KeyDown
        Try
            ' True pages forward here; SF7KeyDown passes False to page back.
            dgdRensoTekiyo.Controller.PageScroll(True)
        Catch ex As Exception
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF6KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    'ElTabelleの標準機能のファンクションキーを使用すると編集中のデータがクリアされるバグあり。
    'ElTabelleのファンクションキーを無効にした為、改めて追加。
    ''' <summary>
    ''' シフト＋F7キー押下処理（前ページ）
    ''' </summary>
    Private Sub SF7KeyDown() Handles MyBase.SF7KeyDown
        Try
            dgdRensoTekiyo.Controller.PageScroll(False)
        Catch ex As Exception
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' シフト＋F8押下処理（行コピー）
    ''' </summary>
    Private Sub SF8KeyDown() Handles MyBase.SF8KeyDown
        Try
            dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterCell)
            Dim rowIndex As Integer = dgdRensoTekiyo.ActivePosition.MRow
            ' Row 0 has no row above it to copy, so Shift+F8 does nothing there.
            If rowIndex.Equals(0) Then Exit Sub
            dgdRensoTekiyo.EditType = EditType.NotEdit
            dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterCell)
            dgdRensoTekiyo.Redraw = False
            isNoLeaveCell = True

            If dgdRensoTekiyo.ActivePosition.Column = 2 Then
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()
            End If
            ' The cursor is parked on the last row before copying. Copy takes columns 0–6 of the
            ' row above and writes them from column 0 of the current row, so on row 4 it copies
            ' row 3.
            dgdRensoTekiyo.ActivePosition = New MPosition(dgdRensoTekiyo.MaxMRows - 1, 0, 0)
            dgdRensoTekiyo.Copy(New MRange(rowIndex - 1, 0, 0, rowIndex - 1, 6, 0),
                              New MPosition(rowIndex, 0, 0))

            ' The Enabled states of columns 2–6 are then set one by one to match the source row.
            If dgdRensoTekiyo(rowIndex - 1, 2, 0).Enabled Then
                dgdRensoTekiyo(rowIndex, 2, 0).Enabled = True
            Else
                dgdRensoTekiyo(rowIndex, 2, 0).Enabled = False
            End If
            If dgdRensoTekiyo(rowIndex - 1, 3, 0).Enabled Then
                dgdRensoTekiyo(rowIndex, 3, 0).Enabled = True
            Else
                dgdRensoTekiyo(rowIndex, 3, 0).Enabled = False
            End If
            If dgdRensoTekiyo(rowIndex - 1, 4, 0).Enabled Then
                dgdRensoTekiyo(rowIndex, 4, 0).Enabled = True
            Else
                dgdRensoTekiyo(rowIndex, 4, 0).Enabled = False
            End If
            If dgdRensoTekiyo(rowIndex - 1, 5, 0).Enabled Then
                dgdRensoTekiyo(rowIndex, 5, 0).Enabled = True
            Else
                dgdRensoTekiyo(rowIndex, 5, 0).Enabled = False
            End If
            dgdRensoTekiyo(rowIndex, 6, 0).Enabled = dgdRensoTekiyo(rowIndex - 1, 6, 0).Enabled

            ' Copying into the last row appends a fresh line set up by RowAddInsert and moves
            ' there; otherwise the cursor moves down one row, ready for another Shift+F8.
            If rowIndex = dgdRensoTekiyo.MaxMRows - 1 Then
                dgdRensoTekiyo.Controller.AddLine()
                dgdRensoTekiyo.ActivePosition = New MPosition(dgdRensoTekiyo.MaxMRows - 1, 0, 0)

                RowAddInsert(dgdRensoTekiyo.MaxMRows - 1)

            Else
                dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex + 1, 0, 0)

            End If

            isNoLeaveCell = False
            isUpdate = True
            dgdRensoTekiyo.Redraw = True
            dgdRensoTekiyo.EditType = EditType.TextBox

        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF8KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' シフト＋F9キー押下処理（書式初期化処理）
    ''' </summary>
    Private Sub SF9KeyDown() Handles MyBase.SF9KeyDown
        Try
            ' Does nothing until a row is selected in uclKamokuCode, because its KazeiKbn is
            ' needed below.
            If uclKamokuCode.GetSelectRow Is Nothing Then
                Exit Sub
            End If

            If UIUtil.ShowMessage(userContext, MsgDelete, "", "", "", "", "", "") = DialogResult.Yes Then
                dgdRensoTekiyo.Redraw = False

                ' Shrinking to zero rows and re-initialising discards every grid row, and
                ' rowNumber is emptied with it. The grid is then rebuilt with GridMinimumRowCount
                ' blank rows and the combo lists are reloaded.
                dgdRensoTekiyo.MaxMRows = 0
                dgdRensoTekiyo.Controller.InitCell()
                rowNumber.Clear()

                dgdRensoTekiyo.MaxMRows = GridMinimumRowCount
                dgdRensoTekiyo.Controller.InitCell()

                SetComboList()

                ' With isGraySet, KbnEnableFalse is applied to every row. Otherwise the defaults
                ' for the selected KazeiKbn are fetched once with row index -1, and every row gets
                ' columns 3 and 4 disabled, column 5 enabled by SeikyuYukoKbn, and
                ' SetTokureiEnable applied.
                If isGraySet Then
                    For indexI As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
                        Call KbnEnableFalse(indexI)
                    Next
                Else
                    Dim shohizeiKbnInfo As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData =
                        CallShohizeiKbnLogic(-1, uclKamokuCode.GetSelectRow.KazeiKbn.ToString)

                    For indexI As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
                        dgdRensoTekiyo(indexI, 3, 0).Enabled = False
                        dgdRensoTekiyo(indexI, 4, 0).Enabled = False
                        dgdRensoTekiyo(indexI, 5, 0).Enabled = shohizeiKbnInfo.SeikyuYukoKbn
                        SetTokureiEnable(indexI)
                    Next
                End If

                ' The reset counts as a change through isUpdate, and Redraw is switched back on
                ' only on the Yes path.
                isUpdate = True
                dgdRensoTekiyo.Redraw = True
            End If

        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 確認ボタンクリック処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント情報</param>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As System.EventArgs) _
        Handles btnAffirmation.Click
        Try
            ' If IsAllCheck returns True, the click ends with nothing else done.
            If IsAllCheck() Then Exit Sub
            ' The code text is cleared before SelectKamokuCode runs, then focus goes back to
            ' uclKamokuCode.
            uclKamokuCode.Text = String.Empty
            SelectKamokuCode()
            uclKamokuCode.Focus()

        Catch ex As Exception

            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("確認ボタンのClick処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

End Class
