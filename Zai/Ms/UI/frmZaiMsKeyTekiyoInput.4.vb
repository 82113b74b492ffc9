' Handles F6 (add a row) and F7 (insert a row) for two grids: the key sheet shtTekiyoKey and its
' detail sheet shtTekiyoKeyMeisai. Each handler first forces validation. It then stops if
' IsAllCheck reports a problem on the key sheet, or if isKazeiKbnError is set on the detail sheet.
' Editing and repainting are switched off while rows change and switched back on afterwards. The
' handlers share form state with the rest of the class: isLeaveCell, isShokiHyouji,
' beforeChangeKeyTekiyoKey and meisaiRowNumber.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Util
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle

Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2


    '共通機能用コントロール

    ''' <summary>
    ''' F6キー(行追加)処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub F6KeyDown() Handles MyBase.F6KeyDown

        Try
            'エンター入力でシートを離れるイベントをバイパスされてしまうので無理やり呼ぶ
            Me.Validate()

            'キー摘要の時は全てチェック
            If shtTekiyoKey.Focused = True Then

                If IsAllCheck() = True Then

                    '不整合なデータがある場合、処理を終了
                    Exit Sub
                End If

            ElseIf shtTekiyoKeyMeisai.Focused = True Then

                '仮払消費税が仮払金額より大きいエラーがある場合、処理を終了
                If isKazeiKbnError = True Then
                    Exit Sub
                End If
            End If

            ' Only the focused sheet is changed; if neither sheet has focus, the handler ends here
            ' without touching either grid.
            Dim i As Integer
            Dim cPosition As Position

            'キー摘要を追加する場
            If shtTekiyoKey.Focused.Equals(True) Then

                'セルを編集不可にする
                shtTekiyoKey.EditType = EditType.None

                'カーソルの上下移動
                shtTekiyoKey.KeyAction(KeyAction.MoveToLastRow)

                ' Repainting stays off while the cursor and rows move, and every exit from this
                ' branch turns Redraw back on and restores text editing.
                shtTekiyoKey.Redraw = False

                '空白行がある場合はtrue
                Dim isDuplicate As Boolean = False

                ' Column 0 is scanned from the top, and the first row whose trimmed text is empty
                ' takes focus instead of a new row being added. For example, with 5 rows where row
                ' 3 is blank, the cursor goes to (0,3) and MaxRows stays 5. isDuplicate is true
                ' when such a blank row was found.
                For i = 0 To shtTekiyoKey.MaxRows - 1

                    '行が空白かチェック
                    If String.Empty.Equals(Trim(shtTekiyoKey.Item(0, i).Text)) Then
                        shtTekiyoKey.ActivePosition = New Position(0, i)
                        isDuplicate = True
                        Exit For
                    End If

                Next

                If isDuplicate Then
                    shtTekiyoKey.Redraw = True
                    shtTekiyoKey.EditType = EditType.Text
                    Exit Sub

                Else

                    '行を追加する。
                    shtTekiyoKey.Controller.AddLine()
                    ' AddLine appends at the bottom, so the new row is MaxRows - 1; it is
                    ' activated and given row 0's height so all rows match.
                    shtTekiyoKey.ActivePosition = New Position(0, shtTekiyoKey.MaxRows - 1)
                    shtTekiyoKey.Rows(shtTekiyoKey.MaxRows - 1).Height = shtTekiyoKey.Rows(0).Height()

                    shtTekiyoKey.Redraw = True
                    shtTekiyoKey.EditType = EditType.Text

                    Exit Sub

                End If


            End If

            '―――第3明細部――――
            If shtTekiyoKeyMeisai.Focused.Equals(True) Then

                'アクティブセルの位置を取得
                cPosition = shtTekiyoKeyMeisai.ActivePosition
                Dim row As Integer = cPosition.Row

                'セルを編集不可にする
                shtTekiyoKeyMeisai.EditType = EditType.None

                'カーソルの上下移動
                shtTekiyoKeyMeisai.KeyAction(KeyAction.MoveToLastRow)

                shtTekiyoKeyMeisai.Redraw = False

                '空白行がある場合はtrue
                Dim isDuplicate As Boolean = False

                ' A detail row counts as blank only when column 0 (trimmed) and columns 1 and 3
                ' (untrimmed) are empty, so other columns may still hold values.
                For i = 0 To shtTekiyoKeyMeisai.MaxRows - 1

                    '行が空白かチェック
                    If String.Empty.Equals(Trim(shtTekiyoKeyMeisai.Item(0, i).Text)) _
                    AndAlso String.Empty.Equals(shtTekiyoKeyMeisai.Item(1, i).Text) _
                    AndAlso String.Empty.Equals(shtTekiyoKeyMeisai.Item(3, i).Text) Then

                        '処理柄以外入っていなければ
                        shtTekiyoKeyMeisai.ActivePosition = New Position(0, i)

                        isDuplicate = True
                        Exit For
                    End If

                Next

                If isDuplicate Then
                    shtTekiyoKeyMeisai.Redraw = True
                    shtTekiyoKeyMeisai.EditType = EditType.Text
                    Exit Sub

                Else

                    'アクティブセルの変更が発生しました時だけエラーチェックを行う
                    isLeaveCell = True

                    '1列目に移動し、エラーチェックを行う-->編集完了時にデータ保持
                    shtTekiyoKeyMeisai.ActivePosition = New Position(0, shtTekiyoKeyMeisai.ActivePosition.Row)

                    ' The flag is cleared right after the move to column 0, so the later
                    ' active-position changes below do not trigger the cell-change check again.
                    isLeaveCell = False

                    '行を追加する。

                    shtTekiyoKeyMeisai.Controller.AddLine()

                    'コピー時　セル属性情報の変更
                    shtTekiyoKeyMeisai.ActivePosition = New Position(0, shtTekiyoKeyMeisai.MaxRows - 1)
                    ' Every column of row 0 is copied onto the new last row to carry its cell
                    ' attributes. For example, with 8 columns the source is Range(0,0,7,0) and the
                    ' target is (0, MaxRows - 1).
                    shtTekiyoKeyMeisai.Copy(New Range(0, 0, shtTekiyoKeyMeisai.MaxColumns - 1, 0), New Position(0, shtTekiyoKeyMeisai.MaxRows - 1))
                    shtTekiyoKeyMeisai.Rows(shtTekiyoKeyMeisai.MaxRows - 1).Height = shtTekiyoKeyMeisai.Rows(0).Height()
                    ' Columns 2 to 6 of the new row are enabled explicitly, whatever state the
                    ' copy from row 0 carried.
                    shtTekiyoKeyMeisai(2, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                    shtTekiyoKeyMeisai(3, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                    shtTekiyoKeyMeisai(4, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                    shtTekiyoKeyMeisai(5, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
                    shtTekiyoKeyMeisai(6, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True

                    '行挿入時に行番号を振り直す
                    RowAddInsert(shtTekiyoKeyMeisai.MaxRows - 1)

                    shtTekiyoKeyMeisai.Redraw = True
                    shtTekiyoKeyMeisai.EditType = EditType.Text
                End If
            End If

        Catch ex As Exception
            ' The exception is reported and the handler returns.
            UIUtil.ShowErrorMessage("F6KeyDown処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F7キー(行挿入)処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub F7KeyDown() Handles MyBase.F7KeyDown

        Try
            'エンター入力でシートを離れるイベントをバイパスされてしまうので無理やり呼ぶ
            Me.Validate()

            'キー摘要の時は全てチェック
            If shtTekiyoKey.Focused = True Then

                If IsAllCheck() = True Then

                    '不整合なデータがある場合、処理を終了
                    Exit Sub
                End If

            ElseIf shtTekiyoKeyMeisai.Focused = True Then

                '仮払消費税が仮払金額より大きいエラーがある場合、処理を終了
                If isKazeiKbnError = True Then
                    Exit Sub
                End If
            End If

            Dim i As Integer

            Dim cPosition As Position
            Dim cRange As Range

            'キー摘要に行を挿入する場合
            If shtTekiyoKey.Focused.Equals(True) Then

                'アクティブセルの位置を取得
                cPosition = shtTekiyoKey.ActivePosition
                Dim row As Integer = cPosition.Row

                'セルを編集不可にする
                shtTekiyoKey.EditType = EditType.None
                shtTekiyoKey.KeyAction(KeyAction.MoveToLastRow)     'カーソルの上下移動

                shtTekiyoKey.Redraw = False
                shtTekiyoKeyMeisai.EditType = EditType.None         'セルを編集不可にする
                shtTekiyoKeyMeisai.KeyAction(KeyAction.MoveToLastRow)     'カーソルの上下移動

                shtTekiyoKeyMeisai.Redraw = False

                ' Trailing spaces are ignored when the current key text is compared with the saved
                ' value, so "A01 " and "A01" count as unchanged. Only a real change is passed to
                ' ChangeKeyTekiyoKey, and this happens before the insert, while row still points
                ' at the edited row.
                If beforeChangeKeyTekiyoKey.TrimEnd().Equals(shtTekiyoKey.Item(0, row).Text.TrimEnd()) = False Then
                    '摘要キーの文字が変わっていた場合
                    Dim tekiyo As String = HenshuKeyTekiyoKey(beforeChangeKeyTekiyoKey)
                    ChangeKeyTekiyoKey(tekiyo)
                End If

                ' After InsertLine, the active position is read again, and the new row takes the
                ' height of row + 1, which is the row that was pushed down.
                shtTekiyoKey.Controller.InsertLine(row)
                cPosition = shtTekiyoKey.ActivePosition
                row = cPosition.Row
                shtTekiyoKey.Rows(row).Height = shtTekiyoKey.Rows(row + 1).Height
                ' isShokiHyouji is true only while the detail grid is being reset, and is cleared
                ' again once the reset is done.
                isShokiHyouji = True

                If shtTekiyoKeyMeisai.Enabled = True Then
                    'クリア処理前:明細部全クリア
                    shtTekiyoKeyMeisai.Clear(New Range(0, 0, 7, shtTekiyoKeyMeisai.MaxRows - 1, RangeStyle.Value), DataTransferMode.None)
                    'レイアウト変更
                    shtTekiyoKeyMeisai.MaxRows = GridMinimumRowCount

                    ' After the shrink, every remaining row gets columns 2 to 6 enabled and row
                    ' 0's height.
                    For i = 0 To shtTekiyoKeyMeisai.MaxRows - 1
                        '仮払金額　入力可能化
                        shtTekiyoKeyMeisai(2, i).Enabled = True
                        shtTekiyoKeyMeisai(3, i).Enabled = True
                        shtTekiyoKeyMeisai(4, i).Enabled = True
                        shtTekiyoKeyMeisai(5, i).Enabled = True
                        shtTekiyoKeyMeisai(6, i).Enabled = True

                        '一行を追加した時と高さを揃える
                        shtTekiyoKeyMeisai.Rows(i).Height = shtTekiyoKeyMeisai.Rows(0).Height()
                    Next
                    '行挿入時に行番号を振り直す
                    For i = 0 To shtTekiyoKeyMeisai.MaxRows - 1
                        ' Row numbers are reassigned for every remaining detail row, from 0 to
                        ' MaxRows - 1.
                        RowAddInsert(i)
                    Next
                End If

                isShokiHyouji = False
                '摘要キーの初期値を設定
                beforeChangeKeyTekiyoKey = shtTekiyoKey.Item(0, shtTekiyoKey.ActivePosition.Row).Text
                shtTekiyoKey.Redraw = True
                shtTekiyoKey.EditType = EditType.Text
                shtTekiyoKeyMeisai.Redraw = True
                shtTekiyoKeyMeisai.EditType = EditType.Text

                Exit Sub
            End If

            '―――第3明細部――――
            If shtTekiyoKeyMeisai.Focused.Equals(True) Then

                'アクティブセルの位置を取得
                cPosition = shtTekiyoKeyMeisai.ActivePosition
                Dim row As Integer = cPosition.Row

                'セルを編集不可にする
                shtTekiyoKeyMeisai.EditType = EditType.None

                'カーソルの上下移動
                shtTekiyoKeyMeisai.KeyAction(KeyAction.MoveToLastRow)

                shtTekiyoKeyMeisai.Redraw = False

                '課税区分ガイドをクリアしておく
                If shtTekiyoKeyMeisai.ActivePosition.Column = 3 Then
                    uclBaseFunction.SF2KeyText = String.Empty
                    uclBaseFunction.SF2Enabled = False
                    uclBaseFunction.SF3KeyText = String.Empty
                    uclBaseFunction.SF3Enabled = False
                    guiKazeiKbnGuide.DeleteGuide()
                End If

                'アクティブセルの変更が発生しました時だけエラーチェックを行う
                isLeaveCell = True

                '1列目に移動し、エラーチェックを行う-->編集完了時にデータ保持
                '現在行の行頭に移動する
                shtTekiyoKeyMeisai.ActivePosition = New Position(0, row)

                isLeaveCell = False


                '行を挿入する。****************************************************

                If row = 0 Then
                    '現在行に行挿入
                    shtTekiyoKeyMeisai.Controller.InsertLine(row)

                    '挿入された行の1行下をコピーする
                    'セル属性のコピーの実行
                    shtTekiyoKeyMeisai.Copy(New Range(0, row + 1, 6, row + 1), New Position(0, row))
                    shtTekiyoKeyMeisai.Rows(row).Height = shtTekiyoKeyMeisai.Rows(row + 1).Height()
                Else
                    '現在行に行挿入
                    shtTekiyoKeyMeisai.Controller.InsertLine(row)

                    'セル属性のコピーの実行
                    shtTekiyoKeyMeisai.Copy(New Range(0, 0, 6, 0), New Position(0, row))
                    shtTekiyoKeyMeisai.Rows(row).Height = shtTekiyoKeyMeisai.Rows(0).Height()

                    '新しい行が追加されると仮払金額の列が入力可能に設定されていないため、入力可に
                End If

                ' These columns are enabled for the inserted row in both cases.
                shtTekiyoKeyMeisai(2, row).Enabled = True
                shtTekiyoKeyMeisai(3, row).Enabled = True
                shtTekiyoKeyMeisai(4, row).Enabled = True
                shtTekiyoKeyMeisai(5, row).Enabled = True
                shtTekiyoKeyMeisai(6, row).Enabled = True


                '行挿入時に行番号を振り直す
                RowAddInsert(row)

                'また、行番号が登録されている場合には：行番号を振り替える
                If meisaiRowNumber.Count <> 0 Then
                    ' Stored row numbers at or after the insert point move down by one. The loop
                    ' runs only when the last entry is at or after row. For example, with entries
                    ' {1,3,5}, inserting at row 3 gives {1,4,6}.
                    If row <= CInt(meisaiRowNumber(meisaiRowNumber.Count - 1)) Then
                        For i = 0 To meisaiRowNumber.Count - 1
                            If row <= CInt(meisaiRowNumber(i)) Then
                                meisaiRowNumber(i) = CInt(meisaiRowNumber(i)) + 1
                            End If
                        Next
                    End If
                End If

                shtTekiyoKeyMeisai.Redraw = True
                shtTekiyoKeyMeisai.EditType = EditType.Text
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7KeyDown処理でエラーが発生しました。", ex)
            ' Both sheets are set back to repainting and text editing here, so an exception
            ' part-way through does not leave either grid frozen or read-only.
            shtTekiyoKey.Redraw = True
            shtTekiyoKey.EditType = EditType.Text
            shtTekiyoKeyMeisai.Redraw = True
            shtTekiyoKeyMeisai.EditType = EditType.Text
        End Try

    End Sub

End Class
