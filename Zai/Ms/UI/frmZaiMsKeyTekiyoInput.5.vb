' Handles the function keys for a form that edits two linked ElTabelle grids: shtTekiyoKey lists
' keys backed by tekiyoKeyData, and shtTekiyoKeyMeisai shows detail rows backed by
' tekiyoKeyMeisai. F8 deletes the selected rows of whichever grid has focus, removes the matching
' table rows and stages each deleted key row in updateTekiyoKeyMeisai. SF8 copies the previous
' detail row down, SF2/SF3 page the tax-category guide, and SF6/SF7 page the focused grid. The
' editing handlers switch off editing and redraw, work from the bottom row upward, then restore
' both, and they keep each grid at GridMinimumRowCount rows or more.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits TreePageBase2

#Region "メンバー定数"
#End Region

#Region "メンバー変数"

#End Region

#Region "フォームコントロール"
#End Region

#Region "キー操作メソッド"
#Region "削除（F8）"
    ''' <summary>
    ''' Acts only on the focused grid. An exception is shown as a message, and the Finally block
    ''' re-enables redraw and text editing on both grids, so a failure partway through never leaves
    ''' them frozen.
    ''' </summary>
    Private Sub F8KeyDown() Handles MyBase.F8KeyDown
        Try
            Dim tekiyoKey As String
            Dim tekiyoKeyRow() As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow
            Dim tekiyoKeyMeisaiRows() As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow
            If shtTekiyoKey.Focused.Equals(True) Then
                'キー適用範囲表の行削除
                If IsAllCheck() = True Then
                    ' Exit Try jumps past the rest of the Try block, so isTekiyoKeyMeisai is not
                    ' set when nothing is deleted here.
                    Exit Try
                End If
                '確認メッセージ
                Dim dialogResult As Windows.Forms.DialogResult = UIUtil.ShowMessage(userContext, ErrDelete)
                If dialogResult = Windows.Forms.DialogResult.Yes Then
                    ' Editing is closed and redraw suspended so that deleting many lines neither
                    ' commits a half-typed cell nor repaints after every line.
                    shtTekiyoKey.EditType = EditType.NotEditable
                    shtTekiyoKey.KeyAction(KeyAction.ExitEditMode)
                    shtTekiyoKey.Redraw = False
                    shtTekiyoKeyMeisai.EditType = EditType.NotEditable
                    shtTekiyoKeyMeisai.KeyAction(KeyAction.ExitEditMode)
                    shtTekiyoKeyMeisai.Redraw = False
                    ' isShokiHyouji stays True until SetTekiyoKeyMeisai has rebuilt the detail
                    ' grid below.
                    isShokiHyouji = True
                    Dim actRange() As GrapeCity.Win.ElTabelle.Range = SortRange(shtTekiyoKey.GetBlocks(BlocksType.AllCells))
                    ' Ranges and the rows inside them are walked from the last to the first, so
                    ' DeleteLine only shifts rows that have already been handled. For example,
                    ' with rows 3 to 5 selected, rows 5, 4 and 3 are deleted in that order.
                    For i As Integer = actRange.Length - 1 To 0 Step -1
                        For j As Integer = actRange(i).RowCount - 1 To 0 Step -1
                            tekiyoKey = HenshuKeyTekiyoKey(shtTekiyoKey(0, actRange(i).TopRow + j).Text)
                            ' A blank key row has no table data and only its grid line is removed.
                            If Not String.Empty.Equals(Trim(tekiyoKey)) Then
                                '適用キーレベルテーブル
                                tekiyoKeyRow =
                                    DirectCast(
                                    tekiyoKeyData.M_ZaiTekiyoKey.Select(
                                        "KeyTekiyoKey =" + String.Format("'{0}'", tekiyoKey.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
                                ' The key is looked up in tekiyoKeyData; its detail rows are then
                                ' found through KeyTekiyoNaibuID.
                                If tekiyoKeyRow.Length <> 0 Then
                                    '該当するキー内部IDのデータを適用キーテーブルから取り出す
                                    tekiyoKeyMeisaiRows = DirectCast(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Select("KeyTekiyoNaibuID =" + String.Format("'{0}'", tekiyoKeyRow(0).KeyTekiyoNaibuID)), ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())
                                    '取り出したデータを1行づつ削除する
                                    For k As Integer = 0 To tekiyoKeyMeisaiRows.Length - 1 Step 1
                                        tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.RemoveM_ZaiTekiyoKeyMeisaiRow(tekiyoKeyMeisaiRows(k))
                                    Next
                                    '更新用の適用キー明細テーブルを生成
                                    If updateTekiyoKeyMeisai.M_ZaiTekiyoKey.Select("KeyTekiyoNaibuID =" & tekiyoKeyRow(0).KeyTekiyoNaibuID).Length = 0 Then
                                        '更新用に適用キーテーブルから行をコピーし、削除フラグをたてる
                                        Dim newDataRow As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow = updateTekiyoKeyMeisai.M_ZaiTekiyoKey.NewM_ZaiTekiyoKeyRow
                                        ' The ItemArray copy stages the key row's values for the
                                        ' update. The Select check above prevents a second staged
                                        ' row for the same KeyTekiyoNaibuID.
                                        newDataRow.ItemArray = tekiyoKeyRow(0).ItemArray
                                        updateTekiyoKeyMeisai.M_ZaiTekiyoKey.AddM_ZaiTekiyoKeyRow(newDataRow)
                                    End If
                                    '適用キーテーブルを1行削除
                                    tekiyoKeyData.M_ZaiTekiyoKey.RemoveM_ZaiTekiyoKeyRow(tekiyoKeyRow(0))
                                End If
                            End If
                            ' The grid line is deleted whether or not a table row was found.
                            shtTekiyoKey.Controller.DeleteLine(actRange(i).TopRow + j)
                            '行数が20行未満になったら
                            If shtTekiyoKey.MaxRows < GridMinimumRowCount Then
                                ' A blank line is appended at the bottom with the height of row 0,
                                ' so the grid never drops below GridMinimumRowCount rows.
                                shtTekiyoKey.Controller.AddLine()
                                shtTekiyoKey.Rows(shtTekiyoKey.MaxRows - 1).Height = shtTekiyoKey.Rows(0).Height
                                '20行目が削除された場合
                                If actRange(i).TopRow = 19 Then
                                    shtTekiyoKey.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 19)
                                End If
                            End If
                        Next
                    Next

                    ' With the key grid rebuilt, the detail grid is refreshed for whichever key
                    ' row is now active.
                    SetTekiyoKeyMeisai()
                    isShokiHyouji = False
                    '適用キーグリッドが空の場合、適用キー明細グリッドをグレーアウト
                    If Trim(shtTekiyoKey(0, shtTekiyoKey.ActivePosition.Row).Text) = String.Empty Then
                        shtTekiyoKeyMeisai.Enabled = False
                    End If
                    shtTekiyoKeyMeisai.Redraw = True
                    shtTekiyoKeyMeisai.EditType = EditType.Text
                    shtTekiyoKey.Redraw = True
                    shtTekiyoKey.EditType = EditType.Text
                    ' Records the active key text as the baseline for later change detection, and
                    ' marks the parent form's result as holding key changes.
                    beforeChangeKeyTekiyoKey = shtTekiyoKey(0, shtTekiyoKey.ActivePosition.Row).Text
                    DirectCast(Me.ParentForm, frmZaiMsTekiyoInput).ResultData.UpdateTekiyoKeyData = True
                End If

            ElseIf shtTekiyoKeyMeisai.Focused.Equals(True) Then
                '適用キー明細表の行削除
                '確認メッセージ
                Dim dialogResult As Windows.Forms.DialogResult = UIUtil.ShowMessage(userContext, ErrDelete)
                If dialogResult = Windows.Forms.DialogResult.Yes Then
                    ' A value in column 3 is cleared before editing is closed.
                    If shtTekiyoKeyMeisai.ActivePosition.Column = 3 Then shtTekiyoKeyMeisai.ActiveCell.Text = String.Empty
                    shtTekiyoKeyMeisai.EditType = EditType.NotEditable
                    shtTekiyoKeyMeisai.KeyAction(KeyAction.ExitEditMode)
                    shtTekiyoKeyMeisai.Redraw = False
                    Dim allRange() As GrapeCity.Win.ElTabelle.Range
                    allRange = SortRange(shtTekiyoKeyMeisai.GetBlocks(BlocksType.AllCells))
                    '選択された行からインデックスを取り出す
                    Dim selectedRowIndex As New ArrayList
                    ' The selected blocks can overlap, so the Contains check ensures each row
                    ' index is collected only once.
                    For i As Integer = allRange.Length - 1 To 0 Step -1
                        For j As Integer = allRange(i).RowCount - 1 To 0 Step -1
                            If Not selectedRowIndex.Contains(allRange(i).TopRow + j) Then selectedRowIndex.Add(allRange(i).TopRow + j)
                        Next
                    Next
                    'インデックスを昇順にソートし、明細表の下の行から処理する
                    selectedRowIndex.Sort()

                    ' Rows are processed from the highest index downward. meisaiRowNumber holds
                    ' grid row numbers that correspond by position to rowTekiyoKeyMeisaiData.
                    For i As Integer = selectedRowIndex.Count - 1 To 0 Step -1
                        If meisaiRowNumber.Count <> 0 Then
                            ' A selected row below the last data row cannot match or shift any
                            ' entry, so it is only deleted from the grid.
                            If CInt(selectedRowIndex(i)) <= CInt(meisaiRowNumber(meisaiRowNumber.Count - 1)) Then
                                For j As Integer = meisaiRowNumber.Count - 1 To 0 Step -1
                                    ' On a match, the data row is removed, rowTekiyoKeyMeisaiData
                                    ' is re-read for the active key and the entry is dropped.
                                    ' Entries below a deleted row move up by one. For example,
                                    ' with {0,1,2,3} and row 1 deleted, 3 becomes 2, 2 becomes 1,
                                    ' and then the first 1 is removed, giving {0,1,2}.
                                    If CInt(selectedRowIndex(i)).Equals(CInt(meisaiRowNumber(j))) Then
                                        '明細表のデータが選択された行数の行であれば、その行からデータを削除
                                        tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.RemoveM_ZaiTekiyoKeyMeisaiRow(rowTekiyoKeyMeisaiData(j))
                                        tekiyoKey = HenshuKeyTekiyoKey(shtTekiyoKey(0, shtTekiyoKey.ActivePosition.Row).Text)
                                        tekiyoKeyRow = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", tekiyoKey.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
                                        Dim keytekiyoNaibuID As Integer = tekiyoKeyRow(0).KeyTekiyoNaibuID
                                        rowTekiyoKeyMeisaiData = DirectCast(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Select("keyTekiyoNaibuID =" & keytekiyoNaibuID), ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())
                                        meisaiRowNumber.Remove(meisaiRowNumber(j))
                                    ElseIf CInt(selectedRowIndex(i)) < CInt(meisaiRowNumber(j)) Then
                                        meisaiRowNumber(j) = CInt(meisaiRowNumber(j)) - 1
                                    End If
                                Next
                            End If
                        End If
                        '明細表を削除
                        shtTekiyoKeyMeisai.Controller.DeleteLine(CInt(selectedRowIndex(i)))
                        '行数が20行未満になったら、行を追加
                        If shtTekiyoKeyMeisai.MaxRows < GridMinimumRowCount Then
                            ' The refill row gets columns 2 to 5 enabled, column 6 enabled unless
                            ' isShokiGrayOut is set, and is then passed to RowAddInsert.
                            shtTekiyoKeyMeisai.Controller.AddLine()
                            shtTekiyoKeyMeisai.Rows(shtTekiyoKeyMeisai.MaxRows - 1).Height = shtTekiyoKey.Rows(0).Height
                            shtTekiyoKeyMeisai(2, shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True
                            shtTekiyoKeyMeisai(3, shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True
                            shtTekiyoKeyMeisai(4, shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True
                            shtTekiyoKeyMeisai(5, shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True
                            shtTekiyoKeyMeisai(6, shtTekiyoKeyMeisai.MaxRows - 1).Enabled = If(isShokiGrayOut, False, True)
                            RowAddInsert(shtTekiyoKeyMeisai.MaxRows - 1)
                        End If
                    Next
                    ' After the sort, selectedRowIndex(0) is the topmost deleted row. The cursor
                    ' goes there, or one row up if that index now lies past the last row.
                    ' isLeaveCell is held True only while the position changes.
                    isLeaveCell = True
                    If shtTekiyoKeyMeisai.MaxRows.Equals(CInt(selectedRowIndex(0))) Then
                        shtTekiyoKeyMeisai.ActivePosition = New Position(0, CInt(selectedRowIndex(0)) - 1)
                    Else
                        shtTekiyoKeyMeisai.ActivePosition = New Position(0, CInt(selectedRowIndex(0)))
                    End If
                    isLeaveCell = False
                    shtTekiyoKeyMeisai.Redraw = True
                    shtTekiyoKeyMeisai.EditType = EditType.Text
                End If
            End If
            ' Reached after either branch, including when the user answers No or when neither grid
            ' has focus.
            isTekiyoKeyMeisai = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8KeyDown処理でエラーが発生しました。", ex)
        Finally
            shtTekiyoKey.Redraw = True
            shtTekiyoKey.EditType = EditType.Text

            shtTekiyoKeyMeisai.Redraw = True
            shtTekiyoKeyMeisai.EditType = EditType.Text
        End Try
    End Sub
#End Region

#Region "前頁スクロール（SF2）"
    ''' <summary>
    ''' Pages the tax-category guide backward; SF3 below pages it forward.
    ''' </summary>
    Private Sub SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            '課税区分ガイドのページをスクロールする。
            guiKazeiKbnGuide.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "次頁スクロール"
    Private Sub SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            '課税区分ガイドのページをスクロールする。
            guiKazeiKbnGuide.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "前頁スクロール（SF6）"
    ''' <summary>
    ''' Pages whichever grid has focus; if neither has focus, nothing happens.
    ''' </summary>
    Private Sub SF6KeyDown() Handles MyBase.SF6KeyDown
        Try
            If shtTekiyoKey.Focused.Equals(True) Then
                shtTekiyoKey.Controller.PageScroll(True)
            ElseIf shtTekiyoKeyMeisai.Focused.Equals(True) Then
                shtTekiyoKeyMeisai.Controller.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "次頁スクロール（SF7）"
    Private Sub SF7KeyDown() Handles MyBase.SF7KeyDown
        Try
            If shtTekiyoKey.Focused.Equals(True) Then
                shtTekiyoKey.Controller.PageScroll(False)
            ElseIf shtTekiyoKeyMeisai.Focused.Equals(True) Then
                shtTekiyoKeyMeisai.Controller.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "行複写"
    ''' <summary>
    ''' Always works on the detail grid, copying the row above into the active row. Neither early
    ''' exit changes the grid, and any exception is only shown as a message.
    ''' </summary>
    Private Sub SF8KeyDown() Handles MyBase.SF8KeyDown
        Try
            shtTekiyoKeyMeisai.KeyAction(KeyAction.ExitEditMode)
            ' No copy is made while the detail grid has focus and a tax-category error is pending.
            If shtTekiyoKeyMeisai.Focused AndAlso isKazeiKbnError Then
                Exit Sub
            End If

            Dim laPos As Position = shtTekiyoKeyMeisai.ActivePosition
            Dim rowIndex As Integer = laPos.Row
            '1行目ならば何もしない
            If rowIndex.Equals(0) Then
                Exit Sub
            End If

            shtTekiyoKeyMeisai.EditType = EditType.NotEditable
            shtTekiyoKeyMeisai.KeyAction(KeyAction.ExitEditMode)
            shtTekiyoKeyMeisai.Redraw = False

            isLeaveCell = True
            '課税区分ガイドをクリア
            laPos = shtTekiyoKeyMeisai.ActivePosition
            ' When the cursor is in column 3, the SF2/SF3 guide keys are blanked and disabled and
            ' the guide is emptied before the cursor moves away.
            If laPos.Column = 3 Then
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                '課税区分ガイドの内容をクリア
                guiKazeiKbnGuide.DeleteGuide()
            End If
            '最終行へ飛ばす
            shtTekiyoKeyMeisai.ActivePosition = New Position(0, shtTekiyoKeyMeisai.MaxRows - 1)
            '前の行の内容を選択セルの行に複写
            shtTekiyoKeyMeisai.Copy(New Range(0, rowIndex - 1, 7, rowIndex - 1, RangeStyle.Row), New Position(0, rowIndex), DataTransferMode.TextAndAttributes)
            '下に行を追加
            If rowIndex = shtTekiyoKeyMeisai.MaxRows - 1 Then
                shtTekiyoKeyMeisai.Controller.AddLine()
                shtTekiyoKeyMeisai.ActivePosition = New Position(0, shtTekiyoKeyMeisai.MaxRows - 1)
                '1行目の書式を最終行へ
                shtTekiyoKeyMeisai.Copy(New Range(0, 0, shtTekiyoKeyMeisai.MaxColumns - 1, 0), New Position(0, shtTekiyoKeyMeisai.MaxRows - 1), DataTransferMode.AttributesOnly)
                shtTekiyoKeyMeisai.Rows(shtTekiyoKeyMeisai.MaxRows - 1).Height = shtTekiyoKeyMeisai.Rows(0).Height
                shtTekiyoKeyMeisai(2, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                shtTekiyoKeyMeisai(3, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                shtTekiyoKeyMeisai(4, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                shtTekiyoKeyMeisai(5, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                shtTekiyoKeyMeisai(6, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = If(isShokiGrayOut, False, True)

                RowAddInsert(shtTekiyoKeyMeisai.MaxRows - 1)

            Else '次行へ飛ばす
                shtTekiyoKeyMeisai.ActivePosition = New Position(0, rowIndex + 1)
            End If

            '課税区分ガイドをクリア
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            '課税区分ガイドの内容をクリア
            guiKazeiKbnGuide.DeleteGuide()
            isLeaveCell = False
            shtTekiyoKeyMeisai.Redraw = True
            shtTekiyoKeyMeisai.EditType = EditType.Text

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF8KeyDown処理でエラーが発生しました。", ex)
        End Try

    End Sub
#End Region
#End Region
End Class
