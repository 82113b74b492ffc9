' Function-key and confirm-button handlers for the dgdRensoTekiyo grid: F6 adds a row, F7 inserts
' a row, F8 deletes the selected rows, SF8 copies the row above, and SF9 resets the grid, while
' SF2/SF3 and SF6/SF7 page-scroll the kamoku code control, the KazeiKbn guide and the grid. The
' row-editing handlers follow one order: commit the edit, turn editing and redraw off, change the
' rows, set isUpdate, then restore redraw and editing. They share the rowNumber list, whose entry
' n holds the grid row of data row n in m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon. Insert
' and delete must keep that list in step with the grid.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 連想摘要原価入力画面
''' </summary>
''' <history>
''' <para> 2015/07/06 メッセージ一括対応 </para>
''' <para> 2020/08/31 「摘要設定」チェック内容変更</para>
''' </history>
Partial Public Class frmZaiMsRensoTekiyoGenponInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region " ファンクションキー定義 F6キー "
    ''' <summary>
    ''' ファンクションキー F6キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' <para> 2018/03/26 非表示なら行追加しない</para>
    ''' </history>
    Private Sub F6KeyDown() Handles MyBase.F6KeyDown
        ' Uses the first row whose columns 0 to 2 are all blank, if one exists, and only otherwise
        ' appends a new row at the bottom.
        Try
            Me.dgdRensoTekiyo.KeyAction(MKeyAction.EndEdit)
            ' The flag is checked only after the pending edit is committed, so nothing changes
            ' while the KazeiKbn cell holds an error.
            If isKazeiKbnError = True Then
                Exit Sub
            End If
            Dim rowNo As Integer = Me.dgdRensoTekiyo.ActivePosition.MRow
            Dim columnNo As Integer = Me.dgdRensoTekiyo.ActivePosition.Column
            ' Editing is switched off and the edit is ended a second time before the active cell
            ' is moved, so no cell stays in edit mode while rows are rearranged.
            Me.dgdRensoTekiyo.EditType = EditType.None
            Me.dgdRensoTekiyo.KeyAction(MKeyAction.EndEdit)
            '画面ちらつき防止
            Me.dgdRensoTekiyo.Redraw = False

            ' isNoLeaveCell stays True while this code moves the active cell itself, and is set
            ' back to False on both exit paths below.
            isNoLeaveCell = True
            Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowNo, 0, 0)

            'Gridの空列挿入時にガイドを消す
            If columnNo = 2 Then
                ' Column 2 is the KazeiKbn cell. Leaving it here removes its guide and blanks and
                ' disables SF2/SF3, which only page-scroll that guide and the kamoku code.
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False
                Me.guiKazeiKbnGuide.DeleteGuide()
            End If

            '20180326 非表示なら行追加しない
            Dim Nonvisible As Boolean = False
            ' Scans from the top, so the first blank row wins. For example, if rows 3 and 5 are
            ' both blank, the cursor goes to row 3 and no row is added.
            For i As Integer = 0 To Me.dgdRensoTekiyo.MaxMRows - 1
                If String.Empty.Equals(Framework.Library.Strings.RemoveSpace(Me.dgdRensoTekiyo(i, 0, 0).Text)) AndAlso _
                    String.Empty.Equals(Framework.Library.Strings.RemoveSpace(Me.dgdRensoTekiyo(i, 1, 0).Text)) AndAlso _
                    String.Empty.Equals(Framework.Library.Strings.RemoveSpace(Me.dgdRensoTekiyo(i, 2, 0).Text)) Then
                    Me.dgdRensoTekiyo.ActivePosition = New MPosition(i, 0, 0)
                    Nonvisible = True
                    Exit For
                End If
            Next
            ' On this path no row is added, so isUpdate is left as it was.
            If (Nonvisible) Then
                Me.dgdRensoTekiyo.Redraw = True
                '結果の行数表示反映
                Me.dgdRensoTekiyo.EditType = EditType.Editable
                isNoLeaveCell = False
                Exit Sub
            End If

            ' AddLine is called with the cursor on the last row, and afterwards the cursor moves
            ' to the new last row (MaxMRows - 1 again, now one higher).
            Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, 0, 0)
            'グリッドに行を追加する
            Me.dgdRensoTekiyo.Controller.AddLine()

            'データつめ直し
            Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, 0, 0)

            ' RowAddInsert prepares the new blank row. No rowNumber entry is added, because the
            ' row has no data record yet.
            Me.RowAddInsert(Me.dgdRensoTekiyo.MaxMRows - 1)

            isNoLeaveCell = False

            '更新判定
            isUpdate = True

            '画面ちらつき防止
            Me.dgdRensoTekiyo.Redraw = True

            '結果の行数表示反映
            Me.dgdRensoTekiyo.EditType = EditType.Editable

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 F7キー "
    ''' <summary>
    ''' ファンクションキー F7キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub F7KeyDown() Handles MyBase.F7KeyDown
        ' Inserts a blank row at the current row, pushing that row and the rows below it down by
        ' one, and shifts the rowNumber entries to match.
        Try
            Me.dgdRensoTekiyo.KeyAction(MKeyAction.EndEdit)
            If isKazeiKbnError = True Then
                Exit Sub
            End If
            Dim rowNo As Integer
            Dim currentColum As MPosition
            rowNo = Me.dgdRensoTekiyo.ActivePosition.MRow
            Me.dgdRensoTekiyo.EditType = EditType.None
            Me.dgdRensoTekiyo.KeyAction(MKeyAction.EndEdit)
            '画面ちらつき防止
            Me.dgdRensoTekiyo.Redraw = False
            currentColum = Me.dgdRensoTekiyo.ActivePosition
            If currentColum.Column = 2 Then
                Me.guiKazeiKbnGuide.DeleteGuide()
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False
            End If

            isNoLeaveCell = True
            'F7キー押下時に選択されている行に移動
            Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowNo, 0, 0)
            isNoLeaveCell = False

            'グリッドに行を挿入する
            Me.dgdRensoTekiyo.Controller.InsertLine(rowNo)
            ' RowAddInsert receives rowNo because the new blank row now sits at that index.
            Me.RowAddInsert(rowNo)
            ' The last entry is used as the largest, so rowNumber is kept in ascending order. For
            ' example, rowNumber {0,2,5} with an insert at row 2 becomes {0,3,6}, while an insert
            ' at row 6 leaves it unchanged.
            If Not rowNumber.Count.Equals(0) AndAlso rowNo <= CInt(rowNumber(rowNumber.Count - 1)) Then
                For i As Integer = 0 To rowNumber.Count - 1
                    If rowNo <= CInt(rowNumber(i)) Then
                        rowNumber(i) = CInt(rowNumber(i)) + 1
                    End If
                Next
            End If

            '更新判定
            isUpdate = True
            '画面ちらつき防止
            Me.dgdRensoTekiyo.Redraw = True

            '結果の行数表示反映
            Me.dgdRensoTekiyo.EditType = EditType.Editable
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 F8キー "
    ''' <summary>
    ''' ファンクションキー F8キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub F8KeyDown() Handles MyBase.F8KeyDown
        Try
            ' Runs only after the user confirms the delete message. The Finally block turns redraw
            ' back on even when the answer is No or an exception occurs.
            If System.Windows.Forms.DialogResult.Yes = UIUtil.ShowMessage(userContext, MsgDelete) Then
                Dim ranges() As MRange
                ranges = Me.dgdRensoTekiyo.GetSelectionRanges
                ' The erroneous KazeiKbn text in the active cell is discarded, because that row
                ' may be deleted and the error must not block later keys.
                If isKazeiKbnError = True Then
                    Me.dgdRensoTekiyo.ActiveCell.Text = String.Empty
                    isKazeiKbnError = False
                End If
                Dim activePos As MPosition
                Dim rowIndex As ArrayList = New ArrayList
                ' Each range adds every row from its top to its bottom, so a multi-range selection
                ' contributes all of its rows.
                For i As Integer = 0 To ranges.Length - 1
                    With ranges(i)
                        For k As Integer = .TopLeftPosition.MRow To .BottomRightPosition.MRow
                            rowIndex.Add(k)
                        Next
                    End With
                Next
                Me.dgdRensoTekiyo.EditType = EditType.None
                Me.dgdRensoTekiyo.KeyAction(MKeyAction.EndEdit)
                '画面ちらつき防止
                Me.dgdRensoTekiyo.Redraw = False
                rowIndex.Sort()
                ' Rows are deleted from the highest index down, so earlier deletes never shift
                ' rows still waiting to be deleted. Example: rowNumber {1,3,4} with rows 1 and 3
                ' selected. Deleting row 3 turns 4 into 3 and removes data row 1, giving {1,3}.
                ' Deleting row 1 then turns 3 into 2 and removes data row 0, giving {2}.
                For i As Integer = rowIndex.Count - 1 To 0 Step -1
                    '選択されている行の中で情報が存在するもの
                    If Not rowNumber.Count.Equals(0) AndAlso CInt(rowIndex(i)) <= CInt(rowNumber(rowNumber.Count - 1)) Then
                        'レコードの削除
                        For n As Integer = rowNumber.Count - 1 To 0 Step -1
                            '選択されている行と保持されている行が同じなら
                            If CInt(rowIndex(i)).Equals(CInt(rowNumber(n))) Then
                                'もし選択されているインデックスが保持しているインデックスと同じならデータを消す
                                m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.RemoveM_ZaiTekiyoRensoGenponRow(Me.m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon(n))
                                ' The data-table row and the rowNumber entry are removed at the
                                ' same index n, which keeps entry n paired with data row n.
                                rowNumber.Remove(rowNumber(n))
                            Else
                                ' Grid rows below a deleted row move up by one, so their stored
                                ' positions drop by one.
                                If CInt(rowIndex(i)) < CInt(rowNumber(n)) Then
                                    rowNumber(n) = CInt(rowNumber(n)) - 1
                                End If
                            End If
                        Next
                    End If
                    'グリッドから指定の行を削除する
                    Me.dgdRensoTekiyo.Controller.DeleteLine(CInt(rowIndex(i)))
                Next
                'Gridが最小行数未満なら最小行数まで行を追加する
                If (Me.dgdRensoTekiyo.MaxMRows < GridMinimumRowCount) Then
                    ' Each padding row gets RowAddInsert, just as F6 does, so the grid never drops
                    ' below GridMinimumRowCount.
                    For i As Integer = Me.dgdRensoTekiyo.MaxMRows To GridMinimumRowCount - 1
                        Me.dgdRensoTekiyo.Controller.AddLine()
                        Me.RowAddInsert(Me.dgdRensoTekiyo.MaxMRows - 1)
                    Next
                End If
                isNoLeaveCell = True
                activePos = Me.dgdRensoTekiyo.ActivePosition
                If activePos.Column = 2 Then
                    Me.guiKazeiKbnGuide.DeleteGuide()
                    Me.uclBaseFunction.SF2KeyText = String.Empty
                    Me.uclBaseFunction.SF2Enabled = False
                    Me.uclBaseFunction.SF3KeyText = String.Empty
                    Me.uclBaseFunction.SF3Enabled = False
                End If
                '最後の行位置
                If (Me.dgdRensoTekiyo.MaxMRows.Equals(CInt(rowIndex(0)))) Then
                    ' rowIndex(0) is the lowest deleted row. If it now equals MaxMRows, that row
                    ' no longer exists. For example, with 5 rows and row 4 deleted, MaxMRows
                    ' becomes 4 and the cursor goes to row 3. Otherwise the cursor stays at the
                    ' index of that lowest deleted row.
                    Me.dgdRensoTekiyo.ActivePosition = New MPosition(CInt(rowIndex(0)) - 1, 0, 0)
                Else
                    'アクティブポジション
                    Me.dgdRensoTekiyo.ActivePosition = New MPosition(CInt(rowIndex(0)), 0, 0)
                End If
                isNoLeaveCell = False

                '更新判定
                isUpdate = True

                '画面ちらつき防止
                Me.dgdRensoTekiyo.Redraw = True

                '結果の行数表示反映
                Me.dgdRensoTekiyo.EditType = EditType.Editable
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8KeyDown処理でエラーが発生しました。", ex)
        Finally
            '画面ちらつき防止
            Me.dgdRensoTekiyo.Redraw = True

        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 SF2キー "
    ''' <summary>
    ''' ファンクションキー SF2キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            ' Pages forward (True) through both the kamoku code control and the KazeiKbn guide,
            ' keeping the two in step.
            Me.uclKamokuCode.PageScroll(True)
            'ページスクロールを行うとガイドが消える
            Me.guiKazeiKbnGuide.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 SF3キー "
    ''' <summary>
    ''' ファンクションキー SF3キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            ' Pages backward (False) through both the kamoku code control and the KazeiKbn guide,
            ' the reverse of SF2.
            Me.uclKamokuCode.PageScroll(False)
            Me.guiKazeiKbnGuide.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 SF6キー "
    ''' <summary>
    ''' ファンクションキー SF6キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub SF6KeyDown() Handles MyBase.SF6KeyDown
        Try
            ' Pages the grid forward. No edit state or row data is touched.
            Me.dgdRensoTekiyo.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 SF7キー "
    ''' <summary>
    ''' ファンクションキー SF7キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub SF7KeyDown() Handles MyBase.SF7KeyDown
        Try
            ' Pages the grid backward, the counterpart of SF6.
            Me.dgdRensoTekiyo.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 SF8キー "
    ''' <summary>
    ''' ファンクションキー SF8キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub SF8KeyDown() Handles MyBase.SF8KeyDown
        ' Overwrites the current row with a copy of the row above, then moves the cursor down one
        ' row, appending a row first if the current row is the last one.
        Try
            Dim currentRow As Integer
            Me.dgdRensoTekiyo.KeyAction(MKeyAction.EndEdit)
            currentRow = Me.dgdRensoTekiyo.ActivePosition.MRow
            ' Row 0 has no row above it, so the key does nothing there.
            If currentRow.Equals(0) Then
                Exit Sub
            End If
            Me.dgdRensoTekiyo.EditType = EditType.None
            Me.dgdRensoTekiyo.KeyAction(MKeyAction.EndEdit)
            '画面ちらつき防止
            Me.dgdRensoTekiyo.Redraw = False
            isNoLeaveCell = True

            'Gridの空列追加時にガイドを消す
            If Me.dgdRensoTekiyo.ActivePosition.Column = 2 Then
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False
                Me.guiKazeiKbnGuide.DeleteGuide()
            End If

            Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, 0, 0)
            ' Copies columns 0 to 6 of the row above onto the current row. For example, with
            ' currentRow = 3, row 2 is copied over row 3 and row 3's old contents are lost. No
            ' rowNumber entry is changed.
            Me.dgdRensoTekiyo.Copy(New MRange(currentRow - 1, 0, 0, currentRow - 1, 6, 0), New MPosition(currentRow, 0, 0))

            ' The Enabled state of columns 2 to 6 is set from the source row cell by cell, so the
            ' copied row is editable in the same cells as the row it came from.
            If Me.dgdRensoTekiyo(currentRow - 1, 2, 0).Enabled Then
                Me.dgdRensoTekiyo(currentRow, 2, 0).Enabled = True
            Else
                Me.dgdRensoTekiyo(currentRow, 2, 0).Enabled = False
            End If
            If Me.dgdRensoTekiyo(currentRow - 1, 3, 0).Enabled Then
                Me.dgdRensoTekiyo(currentRow, 3, 0).Enabled = True
            Else
                Me.dgdRensoTekiyo(currentRow, 3, 0).Enabled = False
            End If
            If Me.dgdRensoTekiyo(currentRow - 1, 4, 0).Enabled Then
                Me.dgdRensoTekiyo(currentRow, 4, 0).Enabled = True
            Else
                Me.dgdRensoTekiyo(currentRow, 4, 0).Enabled = False
            End If
            If Me.dgdRensoTekiyo(currentRow - 1, 5, 0).Enabled Then
                Me.dgdRensoTekiyo(currentRow, 5, 0).Enabled = True
            Else
                Me.dgdRensoTekiyo(currentRow, 5, 0).Enabled = False
            End If
            Me.dgdRensoTekiyo(currentRow, 6, 0).Enabled = Me.dgdRensoTekiyo(currentRow - 1, 6, 0).Enabled
            '選択されている行の下にデータ付きの行を挿入する
            If currentRow = Me.dgdRensoTekiyo.MaxMRows - 1 Then
                ' When the copied row is the last one, a blank row is appended and prepared so
                ' that the cursor has a row to move down to.
                Me.dgdRensoTekiyo.Controller.AddLine()
                Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, 0, 0)
                Me.RowAddInsert(Me.dgdRensoTekiyo.MaxMRows - 1)
            Else
                ' Otherwise the cursor simply moves to the existing row below. Nothing is
                ' inserted.
                Me.dgdRensoTekiyo.ActivePosition = New MPosition(currentRow + 1, 0, 0)
            End If
            isNoLeaveCell = False

            '更新判定
            isUpdate = True
            '画面ちらつき防止
            Me.dgdRensoTekiyo.Redraw = True

            '結果の行数表示反映
            Me.dgdRensoTekiyo.EditType = EditType.Editable
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF8KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキー定義 SF9キー "
    ''' <summary>
    ''' ファンクションキー SF9キー押下処理
    ''' </summary>
    ''' <history>
    ''' <para> 2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub SF9KeyDown() Handles MyBase.SF9KeyDown
        ' Clears every grid row and rebuilds GridMinimumRowCount blank rows, set up for the
        ' selected kamoku.
        Try
            Dim index As Integer
            Dim calledShohizeiKbnLogic As Fw.Data.ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
            ' Without a selected kamoku there is no KazeiKbn to set the new rows up from, so the
            ' key does nothing.
            If Me.uclKamokuCode.GetSelectRow() Is Nothing Then
                Exit Sub
            End If
            If UIUtil.ShowMessage(userContext, MsgDelete) = Windows.Forms.DialogResult.Yes Then
                '画面ちらつき防止と行数クリア
                Me.dgdRensoTekiyo.Redraw = False
                ' With rowNumber cleared, no grid row stays linked to a data row. Setting MaxMRows
                ' to 0 and calling InitSheet wipes the old rows before the minimum row count is
                ' restored.
                rowNumber.Clear()
                Me.dgdRensoTekiyo.MaxMRows = 0
                Me.dgdRensoTekiyo.Controller.InitSheet()
                '最小行数追加
                Me.dgdRensoTekiyo.MaxMRows = GridMinimumRowCount
                Me.dgdRensoTekiyo.Controller.InitSheet()
                '初期表示行数行分コンボをセット
                SetComboList()
                ' When isGraySet is True, KbnEnableFalse is applied to each row. Otherwise each
                ' row's cells are enabled from the consumption-tax defaults below.
                If isGraySet = True Then
                    For index = 0 To Me.dgdRensoTekiyo.MaxMRows - 1
                        KbnEnableFalse(index)
                    Next
                Else
                    ' Called once with -1 and the selected kamoku's KazeiKbn. Its SeikyuYukoKbn
                    ' then decides whether column 5 is enabled on every row.
                    calledShohizeiKbnLogic = CallShohizeiKbnLogic(-1, Me.uclKamokuCode.GetSelectRow().KazeiKbn.ToString)
                    '画面初期表示行数行分コンボをセット
                    For index = 0 To Me.dgdRensoTekiyo.MaxMRows - 1
                        '備考
                        Me.dgdRensoTekiyo(index, 3, 0).Enabled = False
                        '使用料K
                        Me.dgdRensoTekiyo(index, 4, 0).Enabled = False
                        '請求YK
                        Me.dgdRensoTekiyo(index, 5, 0).Enabled = calledShohizeiKbnLogic.SeikyuYukoKbn
                        ' Columns 3 and 4 are always disabled here, and SetTokureiEnable decides
                        ' the remaining per-row enabling.
                        SetTokureiEnable(index)
                    Next
                End If
                '更新判定
                isUpdate = True
                Me.dgdRensoTekiyo.Redraw = True

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' 確認ボタンのClick処理
    ''' </summary>
    ''' <history>
    ''' <para>2015/07/06 メッセージ一括対応 </para>
    ''' </history>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' When IsAllCheck returns True, the click does nothing further.
            If Me.IsAllCheck() = True Then
                Exit Sub
            End If
            ' The kamoku code text is cleared before SelectKamokuCode runs, and focus then returns
            ' to the kamoku code for the next entry.
            Me.uclKamokuCode.Text = String.Empty

            SelectKamokuCode()
            Me.uclKamokuCode.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンのClick処理でエラーが発生しました。", ex)
        End Try
    End Sub

End Class
