' Handles keyboard, focus, edit-start and cell-change events for the shtKamokuList sheet,
' replacing the grid's own Enter/Tab movement with row-aware navigation. Moving forward from the
' code columns completes the row: it pads the code, looks up the name by the kind mark in column
' 0, clears dependent columns and moves to the next input cell. Shift moves backward and wraps to
' the previous row's last input column, which is 5 or 6. Programmatic moves that must skip
' leave-cell processing are wrapped between leaveCellOffFlg = True and False. EnterEdit toggles
' the SF2/SF3 guide keys, Enter places the cursor according to errorFlg, shukeisakiFlag and
' kakuninFlag, and CellNotify resets a row when its column 0 changes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiCfKamokuInput
    Inherits frmZaiFwTreeFormBase

#Region "変数"

    '                                               Enterイベントの中でフォーカスの位置を制御するためのフラグを用意しました。Enterイベント内でフォーカスを制御し終わったら、elseifで判定した後falseに直してください。

#End Region

#Region "コントロール"

#End Region

#Region "科目一覧シート"

    ''' <summary>
    ''' 科目一覧シート内でキーが押された時の処理です。
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">キーイベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKamokuList.KeyDown
        ' Any exception raised by the navigation or the guide lookups below ends in the message in
        ' the Catch block and is not passed on to the grid.
        Try
            'キー取得
            If e.KeyCode() = Keys.Enter OrElse e.KeyCode() = Keys.Tab Then
                '見出明細区分が明細で、科目一覧シートに行がある場合
                If cboMidashiMeisaiKbn.Text.Equals(midashiMeisaiMeisai) AndAlso shtKamokuList.MaxRows() > 0 Then
                    ' Row -1 means no cell is active. On a detail-type header setting with rows
                    ' present, the cursor is placed on cell (0,0) before the move logic below
                    ' reads the active row.
                    If shtKamokuList.ActivePosition.Row = -1 Then
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                        shtKamokuList.Focus()
                    End If
                End If

                '「Tab」キーでデフォルトのカーソル移動を抑止する
                If e.KeyCode.Equals(Keys.Tab) Then
                    'イベントインターセプター
                    e.Handled = True
                End If

                ' columInt stays at column 0, the kind-mark column, and is the target column when
                ' wrapping to a new row. columName ends up as the last input column of the row in
                ' rowInt.
                Dim columInt As Integer = 0
                Dim rowInt As Integer
                Dim columName As Integer = 0

                columInt = 0
                columName = 0
                rowInt = shtKamokuList.ActivePosition().Row()
                ' For a backward move from column 0, the last column must be found for the
                ' previous row, so rowInt steps back one. At row 0 it does not change, and the
                ' move leaves the sheet instead.
                If e.Shift Then
                    '現在のセルが一番上なら処理を行わない
                    If shtKamokuList.ActivePosition.Column = 0 And rowInt > 0 Then
                        '一行上にカーソルを合わせる
                        rowInt = rowInt - 1
                    End If
                End If

                ' Rows marked with choseiKamokuMark end at column 5, and all others end at column
                ' 6. For example, Shift+Tab at (0,4) with row 3 marked choseiKamokuMark gives
                ' rowInt 3 and columName 5, so the cursor lands on (5,3).
                If shtKamokuList(columInt, rowInt).Text.Equals(choseiKamokuMark) = True Then
                    columName = 5
                Else
                    columName = 6
                End If
                If e.Shift = False Then
                    ' On the row's last input column, Enter/Tab either passes focus to the next
                    ' control on the form (on the last row) or wraps to column 0 of the next row.
                    If shtKamokuList.ActivePosition.Column = columName Then
                        If shtKamokuList.ActivePosition.Row = shtKamokuList.MaxRows - 1 Then
                            shtKamokuList.FindForm().SelectNextControl(shtKamokuList, True, True, True, True)
                        Else
                            shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columInt, shtKamokuList.ActivePosition.Row + 1)
                            shtKamokuList.Focus()
                        End If
                    Else
                        ' For a chosei-marked row, columns 3 and 4 are emptied when IsValueChange
                        ' reports that the code in column 1 changed, so values chosen for the
                        ' previous code are not kept.
                        If shtKamokuList(columInt, shtKamokuList.ActivePosition.Row).Text.Equals(choseiKamokuMark) Then
                            If shtKamokuList.ActivePosition.Column = 1 Then
                                If IsValueChange() Then                 '2011/12/8 IsValueChange追加
                                    '入力された科目コードが調整科目区分の時、見出明細区分と貸借区分をクリア
                                    shtKamokuList(3, shtKamokuList.ActivePosition.Row).Text = String.Empty
                                    shtKamokuList(4, shtKamokuList.ActivePosition.Row).Text = String.Empty
                                End If
                            End If
                        End If
                        ' In the column 1 branch, the entered code is normalised, the name is
                        ' written to column 2 and the cursor is positioned according to the row's
                        ' kind mark.
                        If shtKamokuList.ActivePosition.Column = 1 Then
                            '科目コード列でEnterキーを押下した場合
                            Dim kbnCode As String = shtKamokuList(columInt, shtKamokuList.ActivePosition.Row).Text()
                            ' When DeleteGuide returns a DataSet, the first item of its first row
                            ' is taken as the zero-padded code and written back to the cell. The
                            ' cell's earlier validation error is cleared first, so the corrected
                            ' value is no longer flagged.
                            Dim dtKamoku As DataSet = DeleteGuide(1, shtKamokuList.ActivePosition.Row)
                            Dim codeStr As String = String.Empty
                            If dtKamoku IsNot Nothing Then
                                shtKamokuList.Controller.ClearCellError(shtKamokuList.ActivePosition)         '前処理で登録されているコード有効データバインドのエラーを解除する。
                                '科目コードの0埋めされた状態を取得するため
                                '副調整項目の場合この処理を実行しても何にも入らないので下の処理には特に影響なし
                                codeStr = NullReplace.NStr(dtKamoku.Tables(0).Rows(0).Item(0))
                                '科目コードのセット(0埋めされた状態でセット)
                                shtKamokuList.ActiveCell.Value = NullReplace.NStr(dtKamoku.Tables(0).Rows(0).Item(0))
                            Else
                                '入力されている文字列をもとに0埋め文字列を取得する
                                Select Case kbnCode
                                    ' Without a DataSet, the code comes from the typed text:
                                    ' GetNumericCode for kanjo and gokei marks, and trimmed text
                                    ' for the chosei mark. Any other mark leaves codeStr empty.
                                    Case kanjoKamokuMark, gokeiKamokuMark
                                        '数字をそのまま文字列として取得する
                                        codeStr = GetNumericCode(shtKamokuList.ActiveCell.Text())
                                    Case choseiKamokuMark
                                        codeStr = shtKamokuList.ActiveCell.Text.Trim()
                                End Select
                            End If
                            ' For kanjo rows, NullReplace.NInt converts the code to an integer,
                            ' which is mapped to an internal ID. That ID gives the name and,
                            ' through GetHojoUseKbn, whether column 3 is enabled. When
                            ' GetHojoUseKbn is false, the cursor goes straight to column 5.
                            If kbnCode.Equals(kanjoKamokuMark) Then
                                '入力項目.勘定科目区分(40)=”勘定科目”の場合　Unmk202
                                'IDをクエリパラメータとし, 科目名称を取得する
                                Dim id As Integer = guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(codeStr))
                                shtKamokuList(2, shtKamokuList.ActivePosition.Row).Text = guiKamokuGuide.GetKamokuName(id)
                                '対象行の補助入力使用区分を参照し、”1”の場合
                                If guiKamokuGuide.GetHojoUseKbn(id) Then
                                    '     入力項目.補助入力区分(44)を利用可能とする。
                                    shtKamokuList(3, shtKamokuList.ActivePosition.Row).Enabled = True

                                    ' Columns 3 and 4 are emptied only when the code actually
                                    ' changed, so re-confirming the same code keeps the existing
                                    ' selections.
                                    If IsValueChange() Then     '2011/12/8 IsValueChange追加
                                        '見出明細区分と貸借区分をクリア
                                        shtKamokuList(3, shtKamokuList.ActivePosition.Row).Text = String.Empty
                                        shtKamokuList(4, shtKamokuList.ActivePosition.Row).Text = String.Empty
                                    End If
                                    ' leaveCellOffFlg is set only while ActivePosition is
                                    ' assigned, so leave-cell processing triggered by this move
                                    ' can check it. It is reset at once so that later user moves
                                    ' are processed normally.
                                    leaveCellOffFlg = True
                                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, shtKamokuList.ActivePosition.Row)
                                    leaveCellOffFlg = False

                                    ' After the cursor is placed on column 3, a ColumnNext key
                                    ' action runs and SetRow is called for whichever row is then
                                    ' active.
                                    shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnNext)
                                    SetRow(shtKamokuList.ActivePosition.Row)        '202010 社内改修対応(可変行対応)
                                Else
                                    '   補助入力使用区分が"0"の場合、この時点で登録処理を行えるようにする。Unmk202(e)
                                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, shtKamokuList.ActivePosition.Row)
                                End If
                            ElseIf kbnCode.Equals(gokeiKamokuMark) Then
                                '科目.科目区分が”合計”の場合　Unmk202(s)
                                Dim id As Integer = guiGokeiGuide.GetKamokuNaibuID(NullReplace.NInt(codeStr))
                                ' For gokei rows, the name comes from guiGokeiGuide, and columns 3
                                ' and 4 are cleared unconditionally, unlike the kanjo and chosei
                                ' branches, which clear them only on a change.
                                shtKamokuList(2, shtKamokuList.ActivePosition.Row).Text = guiGokeiGuide.GetKamokuName(id)
                                'Unmk202 工程No380
                                shtKamokuList(3, shtKamokuList.ActivePosition.Row).Text = String.Empty
                                shtKamokuList(4, shtKamokuList.ActivePosition.Row).Text = String.Empty
                                'Unmk202(e)
                                'カーソルを見出明細に移動する
                                leaveCellOffFlg = True
                                ' NextCellEnter runs while leaveCellOffFlg is set, and the
                                ' following ColumnNext runs with the flag already reset.
                                shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCellEnter)
                                leaveCellOffFlg = False
                                shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnNext)
                                SetRow(shtKamokuList.ActivePosition.Row)        '202010 社内改修対応(可変行対応)
                            ElseIf kbnCode.Equals(choseiKamokuMark) Then
                                '科目.科目区分が”調整”の場合　Unmk202(s)
                                'クエリパラメータとして調整区分を渡す
                                shtKamokuList(2, shtKamokuList.ActivePosition.Row).Text = guiChoseiInputGuide.GetChoseiKbnName(codeStr)
                                'Unmk202 工程No381
                                If IsValueChange() Then
                                    ' For chosei rows, GetChoseiKbnName receives the code string
                                    ' directly, with no internal-ID lookup. Columns 3 and 4 are
                                    ' cleared only when IsValueChange reports a change.
                                    shtKamokuList(3, shtKamokuList.ActivePosition.Row).Text = String.Empty      '見出明細区分
                                    shtKamokuList(4, shtKamokuList.ActivePosition.Row).Text = String.Empty      '貸借区分明示
                                End If
                                'Unmk202(e)
                                '見出明細区分セルへ移動
                                leaveCellOffFlg = True
                                ' Same sequence as the kanjo branch: a programmatic move to column
                                ' 3 under leaveCellOffFlg, then ColumnNext and SetRow.
                                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, shtKamokuList.ActivePosition.Row)
                                leaveCellOffFlg = False

                                shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnNext)
                                SetRow(shtKamokuList.ActivePosition.Row)        '202010 社内改修対応(可変行対応)
                            End If
                        Else
                            ' In the column 3 branch, the value is normalised through
                            ' DeleteGuide(3, row) in the same way as column 1. When no DataSet
                            ' comes back, choseiCodeStr stays empty and the cell keeps the typed
                            ' text.
                            If shtKamokuList.ActivePosition.Column = 3 Then
                                '入力されている調整項目コードのIDを取得, 内部値をクエリパラメータとし, 科目名称を取得する
                                Dim dtChoseiKamoku As DataSet = DeleteGuide(3, shtKamokuList.ActivePosition.Row)
                                Dim choseiCodeStr As String = String.Empty
                                If dtChoseiKamoku IsNot Nothing Then
                                    shtKamokuList.Controller.ClearCellError(shtKamokuList.ActivePosition)         '前処理で登録されているコード有効データバインドのエラーを解除する。
                                    choseiCodeStr = NullReplace.NStr(dtChoseiKamoku.Tables(0).Rows(0).Item(0))
                                    shtKamokuList.ActiveCell.Value = NullReplace.NStr(dtChoseiKamoku.Tables(0).Rows(0).Item(0))
                                End If

                                ' The row's mark in column 0 decides what follows. Kanjo rows run
                                ' setHojoName and kamokuListLeaveCell at the position reached
                                ' after ColumnNext. Chosei rows get a name in column 4 from
                                ' guiChoseiKamokuGuide.
                                Dim choseiKbn As String = shtKamokuList(columInt, shtKamokuList.ActivePosition.Row).Text()      '科目区分取得

                                If choseiKbn.Equals(kanjoKamokuMark) Then

                                    shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnNext)

                                    setHojoName(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)

                                    kamokuListLeaveCell()

                                ElseIf choseiKbn.Equals(choseiKamokuMark) Then
                                    '科目一覧 調整項目セルから入力値を取得チェック
                                    guiChoseiKamokuGuide.ChoseiInputKbn = shtKamokuList(1, shtKamokuList.ActivePosition.Row).Text            '調整区分を取得
                                    ' ChoseiInputKbn is set from this row's column 1 just before
                                    ' the lookup, so the guide holds this row's value when
                                    ' GetChoseiKamokuNaibuID runs with choseiCodeStr.
                                    Dim choseiId As Integer = guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(choseiCodeStr)

                                    shtKamokuList(4, shtKamokuList.ActivePosition.Row).Text = guiChoseiKamokuGuide.GetChoseiKamokuName(choseiId)
                                End If
                                ' For every mark, the cursor then moves to column 5 under
                                ' leaveCellOffFlg, followed by ColumnNext and SetRow.
                                leaveCellOffFlg = True
                                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, shtKamokuList.ActivePosition.Row)
                                leaveCellOffFlg = False
                                shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnNext)
                                SetRow(shtKamokuList.ActivePosition.Row)        '202010 社内改修対応(可変行対応)
                            Else
                                ' Any column other than 1, 3 or the row's last input column simply
                                ' advances with NextCellEnter.
                                shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCellEnter)
                            End If
                        End If
                        ' Focus is set again after the programmatic moves so the sheet keeps
                        ' keyboard input.
                        shtKamokuList.Focus()
                    End If
                Else
                    ' For a backward move from column 0, row 0 passes focus to the previous
                    ' control, and any other row goes to columName of the row above. From any
                    ' other column, PreviousCellEnter steps back one cell.
                    If shtKamokuList.ActivePosition.Column = columInt Then
                        If shtKamokuList.ActivePosition.Row = 0 Then
                            shtKamokuList.FindForm().SelectNextControl(shtKamokuList, False, True, True, True)
                        Else    '2022/01/15 V4.17対応 SHIFT+TABキー押下時に、前の行の最終入力列にカーソルを合わせる
                            shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columName, shtKamokuList.ActivePosition.Row - 1)
                            shtKamokuList.Focus()
                        End If
                    Else
                        shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PreviousCellEnter)
                        shtKamokuList.Focus()
                    End If
                End If
            ElseIf e.KeyCode() = Keys.ProcessKey Then
                '英字入力対応
                With shtKamokuList
                    ' On IME input in column 1 of a kanjo-marked row, ImeMode is switched to
                    ' KatakanaHalf unless it is already KatakanaHalf or Off, and the key is marked
                    ' handled.
                    If .ActivePosition.Column = 1 Then
                        If .Item(0, .ActivePosition.Row).Text.Equals(kanjoKamokuMark) AndAlso .ActiveCell.ImeMode <> ImeMode.KatakanaHalf AndAlso .ActiveCell.ImeMode <> ImeMode.Off Then
                            .ActiveCell.ImeMode = ImeMode.KatakanaHalf
                            e.Handled = True
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            ' The error is shown with an OK button and a Hand icon, and the cursor stays wherever
            ' the failed step left it.
            UIUtil.ShowErrorMessage("科目一覧でキーが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目一覧シートにフォーカスが遷移した場合の処理です。
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKamokuList.GotFocus
        Try

            ' SetGridSelectFunction is called each time the sheet gains focus, and any exception
            ' is reported rather than raised.
            SetGridSelectFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目一覧でフォーカスが遷移したときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "科目一覧シート EnterEdit"

    ''' <summary>
    ''' 使用勘定科目一覧シート内にフォーカスが移動した場合の処理です。
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">グリッド編集開始イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) Handles shtKamokuList.EnterEdit

        Try
            'ガイド可能列の場合の処理です。
            If shtKamokuList.ActivePosition.Column = 1 OrElse shtKamokuList.ActivePosition.Column = 3 Then
                uclBaseFunction.SF2KeyText = "案内前進"
                uclBaseFunction.SF3KeyText = "案内後退"
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3Enabled = True
                OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                Exit Sub
            End If
            ' Every other column clears and disables SF2 and SF3, so those keys stay inactive
            ' outside the guide columns.
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("使用勘定科目一覧シート内にフォーカスが移動した場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "科目一覧シート Enter"

    ''' <summary>
    ''' 科目一覧シート内にフォーカスが移動した場合の処理です。
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKamokuList.Enter
        ' When errorFlg is set, the guide reopens at the current cell and shukeisakiFlag and
        ' kakuninFlag are left untouched. Unlike the other handlers, this one has no Try block.
        If errorFlg = True Then
            OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
        Else
            If shukeisakiFlag Then
                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            ElseIf kakuninFlag Then
                ' kakuninFlag puts the cursor on the last row's last input column: column 6, or
                ' column 5 when column 6 of that row is disabled.
                If shtKamokuList.Item(6, shtKamokuList.MaxRows - 1).Enabled = False Then
                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, shtKamokuList.MaxRows - 1)
                Else
                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(6, shtKamokuList.MaxRows - 1)
                End If
            End If
            ' Both flags are cleared after any entry without errorFlg, so the positioning applies
            ' to a single Enter only.
            shukeisakiFlag = False
            kakuninFlag = False
        End If

    End Sub

#End Region

#Region "識別科目区分列変更処理"
    ''' <summary>
    '''   科目一覧の識別科目区分列を変更する処理
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">セル通知イベントアーギュメント</param>
    ''' <remarks>識別科目区分列のセルが変更された場合に行を初期化します。</remarks>
    Private Sub shtKamokuList_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKamokuList.CellNotify
        Try

            ' While the active column is 0, 5 or 6, each text change copies the active cell's
            ' value to the notified position, so the value follows the text during editing.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged Then
                If shtKamokuList.ActivePosition.Column = 0 Or shtKamokuList.ActivePosition.Column = 5 Or shtKamokuList.ActivePosition.Column = 6 Then
                    shtKamokuList(e.Position.Column, e.Position.Row).Value = shtKamokuList.ActiveCell.Value
                End If

            End If

            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged Then
                '2011/06/15 権管DB調整 Start
                If shtKamokuList.ActivePosition.Column = 0 Then
                    ' Redraw stays off while the row is reset, so the sheet repaints once when it
                    ' is set back to True.
                    shtKamokuList.Redraw = False
                    Dim changeRowIdx As Integer = e.Position.Row                                             '表示画面行の変更状態を行インデックスに設定

                    ' SetRow is called with the changed row before its cells are cleared.
                    SetRow(changeRowIdx)                                                                    '202010 社内改修対応(可変行対応)
                    '科目コードの行を初期化
                    shtKamokuList(1, changeRowIdx).Text = String.Empty                                       'シート.科目コード 初期化
                    shtKamokuList(2, changeRowIdx).Text = String.Empty                                       'シート.科目名称 初期化
                    shtKamokuList(3, changeRowIdx).Text = String.Empty                                       'シート.見出明細区分 初期化
                    shtKamokuList(4, changeRowIdx).Text = String.Empty
                    If shtKamokuList(0, changeRowIdx).Text.Equals(kanjoKamokuMark) OrElse shtKamokuList(0, changeRowIdx).Text.Equals(gokeiKamokuMark) Then     '2011/12/07 シート.勘定科目区分と合計科目区分判定
                        shtKamokuList(6, changeRowIdx).Text = inyoKbnZoGenSagaku                             'シート.増減差額区分 設定
                    End If
                    shtKamokuList.Redraw = True
                End If
                '2011/06/15 権管DB調整 End
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("識別科目区分列変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
