' Filters keystrokes, steers focus and loads cell values for the dgdMapping grid, using lookup
' tables and limits held elsewhere in the class (inputKbnList, seikyuKbnList, sJIS,
' tekiyoMaxLength, focusBackColor, DropDownListbox). KeyPress decides per active cell key whether
' a character is kept; setting e.Handled to True discards it. EnteringCell moves focus away from
' Lavender cells, which are treated as non-input cells. EnteredCell paints the focus color,
' removes three grid shortcuts and writes the row's code into the entered input cell, and
' CellNotify keeps the dropdown selection in line with the cell text. Every handler returns at
' once in design mode or once IsClosed is set, and shows any exception as an error message instead
' of passing it on.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Partial Public Class frmZaiFtSharedMappingBase
    Inherits frmZaiFwFormBase

#Region "変数"

#End Region

#Region "イベント"
    ''' <summary>
    ''' 特定のセルで半角数字しか入力させないようにする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMapping_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles dgdMapping.KeyPress
        Try
            'DesignModeの場合は処理を行わない
            If Me.DesignMode = True OrElse IsClosed Then Exit Sub

            Select Case dgdMapping.ActiveCellKey
                Case "KamokuCode" '科目コード
                    ' Digits and control keys are enforced only while the cell's IME is disabled
                    ' or off; with the IME on, any character passes here, but whitespace is still
                    ' rejected just below.
                    If dgdMapping.ActiveCell.ImeMode = ImeMode.Disable OrElse dgdMapping.ActiveCell.ImeMode = ImeMode.Off Then
                        '数字ならばとおし
                        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                            e.Handled = True
                        End If
                    End If
                    'スペースは無効
                    If Char.IsWhiteSpace(e.KeyChar) Then
                        e.Handled = True
                    End If
                Case "InputKbn_Input" '入力区分
                    ' The list is keyed by Char, so the key itself is looked up: a digit that is
                    ' not a key is swallowed, while a known digit is applied at once by selecting
                    ' that dropdown item and selecting all of the cell text.
                    If Char.IsDigit(e.KeyChar) Then
                        '一覧にない数字なら無効
                        If inputKbnList.ContainsKey(e.KeyChar) = False Then
                            e.Handled = True
                        Else
                            DropDownListboxSelect(e.KeyChar.ToString)
                            SetActiveCellAllSelect()
                        End If
                    ElseIf Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                    End If
                Case "ZeiritsuKbn_Input"
                    If Char.IsDigit(e.KeyChar) Then
                        '一覧にない数字なら無効
                        If GetZeiritsuName(GetZeiritsuKbn(e.KeyChar)) Is String.Empty Then
                            e.Handled = True
                        Else
                            DropDownListboxSelect(e.KeyChar.ToString)
                            SetActiveCellAllSelect()
                        End If
                    ElseIf Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                    End If
                Case "KazeiKbn_Input"
                    ' Here any digit or control key passes, with no check against a list.
                    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                    End If
                Case "SeikyuKbn_Input"
                    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                    End If
                Case "Tekiyo" '摘要
                    ' The summary text may hold at most two lines separated by vbCrLf, and each
                    ' line is measured in bytes with sJIS rather than in characters.
                    Dim str As String = dgdMapping.ActiveCell.Text
                    'Ctrl + Enter は改行
                    If e.KeyChar = ChrW(10) AndAlso Control.ModifierKeys = Keys.Control Then
                        ' Ctrl+Enter arrives as ChrW(10). A second line break is refused, and a
                        ' first one is refused when the bytes before the cursor exceed half of
                        ' tekiyoMaxLength minus 2; with tekiyoMaxLength 42 the limit is 20, so a
                        ' break after 22 bytes is dropped.
                        If str.IndexOf(vbCrLf) <> -1 Then
                            'すでに改行していれば無効
                            e.Handled = True
                        Else
                            'バイト数が1行の文字数を超えていれば無効
                            Dim mojisu As Integer = CType(dgdMapping.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor).CursorPosition
                            If sJIS.GetByteCount(str.Substring(0, mojisu)) > (tekiyoMaxLength - 2) / 2 Then
                                e.Handled = True
                            End If
                        End If
                        'back spaceは無効にしない
                    ElseIf (Not Char.IsControl(e.KeyChar)) Then
                        ' With two lines present, a cursor past the break index means the key goes
                        ' into the second line, so that line is checked; otherwise the first line
                        ' is. The test is >=, so typing stops once a line reaches the limit, e.g.
                        ' at 20 bytes when tekiyoMaxLength is 42.
                        If str.IndexOf(vbCrLf) <> -1 Then
                            Dim strArr() As String = Split(str, vbCrLf)
                            Dim mojisu As Integer = CType(dgdMapping.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor).CursorPosition
                            'バイト数が1行の文字数を超えていれば無効
                            If mojisu > str.IndexOf(vbCrLf) Then
                                If sJIS.GetByteCount(strArr(1)) >= (tekiyoMaxLength - 2) / 2 Then
                                    e.Handled = True
                                End If
                            Else
                                If sJIS.GetByteCount(strArr(0)) >= (tekiyoMaxLength - 2) / 2 Then
                                    e.Handled = True
                                End If
                            End If
                        Else
                            ' Single-line text may use the whole limit of tekiyoMaxLength minus 2
                            ' bytes, e.g. 40 bytes when tekiyoMaxLength is 42.
                            If sJIS.GetByteCount(str) >= (tekiyoMaxLength - 2) Then
                                e.Handled = True
                            End If
                        End If
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのキー入力時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' セルフォーカス移動前
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMapping_EnteringCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MEnteringCellEventArgs) Handles dgdMapping.EnteringCell
        Try
            'DesignModeの場合は処理を行わない
            If Me.DesignMode = True OrElse IsClosed Then Exit Sub

            ' Only the three name cells below are redirected; a Lavender cell with any other key
            ' keeps its target position.
            If dgdMapping(e.NewPosition.MRow, e.NewPosition.Column, e.NewPosition.Row).BackColor = Color.Lavender Then
                'フォーカス遷移先が入力不可能セルならばスキップする。
                Select Case dgdMapping(e.NewPosition).Key
                    Case "KamokuName"
                        ' Focus lands on the cell one column to the left in the same row.
                        e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row)
                    Case "HojoName"
                        ' If the cell to the left is disabled, focus goes one row up in that
                        ' column instead.
                        If dgdMapping(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row).Enabled = False Then
                            e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row - 1)
                        Else
                            e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row)
                        End If
                    Case "BumonName"
                        If dgdMapping(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row).Enabled = False Then
                            ' This walks up to two rows back in the left column. For example, with
                            ' the target at row 2 and the left cells at rows 2 and 1 both
                            ' disabled, focus lands at row 0.
                            If dgdMapping(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row - 1).Enabled = False Then
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row - 2)
                            Else
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row - 1)
                            End If
                        Else
                            e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row)
                        End If
                End Select
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルフォーカス移動前の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' セルフォーカス移動時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMapping_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdMapping.EnteredCell
        Try
            'DesignModeの場合は処理を行わない
            If Me.DesignMode = True OrElse IsClosed Then Exit Sub

            'プロパティが持つfocus色は使わないので、フォーカス色をセットする
            '再描画をオフにする
            dgdMapping.Redraw = False
            ' The focus color is painted only while the grid itself has focus, so entering a cell
            ' from code does not color it.
            If dgdMapping.Focused = True Then
                dgdMapping.ActiveCell.BackColor = focusBackColor
            End If

            ' These three bindings are removed every time a cell is entered, so the grid does not
            ' act on those key combinations.
            dgdMapping.Shortcuts.Remove(Keys.F4)
            dgdMapping.Shortcuts.Remove(Keys.Back Or Keys.Space Or Keys.Alt)
            dgdMapping.Shortcuts.Remove(Keys.RButton Or Keys.MButton Or Keys.Space Or Keys.Alt)

            SetFunction("")

            Dim row As Fw.Data.ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(-1)
            Dim seikyuKbnData As Fw.Data.ZaiFwSeikyuKbnData

            Select Case dgdMapping.ActiveCellKey
                Case "InputKbn_Input" '入力区分
                    ' On entry the cell is loaded with the row's stored value, and its input is
                    ' limited to one character.
                    dgdMapping.ActiveCell.Value = row.NInputKbn
                    SetCellMaxLength(1, True, Nothing, True)
                Case "ZeiritsuKbn_Input"
                    ' A null rate code leaves the cell empty; otherwise the stored code is turned
                    ' into its input number through GetZeiritsuInputNo.
                    dgdMapping.ActiveCell.Value = If(row.IsZeiritsuKbnNull() = True, Nothing, GetZeiritsuInputNo(row.ZeiritsuKbn))
                    SetCellMaxLength(1, True, Nothing, True)
                Case "KazeiKbn_Input"
                    dgdMapping.ActiveCell.Value = row.NKazeiKbn
                Case "SeikyuKbn_Input"
                    ' A null or empty billing code shows an empty cell. A code missing from
                    ' seikyuKbnList falls back to the Code of a newly created ZaiFwSeikyuKbnData.
                    If row.IsSeikyuKbnNull = True OrElse row.SeikyuKbn = String.Empty Then
                        dgdMapping.ActiveCell.Value = String.Empty
                    Else
                        Dim foundData As Fw.Data.ZaiFwSeikyuKbnData = Nothing
                        seikyuKbnData = If(seikyuKbnList.TryGetValue(row.SeikyuKbn, foundData), foundData, New Fw.Data.ZaiFwSeikyuKbnData)
                        dgdMapping.ActiveCell.Value = seikyuKbnData.Code
                    End If
                    ' Billing codes may be up to two characters, unlike the one-character category
                    ' and rate cells.
                    SetCellMaxLength(2, True, Nothing, True)
            End Select

            '前の行から遷移してきたかどうか記録
            isForward = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '再描画をオンにする
            dgdMapping.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' セルのチェックボックスの状態が変わった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMapping_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdMapping.CellNotify
        Try
            'DesignModeの場合は処理を行わない
            If Me.DesignMode = True OrElse IsClosed Then Exit Sub

            Select Case dgdMapping.ActiveCellKey
                Case "SeikyuKbn_Input"
                    ' A click while the list is open syncs its selection to the item whose Code
                    ' equals the cell text. Otherwise the selection is cleared so no unrelated
                    ' item stays highlighted.
                    If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.Click AndAlso Me.DropDownListbox.Visible = True Then
                        ' Each Code is compared as text with the cell text, so the selection
                        ' follows what is typed in the cell, not the row's stored value.
                        If seikyuKbnList.Values.Any(Function(x) x.Code.ToString() = dgdMapping.ActiveCell.Text) Then
                            DropDownListboxSelect(dgdMapping.ActiveCell.Text)
                        Else
                            DropDownListbox.SelectedItem = Nothing
                        End If
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのイベント発生時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
