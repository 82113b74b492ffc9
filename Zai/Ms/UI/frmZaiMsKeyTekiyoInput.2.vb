' Handles one page of a tabbed editor with two grids: shtTekiyoKey holds one key per row in column
' 0, and shtTekiyoKeyMeisai shows the detail rows for the selected key. Load copies every data set
' by reference from the parent frmZaiMsTekiyoInput, fills the key grid and builds the detail grid
' for the active row. Cell and focus events keep the two grids in step through shared flags.
' isShokiHyouji mutes LeaveCell, ValueChanged and Leave while the code itself writes cells,
' isEnteredCell skips one EnteredCell after a refused move, and isKazeiKbnError sends focus back
' to the detail grid. beforeChangeKeyTekiyoKey records a key's text when its cell is entered, and
' a mismatch on leaving runs HenshuKeyTekiyoKey and then ChangeKeyTekiyoKey.
Option Strict On
Option Explicit On

Imports System.Windows.Forms

Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits Framework.UI.TreePageBase2

#Region " 定数定義 "

    '最小行数

#End Region

#Region " 変数定義 "

    '消費税率データ
    '更新用キー摘要明細データ
    'インボイス特例情報サービスデータ
#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' 初回表示
    ''' </summary>
    Private Sub frmZaiMsKeyTekiyoInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the parent is not an frmZaiMsTekiyoInput, or a source table is empty, the cast or the
        ' (0) index throws; the Catch shows the message and the rest of the setup is skipped.
        Try

            '確定ボタンのShift+Enterを除外
            MyBase.btnAffirmation.MoveShiftEnter = False

            '親フォームからデータを受け取る
            Dim ParentF As frmZaiMsTekiyoInput = DirectCast(Me.ParentForm, frmZaiMsTekiyoInput)
            userContext = ParentF.UserContext
            komonsakiInfoData = ParentF.ResultData.CmmKomonsakiInfoData
            ' Index (0) takes only the first row of each single-row table; an empty
            ' M_CmmKomonsakiInfo or M_ZaiBasicInfo ends Load in the Catch.
            komonsakiInfo = ParentF.ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            komonsakiEarlyShohizeiInfoData = ParentF.ResultData.CmmKomonsakiEarlyShohizeiInfoData
            basicInfoData = ParentF.ResultData.ZaiBasicInfoData
            basicInfo = ParentF.ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0)

            tekiyoKeyData = ParentF.ResultData.ZaiTekiyoKeyData
            tekiyoKeyMeisai = ParentF.ResultData.ZaiTekiyoKeyMeisaiData

            kbnNameInfo = ParentF.ResultData.ZaiKbnNameInfoData
            zaiZeiritsu = ParentF.ResultData.ZaiZeiritsuData
            updateTekiyoKeyMeisai = ParentF.ResultData.UpdateTekiyoKeyMeisaiData
            seikyuKbnData = ParentF.SeikyuKbnData
            invoiceTokureiInfoData = ParentF.ResultData.InvoiceTokureiInfoData

            '課税区分ガイド
            guiKazeiKbnGuide.ParentForm = DirectCast(Me.ParentForm, Framework.UI.FormBase)
            ' The guide takes its tax and business categories from komonsakiInfo, and they must be
            ' set before InitializeGuide runs.
            guiKazeiKbnGuide.KazeiType = komonsakiInfo.KazeiKbn
            guiKazeiKbnGuide.JigyobunruiType = komonsakiInfo.JigyobunruiKbn
            guiKazeiKbnGuide.InitializeGuide()

            ' Binding furigana to the detail grid's IME routes its ResultString events to
            ' Furigana_ResultString.
            furigana = shtTekiyoKeyMeisai.Ime

            'ファンクションキーコントロールの取得
            uclBaseFunction = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)

            'キー摘要キーの方にカーソルを当てる
            optCursorIdoSettei0.Checked = True

            ' Redraw is switched off while rows are sized. The zero-key branch turns it back on
            ' itself, because Load exits further down, before the final Redraw lines run.
            shtTekiyoKey.Redraw = False
            'キーがデータベースに1件も登録されていないとき
            If tekiyoKeyData.M_ZaiTekiyoKey.Count = 0 Then
                ' With no keys at all, the detail grid is disabled so nothing can be entered
                ' without a key; KeyDown or LeaveCell enables it later.
                shtTekiyoKeyMeisai.Controller.IsCellMoveOnTab = True
                shtTekiyoKeyMeisai.Controller.IsFocusMoveOnEnter = False
                shtTekiyoKeyMeisai.Controller.IsMoveOnTab = False
                shtTekiyoKeyMeisai.DisabledBackColor = SystemColors.Control
                shtTekiyoKeyMeisai.Enabled = False
                shtTekiyoKey.Controller.IsCellMoveOnTab = True
                shtTekiyoKey.DisabledBackColor = SystemColors.Control
                shtTekiyoKey.Redraw = True
            ElseIf GridMinimumRowCount < tekiyoKeyData.M_ZaiTekiyoKey.Count Then
                shtTekiyoKey.MaxRows = tekiyoKeyData.M_ZaiTekiyoKey.Count
                For rowIndex As Integer = 0 To shtTekiyoKey.MaxRows - 1
                    shtTekiyoKey.Rows(rowIndex).Height = shtTekiyoKey.Rows(0).Height
                Next
            Else
                shtTekiyoKey.MaxRows = GridMinimumRowCount
            End If

            ' Tab moves between cells and Enter does not move focus, so the KeyDown handlers
            ' decide where the cursor goes.
            shtTekiyoKey.Controller.IsCellMoveOnTab = True
            shtTekiyoKey.Controller.IsFocusMoveOnEnter = False
            shtTekiyoKey.Controller.IsMoveOnTab = False
            shtTekiyoKey.DisabledBackColor = SystemColors.Control
            shtTekiyoKey.Controller.InitCell()

            shtTekiyoKeyMeisai.Controller.IsCellMoveOnTab = True
            shtTekiyoKeyMeisai.Controller.IsFocusMoveOnEnter = False
            shtTekiyoKeyMeisai.Controller.IsMoveOnTab = False
            shtTekiyoKeyMeisai.DisabledBackColor = SystemColors.Control
            shtTekiyoKeyMeisai.Controller.InitCell()

            '課税区分０（非設定）の時は、消費税に関連する項目を活性化しない
            If "0".Equals(komonsakiInfo.KazeiKbn) Then
                If basicInfo.MenzeiShohizeiCalcKbn = False Then
                    isShokiGrayOut = True
                End If
            End If
            ' With no keys Load stops here, so the detail grid is not filled and
            ' beforeChangeKeyTekiyoKey is not recorded.
            If tekiyoKeyData.M_ZaiTekiyoKey.Count = 0 Then
                Exit Sub
            End If

            ' While isShokiHyouji is True, ValueChanged does not flag UpdateTekiyoKeyData and
            ' LeaveCell does nothing, so the cell writes below are not treated as user edits.
            isShokiHyouji = True

            '一覧にデータを表示する。
            For rowIndex As Integer = 0 To tekiyoKeyData.M_ZaiTekiyoKey.Count - 1

                ' Keys are written to column 0 in table order, so grid row n matches
                ' M_ZaiTekiyoKey row n at load time.
                shtTekiyoKey(0, rowIndex).Text = tekiyoKeyData.M_ZaiTekiyoKey(rowIndex).KeyTekiyoKey

            Next

            'キー摘要明細設定
            SetTekiyoKeyMeisai()

            isShokiHyouji = False
            shtTekiyoKeyMeisai.Redraw = True
            shtTekiyoKey.Redraw = True
            ' The active row's text becomes the baseline that later handlers compare against to
            ' detect a renamed key.
            beforeChangeKeyTekiyoKey = shtTekiyoKey(0, shtTekiyoKey.ActivePosition.Row).Text

        Catch ex As Exception

            ' Errors are reported to the user and not rethrown, so the form stays open in a
            ' partially loaded state.
            Call UIUtil.ShowErrorMessage("キー摘要登録・訂正画面のLoad時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString

        ' Each ResultString appends to tmpFurigana, so it grows across events until something else
        ' resets it.
        Try

            'フリガナの取得
            tmpFurigana += e.ReadString

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("フリガナのResultString処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' On activation the page re-reads the active key's text, finds its KeyTekiyoNaibuID and
    ''' selects that key's detail rows into rowTekiyoKeyMeisaiData, then enables SF9.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try

            'キー摘要設定前のデータを保存

            beforeChangeKeyTekiyoKey = shtTekiyoKey(0, shtTekiyoKey.ActivePosition.Row).Text
            Dim keyTekiyoNaibuID As Integer = -1
            Dim tekiyoKeyRows() As Fw.Data.ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow
            ' Trailing spaces are trimmed and single quotes are doubled for the DataTable.Select
            ' literal. For example, a'b becomes the filter KeyTekiyoKey = 'a''b'.
            tekiyoKeyRows = CType(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", beforeChangeKeyTekiyoKey.TrimEnd.Replace("'", "''"))), Fw.Data.ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
            '1件以上の場合
            If 0 < tekiyoKeyRows.Length Then
                ' If several rows share the text, only the first match's ID is used.
                keyTekiyoNaibuID = tekiyoKeyRows(0).KeyTekiyoNaibuID
            End If
            rowTekiyoKeyMeisaiData = CType(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Select(String.Format("keyTekiyoNaibuID = {0}", keyTekiyoNaibuID)), Fw.Data.ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())

            uclBaseFunction.SF9KeyText = SF9Text
            uclBaseFunction.SF9Enabled = True

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ページに移動してきた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Returns True when a key-cell error was cleared, when the detail grid has focus while
    ''' isKazeiKbnError is set, or when IsAllCheck is True. Otherwise it calls GetData and falls
    ''' through to the default False, which is also the result after an exception.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            If shtTekiyoKey.Focused Then

                If shtTekiyoKey.Controller.IsCellError(shtTekiyoKey.ActivePosition) Then

                    'キー摘要がエラーの場合は、クリアして移動
                    shtTekiyoKey.Controller.ClearCellError(shtTekiyoKey.ActivePosition)
                    Return True

                End If

            ElseIf shtTekiyoKeyMeisai.Focused AndAlso isKazeiKbnError = True Then
                Return True
            End If

            ' When IsAllCheck is True, any error on the active key cell is cleared and the cursor
            ' is moved one cell right before returning.
            If IsAllCheck() Then

                shtTekiyoKey.Controller.ClearCellError(shtTekiyoKey.ActivePosition)
                shtTekiyoKey.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RightCell)
                Return True

            End If

            GetData()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ページ移動する前の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Function

    ''' <summary>
    ''' Enter and Tab are marked handled at once, so the grid's own navigation never runs and every
    ''' move is made by the branches below.
    ''' </summary>
    Private Sub shtTekiyoKey_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtTekiyoKey.KeyDown
        Try
            Dim col As Integer = shtTekiyoKey.ActivePosition.Column
            Dim row As Integer = shtTekiyoKey.ActivePosition.Row
            Dim MaxRows As Integer = shtTekiyoKey.MaxRows - 1

            'キーが押されたとき
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                e.Handled = True

                ' Shift with Enter or Tab at row 0, column 0 leaves the grid for btnAffirmation.
                If (col = 0) AndAlso (row = 0) AndAlso e.Shift Then
                    '一覧の最初行のShift +Enterキーで、確定ボタンにフォーカスが移動

                    btnAffirmation.Focus()

                ElseIf row = MaxRows AndAlso e.Shift = False Then
                    ' On the last row without Shift, a non-blank key appends a new key row. A
                    ' blank one sends focus to whichever cursor option button is checked.
                    If row = MaxRows AndAlso Trim(shtTekiyoKey(0, row).Text) <> String.Empty Then
                        AddNewRowKey()
                    Else
                        shtTekiyoKey.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RightCell)
                        If Trim(shtTekiyoKey(0, row).Text) <> String.Empty Then
                            AddNewRowKey()
                        Else
                            If optCursorIdoSettei0.Checked Then
                                optCursorIdoSettei0.Focus()
                            Else
                                optCursorIdoSettei1.Focus()
                            End If
                        End If
                    End If

                Else

                    ' Shift with Enter or Tab anywhere else moves up one row.
                    If e.Shift Then
                        '一覧上のShift +Enterキーは、キー摘要行を上に移動

                        shtTekiyoKey.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.UpCell)

                    Else
                        ' The cursor is first moved right. Enter on a non-blank key then goes into
                        ' the detail grid, but only when KeyInputCheck is False. Tab or a blank
                        ' key moves it back left, so the active cell does not change.
                        shtTekiyoKey.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RightCell)

                        If e.KeyCode = Keys.Enter AndAlso Trim(shtTekiyoKey(0, row).Text) <> String.Empty Then
                            'キー摘要明細へ移動
                            If Not KeyInputCheck() Then
                                '摘要キーの編集中でなければ

                                If beforeChangeKeyTekiyoKey.TrimEnd.Equals(shtTekiyoKey(0, row).Text.TrimEnd) = False Then
                                    'キー摘要の内容が変わっていた場合に行う処理
                                    Dim updateKey As String = HenshuKeyTekiyoKey(beforeChangeKeyTekiyoKey)
                                    ' The old text goes to HenshuKeyTekiyoKey, and its result
                                    ' tells ChangeKeyTekiyoKey which key to update.
                                    ChangeKeyTekiyoKey(updateKey)
                                End If
                                ' A disabled detail grid is rebuilt for this key before it is
                                ' enabled, so it never shows a previous key's rows.
                                If shtTekiyoKeyMeisai.Enabled = False Then
                                    SetTekiyoKeyMeisai()
                                    shtTekiyoKeyMeisai.Enabled = True
                                End If

                                e.Handled = True
                                ' ActivePosition is set again after ActiveControl changes, so
                                ' focus lands on row 0 of the first column.
                                shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtTekiyoKeyMeisai.Columns(0).Index, 0)
                                Me.ActiveControl = shtTekiyoKeyMeisai
                                shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtTekiyoKeyMeisai.Columns(0).Index, 0)

                            End If
                        Else
                            shtTekiyoKey.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeftCell)
                        End If

                    End If
                End If

            End If

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[キー一覧シート]のKeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Private Sub shtTekiyoKey_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtTekiyoKey.Enter
        Try
            ' While a tax-category error is pending, focus is sent straight back to the detail
            ' grid and the function keys stay off.
            If isKazeiKbnError Then
                shtTekiyoKeyMeisai.Focus()
                Exit Sub
            End If
            'ファンクションキーコントロールのキー摘要をセットし活性化する
            uclBaseFunction.F6KeyText = F6Text
            uclBaseFunction.F6Enabled = True
            uclBaseFunction.F7KeyText = F7Text
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F8KeyText = F8Text
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.SF9KeyText = SF9Text
            uclBaseFunction.SF9Enabled = True
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("[一覧シート]のEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the key grid blanks and disables F6 to F8 and SF9, which are enabled again by the
    ''' Enter handler.
    ''' </summary>
    Private Sub shtTekiyoKey_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtTekiyoKey.Leave
        Try

            'ファンクションキーコントロールのキー摘要をセットし非活性にする

            uclBaseFunction.F6KeyText = String.Empty
            uclBaseFunction.F6Enabled = False
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.F8Enabled = False
            uclBaseFunction.SF9KeyText = String.Empty
            uclBaseFunction.SF9Enabled = False

            ' The baseline is refreshed only when a control still has focus, IsAllCheck is False
            ' and the form is not filling cells. This stops a change event raised by screen
            ' handling from being read as a rename.
            If Not Me.ActiveControl Is Nothing Then

                If IsAllCheck() Then

                    Exit Sub

                Else
                    If isShokiHyouji = True Then
                        Exit Sub
                    Else
                        '画面処理で、Change（値変更）イベントが発生してしまうので対応
                        beforeChangeKeyTekiyoKey = shtTekiyoKey(0, shtTekiyoKey.ActivePosition.Row).Text

                    End If
                End If

            End If

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[一覧シート]のLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Private Sub shtTekiyoKey_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtTekiyoKey.EnteredCell

        'キー摘要セル入場時には摘要キーをキャッシュしておく
        Dim row As Integer

        Try


            ' The flag is set by LeaveCell when it refused a move. Consuming it here skips one
            ' rebuild of the detail grid for the row the cursor stayed on.
            If isEnteredCell = True Then
                isEnteredCell = False
                Exit Sub
            End If

            row = shtTekiyoKey.ActivePosition.Row
            ' The entered row's text is cached as the baseline before the detail grid is refilled.
            beforeChangeKeyTekiyoKey = shtTekiyoKey(0, row).Text

            shtTekiyoKey.Redraw = False
            shtTekiyoKeyMeisai.Redraw = False
            'キー摘要明細設定
            isShokiHyouji = True
            ' SetTekiyoKeyMeisai runs with isShokiHyouji True so that its cell writes do not
            ' trigger LeaveCell or ValueChanged work.
            SetTekiyoKeyMeisai()
            isShokiHyouji = False

            ' A blank key row leaves the detail grid disabled.
            If String.Empty.Equals(Trim(shtTekiyoKey(0, row).Text)) Then
                shtTekiyoKeyMeisai.Enabled = False
            End If

            shtTekiyoKey.Redraw = True
            shtTekiyoKeyMeisai.Redraw = True
        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[一覧シート]のEnteredCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    Private Sub shtTekiyoKey_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtTekiyoKey.LeaveCell
        '摘要キーの編集中から他セルへ移動した場合に以下の処理を行います。
        Dim keyTekiyoRow As Integer
        ' The checks run in order: filling cells, tax error, KeyInputCheck, IsKbnErrCheck. Each
        ' one stops the handler before any detail row is inserted or saved.
        Dim meisaiRow As Integer

        Try
            '画面起動時の実施を除外する
            If isShokiHyouji Then
                Exit Sub
            End If
            'LeaveCellイベント発生時のキー摘要行
            keyTekiyoRow = shtTekiyoKey.ActivePosition.Row

            '課税区分エラー発生時のチェック
            If isKazeiKbnError Then
                e.Cancel = True
                shtTekiyoKeyMeisai.Focus()
                Return
            End If

            If KeyInputCheck() Then
                'すべてのチェックを行わず摘要キーの編集中か否かのチェックのみの処理を行う。（摘要キーに限り、ここでのチェックで十分である。）
                'NGの時

                'セルを移動させない
                e.NewPosition = shtTekiyoKey.ActivePosition

                ' The position was pinned rather than cancelled, so an EnteredCell may still fire
                ' for the same row; this flag makes it skip its refill.
                isEnteredCell = True
                Exit Sub

            End If

            ' IsKbnErrCheck returning True cancels the move and sends focus to the detail grid.
            If IsKbnErrCheck() Then
                e.Cancel = True
                shtTekiyoKeyMeisai.Focus()
                Exit Sub
            End If

            shtTekiyoKeyMeisai.Redraw = False
            ' The grid is enabled before RowAddInsert runs for every current detail row, from
            ' index 0 to MaxRows - 1.
            shtTekiyoKeyMeisai.Enabled = True

            'キー名称設定時、設定内容に該当する行が存在するときは、キー摘要行の編集中、キー摘要明細行を挿入する。

            For meisaiRow = 0 To shtTekiyoKeyMeisai.MaxRows - 1
                'キー摘要明細行を追加する
                RowAddInsert(meisaiRow)
            Next

            '以下摘要キーの内容が変わっていた場合に行う処理
            If beforeChangeKeyTekiyoKey.TrimEnd.Equals(shtTekiyoKey(0, keyTekiyoRow).Text.TrimEnd) = False Then
                'キー摘要の内容が変わっていた場合に行う処理
                Dim updateKey As String = HenshuKeyTekiyoKey(beforeChangeKeyTekiyoKey)
                ' The rename runs after the detail rows are inserted, so those rows are present
                ' when ChangeKeyTekiyoKey works on the old key.
                ChangeKeyTekiyoKey(updateKey)

            End If

            ' The count is checked after the rename, so a table left empty disables the detail
            ' grid again.
            If tekiyoKeyData.M_ZaiTekiyoKey.Count = 0 Then
                shtTekiyoKeyMeisai.Enabled = False
            End If

            shtTekiyoKeyMeisai.Redraw = True

            ' The save is the last step, after insertion and rename, and runs only when every
            ' check above passed.
            TekiyoKeyMeisaiSave()

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[一覧シート]のLeaveCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Private Sub shtTekiyoKey_ValueChanged(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtTekiyoKey.ValueChanged

        Try
            ' Only user edits set the parent's UpdateTekiyoKeyData; writes made during initial
            ' display or a refill are ignored.
            If isShokiHyouji = True Then
                Exit Sub
            End If
            'キー摘要明細を更新しないなどの判定をするため
            DirectCast(Me.ParentForm, frmZaiMsTekiyoInput).ResultData.UpdateTekiyoKeyData = True

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[一覧シート]のValueChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    Private Sub shtTekiyoKey_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtTekiyoKey.MouseWheel
        Try
            'マウスホイールのスクロールが下方向(マイナス)のとき
            If e.Delta < 0 Then

                'マウスホイールにてスクロールする場合に一行以上編集中の場合摘要行を追加することにより、一行ずつスクロールを増やさなくてもデータ範囲外のスクロールが出来ないようにする。
                '一覧の末端まで来ていたらスクロールをさせない
                If shtTekiyoKey.TopLeft.Row.Equals(shtTekiyoKey.MaxRows - 1) Then
                    Exit Sub
                End If

                'スクロールを追加
                shtTekiyoKey.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtTekiyoKey.TopLeft.Row + 1)

            Else
                '一覧の先頭まで来ていたらスクロールをさせない
                If shtTekiyoKey.TopLeft.Row.Equals(0) Then
                    Exit Sub
                End If

                'スクロールを追加
                shtTekiyoKey.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtTekiyoKey.TopLeft.Row - 1)

            End If

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[一覧シート]でのマウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub
    Private Sub shtTekiyoKeyMeisai_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtTekiyoKeyMeisai.KeyPress

        Dim activeCell As Integer

        Try

            '一覧の最後の行で確定ボタンにフォーカスがある場合、入力可能なセルへ移動する
            If shtTekiyoKeyMeisai.ActivePosition.Row = shtTekiyoKeyMeisai.MaxRows - 1 Then
                If shtTekiyoKeyMeisai.ActivePosition.Column = 3 Then
                    If btnAffirmation.Focused Then
                        ' Picks the first enabled cell among columns 4 to 6 and makes it active.
                        ' If column 4 is disabled and column 5 is enabled, the cursor goes to
                        ' column 5; if none are enabled, nothing changes.
                        For activeCell = 4 To 6
                            If shtTekiyoKeyMeisai(activeCell, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True Then
                                shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(activeCell, shtTekiyoKeyMeisai.ActivePosition.Row)
                                shtTekiyoKeyMeisai.Focus()
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[キー摘要シート]のKeyPress処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region " コントロール定義 "

#End Region

End Class
