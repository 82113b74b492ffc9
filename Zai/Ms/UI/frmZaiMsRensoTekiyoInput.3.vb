' Handles the events that drive the description grid dgdRensoTekiyo and its surrounding controls
' on the entry form. When the account code changes, SelectKamokuCode runs only if the control's
' internal ID differs from the stored kamokuNaibuID, and focus then moves to the checked cursor
' option or to the confirm button. The two cursor options set the grid's Enter direction, and
' KeyDown reads the same choice to pick between a column-by-column walk and a row-by-row walk over
' columns 0–6; leaving the last row with text in column 0 calls AddNewRow. The furigana handler
' collects reading text in tmpFurigana, which KeyDown copies into column 1 and then clears.
' Entering the grid on column 2 opens the tax guide, and KeyDown and the account field's GotFocus
' close it through DeleteGuide.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiMsRensoTekiyoInput
    Inherits TreePageBase2

#Region "定数"

    '機能変数用

    '税区分

#End Region

#Region "フィールド"

#End Region

#Region "科目コード処理"

    ''' <summary>
    ''' 科目コードGuideSelect時イベント処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclKamokuCode.GuideSelected
        Try
            '科目内部IDが前回と異なる場合のみ処理を行う（科目変更前確認メッセージでキャンセルした際の再処理を防ぐため）
            If (kamokuNaibuID.Equals(uclKamokuCode.GetKamokuNaibuID())) Then Exit Sub
            ' A True result from IsAllCheck ends the handler before SelectKamokuCode runs or focus
            ' changes.
            If IsAllCheck() Then Exit Sub
            '科目有効判定
            Call SelectKamokuCode()
            ' When the cursor-option panel is enabled, focus goes to whichever option is checked,
            ' so the user carries on from their current choice; otherwise it goes to the confirm
            ' button.
            If Me.pnlCursorIdoSettei.Enabled = True Then
                If Me.optCursorIdoSettei0.Checked = True Then
                    Me.optCursorIdoSettei0.Focus()
                Else
                    Me.optCursorIdoSettei1.Focus()
                End If
            Else
                Me.btnAffirmation.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードのGuideSelected処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードフォーカス離脱時イベント処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Validated
        ' Runs the same steps as the guide-selection handler when the user leaves the account
        ' field after typing. The ID comparison means that if both handlers fire for one account,
        ' only the first one processes it.
        Try
            '科目内部IDが前回と異なる場合のみ処理を行う（科目変更前確認メッセージでキャンセルした際の再処理を防ぐため）
            If (kamokuNaibuID.Equals(uclKamokuCode.GetKamokuNaibuID())) Then Exit Sub
            If IsAllCheck() Then Exit Sub
            '科目有効判定
            Call SelectKamokuCode()
            If Me.pnlCursorIdoSettei.Enabled = True Then
                If Me.optCursorIdoSettei0.Checked = True Then
                    Me.optCursorIdoSettei0.Focus()
                Else
                    Me.optCursorIdoSettei1.Focus()
                End If
            Else
                Me.btnAffirmation.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードのValidated処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードGotFocus時イベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.GotFocus
        Try
            ' Any open tax guide is closed first, before IsAllCheck, so the guide is not left open
            ' while the account field has focus; the DataSet that DeleteGuide returns is not used
            ' here.
            Me.guiKazeiKbnGuide.DeleteGuide()
            If IsAllCheck() Then Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードのGotFocus処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "カーソル移動設定処理"

    ''' <summary>
    ''' カーソル移動設定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei1.CheckedChanged, optCursorIdoSettei0.CheckedChanged
        Try
            ' Both option buttons share this handler, so it runs once for each button whose state
            ' flips. Option 1 sets the Enter direction to Right, and any other state sets it to
            ' Down. KeyDown reads the same option to choose its own path.
            If Me.optCursorIdoSettei1.Checked = True Then
                Me.dgdRensoTekiyo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Right
            Else
                Me.dgdRensoTekiyo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Down
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定のCheckedChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "摘要"

    ''' <summary>
    ''' フリガナResultStringイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs) Handles furigana.ResultString
        ' Pieces are appended across events rather than assigned, so the full reading builds up.
        ' KeyDown writes it into column 1 of the last row when that cell is empty, then resets it
        ' to an empty string.
        Try
            'フリガナを一時的に退避
            Me.tmpFurigana &= e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナのResultString処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "連想摘要シート"

    ''' <summary>
    ''' 数値コンボボックスに値を設定するためのCellNotifyEventHandlerイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdRensoTekiyo.CellNotify
        Try
            ' Only a committed combo selection is handled here; the active cell's value is copied
            ' into the cell at e.Position, so that cell holds the chosen number straight after the
            ' commit.
            If (e.Name = CellNotifyEvents.ComboBoxSelectionCommitted) Then
                Me.dgdRensoTekiyo(e.Position).Value = Me.dgdRensoTekiyo.ActiveCell.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのCellNotify処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 連想摘要シートKeyPress時イベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdRensoTekiyo.KeyPress
        Try
            '最終行
            If (Me.dgdRensoTekiyo.ActivePosition.MRow = Me.dgdRensoTekiyo.MaxMRows - 1) Then
                'アクティブ列が税区分の場合
                If Me.dgdRensoTekiyo.ActivePosition.Column = 2 Then
                    '決定ボタンにフォーカスがある場合
                    If Me.btnAffirmation.Focused = True Then
                        '消費税コード印字設定まで移動
                        For lngColumn As Integer = 3 To 5
                            ' Column 3 is tried first. For example, with column 3 disabled and
                            ' column 4 enabled, the grid moves to (last row, 4) and takes focus.
                            ' If none of columns 3–5 is enabled, nothing moves and the key is left
                            ' unhandled.
                            If Me.dgdRensoTekiyo(Me.dgdRensoTekiyo.ActivePosition.MRow, lngColumn, 0).Enabled = True Then
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.ActivePosition.MRow, lngColumn, 0)
                                Me.dgdRensoTekiyo.Focus()
                                e.Handled = True
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのKeyPress処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 連想摘要シートKeyDown時イベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdRensoTekiyo.KeyDown
        Try
            Dim ptmp As MPosition
            Dim rowIndex As Integer
            Dim columnIndex As Integer
            Dim lastRowIndex As Integer
            Dim newRow As DataSet = Nothing
            ' The row and column are taken once, before any navigation, so every later test refers
            ' to the cell where the key was pressed, even after ActivePosition changes.
            ptmp = Me.dgdRensoTekiyo.ActivePosition
            rowIndex = ptmp.MRow
            ptmp = Me.dgdRensoTekiyo.ActivePosition
            columnIndex = ptmp.Column
            '最終行を測定
            lastRowIndex = Me.dgdRensoTekiyo.MaxMRows - 1

            ' Enter and Tab are treated the same, and Shift reverses the direction; Delete is
            ' handled in the last branch.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                '編集のキャンセル
                If TypeOf (Me.dgdRensoTekiyo.ActiveCell.Editor) Is ComboBoxEditor Then
                    ' An open combo drop-down has its edit cancelled before any cursor movement.
                    If CType(Me.dgdRensoTekiyo.ActiveCell.Editor, ComboBoxEditor).DropDown = True Then
                        Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                    End If
                End If
                '税区分自由入力（Levelが一番大きな項目まで選択済）
                If columnIndex = 2 Then
                    ' On the tax column, Enter or Tab closes the guide. When the guide returns a
                    ' DataSet, the first cell of its first table sets the grid cell: an empty
                    ' string clears it, and any other text goes through SetTextToNumberEditor
                    ' after NullReplace.NStr.
                    newRow = Me.guiKazeiKbnGuide.DeleteGuide()
                    If newRow IsNot Nothing Then
                        If CStr(newRow.Tables(0).Rows(0).Item(0)).Equals(String.Empty) Then
                            Me.dgdRensoTekiyo.ActiveCell.Value = Nothing
                        Else
                            Me.dgdRensoTekiyo.SetTextToNumberEditor(NullReplace.NStr(newRow.Tables(0).Rows(0).Item(0)))
                        End If
                    End If
                End If
                ' The key is marked handled so the grid's own Enter/Tab movement does not run; the
                ' branches below move the cursor themselves through ActivePosition, KeyAction or a
                ' focus change.
                e.Handled = True

                ' Shift+Enter on the very first cell (row 0, column 0) leaves the grid backwards,
                ' landing on the checked cursor option.
                If columnIndex = 0 And rowIndex = 0 And e.Shift Then
                    '先頭項目から前へ移動した時
                    If Me.optCursorIdoSettei0.Checked Then
                        Me.optCursorIdoSettei0.Focus()
                    Else
                        Me.optCursorIdoSettei1.Focus()
                    End If
                    Exit Sub
                End If

                ' With option 1, a forward move from columns 1–6 first goes down the same column
                ' to the next enabled row, then to the top of the next column. For example, on a
                ' three-row sheet, from (1,3) it tries (2,3), then (0,4), (1,4), (2,4), and so on
                ' up to column 6.
                If Me.optCursorIdoSettei1.Checked = True Then
                    If columnIndex = 1 Or columnIndex = 2 _
                        Or columnIndex = 3 Or columnIndex = 4 Or columnIndex = 5 Or columnIndex = 6 Then
                        If Not e.Shift Then
                            '次に進む
                            Dim bolMove As Boolean
                            bolMove = False
                            '次行で進める
                            If Not rowIndex = Me.dgdRensoTekiyo.MaxMRows - 1 Then
                                For lngRow As Integer = rowIndex + 1 To Me.dgdRensoTekiyo.MaxMRows - 1
                                    If Me.dgdRensoTekiyo(lngRow, columnIndex, 0).Enabled Then
                                        Me.dgdRensoTekiyo.ActivePosition = New MPosition(lngRow, columnIndex, 0)
                                        bolMove = True
                                        Exit For
                                    End If
                                Next
                            End If
                            '次列以降で進める 
                            If bolMove = False Then
                                For lngColumn As Integer = columnIndex + 1 To 6
                                    For lngRow As Integer = 0 To Me.dgdRensoTekiyo.MaxMRows - 1
                                        If Me.dgdRensoTekiyo(lngRow, lngColumn, 0).Enabled Then
                                            ' When IsKariukeKaribaraiShohizeiNaibuID is False and
                                            ' column 4 of the starting row equals InputKbnZeiGai,
                                            ' the starting row is skipped in every later column,
                                            ' so that row's remaining cells are passed over.
                                            If IsKariukeKaribaraiShohizeiNaibuID() = False Then
                                                If Me.dgdRensoTekiyo(rowIndex, 4, 0).Text.Equals(InputKbnZeiGai) AndAlso lngRow = rowIndex Then
                                                    Continue For
                                                End If
                                            End If
                                            Me.dgdRensoTekiyo.ActivePosition = New MPosition(lngRow, lngColumn, 0)
                                            bolMove = True
                                            Exit For
                                        End If
                                    Next
                                    If bolMove = True Then
                                        Exit For
                                    End If
                                Next
                            End If

                            ' No enabled cell is left ahead. A row is added only when leaving the
                            ' last row with non-blank text in column 0; otherwise focus leaves for
                            ' the confirm button.
                            If bolMove = False Then
                                'タブ済みなら、最終行に摘要のデータが存在したらデータ行追加
                                If rowIndex = lastRowIndex AndAlso Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                    ' 新しい行の追加
                                    Call AddNewRow()
                                Else
                                    Me.btnAffirmation.Focus()
                                End If
                            End If
                            Exit Sub
                        End If
                    End If

                    ' On the last row, only a forward move from column 0 gets here, because
                    ' forward moves from columns 1–6 have already exited. With text in column 0 a
                    ' new row is added; otherwise focus goes to the confirm button.
                    If rowIndex = lastRowIndex AndAlso Not e.Shift Then
                        If rowIndex = lastRowIndex AndAlso Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                            ' 新しい行の追加
                            Call AddNewRow()
                            Exit Sub
                        End If
                        If columnIndex = 0 Then

                            Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                            ' 摘要にデータがある行をセット
                            If Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                ' 摘要に0バイト文字時
                                If String.Empty.Equals(Me.dgdRensoTekiyo(rowIndex, 1, 0).Text) Then
                                    ' フリガナにカレントセルの値を設定
                                    Me.dgdRensoTekiyo(rowIndex, 1, 0).Text = tmpFurigana : tmpFurigana = String.Empty 'フリガナ全クリア
                                End If
                                ' 新しい行の追加
                                Call AddNewRow()
                            Else
                                Me.btnAffirmation.Focus()
                            End If
                        Else
                            Me.btnAffirmation.Focus()
                        End If
                        Exit Sub

                    End If

                    ' Under option 1, Shift from columns 3–6 searches upward in the same column,
                    ' then scans each earlier column from the bottom row up, stopping at column 2.
                    ' For example, from (0,4) it tries (last,3) … (0,3), then column 2. If nothing
                    ' is enabled, the cursor stays where it is.
                    If columnIndex = 3 OrElse columnIndex = 4 OrElse columnIndex = 5 OrElse columnIndex = 6 Then
                        If e.Shift Then
                            Dim bMove As Boolean
                            bMove = False
                            For cnt As Integer = rowIndex - 1 To 0 Step -1
                                If Me.dgdRensoTekiyo(cnt, columnIndex, 0).Enabled Then
                                    Me.dgdRensoTekiyo.ActivePosition = New MPosition(cnt, columnIndex, 0)
                                    bMove = True
                                    Exit For
                                End If
                            Next
                            If Not bMove Then
                                For col As Integer = columnIndex - 1 To 2 Step -1
                                    For row As Integer = Me.dgdRensoTekiyo.MaxMRows - 1 To 0 Step -1
                                        If Me.dgdRensoTekiyo(row, col, 0).Enabled Then
                                            Me.dgdRensoTekiyo.ActivePosition = New MPosition(row, col, 0)
                                            bMove = True
                                            Exit For
                                        End If
                                    Next
                                    If bMove = True Then
                                        Exit For
                                    End If
                                Next
                            End If
                            Exit Sub
                        End If
                    End If

                    ' The remaining option-1 cases are Shift from columns 1–2 and forward moves
                    ' from column 0 above the last row. Shift on row 0 jumps to the last row of
                    ' the previous column; for example, (0,2) goes to (MaxMRows-1, 1). Otherwise
                    ' the grid's Left or Right action runs.
                    If rowIndex = 0 AndAlso e.Shift = True Then
                        Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, columnIndex - 1, 0)
                        Exit Sub
                    Else
                        If e.Shift Then
                            Me.dgdRensoTekiyo.KeyAction(MKeyAction.Left)
                        Else
                            Me.dgdRensoTekiyo.KeyAction(MKeyAction.Right)
                        End If
                    End If
                    Exit Sub
                End If

                '最終行で次の入力可能な列へ進める
                If rowIndex = lastRowIndex AndAlso Not e.Shift Then
                    ' Option-0 path on the last row: each column steps right to the next enabled
                    ' cell in the same row. When none is left, the row is finished, and a row is
                    ' added if column 0 has text; otherwise focus goes to the confirm button. From
                    ' column 1, only columns 2–5 are tested.
                    If columnIndex = 1 Or columnIndex = 2 _
                        Or columnIndex = 3 Or columnIndex = 4 Or columnIndex = 5 Or columnIndex = 6 Then
                        If columnIndex = 1 Then
                            If Not Me.dgdRensoTekiyo(rowIndex, 2, 0).Enabled AndAlso Not Me.dgdRensoTekiyo(rowIndex, 3, 0).Enabled _
                                AndAlso Not Me.dgdRensoTekiyo(rowIndex, 4, 0).Enabled AndAlso Not Me.dgdRensoTekiyo(rowIndex, 5, 0).Enabled Then
                                Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                                If Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                    ' 新しい行の追加
                                    Call AddNewRow()
                                Else
                                    Me.btnAffirmation.Focus()
                                End If
                            Else
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 2, 0)
                            End If
                        ElseIf columnIndex = 2 Then
                            If Not Me.dgdRensoTekiyo(rowIndex, 3, 0).Enabled AndAlso Not Me.dgdRensoTekiyo(rowIndex, 4, 0).Enabled _
                                AndAlso Not Me.dgdRensoTekiyo(rowIndex, 5, 0).Enabled Then
                                If Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                    ' 新しい行の追加
                                    Call AddNewRow()
                                Else
                                    Me.btnAffirmation.Focus()
                                End If
                            ElseIf Me.dgdRensoTekiyo(rowIndex, 3, 0).Enabled Then
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 3, 0)
                            ElseIf Me.dgdRensoTekiyo(rowIndex, 4, 0).Enabled Then
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 4, 0)
                            Else
                                ' This branch is reached only when column 5 is the one enabled
                                ' cell among columns 3–5.
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 5, 0)
                            End If
                        ElseIf columnIndex = 3 Then
                            If Not Me.dgdRensoTekiyo(rowIndex, 4, 0).Enabled AndAlso Not Me.dgdRensoTekiyo(rowIndex, 5, 0).Enabled Then
                                Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                                If Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                    ' 新しい行の追加
                                    Call AddNewRow()
                                Else
                                    Me.btnAffirmation.Focus()
                                End If
                            ElseIf Me.dgdRensoTekiyo(rowIndex, 4, 0).Enabled Then
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 4, 0)
                            Else
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 5, 0)
                            End If
                        ElseIf columnIndex = 4 Then
                            If Not Me.dgdRensoTekiyo(rowIndex, 5, 0).Enabled Then
                                Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                                If Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                    ' 新しい行の追加
                                    Call AddNewRow()
                                Else
                                    Me.btnAffirmation.Focus()
                                End If
                            Else
                                Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                                ' Column 5 is enabled, but when IsKariukeKaribaraiShohizeiNaibuID
                                ' is False and this row's column 4 equals InputKbnZeiGai, it is
                                ' skipped and a row is added directly, without the column 0 text
                                ' check used by the other branches.
                                If IsKariukeKaribaraiShohizeiNaibuID() = False AndAlso Me.dgdRensoTekiyo(rowIndex, 4, 0).Text.Equals(InputKbnZeiGai) Then
                                    ' 新しい行の追加
                                    Call AddNewRow()
                                Else
                                    Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 5, 0)
                                End If
                            End If
                        ElseIf columnIndex = 5 Then
                            Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                            ' Column 6 gets the cursor when it is enabled; otherwise the row ends
                            ' in the same way as the other columns.
                            If Not Me.dgdRensoTekiyo(rowIndex, 6, 0).Enabled Then
                                If Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                    ' 新しい行の追加
                                    Call AddNewRow()
                                Else
                                    Me.btnAffirmation.Focus()
                                End If
                            Else
                                Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 6, 0)
                            End If
                        ElseIf columnIndex = 6 Then
                            Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                            If Not Trim(Me.dgdRensoTekiyo(rowIndex, 0, 0).Text) = String.Empty Then
                                ' 新しい行の追加
                                Call AddNewRow()
                            Else
                                Me.btnAffirmation.Focus()
                            End If
                        End If
                        Exit Sub
                    End If
                End If

                ' For the remaining option-0 moves, the grid's NextCell and PrevCell actions do
                ' the stepping. The exception is Shift from column 4 under the same InputKbnZeiGai
                ' condition, which goes straight back to column 2 and passes over column 3.
                If e.Shift Then
                    If columnIndex = 4 AndAlso IsKariukeKaribaraiShohizeiNaibuID() = False AndAlso Me.dgdRensoTekiyo(rowIndex, 4, 0).Text.Equals(InputKbnZeiGai) Then
                        Me.dgdRensoTekiyo.ActivePosition = New MPosition(rowIndex, 2, 0)
                    Else
                        Me.dgdRensoTekiyo.KeyAction(MKeyAction.PrevCell)
                    End If
                Else
                    Me.dgdRensoTekiyo.KeyAction(MKeyAction.NextCell)
                End If
            ElseIf e.KeyCode = Keys.Delete Then
                ' Delete clears column 6 at any time, but clears column 5 only when column 2 of
                ' the row has no value. Value is set to Nothing between two StartEditCancel
                ' actions, so no edit session is open when the cell is cleared.
                If (columnIndex = 5 AndAlso Me.dgdRensoTekiyo(rowIndex, 2, 0).Value Is Nothing) OrElse columnIndex = 6 Then
                    Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                    Me.dgdRensoTekiyo(rowIndex, columnIndex, 0).Value = Nothing
                    Me.dgdRensoTekiyo.KeyAction(MKeyAction.StartEditCancel)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのKeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub dgdRensoTekiyo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdRensoTekiyo.Enter
        Try
            ' Set on entry so the active cell stays highlighted even when focus later moves to
            ' another control.
            Me.dgdRensoTekiyo.KeepHighlighted = True
            '機能設定
            uclBaseFunction.F6Enabled = True
            ' The F6–F8 and Shift+F8 keys are enabled and labelled each time the grid is entered;
            ' nothing here disables them again.
            uclBaseFunction.F6KeyText = F6Text
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F7KeyText = F7Text
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.F8KeyText = F8Text
            uclBaseFunction.SF8Enabled = True
            uclBaseFunction.SF8KeyText = SF8Text
            '税区分列の時、案内を出す
            If Me.dgdRensoTekiyo.ActivePosition.Column = 2 AndAlso Me.isKazeiKbnGuideDisplay Then
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF2KeyText = SF2Text
                uclBaseFunction.SF3Enabled = True
                uclBaseFunction.SF3KeyText = SF3Text
                ' The guide is attached to the active cell before DisplayGuide, so it opens on the
                ' tax cell being entered. SF2 and SF3 are enabled only in this case. KeyDown on
                ' column 2 and the account field's GotFocus close the guide again.
                Me.guiKazeiKbnGuide.TargetMRowSheetPosition = Me.dgdRensoTekiyo.ActivePosition
                Me.guiKazeiKbnGuide.DisplayGuide()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
