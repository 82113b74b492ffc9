' Provides the rent-and-land-rent page of a supplementary-account input form, shown in a
' two-row-per-record sheet. The host form supplies the account rows, and each record's extension
' row is looked up by internal ID. SetData fills the sheet from those rows and GetData writes the
' edits back in the same order, so both depend on record k sitting in rows 2k and 2k+1. The
' KeyDown and ProcessDialogKey handlers route Enter, Tab and Shift between cells, the
' cursor-direction option buttons and the host's confirm button. LeaveCell and IsValid share
' AdjustDate and CheckDate to clamp and check the era/year/month date cells of the from period
' (upper row) and to period (lower row).
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 地代家賃ユーザーコントロールクラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiMsKusChidaiYachin

    ''' <summary>
    ''' Host form taken from ParentForm in Load. SetData, GetData and the focus code read its
    ''' account rows and confirm button through it, so Load must run before any of them.
    ''' </summary>
    Private baseForm As frmZaiMsKakuchoHojoInput
    ''' <summary>
    ''' Key codes parsed from each era's symbol, indexed by era position. KeyDown scans the array to
    ''' pick an era from a single key press.
    ''' </summary>
    Private shotcutKeys() As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " フォームローディング処理 "
    ''' <summary>
    ''' 地代家賃フォームロード
    ''' </summary>
    ''' <param name="sender">フォーム自身
    ''' <param name="e">イベント引数
    ''' <remarks></remarks>
    Private Sub frmZaiMsKusChidaiYachin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The sheet setup must come before the combo is attached, because the attach loop walks
        ' the rows MaxRows holds at load time.
        Try
            'ベースフォームの取得
            baseForm = CType(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            'キャレットの動きを制御
            shtChidaiYachin.Controller.IsFocusMoveOnEnter = False
            shtChidaiYachin.Controller.IsMoveOnTab = False
            ' Gives every row the height of row 0, so the upper and lower rows of each record
            ' match.
            shtChidaiYachin.Rows.SetAllRowsHeight(shtChidaiYachin.Rows(0).Height)
            shtChidaiYachin.Controller.InitCell()

            'コンボボックスの作成
            Dim chidaiCombo As New SuperiorComboEditor
            Dim eraDateUtil As New DateUtil()
            ' The array is sized from the era count. The loop below fills one key per era.
            ReDim shotcutKeys(eraDateUtil.JapaneseEraInfoCollectionCount)
            For i As Integer = 0 To eraDateUtil.JapaneseEraInfoCollectionCount - 1
                ' Each combo item's Value is its 1-based era position. GetData reads this Value
                ' back, through FindStringExact on the era text, to build the stored date.
                chidaiCombo.Items.Add(New ComboItem(Nothing, Nothing, eraDateUtil.JapaneseEraInfoCollectionInfo(i).Name, "", i + 1))
                ' The era symbol's text must match a System.Windows.Forms.Keys member name, or
                ' Enum.Parse throws and the Load handler shows its error message.
                shotcutKeys(i) = System.Enum.Parse(GetType(System.Windows.Forms.Keys), eraDateUtil.JapaneseEraInfoCollectionInfo(i).Symbol.ToString)
            Next

            ' The combo is list-only with no text highlight, so the era cell takes only listed
            ' names. AdjustDate still blanks any text that matches no era name.
            With chidaiCombo
                .Editable = False
                .HighlightText = HighlightText.None
                .ItemHeight = 15
            End With

            ' One shared combo instance is set on both the upper (from) and lower (to) row of each
            ' record, stepping two rows at a time.
            For i As Integer = 0 To shtChidaiYachin.MaxRows - 1 Step 2

                'シートの年号列にコンボボックスを設定
                shtChidaiYachin(SheetColumn.TaishoKikanG, i).Editor = chidaiCombo
                shtChidaiYachin(SheetColumn.TaishoKikanG, i + 1).Editor = chidaiCombo

            Next
        Catch exp As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " 結合セル内のフォーカス遷移を制御 "
    ''' <summary>
    ''' シートの列インデックス
    ''' </summary>
    Private Enum SheetColumn As Integer
        ''' <summary>
        ''' Column indexes of the sheet. Indexes 4, 7 and 9 have no member, which is why the
        ''' navigation code steps by 2 past them, except from 5 to 6.
        ''' </summary>
        Code = 0
        Name = 1
        BukkenAddress = 2
        KashinushiName = 3
        ''' <summary>
        ''' Shares index 3 with KashinushiName. SetData writes the landlord name to the upper row
        ''' and the address to the lower row of that column.
        ''' </summary>
        KashinushiAddress = 3
        TaishoKikanG = 5
        TaishoKikanY = 6
        TaishoKikanM = 8
        Tekiyo = 10
    End Enum

    ''' <summary>
    ''' カーソル移動に関するボタンのチェックを変更した
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged

        ' Only the sheet's EnterMoveDirection follows the option buttons. KeyDown decides its own
        ' moves by reading optCursorIdoSettei0.Checked directly.
        Try
            'カーソル移動の方向を決定する
            If (optCursorIdoSettei0.Checked = True) Then

                '横移動に設定
                Me.shtChidaiYachin.EnterMoveDirection = JalnorexSheetEx.Direction.Transversal

            Else

                '縦移動に設定
                Me.shtChidaiYachin.EnterMoveDirection = JalnorexSheetEx.Direction.Lengthwise
            End If
        Catch exp As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート内でマウスホイールが回転された時に発生
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">マウスのイベントパラメーター</param>
    ''' <remarks>マウスホイールのスクロール処理実行時に例外が発生</remarks>
    Private Sub shtChidaiYachin_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtChidaiYachin.MouseWheel

        ' Scrolls by whole records (two rows) so a record's two rows stay together, and by one row
        ' at an edge. For example, with MaxRows 10 and TopLeft row 8, wheel down moves to row 9
        ' and further wheel down does nothing.
        Try
            ' A negative Delta means the wheel turned toward the user, so the sheet scrolls down.
            If (e.Delta < 0) Then
                'マウスホイールを下にスクロール
                If (shtChidaiYachin.TopLeft.Row <> shtChidaiYachin.MaxRows - 1) Then
                    '一番下の行まで来たら、スクロールを停止する
                    If (shtChidaiYachin.TopLeft.Row = shtChidaiYachin.MaxRows - 2) Then
                        ' Only one row remains below, so the step is one row instead of two.
                        shtChidaiYachin.TopLeft = New Position(0, shtChidaiYachin.TopLeft.Row + 1)
                    Else
                        shtChidaiYachin.TopLeft = New Position(0, shtChidaiYachin.TopLeft.Row + 2)
                    End If
                End If
            Else
                'マウスホイールを上にスクロール
                If (shtChidaiYachin.TopLeft.Row <> 0) Then
                    '一番上の時に、スクロールを停止する
                    If (shtChidaiYachin.TopLeft.Row = 1) Then
                        ' Only one row remains above, so the step is one row back to row 0.
                        shtChidaiYachin.TopLeft = New Position(0, shtChidaiYachin.TopLeft.Row - 1)
                    Else
                        shtChidaiYachin.TopLeft = New Position(0, shtChidaiYachin.TopLeft.Row - 2)
                    End If
                End If
            End If
        Catch exp As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー入力時に発生
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">キー入力のイベントパラメーター</param>
    ''' <remarks>▼ 結合セル内フォーカス移動制御にて</remarks>
    Private Sub shtChidaiYachin_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles shtChidaiYachin.KeyDown

        ' nowColumn and nowRow are read from ActivePosition at the start, before any move changes
        ' it.
        Dim nowColumn As Integer
        Dim nowRow As Integer
        Dim nowColumnCount As Integer
        Dim i As Integer

        Try
            nowRow = shtChidaiYachin.ActivePosition.Row
            nowColumn = shtChidaiYachin.ActivePosition.Column

            ' Enter in the remarks column is always marked handled. Ctrl+Enter moves to the row
            ' just below in the same column and stops there, while plain Enter falls through to
            ' the general Enter/Tab routing below.
            If nowColumn = SheetColumn.Tekiyo AndAlso e.KeyCode = Keys.Enter Then
                e.Handled = True
                If e.Control Then
                    shtChidaiYachin.ActivePosition = New Position(nowColumn, nowRow + 1)
                    Return
                End If
            End If


            ' Enter and Tab share one routing. Shift reverses the direction, and
            ' optCursorIdoSettei0 picks a horizontal walk through a record's two rows or a
            ' vertical walk down each column.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                ' Marked handled so the sheet's own Enter/Tab move does not run after the move
                ' chosen here.
                e.Handled = True

                ' Backward moves. The first input cell of the sheet (address, row 0) hands focus
                ' back to whichever option button is checked.
                If e.Shift Then
                    '↑と←の処理
                    If nowColumn = SheetColumn.BukkenAddress AndAlso nowRow = 0 Then
                        'シート先頭の入力項目の場合、フォーカスを
                        'カーソル移動設定に移す
                        If Me.optCursorIdoSettei0.Checked Then
                            Me.optCursorIdoSettei0.Focus()
                        Else
                            Me.optCursorIdoSettei1.Focus()
                        End If
                    ElseIf Me.optCursorIdoSettei0.Checked Then
                        '横移動の場合
                        If nowColumn = SheetColumn.KashinushiName Then
                            ' Column 3 on the upper row holds the landlord name and goes back one
                            ' cell. On the lower row it holds the address and goes up to the name.
                            If IsRowType(nowRow) Then
                                '行の種類は"上段"の場合
                                shtChidaiYachin.KeyAction(KeyAction.ShiftBackTab)
                            Else
                                '行の種類は"下段"の場合は上段に移す
                                shtChidaiYachin.ActivePosition = New Position(SheetColumn.KashinushiName, nowRow - 1)
                            End If
                        ElseIf nowColumn = SheetColumn.TaishoKikanG Then
                            '対象期間の年号の場合
                            If IsRowType(nowRow) Then
                                '行の種類は"上段"の場合は住所に移す
                                shtChidaiYachin.ActivePosition = New Position(SheetColumn.KashinushiName, nowRow + 1)
                            Else
                                '行の種類は"下段"の場合は上段の月に移す
                                shtChidaiYachin.ActivePosition = New Position(SheetColumn.TaishoKikanM, nowRow - 1)
                            End If
                        ElseIf nowColumn = SheetColumn.Tekiyo Then
                            '摘要の場合は下段の月に移す
                            shtChidaiYachin.ActivePosition = New Position(SheetColumn.TaishoKikanM, nowRow + 1)
                        Else
                            ' Every other column uses the sheet's standard back-tab.
                            shtChidaiYachin.KeyAction(KeyAction.ShiftBackTab)
                        End If
                    Else
                        '縦移動の場合
                        If nowRow = 0 Then
                            '1行目の時に入力が付加された場合は
                            '前の列の一番下の行に移す

                            If nowColumn = SheetColumn.KashinushiName OrElse nowColumn = SheetColumn.TaishoKikanY Then
                                ' Vertical mode at row 0 wraps to the bottom row of the previous
                                ' column. Columns 3 and 6 step back one index (to 2 and 5), and
                                ' the others step back two (for example 5 to 3, 8 to 6, 10 to 8).
                                shtChidaiYachin.ActivePosition = New Position(nowColumn - 1, shtChidaiYachin.MaxRows - 1)
                            Else
                                shtChidaiYachin.ActivePosition = New Position(nowColumn - 2, shtChidaiYachin.MaxRows - 1)
                            End If

                        Else
                            ' Any other row in vertical mode just moves one row up.
                            shtChidaiYachin.KeyAction(KeyAction.Up)
                        End If
                    End If
                Else
                    '↓と→の処理

                    '最終明細の摘要の場合、確認ボタンに移す
                    If nowColumn = SheetColumn.Tekiyo AndAlso nowRow = shtChidaiYachin.MaxRows - 2 Then
                        ' Forward from the remarks cell of the last record (row MaxRows - 2, its
                        ' upper row) leaves the sheet for the host form's confirm button.
                        Me.baseForm.BaseAffirmation.Focus()
                    ElseIf Me.optCursorIdoSettei0.Checked Then
                        '横移動の場合
                        If nowColumn = SheetColumn.KashinushiName Then
                            ' Horizontal order within a record: name (upper, column 3), then
                            ' address (lower, column 3), then the upper date cells, then the lower
                            ' date cells, then the remarks.
                            If IsRowType(nowRow) Then
                                '行の種類は"上段"の場合は住所に移す
                                shtChidaiYachin.ActivePosition = New Position(SheetColumn.KashinushiAddress, nowRow + 1)
                            Else
                                '行の種類は"下段"の場合は上段の年号に移す
                                shtChidaiYachin.ActivePosition = New Position(SheetColumn.TaishoKikanG, nowRow - 1)
                            End If
                        ElseIf nowColumn = SheetColumn.TaishoKikanM Then
                            ' From the upper month the move drops to the lower era. From the lower
                            ' month the standard next-column move reaches the remarks.
                            If IsRowType(nowRow) Then
                                '行の種類は"上段"の場合は下段の年号に移す
                                shtChidaiYachin.ActivePosition = New Position(SheetColumn.TaishoKikanG, nowRow + 1)
                            Else
                                '行の種類は"下段"の場合
                                shtChidaiYachin.KeyAction(KeyAction.MoveToNextColumnOrHome)
                            End If
                        ElseIf nowColumn = SheetColumn.Tekiyo Then
                            '摘要の場合は次の明細に移す
                            shtChidaiYachin.ActivePosition = New Position(SheetColumn.BukkenAddress, nowRow + 2)
                        Else
                            ' Any other column uses the sheet's next-column move.
                            shtChidaiYachin.KeyAction(KeyAction.MoveToNextColumnOrHome)
                        End If
                    ElseIf nowColumn = SheetColumn.BukkenAddress Then
                        '縦移動の場合
                        If nowRow = shtChidaiYachin.MaxRows - 2 Then
                            '一番下の明細で入力が付加された場合は
                            '次の列の一番上の行に移す
                            shtChidaiYachin.ActivePosition = New Position(nowColumn + 1, 0)
                        Else
                            ' In vertical mode the address column moves down one row at a time. At
                            ' the last record's upper row it wraps to the top of column 3.
                            shtChidaiYachin.KeyAction(KeyAction.MoveToNextRowOrTop)
                        End If
                    Else
                        '1行下に移す
                        nowColumnCount = 2
                        If nowColumn = SheetColumn.TaishoKikanG Then
                            nowColumnCount = 1
                        End If
                        ' Only the very last row (MaxRows - 1) wraps to row 0 of the next column.
                        ' Other rows move down with MoveToNextRowOrTop.
                        If nowRow = shtChidaiYachin.MaxRows - 1 Then
                            shtChidaiYachin.ActivePosition = New Position(nowColumn + nowColumnCount, 0)
                        Else
                            shtChidaiYachin.KeyAction(KeyAction.MoveToNextRowOrTop)
                        End If
                    End If
                End If
                ' Leaves the handler so the key checks below are skipped once an Enter/Tab move is
                ' done.
                Exit Sub
            ElseIf e.KeyCode = Keys.Delete Then
                'Deleteキーでセルデータを削除した時の処理
                If nowColumn = SheetColumn.TaishoKikanG OrElse _
                    nowColumn = SheetColumn.TaishoKikanM OrElse _
                    nowColumn = SheetColumn.TaishoKikanY Then
                    ' Both Value and Text are cleared, because AdjustDate, CheckDate and GetData
                    ' read the cell's Text.
                    shtChidaiYachin(nowColumn, nowRow).Value = Nothing
                    shtChidaiYachin(nowColumn, nowRow).Text = ""
                    ' Ends editing so the cleared value is committed right away.
                    shtChidaiYachin.KeyAction(KeyAction.EndCurrentCellEditing)
                End If
            ElseIf e.KeyCode = Keys.D1 OrElse e.KeyCode = Keys.D2 OrElse e.KeyCode = Keys.D3 _
                OrElse e.KeyCode = Keys.D4 OrElse e.KeyCode = Keys.D5 Then '数字キー１～５を押した時の処理

                If nowColumn = SheetColumn.TaishoKikanG Then
                    ' Keys.D1 is 49, so digit keys 1 to 5 set the era cell's Value to 0 to 4.
                    shtChidaiYachin(nowColumn, nowRow).Value = e.KeyCode - 49
                    ' Any missing-value error on the era cell is cleared once a value has been
                    ' typed.
                    If shtChidaiYachin.Controller.IsCellError(New Position(nowColumn, nowRow)) Then
                        shtChidaiYachin.Controller.ClearCellError(New Position(nowColumn, nowRow))
                    End If
                    shtChidaiYachin.KeyAction(KeyAction.EndCurrentCellEditing)
                    ' Returns at once, so the era-symbol scan below does not also run for this
                    ' key.
                    Exit Sub
                End If

            ElseIf e.KeyCode = Keys.NumPad1 OrElse e.KeyCode = Keys.NumPad2 OrElse e.KeyCode = Keys.NumPad3 _
                OrElse e.KeyCode = Keys.NumPad4 OrElse e.KeyCode = Keys.NumPad5 Then 'テンキー１～５を押した時の処理

                If nowColumn = SheetColumn.TaishoKikanG Then
                    ' Keys.NumPad1 is 97, so numpad 1 to 5 give the same values 0 to 4 as the
                    ' digit keys above.
                    shtChidaiYachin(nowColumn, nowRow).Value = e.KeyCode - 97
                    If shtChidaiYachin.Controller.IsCellError(New Position(nowColumn, nowRow)) Then
                        shtChidaiYachin.Controller.ClearCellError(New Position(nowColumn, nowRow))
                    End If
                    shtChidaiYachin.KeyAction(KeyAction.EndCurrentCellEditing)
                    Exit Sub
                End If
            Else
                ' Any other key in the era column is compared with each era's symbol key. The
                ' first match sets the era cell's Value to that era's 0-based position.
                If nowColumn = SheetColumn.TaishoKikanG Then
                    ' 1~5以外で、元号の略称キーを押した時の処理
                    For i = 0 To shotcutKeys.GetUpperBound(0)
                        ' GetUpperBound is the last index of shotcutKeys as sized in Load. The
                        ' scan stops at the first match.
                        If e.KeyCode = shotcutKeys(i) Then
                            shtChidaiYachin(nowColumn, nowRow).Value = i
                            shtChidaiYachin.KeyAction(KeyAction.EndCurrentCellEditing)
                            Exit For
                        End If
                    Next
                End If
            End If

        Catch exp As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("シートのキー入力時に例外が発生しました", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シートのセルからフォーカス離脱前に発生
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">離脱前のセルのイベントパラメーター</param>
    ''' <remarks>▼ 結合セル内フォーカス移動制御にて</remarks>
    Private Sub shtChidaiYachin_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtChidaiYachin.LeaveCell

        ' The cell being left is taken from ActivePosition, and the destination from
        ' e.NewPosition.
        Dim currentRow As Integer
        Dim currentColumn As Integer
        Dim cellCol As Integer

        Try
            ' The leave checks run only when the cell being left is one of the three date cells.
            currentColumn = shtChidaiYachin.ActivePosition.Column
            currentRow = shtChidaiYachin.ActivePosition.Row

            If currentColumn = SheetColumn.TaishoKikanG OrElse currentColumn = SheetColumn.TaishoKikanY OrElse currentColumn = SheetColumn.TaishoKikanM Then
                ' Clamping runs on every leave from a date cell, even when moving to another date
                ' cell of the same row.
                AdjustDate(currentRow)

                Dim isOutSide As Boolean

                ' isOutSide is True when the destination column is not era, year or month.
                If e.NewPosition.Column = SheetColumn.TaishoKikanG OrElse e.NewPosition.Column = SheetColumn.TaishoKikanY OrElse e.NewPosition.Column = SheetColumn.TaishoKikanM Then
                    isOutSide = False
                Else
                    isOutSide = True
                End If

                '日付項目の外、または別の行に移る場合はチェックする
                If isOutSide OrElse e.NewPosition.Row <> currentRow Then

                    ' Old errors on all three date cells of the row are cleared first, so
                    ' CheckDate leaves a mark only on the cell still missing.
                    shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanG, currentRow))
                    shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanY, currentRow))
                    shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanM, currentRow))

                    ' CheckDate returns -1 when the row passes, or the first date column found
                    ' empty.
                    cellCol = CheckDate(currentRow)

                    ' Changing e.NewPosition sends focus to the empty date cell instead of the
                    ' cell the user chose.
                    If cellCol <> -1 Then
                        'エラーがある場合は、その列に戻す
                        e.NewPosition = New Position(cellCol, currentRow)
                    End If
                End If
            End If
        Catch exp As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("セルのフォーカス制御時に例外が発生しました", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 年号，年，月の存在しない年号や範囲外の年月などの間違いをチェック
    ''' </summary>
    ''' <param name="Row"></param>
    ''' <remarks></remarks>
    Private Sub AdjustDate(ByVal Row As Integer)
        ' Works on one row's era, year and month cells and does nothing when the era text is
        ' empty. An unknown era is blanked and the row is left alone. With a known era, the year
        ' and then the month editors get the valid range, and a filled value outside that range is
        ' clamped to its nearer end. For example, with a year range of 1 to 31, a year of 40
        ' becomes 31 and a year of 0 becomes 1.
        Dim DU As New DateUtil()
        Dim isDataOutOfBoundXMin As Boolean
        Dim isDataOutOfBoundXMax As Boolean
        Dim FnEditor As New NumberEditor()

        isDataOutOfBoundXMax = False
        isDataOutOfBoundXMin = False

        If CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text) <> "" Then

            Dim existEra As Boolean = False

            ' The era text is valid only if it equals the Name of one entry in DateUtil's era
            ' list.
            For idx As Integer = 0 To DU.JapaneseEraInfoCollectionCount - 1
                If CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text) = DU.JapaneseEraInfoCollectionInfo(idx).Name Then
                    existEra = True
                    Exit For
                End If
            Next

            If existEra = False Then
                ' Blanking the unknown era also skips every year and month check for this row.
                shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text = ""
                Exit Sub
            End If

            ' A known era clears any missing-value error left on the era cell.
            shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanG, Row))

            ' An empty year only gets its editor bounds. The month check is also skipped, because
            ' the month range needs a year.
            If (CStr(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text) = "") Then

                ' The cell's existing editor is cast to NumberEditor. The new NumberEditor made at
                ' the start of this method is replaced by it.
                FnEditor = CType(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Editor, NumberEditor)
                FnEditor.MinValue = DU.GetYearRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text)).Min()
                FnEditor.MaxValue = DU.GetYearRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text)).Max()
                shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Editor = FnEditor

            Else

                isDataOutOfBoundXMax = False
                isDataOutOfBoundXMin = False

                ' The out-of-range flags are worked out before the editor bounds change, and the
                ' text is replaced afterwards from those bounds.
                If CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text) > DU.GetYearRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text)).Max Then
                    isDataOutOfBoundXMax = True
                ElseIf CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text) < DU.GetYearRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text)).Min Then
                    isDataOutOfBoundXMin = True
                End If

                FnEditor = CType(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Editor, NumberEditor)
                FnEditor.MinValue = DU.GetYearRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text)).Min()
                FnEditor.MaxValue = DU.GetYearRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text)).Max()
                shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Editor = FnEditor

                ' Max is checked before Min, and at most one of the two flags can be set.
                If isDataOutOfBoundXMax Then
                    shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text = FnEditor.MaxValue.ToString()
                ElseIf isDataOutOfBoundXMin Then
                    shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text = FnEditor.MinValue.ToString()
                End If

                ' The month range comes from the era and the year left after the clamp above. An
                ' empty month only gets its editor bounds.
                If (CStr(shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Text) = "") Then

                    FnEditor = CType(shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Editor, NumberEditor)
                    FnEditor.MinValue = DU.GetMonthRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text), CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text)).Min()
                    FnEditor.MaxValue = DU.GetMonthRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text), CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text)).Max()
                    shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Editor = FnEditor

                Else

                    isDataOutOfBoundXMax = False
                    isDataOutOfBoundXMin = False

                    ' The month is clamped the same way as the year. For example, with a month
                    ' range of 1 to 12, a month of 15 becomes 12.
                    If CInt(shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Text) > DU.GetMonthRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text), CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text)).Max Then
                        isDataOutOfBoundXMax = True
                    ElseIf CInt(shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Text) < DU.GetMonthRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text), CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text)).Min Then
                        isDataOutOfBoundXMin = True
                    End If

                    FnEditor = CType(shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Editor, NumberEditor)
                    FnEditor.MinValue = DU.GetMonthRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text), CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text)).Min()
                    FnEditor.MaxValue = DU.GetMonthRange(CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text), CInt(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text)).Max()
                    shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Editor = FnEditor

                    If isDataOutOfBoundXMax Then
                        shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Text = FnEditor.MaxValue.ToString()
                    ElseIf isDataOutOfBoundXMin = True Then
                        shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Text = FnEditor.MinValue.ToString()
                    End If

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' フォーカスセルを移すかどうか、移す場合は年号，年，月のどれへ移すか
    ''' </summary>
    ''' <param name="Row"></param>
    ''' <returns>移す列インデックス（移さない場合は-1）</returns>
    ''' <remarks></remarks>
    Private Function CheckDate(ByVal Row As Integer) As Integer
        ' Returns -1 for a row whose year and month are both empty, whatever the era holds, so an
        ' unused period passes. Otherwise the first empty cell in era, year, month order gets a
        ' cell error, and its column is returned for focus. For example, era and month filled with
        ' the year empty returns TaishoKikanY.
        Dim errMsg As String
        Dim errDetail As String
        Dim FnEditor As New NumberEditor()
        Dim isSuccess As Boolean

        errMsg = "日付入力エラー"
        errDetail = "未入力の項目があります。"

        ' isSuccess here only means the row has some year or month input that needs checking.
        If CStr(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text) = "" AndAlso CStr(shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Text) = "" Then
            isSuccess = False
        Else
            isSuccess = True
        End If

        If isSuccess Then
            If CStr(shtChidaiYachin(SheetColumn.TaishoKikanG, Row).Text) = "" Then
                shtChidaiYachin.Controller.SetCellError(New Position(SheetColumn.TaishoKikanG, Row), errMsg, errDetail)
                Return SheetColumn.TaishoKikanG
            ElseIf CStr(shtChidaiYachin(SheetColumn.TaishoKikanY, Row).Text) = "" Then
                shtChidaiYachin.Controller.SetCellError(New Position(SheetColumn.TaishoKikanY, Row), errMsg, errDetail)
                Return SheetColumn.TaishoKikanY
            ElseIf CStr(shtChidaiYachin(SheetColumn.TaishoKikanM, Row).Text) = "" Then
                shtChidaiYachin.Controller.SetCellError(New Position(SheetColumn.TaishoKikanM, Row), errMsg, errDetail)
                Return SheetColumn.TaishoKikanM
            End If

            ' All three date parts are present, so no move is needed.
            Return -1

        End If

        Return -1

    End Function
#End Region

#Region "ZaiMsKakuchoInterfaceの実装"

    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData
        ' Sizes the sheet at two rows per account row. The copy loop below relies on this size.
        shtChidaiYachin.MaxRows = baseForm.HojoKamokuRow.Length * 2

        Dim R As Integer
        Dim FnZaiHojoKamokuRow As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim FnTaxObjectInfoRow As Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        Dim i As Integer
        Dim Chidai As JapaneseEra
        Dim Yachin As JapaneseEra
        Dim DU As DateUtil

        '*の行をコピー
        For R = 2 To shtChidaiYachin.MaxRows - 2 Step 2
            ' Rows 0 and 1 act as the template record. Every column of them is copied into each
            ' later row pair, and that pair's row headers are merged so one header spans both
            ' rows.
            shtChidaiYachin.Copy(New Range(0, 0, shtChidaiYachin.MaxColumns - 1, 1), New Position(0, R), DataTransferMode.All)
            shtChidaiYachin.RowHeaders.Merge(New Range(0, R, 0, R + 1))
        Next


        i = 0
        DU = New DateUtil()
        ' Record k fills rows 2k and 2k+1 in the host's HojoKamokuRow order. GetData walks the
        ' same order, so both stay aligned.
        For Each FnZaiHojoKamokuRow In baseForm.HojoKamokuRow
            ' The extension row is looked up by HojoNaibuID, and its fields fill the editable
            ' cells.
            FnTaxObjectInfoRow = baseForm.GetKakuchoHojoKusRow(FnZaiHojoKamokuRow.HojoNaibuID())

            shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.Code, i), FnZaiHojoKamokuRow.NHojoCode())
            shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.Name, i), FnZaiHojoKamokuRow.NHojoName())

            '建物・土地の所在及び地番
            shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.BukkenAddress, i), FnTaxObjectInfoRow.NChidaiYachinBukkenAddress())

            '貸主（又は転貸人）の氏名又は名称
            shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.KashinushiName, i), FnTaxObjectInfoRow.NChidaiYachinKashinushiName())

            '貸主（又は転貸人）の住所
            shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.KashinushiAddress, i + 1), FnTaxObjectInfoRow.NChidaiYachinKashinushiAddress())

            '対象期間
            If Not FnTaxObjectInfoRow.IsChidaiYachinFromTaishoKikanNull() Then
                ' The from date is split into era, year and month on the upper row. The to date
                ' below goes to the lower row. A null date leaves its three cells as the copied
                ' template left them.
                Chidai = DU.ToJapaneseEra(FnTaxObjectInfoRow.ChidaiYachinFromTaishoKikan)
                shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.TaishoKikanG, i), Chidai.Era)
                shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.TaishoKikanY, i), Chidai.Year)
                shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.TaishoKikanM, i), Chidai.Month)
            End If
            If Not FnTaxObjectInfoRow.IsChidaiYachinToTaishoKikanNull() Then
                Yachin = DU.ToJapaneseEra(FnTaxObjectInfoRow.ChidaiYachinToTaishoKikan)
                shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.TaishoKikanG, i + 1), Yachin.Era)
                shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.TaishoKikanY, i + 1), Yachin.Year)
                shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.TaishoKikanM, i + 1), Yachin.Month)
            End If

            '摘要
            shtChidaiYachin.Controller.SetDBValue(New Position(SheetColumn.Tekiyo, i), FnTaxObjectInfoRow.NChidaiYachinTekiyo())

            ' Moves to the next record's upper row.
            i = i + 2
        Next

        ' InitCell runs again after all the values are written.
        shtChidaiYachin.Controller.InitCell()

    End Sub


    ''' <summary>
    ''' Writes the sheet back into each account's extension row, walking the host's rows in the same
    ''' two-rows-per-record order that SetData used. Name and address come from column 3 of the
    ''' upper and lower row. A period is stored only when its era, year and month are all filled,
    ''' and otherwise as DBNull.
    ''' </summary>
    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData
        Dim FnKakuchoHojoKusRow As Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        Dim idx As Integer = 0
        Dim findEditor As SuperiorComboEditor
        Dim year As Integer
        Dim era As String
        Dim yearStr As String
        Dim monthStr As String
        Dim DU As New DateUtil

        For Each FnHojoKamokuRow As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow In Me.baseForm.HojoKamokuRow()

            FnKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(FnHojoKamokuRow.HojoNaibuID)

            FnKakuchoHojoKusRow.NChidaiYachinBukkenAddress = shtChidaiYachin.Controller.GetDBValue(New Position(SheetColumn.BukkenAddress, idx))        '建物・土地の所在及び地番
            FnKakuchoHojoKusRow.NChidaiYachinKashinushiName = shtChidaiYachin.Controller.GetDBValue(New Position(SheetColumn.KashinushiName, idx))        '貸主（又は転貸人）の氏名又は名称
            FnKakuchoHojoKusRow.NChidaiYachinKashinushiAddress = shtChidaiYachin.Controller.GetDBValue(New Position(SheetColumn.KashinushiAddress, idx + 1)) '貸主（又は転貸人）の住所

            '対象期間をセット　ここから↓
            era = shtChidaiYachin(SheetColumn.TaishoKikanG, idx).Text
            yearStr = shtChidaiYachin(SheetColumn.TaishoKikanY, idx).Text
            monthStr = shtChidaiYachin(SheetColumn.TaishoKikanM, idx).Text

            If era <> "" AndAlso yearStr <> "" AndAlso monthStr <> "" Then
                findEditor = CType(shtChidaiYachin(SheetColumn.TaishoKikanG, idx).Editor, SuperiorComboEditor)
                ' FindStringExact finds the combo item whose text is the era name, and its Value
                ' (the 1-based position set in Load) is passed to ToChristianEra with the year and
                ' month.
                year = CInt(findEditor.Items(findEditor.FindStringExact(era, TargetMember.Text)).Value)
                ' The day passed is the minimum of GetDayRange for that era, year and month, so
                ' the stored date is the first valid day of the month.
                FnKakuchoHojoKusRow.NChidaiYachinFromTaishoKikan = DU.ToChristianEra(year, CInt(yearStr), CInt(monthStr), DU.GetDayRange(era, CInt(yearStr), CInt(monthStr)).Min)
            Else
                FnKakuchoHojoKusRow.NChidaiYachinFromTaishoKikan = DBNull.Value
            End If

            ' The lower row of the record holds the to period and is converted the same way.
            era = shtChidaiYachin(SheetColumn.TaishoKikanG, idx + 1).Text
            yearStr = shtChidaiYachin(SheetColumn.TaishoKikanY, idx + 1).Text
            monthStr = shtChidaiYachin(SheetColumn.TaishoKikanM, idx + 1).Text

            If era <> "" AndAlso yearStr <> "" AndAlso monthStr <> "" Then
                findEditor = CType(shtChidaiYachin(SheetColumn.TaishoKikanG, idx + 1).Editor, SuperiorComboEditor)
                year = CInt(findEditor.Items(findEditor.FindStringExact(era, TargetMember.Text)).Value)
                FnKakuchoHojoKusRow.NChidaiYachinToTaishoKikan = DU.ToChristianEra(year, CInt(yearStr), CInt(monthStr), DU.GetDayRange(era, CInt(yearStr), CInt(monthStr)).Min)
            Else
                FnKakuchoHojoKusRow.NChidaiYachinToTaishoKikan = DBNull.Value
            End If
            '対象期間をセット　ここまで↑

            FnKakuchoHojoKusRow.NChidaiYachinTekiyo = shtChidaiYachin.Controller.GetDBValue(New Position(SheetColumn.Tekiyo, idx))                     '摘要

            ' Moves to the next record's upper row.
            idx = idx + 2

        Next

    End Sub

    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' The first input cell is the address on row 0. Code and name come before it and are only
        ' filled by SetData.
        shtChidaiYachin.ActivePosition = New Position(SheetColumn.BukkenAddress, 0)
        shtChidaiYachin.Focus()
        ' Sets ActiveControl directly when Focus leaves it unset, so the sheet is still the active
        ' control.
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = shtChidaiYachin
        End If
    End Sub

    Private Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' The last position is the remarks column on the sheet's final row, the lower row of the
        ' last record.
        shtChidaiYachin.ActivePosition = New Position(SheetColumn.Tekiyo, shtChidaiYachin.MaxRows - 1)
        shtChidaiYachin.Focus()
    End Sub

    Private Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        ' Scrolling is handed to the sheet controller, with the direction chosen by forward.
        shtChidaiYachin.Controller.PageScroll(forward)
    End Sub
#End Region


    ''' <summary>
    ''' コントロールのEnter時フォーカス遷移処理
    ''' </summary>
    ''' <param name="keyData">押されたキー</param>
    ''' <remarks>明細ループ処理</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Closes the focus loop around the option buttons. Shift+Tab on either one goes back to
        ' the host's confirm button, and Enter or Tab goes into the sheet through SetFirstFocus.
        ' Other keys, and keys on other controls, get the default handling.
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse _
            Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then 'カーソル移動の設定
            If keyData = (Keys.Shift Or Keys.Tab) Then
                Me.baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If

        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse _
            Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then 'カーソル移動の設定
            If keyData = Keys.Enter OrElse keyData = Keys.Tab Then

                SetFirstFocus()
                Return True
            End If
        End If
        ' True is returned above only when this method has moved focus itself, so the key is not
        ' processed again.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#Region "データの整合性チェック"

    ''' <summary>
    ''' 全てのデータが正しい形式であることをチェック
    ''' </summary>
    ''' <returns>全てが正しいかどうか</returns>
    ''' <remarks></remarks>
    Friend Function IsValid() As Boolean
        ' Checks every record's from row and then its to row in sheet order. AdjustDate clamps
        ' each row before CheckDate checks it. The first row with a missing date part makes that
        ' cell active, opens it for editing and returns False. With no account rows, the loop does
        ' not run and True is returned.
        Dim ZaiHojoKamokuRow As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim cellErr As Integer
        Dim i As Integer

        ' Errors on the active row's date cells are cleared first, because rows that pass are
        ' cleared only after their own check below.
        shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanG, shtChidaiYachin.ActivePosition.Row))
        shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanY, shtChidaiYachin.ActivePosition.Row))
        shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanM, shtChidaiYachin.ActivePosition.Row))


        i = 0
        For Each ZaiHojoKamokuRow In baseForm.HojoKamokuRow()
            ' Row i is the record's upper row, holding the from period.
            AdjustDate(i)
            cellErr = CheckDate(i)
            If cellErr <> -1 Then
                shtChidaiYachin.ActivePosition = New Position(cellErr, i)
                ' Opening the missing cell for editing lets the user type the value right away.
                shtChidaiYachin.KeyAction(KeyAction.BeginCurrentCellEditing)
                Return False
            End If

            ' A passing row has its date-cell errors cleared, so no marks remain from an earlier
            ' failed check.
            shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanG, i))
            shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanY, i))
            shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanM, i))


            ' Row i + 1 is the lower row of the same record, holding the to period.
            AdjustDate(i + 1)
            cellErr = CheckDate(i + 1)
            If cellErr <> -1 Then
                shtChidaiYachin.ActivePosition = New Position(cellErr, i + 1)
                shtChidaiYachin.KeyAction(KeyAction.BeginCurrentCellEditing)
                Return False
            End If

            shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanG, i + 1))
            shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanY, i + 1))
            shtChidaiYachin.Controller.ClearCellError(New Position(SheetColumn.TaishoKikanM, i + 1))

            ' Moves to the next record's pair of rows.
            i = i + 2
        Next
        Return True
    End Function
#End Region


#Region "private methods"

    ''' <summary>
    ''' Returns True for an even row, which is a record's upper row (row 0 is upper, row 1 is
    ''' lower). KeyDown uses this to choose between the upper-row and lower-row move in each pair.
    ''' </summary>
    Private Function IsRowType(ByVal row As Integer) As Boolean
        If row Mod 2 = 0 Then
            Return True
        End If
        Return False
    End Function

#End Region

End Class
