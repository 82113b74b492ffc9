' Drives editing of the sub-account grid dgdHojoKamoku by reacting to its focus, edit and
' cell-leave events and to the close of the tax-classification guide. Entering cells switches
' function keys on or off and records the cell's prior value in hojoCode or kazeiKbn. Leaving an
' edit validates the code and name columns and runs CallShohizeiKbnLogic for column 4, reverting
' to the recorded value on error. Leaving a cell steers the cursor from column 4 according to
' optCursorIdoSettei1, and value changes keep the hojoKamokuData table in step with an edited
' code. The shared flag isNoSet is raised while this code itself sets values or moves the cursor,
' so the other handlers skip their work; hasPageUpdate marks the page as changed.
Option Strict On
Option Explicit On

Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "コントロール宣言"

#End Region

#Region "定数定義"

#End Region

#Region "メンバー変数宣言"

#End Region

#Region "補助科目シートイベント"

    ''' <summary>
    ''' 補助科目シートのEnter処理です。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の値</param>
    ''' <remarks></remarks>
    Private Sub dgdHojoKamoku_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dgdHojoKamoku.Enter

        ' Only highlighting and function-key state change here; no cell data is read or written.
        Try
            '選択セル表示
            dgdHojoKamoku.KeepHighlighted = True

            '過去の年度ではない場合のみ
            If Not IsPastNoEdit Then
                '行追加キーの表示
                uclBaseFunction.F6KeyText = F6Text
                ' The row-add key is offered only when IsPastNoEdit is False; otherwise F6 keeps
                ' whatever state it already had.
                uclBaseFunction.F6Enabled = True
            End If

            'ヘッダー行ではない場合のみ
            If dgdHojoKamoku.ActivePosition.MRow <> 0 Then
                '新規行ではない場合のみ
                If dgdHojoKamoku.ActivePosition.MRow <> -1 Then
                    '行削除・行クリアキーの表示
                    SetEnabledF7F8Function(True)
                End If
            End If
            'ガイドキーの表示
            SetEnabledHojoFunction(True)

            ' Column 2 and column 4 each get their own key, and column 4 also opens the
            ' tax-classification guide as soon as the grid gains focus there.
            Select Case dgdHojoKamoku.ActivePosition.Column
                Case 2
                    '禁則割キーの表示
                    SetEnabledKintoWariFunction(True)
                Case 4
                    'ガイドキーの表示
                    SetEnabledGuideFunction(True)
                    '課税区分ガイドの起動
                    Me.guiKazeiKbnGuide.DisplayGuide()
            End Select

        Catch ex As Exception
            ' Errors are reported but not rethrown, so the focus change itself still completes.
            ShowErrorMessage("補助科目シートのEnter処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 補助科目シートのLeave処理です。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の値</param>
    ''' <remarks></remarks>
    Private Sub dgdHojoKamoku_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgdHojoKamoku.Leave

        Dim targetColumn As Integer
        Dim targetMRow As Integer

        Try
            ' The position is captured before the isNoSet check, but it is only used after that
            ' check passes.
            targetMRow = dgdHojoKamoku.ActivePosition.MRow
            targetColumn = dgdHojoKamoku.ActivePosition.Column

            ' データの設定中の場合は処理を終了
            If isNoSet = True Then
                ' While isNoSet is True, the highlight, guide and keys are left as they are, so
                ' code that moves focus programmatically does not tear down the column 4 guide.
                Exit Sub
            End If

            '選択セル表示
            dgdHojoKamoku.KeepHighlighted = False
            'ラインカラー表示の制御
            SetEnabledGridLineFunction(False)

            '課税区分ガイドの終了
            Me.guiKazeiKbnGuide.DeleteGuide()

            'ガイドキーの表示
            SetEnabledHojoFunction(False)
            '禁則割キーの表示
            SetEnabledKintoWariFunction(False)
            'ガイドキーの表示
            SetEnabledGuideFunction(False)

            '入力区分が税外の時のみ
            If dgdHojoKamoku.ActivePosition.Column = 7 _
                AndAlso dgdHojoKamoku(targetMRow, 7, 0).Text.Equals(InputKbnZeiGai) Then

                '入力区分の有無による制御
                SetInPutKbnZeigai(targetMRow, targetColumn)
            End If
        Catch ex As Exception
            ' As in the other handlers, the failure is shown to the user and the event is not
            ' cancelled.
            ShowErrorMessage("補助科目シートのLeave処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 補助科目シートのEnterEdit処理です。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の値</param>
    ''' <remarks></remarks>
    Private Sub dgdHojoKamoku_EnterEdit(ByVal sender As Object, _
                    ByVal e As GrapeCity.Win.ElTabelle.MEnterEditEventArgs) Handles dgdHojoKamoku.EnterEdit

        Dim targetColumn As Integer
        Dim targetMRow As Integer

        Try
            'セルにエラーが発生している場合エラー解除
            If dgdHojoKamoku.Controller.IsCellError(dgdHojoKamoku.ActivePosition) Then
                ' LeaveEdit marks invalid cells with SetCellError; re-entering edit clears that
                ' mark so the user starts from a neutral cell.
                dgdHojoKamoku.Controller.ClearCellError(dgdHojoKamoku.ActivePosition)
            End If

            '補助科目カナ初期化
            tmpFurigana = String.Empty
            ' tmpFurigana is emptied at each edit start; SettleHojoSheetFocusLost later copies its
            ' value into an empty kana cell.
            targetMRow = dgdHojoKamoku.ActivePosition.MRow
            targetColumn = dgdHojoKamoku.ActivePosition.Column

            Select Case targetColumn
                ' The value of column 4 before editing is kept in kazeiKbn so LeaveEdit and
                ' guiKazeiKbnGuide_GuideClose can put it back when the tax logic rejects the new
                ' value.
                Case 4
                    '課税区分
                    kazeiKbn = dgdHojoKamoku(targetMRow, targetColumn, 0).Text
            End Select
        Catch ex As Exception
            ShowErrorMessage("補助科目シートのEnterEdit処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 補助科目シートのEnteredCell処理です。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の値</param>
    ''' <remarks></remarks>
    Private Sub dgdHojoKamoku_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles dgdHojoKamoku.EnteredCell

        Dim targetColumn As Integer
        Dim targetMRow As Integer

        Try
            targetMRow = dgdHojoKamoku.ActivePosition.MRow
            targetColumn = dgdHojoKamoku.ActivePosition.Column

            ' hojoCode holds the code as it was when the cell was entered; LeaveEdit restores it
            ' on error and CellValueChanged uses it as the old key to find the table row.
            If targetColumn = 0 Then
                '補助科目コード
                hojoCode = dgdHojoKamoku(targetMRow, targetColumn, 0).Text
            End If

            ' Row 0 is handled as the header row, so the row-delete and row-clear keys are
            ' disabled there and enabled on every other row.
            If targetMRow = 0 Then
                '補助科目ヘッダー
                'F7,F8キー無効
                SetEnabledF7F8Function(False)
            Else
                SetEnabledF7F8Function(True)
            End If

            ' The key for column 2 is on only while column 2 is active, so moving to any other
            ' column turns it off again.
            If targetColumn = 2 Then
                '禁則割キーの表示
                SetEnabledKintoWariFunction(True)
            Else
                SetEnabledKintoWariFunction(False)
            End If

            If targetColumn = 4 Then

                'ガイドキーの表示
                SetEnabledGuideFunction(True)

                '課税区分ガイドの起動
                Me.guiKazeiKbnGuide.TargetMRowSheetPosition = dgdHojoKamoku.ActivePosition
                ' The guide is given the active position before it is displayed, so its selection
                ' is tied to this row.
                Me.guiKazeiKbnGuide.DisplayGuide()
            End If

        Catch ex As Exception
            ShowErrorMessage("補助科目シートのEnteredCell処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 補助科目シートのLeaveEdit処理です。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の値</param>
    ''' <remarks></remarks>
    Private Sub dgdHojoKamoku_LeaveEdit(ByVal sender As Object, _
                    ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdHojoKamoku.LeaveEdit

        Dim targetColumn As Integer
        Dim targetMRow As Integer
        Dim cellPosition As GrapeCity.Win.ElTabelle.MPosition
        Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        Try
            ' For column 4 the guide is closed before the isNoSet check, so it is removed even
            ' while data is being set programmatically.
            targetMRow = dgdHojoKamoku.ActivePosition.MRow
            targetColumn = dgdHojoKamoku.ActivePosition.Column

            '課税区分列はガイドの終了処理を先に行う
            If targetColumn = 4 Then
                'ガイドキーの表示
                SetEnabledGuideFunction(False)

                '課税区分ガイドの終了
                Me.guiKazeiKbnGuide.DeleteGuide()
            End If

            ' データの設定中の場合は処理を終了
            If isNoSet = True Then
                Exit Sub
            End If

            ' Column 0 rule: on a non-header row, a code that is blank after trimming trailing
            ' spaces is rejected when the name column holds text, e.g. code "  " with name "Cash"
            ' fails.
            If targetColumn = 0 Then
                '補助科目コード

                '補助科目コードが空白で補助科目名が入力されている場合
                If targetMRow <> 0 _
                    AndAlso dgdHojoKamoku.ActiveCell.Text.TrimEnd.Equals(String.Empty) _
                    AndAlso Not dgdHojoKamoku(targetMRow, 1, 0).Text.Equals(String.Empty) Then

                    ' The error pattern used throughout is: mark the cell, keep focus in the grid,
                    ' show the message, restore the old value, then cancel the edit leave.
                    cellPosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 0, 0)
                    dgdHojoKamoku.Controller.SetCellError(cellPosition)
                    dgdHojoKamoku.Focus()

                    '補助科目コードのエラーメッセージを表示する。
                    ShowMessage(Me.UserContext, MsgHojoCode)

                    '元に戻す
                    dgdHojoKamoku.ActiveCell.Text = hojoCode

                    ' Cancelling keeps the editor on this cell; isActiveErr is raised only when
                    ' MoveStatus is -1, and it stays False for other moves.
                    e.Cancel = True
                    If e.MoveStatus = -1 Then
                        isActiveErr = True
                    End If
                    Exit Sub
                Else
                    isActiveErr = False

                    ' IsHojoKamokuCheck is called only after the blank check passes; a True result
                    ' is reported with the duplicate-code message and the code reverts to
                    ' hojoCode.
                    If IsHojoKamokuCheck(targetMRow) Then
                        cellPosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 0, 0)
                        dgdHojoKamoku.Controller.SetCellError(cellPosition)
                        dgdHojoKamoku.Focus()

                        'メッセージボックスに"補助科目コードが重複しています。"を表示し
                        ShowMessage(Me.UserContext, MsgDuplicationHojoCode)

                        '元に戻す
                        dgdHojoKamoku.ActiveCell.Text = hojoCode

                        e.Cancel = True
                        If e.MoveStatus = -1 Then
                            isActiveErr = True
                        End If
                        Exit Sub
                    Else
                        isActiveErr = False

                        '各拡張ボタン押下制御(表示)
                        SetEnabledKakuchoHojo(True)
                    End If
                End If
            End If

            ' Column 1 rule mirrors column 0: a non-empty name on a non-header row with a blank
            ' code is rejected, with the error marked on the name cell; the typed name is not
            ' reverted here.
            If targetColumn = 1 Then
                '補助科目名
                If targetMRow <> 0 AndAlso Not dgdHojoKamoku.ActiveCell.Text.Equals(String.Empty) _
                    AndAlso dgdHojoKamoku(targetMRow, 0, 0).Text.TrimEnd.Equals(String.Empty) Then

                    cellPosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 1, 0)
                    dgdHojoKamoku.Controller.SetCellError(cellPosition)
                    dgdHojoKamoku.Focus()
                    '補助科目コードのエラーメッセージを表示する。
                    ShowMessage(Me.UserContext, MsgHojoCode)

                    e.Cancel = True
                    If e.MoveStatus = -1 Then
                        isActiveErr = True
                    End If
                    Exit Sub
                Else
                    isActiveErr = False
                End If
            End If

            ' The new column 4 value is checked by CallShohizeiKbnLogic: Code 0 applies the result
            ' through SetShohizeiKbnLogic, and Code 1 reverts to kazeiKbn and cancels. Any other
            ' Code leaves the cell as typed without cancelling.
            If targetColumn = 4 Then
                '課税区分を取得
                outputData = Me.CallShohizeiKbnLogic(targetMRow, UIUtil.GetCellValue(dgdHojoKamoku.ActiveCell))

                If outputData.Code = 0 Then
                    'ロジック呼出
                    SetShohizeiKbnLogic(targetMRow, outputData, UIUtil.GetCellValue(dgdHojoKamoku.ActiveCell))
                    e.Cancel = False
                    isActiveErr = False
                ElseIf outputData.Code = 1 Then
                    'エラーセル設定
                    cellPosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 4, 0)
                    dgdHojoKamoku.Controller.SetCellError(cellPosition)
                    dgdHojoKamoku.Focus()
                    'ロジック内でエラーの時
                    ShowMessage(Me.UserContext, MsgSyohizeiKazeiKbn)
                    dgdHojoKamoku.ActiveCell.Text = Me.kazeiKbn
                    e.Cancel = True
                    If e.MoveStatus = -1 Then
                        isActiveErr = True
                    End If
                    Exit Sub
                End If
            End If

            If targetColumn = 2 Then
                ' 内容を左寄せに設定する
                dgdHojoKamoku(targetMRow, 2, 0).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Left
            End If
        Catch ex As Exception
            ShowErrorMessage("補助科目シートのLeaveEdit処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 補助科目シートのLeaveCell処理です。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の値</param>
    ''' <remarks></remarks>
    Private Sub dgdHojoKamoku_LeaveCell(ByVal sender As Object, _
                    ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdHojoKamoku.LeaveCell

        Dim targetColumn As Integer
        Dim targetMRow As Integer
        Dim isRowLeave As Boolean
        Dim isRowLeaveClose As Boolean

        Try
            '共通処理として、カレントのMPosition取得
            Dim curMPosition = dgdHojoKamoku.ActivePosition
            targetMRow = curMPosition.MRow
            targetColumn = curMPosition.Column

            '科目コードのエラーがある場合
            If Me.uclKamokuCode.IsError Then
                ' While the account-code control reports an error, the grid cursor may not move at
                ' all.
                e.Cancel = True
                Return
            End If

            ' データの設定中の場合は入力区分の制御のみ行う
            If isNoSet = True Then

                ' During programmatic setting only the input-category control runs; no cursor
                ' steering or guide cleanup happens.
                SetInPutKbnZeigai(dgdHojoKamoku.ActivePosition.MRow, dgdHojoKamoku.ActivePosition.Column)

                Return
            End If

            ' 滞在位置のMPositionのグループ保存
            Dim tmpNewPosition = e.NewPosition

            '課税区分処理のみカーソル移動の制御
            If targetColumn = 4 Then
                ' Cursor steering applies only when leaving column 4 with MoveStatus -1,
                ' KintoWariMaxByte or 13; every other move keeps the grid's own NewPosition.
                If e.MoveStatus = -1 _
                    OrElse e.MoveStatus = KintoWariMaxByte _
                    OrElse e.MoveStatus = 13 Then
                    'オプションボタンオンの場合は、次の行にカーソル移動可能子を制御
                    If Me.optCursorIdoSettei1.Checked Then
                        '最終行への移動の場合
                        If e.NewPosition.MRow = dgdHojoKamoku.MaxMRows - 1 Then
                            ' A move into the last row (MaxMRows - 1) from the header, or from row
                            ' 1 while optSpaceHojoShiyoKbn0 is checked, is treated as a backward
                            ' move.
                            If targetMRow = 0 Then
                                '対象行がヘッダーの場合
                                GoTo MOVE_PREV
                            End If
                            If (targetMRow = 1) AndAlso (Me.optSpaceHojoShiyoKbn0.Checked) Then
                                '2行目で空白補助使用区分0が選択されている場合
                                GoTo MOVE_PREV
                            End If
                        End If
                        '前の行への移動の場合
                        If Not (e.NewPosition.MRow >= targetMRow OrElse targetMRow = dgdHojoKamoku.MaxMRows - 1) _
                            OrElse (e.NewPosition.MRow < targetMRow _
                                AndAlso 4 = e.NewPosition.Column _
                                AndAlso targetMRow = dgdHojoKamoku.MaxMRows - 1) Then
' The backward branch runs when the target row is above the current row and the current row is not
' the last, or when the current row is the last and the target is column 4 above it.
MOVE_PREV:
                            ' Backward from the header, or from row 1 under optSpaceHojoShiyoKbn0,
                            ' wraps to column 3 of the last row; otherwise the cursor goes up one
                            ' row in column 4, e.g. from row 5 to (4, 4).
                            If targetMRow = 0 OrElse _
                                (targetMRow = 1 AndAlso Me.optSpaceHojoShiyoKbn0.Checked) Then
                                e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(dgdHojoKamoku.MaxMRows - 1, 3, 0)
                            Else
                                e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow - 1, 4, 0)
                            End If

                        Else
                            ' Forward from the last row searches columns 5 to 9, each from row 0
                            ' down, for the first enabled, activatable cell in a visible row, e.g.
                            ' column 5 of row 0 wins over column 5 of row 3. If none is found,
                            ' focus goes to btnBaseAffirmation.
                            If targetMRow = dgdHojoKamoku.MaxMRows - 1 Then
                                isRowLeave = False
                                For i = 5 To 9
                                    For j As Integer = 0 To dgdHojoKamoku.MaxMRows - 1

                                        If dgdHojoKamoku(j, i, 0).Enabled AndAlso _
                                            dgdHojoKamoku(j, i, 0).CanActivate AndAlso _
                                            Not dgdHojoKamoku.GetMRow(j).Hidden Then

                                            e.NewPosition = _
                                                New GrapeCity.Win.ElTabelle.MPosition(j, i, 0)
                                            isRowLeave = True
                                            Exit For
                                        End If
                                    Next

                                    If isRowLeave Then
                                        Exit For
                                    End If
                                Next

                                If isRowLeave = False Then
                                    btnBaseAffirmation.Focus()
                                End If
                            Else
                                ' Forward from any other row moves down one row and stays in
                                ' column 4.
                                e.NewPosition = _
                                    New GrapeCity.Win.ElTabelle.MPosition(targetMRow + 1, 4, 0)
                            End If
                        End If
                    Else
                        ' 滞在位置グループと比較して、前の列への移動ならば
                        If tmpNewPosition.Column < targetColumn Then

                            '課税区分の場合
                            If e.NewPosition.MRow = targetMRow Then
                                '行番号が同じ場合は、補助科目カナのセルに遷移させる
                                e.NewPosition = _
                                    New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 3, 0)
                                ' With optCursorIdoSettei1 unchecked, a move to a lower column on
                                ' the same row goes to the kana cell in column 3. It jumps past
                                ' the forward search to the guide cleanup.
                                GoTo LEAVECELL
                            End If
                        End If

                        ' Otherwise the cursor goes to the first enabled cell among columns 5 to 9
                        ' of the same row, e.g. column 6 when column 5 is disabled.
                        isRowLeaveClose = False
                        For i = 5 To 9
                            If dgdHojoKamoku(targetMRow, i, 0).Enabled Then
                                e.NewPosition = _
                                    New GrapeCity.Win.ElTabelle.MPosition(targetMRow, i, 0)
                                isRowLeaveClose = True
                                Exit For
                            End If
                        Next

                        ' When none of columns 5 to 9 is enabled, the last row sends focus to
                        ' btnBaseAffirmation and any other row goes to column 0 of the next row.
                        If isRowLeaveClose = False Then
                            If targetMRow = dgdHojoKamoku.MaxMRows - 1 Then
                                btnBaseAffirmation.Focus()
                            Else
                                e.NewPosition = _
                                    New GrapeCity.Win.ElTabelle.MPosition(targetMRow + 1, 0, 0)
                            End If
                        End If
                    End If
                End If
            End If
LEAVECELL:
            ' Leaving column 4 by any path, including the jump from the same-row case, closes the
            ' guide and turns its key off.
            If targetColumn = 4 Then
                'ガイドキーの表示
                SetEnabledGuideFunction(False)
                '課税区分ガイドの終了
                Me.guiKazeiKbnGuide.DeleteGuide()
            End If

            ' 入力区分が税外の場合
            If dgdHojoKamoku.ActivePosition.Column = 7 AndAlso dgdHojoKamoku.ActiveCell.Text.Equals(InputKbnZeiGai) Then
                ' When the active column 7 holds InputKbnZeiGai, SetInPutKbnZeigai runs, and a
                ' disabled target cell is replaced based on MoveStatus.
                SetInPutKbnZeigai(dgdHojoKamoku.ActivePosition.MRow, dgdHojoKamoku.ActivePosition.Column)

                If Not dgdHojoKamoku(e.NewPosition.MRow, e.NewPosition.Column, e.NewPosition.Row).Enabled Then
                    ' KintoWariMaxByte sends the cursor to column 0 of the row below the target,
                    ' and 13 sends it to column 4 of the target row; other statuses keep the
                    ' disabled target.
                    If e.MoveStatus.Equals(CType(KintoWariMaxByte, GrapeCity.Win.ElTabelle.MoveStatus)) Then
                        e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(e.NewPosition.MRow + 1, 0, 0)
                    ElseIf e.MoveStatus.Equals(CType(13, GrapeCity.Win.ElTabelle.MoveStatus)) Then
                        e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(e.NewPosition.MRow, 4, 0)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("補助科目シートのLeaveCell処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 補助科目シートのLeave処理に係わる
    ''' 補助科目名とカナのちょっとした自動コピーを処理する
    ''' </summary>
    ''' <param name="targetPosition"></param>
    ''' <remarks></remarks>
    Private Sub SettleHojoSheetFocusLost(ByVal targetPosition As GrapeCity.Win.ElTabelle.MPosition)
        ' Called only from CellValueChanged with the active position; it derives the long name and
        ' kana from the name columns of the same row.
        Dim cellHojoKamokuMei, cellHojoKamokuMeiKana As GrapeCity.Win.ElTabelle.MCell
        Dim cellHojoKamokuLongName As GrapeCity.Win.ElTabelle.MCell

        '補助科目名
        cellHojoKamokuMei = dgdHojoKamoku(targetPosition.MRow, 1, 0)
        '補助科目長名
        cellHojoKamokuLongName = dgdHojoKamoku(targetPosition.MRow, 2, 0)
        '補助科目カナ
        cellHojoKamokuMeiKana = dgdHojoKamoku(targetPosition.MRow, 3, 0)


        If targetPosition.Column = 1 Then
            ' The name's size is measured in Shift_JIS bytes, where a full-width character counts
            ' as two, e.g. six full-width characters give 12 bytes. A name within
            ' HyojiKamokuSetKetasu overwrites the long name via GetKintoWariText.
            If System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(cellHojoKamokuMei.Text) <= HyojiKamokuSetKetasu Then
                cellHojoKamokuLongName.Text = GetKintoWariText(cellHojoKamokuMei.Text)
            ElseIf String.Empty.Equals(cellHojoKamokuLongName.Text) Then
                ' A longer name fills the long name only when the long name is empty, using the
                ' first HyojiKamokuSetKetasu bytes of the name through MidB.
                cellHojoKamokuLongName.Text = Jalnorex.Ixvorio.Framework.Library.Strings.MidB(cellHojoKamokuMei.Text, 1, HyojiKamokuSetKetasu)
            End If
            ' The kana is filled from tmpFurigana only while the kana cell is empty, so a kana the
            ' user typed is never overwritten.
            If String.Empty.Equals(cellHojoKamokuMeiKana.Text) AndAlso Not String.Empty.Equals(cellHojoKamokuMei.Text) Then
                cellHojoKamokuMeiKana.Text = tmpFurigana
            End If

        ElseIf targetPosition.Column = 2 Then
            ' Editing the long name fills only an empty kana, and only when the long name is
            ' non-empty.
            If String.Empty.Equals(cellHojoKamokuMeiKana.Text) AndAlso Not String.Empty.Equals(cellHojoKamokuLongName.Text) Then
                cellHojoKamokuMeiKana.Text = tmpFurigana
            End If

        End If
    End Sub


    ''' <summary>
    ''' 補助科目シートのCellValueChanged処理です。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の値</param>
    ''' <remarks></remarks>
    Private Sub dgdHojoKamoku_CellValueChanged(ByVal sender As Object, _
                    ByVal e As GrapeCity.Win.ElTabelle.MCellValueChangedEventArgs) Handles dgdHojoKamoku.CellValueChanged

        Dim targetColumn As Integer
        Dim targetMRow As Integer
        Dim hojoKamokuFindRow() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kamokuNaibuID As Integer '科目内部ID

        Try

            ' データの設定中の場合は処理を終了
            If isNoSet = True Then
                ' Changes made while isNoSet is True neither update the table nor set
                ' hasPageUpdate.
                Exit Sub
            End If

            targetMRow = dgdHojoKamoku.ActivePosition.MRow
            targetColumn = dgdHojoKamoku.ActivePosition.Column

            'フォーカス喪失時の共通処理
            SettleHojoSheetFocusLost(dgdHojoKamoku.ActivePosition)

            ' Column 0 edits are carried into hojoKamokuData using hojoCode, the code captured
            ' when the cell was entered, as the old key; a row with no previous code has no table
            ' row to update.
            If targetColumn = 0 Then
                '補助科目コード
                If Not hojoCode = String.Empty Then

                    kamokuNaibuID = Me.uclKamokuCode.GetKamokuNaibuID

                    '入力されたデータの削除を行う
                    hojoKamokuFindRow = CType(hojoKamokuData.M_ZaiHojoKamoku.Select( _
                        "KamokuNaibuID =" & kamokuNaibuID & " AND HojoCode =" & String.Format("'{0}'", hojoCode.Replace("'", "''"))), _
                            ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                    ' Only the first matching row is touched: a now-empty code removes it, and any
                    ' other code replaces HojoCode, e.g. A1 edited to B2 updates that row.
                    If hojoKamokuFindRow.Length <> 0 Then
                        '補助科目コードがブランクの場合、入力行を削除する
                        If String.Empty.Equals(dgdHojoKamoku(targetMRow, 0, 0).Text) Then
                            hojoKamokuData.M_ZaiHojoKamoku.RemoveM_ZaiHojoKamokuRow(hojoKamokuFindRow(0))
                        Else
                            '削除でないならば、更新する
                            hojoKamokuFindRow(0).HojoCode = dgdHojoKamoku(targetMRow, 0, 0).Text
                        End If
                    End If
                End If
            ElseIf targetColumn = 8 Then
                '特例有無
                SetTokureiEnable(targetMRow)
            End If
            ' Any change to any column outside isNoSet marks the page as updated.
            hasPageUpdate = True

        Catch ex As Exception
            ShowErrorMessage("補助科目シートのCellValueChanged処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 課税区分ガイドのGuideClose処理です。
    ''' </summary>
    ''' <param name="SelectData">選択されたデータセット</param>
    ''' <param name="IsOKClose">ガイドで選択されたかを表すフラグ
    ''' <para>True:ガイドで選択されたデータが返却された　False:なんらかの理由でガイドが閉じられた</para></param>
    ''' <remarks></remarks>
    Private Sub guiKazeiKbnGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose

        Dim targetMRow As Integer
        Dim targetColumn As Integer
        Dim isread As Boolean
        Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        Dim cellPosition As GrapeCity.Win.ElTabelle.MPosition
        Dim i As Integer
        Try

            ' The position is read when the guide closes, so the chosen value goes into whichever
            ' cell is active at that moment.
            targetMRow = Me.dgdHojoKamoku.ActivePosition.MRow
            targetColumn = Me.dgdHojoKamoku.ActivePosition.Column

            '閉じた要因が選択処理である場合、且つ過去年度ではない場合
            If IsOKClose AndAlso Not IsPastNoEdit Then
                'シートの再描画を抑止する
                dgdHojoKamoku.Redraw = False

                ' Redraw and isNoSet are switched off and on around the whole update, so the cell
                ' changes and cursor moves below do not re-run validation in the grid handlers.
                isNoSet = True
                '選択値が空白の場合はセルをクリアする
                If CStr(SelectData.Tables(0).Rows(0).Item(0)).Equals(String.Empty) Then
                    dgdHojoKamoku.ActiveCell.Value = Nothing
                Else
                    Me.dgdHojoKamoku.SetTextToNumberEditor(NullReplace.NStr(SelectData.Tables(0).Rows(0).Item(0)))
                End If

                outputData = CallShohizeiKbnLogic(targetMRow, UIUtil.GetCellValue(dgdHojoKamoku.ActiveCell))
                ' Uses the same tax-logic rule as LeaveEdit, except that on Code 0 kazeiKbn is
                ' updated to the chosen value, so later reverts return to it.
                If outputData.Code.Equals(0) Then
                    SetShohizeiKbnLogic(targetMRow, outputData, UIUtil.GetCellValue(dgdHojoKamoku.ActiveCell))
                    Me.kazeiKbn = CStr(SelectData.Tables(0).Rows(0).Item(0))

                ElseIf outputData.Code.Equals(1) Then
                    'エラーセット
                    cellPosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 4, 0)
                    dgdHojoKamoku.Controller.SetCellError(cellPosition)

                    '「消費税課税区分でエラーが発生する場合表示」
                    ShowMessage(Me.UserContext, MsgSyohizeiKazeiKbn)
                    ' On Code 1 the cell is set back to kazeiKbn by Value, and no cancel is
                    ' involved since no edit is active.
                    Me.dgdHojoKamoku(targetMRow, 4, 0).Value = Me.kazeiKbn
                End If
                isread = False
                ' With optCursorIdoSettei1 checked, the last row adds a new row when its code is
                ' non-blank and otherwise moves focus to btnBaseAffirmation. Any other row moves
                ' down one row in the same column.
                If Me.optCursorIdoSettei1.Checked Then
                    '新規行選択中
                    If targetMRow = Me.dgdHojoKamoku.MaxMRows - 1 Then
                        If (Trim(CStr(Me.dgdHojoKamoku(targetMRow, 0, 0).Text)) <> String.Empty) Then
                            '行追加処理
                            Me.AddNewRow()
                        Else
                            isNoSet = False
                            Me.btnBaseAffirmation.Focus()
                        End If
                        isread = True
                    Else
                        isNoSet = True
                        '入力でカーソルが動くようにするには、プロパティに代入する必要がある
                        Me.dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow + 1, targetColumn, 0)
                        isNoSet = False
                        isread = True
                    End If
                    If Not isread Then
                        Me.btnBaseAffirmation.Focus()
                    End If

                Else
                    'カーソル移動非閉じ込め設定
                    For i = 5 To 9
                        If Me.dgdHojoKamoku(targetMRow, i, 0).Enabled Then
                            isNoSet = True
                            Me.dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, i, 0)
                            isNoSet = False
                            isread = True
                            Exit For
                        End If
                    Next

                    If Not isread Then
                        '該当列がない場合
                        If targetMRow = dgdHojoKamoku.MaxMRows - 1 Then
                            btnBaseAffirmation.Focus()
                        Else
                            Me.dgdHojoKamoku.ActivePosition = _
                                New GrapeCity.Win.ElTabelle.MPosition(targetMRow + 1, 0, 0)
                        End If
                    End If
                End If

                '更新フラグを設定する
                hasPageUpdate = True
                ' isNoSet is cleared and redraw restored only on this selection path; a cancelled
                ' guide changes neither.
                isNoSet = False
                'シートの再描画を行う
                dgdHojoKamoku.Redraw = True
            End If


        Catch ex As Exception
            ' A failure is reported with its own message and not rethrown, so the guide close
            ' completes.
            ShowErrorMessage("課税区分ガイドのGuideClose処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region
End Class
