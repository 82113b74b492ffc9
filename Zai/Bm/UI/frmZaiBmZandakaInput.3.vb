' Event handlers for a department-and-account balance entry form that keep two grids, a
' single-month sheet and a consecutive-month sheet, in step with the cKamokuZandakaData dataset. A
' shared isExecuting flag stops handlers from re-entering one another. Most handlers return at
' once while it is set, set it while they work, and clear it on every exit path, including the
' catch. When a cell changes, the edited value is copied into the month-suffixed columns of the
' matching dataset row. The ZaiMsZandakaKeiLogicGW gateway then recalculates either occurrence
' amounts from balances or balances from occurrences, its returned dataset replaces the field, and
' the affected cells are written back. The confirm button flushes pending sheet edits, saves them
' if anything changed, and resets the form to an empty department code, while key handlers
' customise Enter, Tab and Delete behaviour in both sheets.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Selection
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.WorkBook

''' <summary>
''' 部門科目残高入力画面
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiBmZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "イベント"

    ''' <summary>
    ''' 頭出し科目コードにフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAtamadashiKamokuCode.KeyExit
        ' Only an Enter exit while atamadashiFlg is False does anything here. The Validated
        ' handler below sets that flag True whenever a non-empty code was searched, so this path
        ' covers the case where the field is left empty in input style 0.
        Try
            If isExecuting Then
                Return
            End If
            ' While the flag is set, the Leave and Validated handlers of this same field return
            ' without work if the focus moves below raise them. Every exit path clears the flag
            ' again.
            isExecuting = True
            If e.Key = ExitKeys.Enter And atamadashiFlg = False Then
                If String.Empty.Equals(uclAtamadashiKamokuCode.Text) Then
                    If optInputStyle0.Checked Then
                        ' In input style 0 with an empty code, focus goes to the confirm
                        ' button when no month is entered or the sheet is read-only.
                        ' Otherwise the monthly sheet is scrolled to its first row and
                        ' activated.
                        If String.Empty.Equals(NStr(uclKeikaTsuki.DBValue)) Then
                            btnBaseAffirmation.Focus()
                        Else
                            ' This early return must clear isExecuting itself, because it skips
                            ' the shared reset after the If block. A read-only sheet cannot be
                            ' edited, so focus goes straight to the confirm button.
                            If shtBumonKamokuZandakaTsuki.ViewMode = ViewMode.ReadOnly Then
                                btnBaseAffirmation.Focus()
                                isExecuting = False
                                Return
                            End If
                            Dim pos As GrapeCity.Win.ElTabelle.Position
                            ' Position takes the column first, then the row; the ValueChanged
                            ' handler reads columns 2, 3 and 4 with the same constructor. So unit
                            ' option 0 starts on column 2, the other unit starts on column 4, and
                            ' both use row 0.
                            If optInputTanni0.Checked Then
                                pos = New GrapeCity.Win.ElTabelle.Position(2, 0)
                            Else
                                pos = New GrapeCity.Win.ElTabelle.Position(4, 0)
                            End If
                            ' TopLeft scrolls row 0 into view first, then ActivePosition selects
                            ' the same cell before the sheet receives focus.
                            shtBumonKamokuZandakaTsuki.TopLeft = pos
                            shtBumonKamokuZandakaTsuki.ActivePosition = pos
                            shtBumonKamokuZandakaTsuki.Focus()
                        End If
                    End If
                End If
            End If
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した時の処理でエラーが発生しました。", ex)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 頭出し科目コードでフォーカスが離れる時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub uclAtamadashiKamokuCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Validated
        Try
            If isExecuting Then
                Return
            End If
            isExecuting = True
            ' A non-empty code runs the lookup and sets atamadashiFlg, which makes the KeyExit
            ' handler above skip its empty-code focus logic. Clearing the field resets the flag.
            If Not String.Empty.Equals(uclAtamadashiKamokuCode.Text) Then
                SearchAtamaDashiKamokuCode()
                atamadashiFlg = True
            Else
                atamadashiFlg = False
            End If

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードでフォーカスが離れる時の処理でエラーが発生しました。", ex)
            isExecuting = False
        End Try
    End Sub


    ''' <summary>
    ''' 頭出し科目コードからフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Leave
        Try
            If isExecuting Then
                Return
            End If
            isExecuting = True

            ' Leaving the field turns SF2 and SF3 off. Because of the guard, this is skipped when
            ' another handler holding isExecuting moves the focus away.
            SetEnabledSF2AndSF3(False)

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードからフォーカスが移動した時の処理でエラーが発生しました。", ex)
            isExecuting = False
        End Try
    End Sub


    ''' <summary>
    ''' 移動設定選択時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            If isExecuting Then
                Return
            End If
            isExecuting = True
            ' CheckedChanged fires both when option 0 becomes checked and when it becomes
            ' unchecked, so this one handler sets both directions. The consecutive-month sheet's
            ' Enter/Tab handler reads EnterMoveDirection to choose between horizontal and vertical
            ' movement.
            If optCursorIdoSettei0.Checked Then
                shtBumonKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.right
            Else
                shtBumonKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.down
            End If
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("移動設定選択時の処理でエラーが発生しました。", ex)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' Pending edits are flushed and saved only when the dataset exists and holds at least one
        ' C_ZaiBumonZandaka row. Whichever sheet is visible decides which writer and which
        ' comparison run.
        Try
            '変更された情報が存在する時
            If cKamokuZandakaData IsNot Nothing AndAlso 0 < cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                '月別テーブル表示中の時
                If dgdBumonKamokuZandakaTsuki.Visible Then
                    '変更された情報を保持
                    WriteTsukiToCZaiBumonZandaka()
                    '残高データが更新されているかチェック
                    If Not isModified Then
                        ' isModified is sticky: once True it is not re-evaluated, and it is
                        ' cleared only after UpdateBumonKamokuZandaka returns. If the update
                        ' throws, the catch leaves it True.
                        Me.isModified = Me.IsModifiedTsuki()
                    End If
                    '連月テーブル表示中の時
                ElseIf dgdBumonKamokuZandakaRengetsu.Visible Then
                    '変更された情報を保持
                    WriteRengetsuToCZaiBumonZandakaData()
                    '残高データが更新されているかチェック
                    If Not isModified Then
                        ' The same rule applies to the consecutive-month sheet: the comparison
                        ' runs only when no earlier change has been recorded.
                        Me.isModified = Me.IsModifiedRengetsu()
                    End If
                End If

                '残高データが更新されている時
                If Me.isModified Then
                    '残高データを更新
                    UpdateBumonKamokuZandaka()
                    isModified = False
                End If
            End If

            ' isExecuting is raised only now, so the flush and save above run without it. During
            ' the reset, events raised by clearing the text and the sheets reach handlers that
            ' return early.
            isExecuting = True
            'コントロールをクリア
            uclBumonCode.Text = ""
            ' The error state on the department field is removed first. Passing the now empty text
            ' then lets SetEnabledForBumonCodeChanged set the controls for an empty department
            ' code.
            uclBumonCode.ClearError()
            '各コントロールの制御
            SetEnabledForBumonCodeChanged(uclBumonCode.Text)
            'シートのクリア
            ClearSheet()
            'データセットのクリア
            cKamokuZandakaData.Clear()
            ' The flag is cleared before the focus move, so the department field's focus events
            ' run normally.
            isExecuting = False

            uclBumonCode.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理で失敗しました。", ex)
            ' Any failure, including one during the save, shows the message and resets the flag,
            ' so later events are not blocked.
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 月別シートにフォーカス時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaTsuki_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtBumonKamokuZandakaTsuki.Enter
        Try
            ' Enter and EnteredCell both store the active row, so BeforeTangetsuRowIndex holds the
            ' user's row even when focus returns without a cell change. These handlers have no
            ' isExecuting guard, so they also run during programmatic moves such as the activation
            ' in the KeyExit handler.
            BeforeTangetsuRowIndex = shtBumonKamokuZandakaTsuki.ActivePosition.Row
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートにフォーカス時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 連月シートにフォーカス時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaRengetsu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtBumonKamokuZandakaRengetsu.Enter
        Try
            ' The same row tracking is done for the consecutive-month sheet, into
            ' BeforeRengetsuRowIndex.
            BeforeRengetsuRowIndex = shtBumonKamokuZandakaRengetsu.ActivePosition.Row
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートにフォーカス時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 月別シートのセルフォーカス後の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaTsuki_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtBumonKamokuZandakaTsuki.EnteredCell
        Try
            ' This keeps the stored row current as the active cell moves within the month sheet.
            BeforeTangetsuRowIndex = shtBumonKamokuZandakaTsuki.ActivePosition.Row
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートのセルフォーカス後の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 連月シートのセルフォーカス後の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaRengetsu_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtBumonKamokuZandakaRengetsu.EnteredCell
        Try
            ' This keeps BeforeRengetsuRowIndex current as the active cell moves within the
            ' consecutive-month sheet.
            BeforeRengetsuRowIndex = shtBumonKamokuZandakaRengetsu.ActivePosition.Row
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートのセルフォーカス後の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 月別シートのセルデータ変更処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaTsuki_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtBumonKamokuZandakaTsuki.ValueChanged
        ' The handler copies the edited row's three cells into the dataset for the chosen month,
        ' has the gateway recalculate, and writes the refreshed cells back with redraw suspended.
        ' When cboKiKbn is 1, it also records the earliest month edited in haifuKeisanSetTsukisu,
        ' where -1 means none yet; editing month 5, then 3, then 7 leaves 3.
        Try
            If isExecuting Then
                Return
            End If
            ' Setting the flag before the SetDBValue calls below stops those writes from
            ' re-entering this handler.
            isExecuting = True

            ' Redraw as it was on entry is remembered, so it is switched off and back on only if
            ' it was on. If the Delete key handler has already stopped redraw, it stays off until
            ' KeyUp.
            Dim redraw As Boolean = False

            ''再描画要求を外す
            redraw = shtBumonKamokuZandakaTsuki.Redraw

            Dim rng As Range = e.Range
            Dim pos As GrapeCity.Win.ElTabelle.Position = rng.Position
            Dim rowIndex As Integer = pos.Row

            ' The sheet row index is used directly as the dataset row index, so sheet rows must
            ' stay in the same order as C_ZaiBumonZandaka rows.
            Dim kamokuNaibuID As Integer = cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex).KamokuNaibuID
            ' The elapsed-month entry is the default month. It is kept as is for sheetDataPattern
            ' 1 and replaced for patterns 2 and 3.
            Dim tsukisu As Integer = NInt(uclKeikaTsuki.DBValue)

            'データの持ち方 0 or 1 が 連継続日付からの月の残高を持つシート
            ' 2月～、10月～、28,29,30月～ が開始日からの月の残高を持つシート
            If sheetDataPattern = 1 Then
            ElseIf sheetDataPattern = 2 OrElse _
                    sheetDataPattern = 3 Then
                '開始日からの月数をデータセットに入れる為の月数をセット
                If sheetDataPattern = 2 Then
                    ' Example: shiwakeInputKaishiTsukisu 4 gives tsukisu 3, so columns with the
                    ' suffix 3, such as KarikataHasseiGaku3 and Zandaka3, are written.
                    tsukisu = shiwakeInputKaishiTsukisu - 1
                ElseIf sheetDataPattern = 3 Then
                    ' Pattern 3 derives the month from the raw Value of the elapsed-month control
                    ' through GetTsukisu.
                    tsukisu = GetTsukisu(uclKeikaTsuki.Value)
                End If
                'その月数の発生残高をセットし直す
                '決算年度が無い場合
                With cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex)
                    ' Sheet columns 2, 3 and 4 of the edited row map to KarikataHasseiGaku,
                    ' KashikataHasseiGaku and Zandaka with the month suffix.
                    .Item("KarikataHasseiGaku" & tsukisu) = shtBumonKamokuZandakaTsuki.GetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowIndex))
                    .Item("KashikataHasseiGaku" & tsukisu) = shtBumonKamokuZandakaTsuki.GetDBValue(New GrapeCity.Win.ElTabelle.Position(3, rowIndex))
                    .Item("Zandaka" & tsukisu) = shtBumonKamokuZandakaTsuki.GetDBValue(New GrapeCity.Win.ElTabelle.Position(4, rowIndex))

                    '決算年度がある場合
                    .Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = shtBumonKamokuZandakaTsuki.GetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowIndex))
                    ' The same three cell values also go into the KessanNashi variants, so both
                    ' column sets hold the edit.
                    .Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = shtBumonKamokuZandakaTsuki.GetDBValue(New GrapeCity.Win.ElTabelle.Position(3, rowIndex))
                    .Item(String.Format("Zandaka{0}KessanNashi", tsukisu)) = shtBumonKamokuZandakaTsuki.GetDBValue(New GrapeCity.Win.ElTabelle.Position(4, rowIndex))
                End With
            End If

            '親シートの再計算
            Dim logic As New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsZandakaKeiLogicGW
            '残高から発生を再計算
            If sheetDrawPattern = 1 Then
                ' The gateway returns a recalculated dataset that replaces cKamokuZandakaData.
                ' sheetDrawPattern 1 derives occurrences from balances for this department,
                ' account and month.
                cKamokuZandakaData = logic.BumonZandakaToHasseiCalc(UserContext, cKamokuZandakaData, uclBumonCode.GetBumonNaibuID, kamokuNaibuID, tsukisu)
                '発生から残高を再計算
            ElseIf sheetDrawPattern = 2 Then
                ' Pattern 2 derives balances from occurrences and passes "0" as its last argument,
                ' where the consecutive-month sheet passes "1". Any other sheetDrawPattern skips
                ' recalculation entirely.
                cKamokuZandakaData = logic.BumonHasseiToZandakaCalc(UserContext, cKamokuZandakaData, uclBumonCode.GetBumonNaibuID, kamokuNaibuID, tsukisu, "0")
            End If

            'データの持ち方 0 のセルに値を代入する時に出力する部分から0へは伝播しない時に
            'シートの再描画の２度手間を防ぐ為の処理
            If redraw Then
                '再描画要求
                shtBumonKamokuZandakaTsuki.Redraw = False
            End If

            '子のシートに描画
            Dim row As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonZandakaData.C_ZaiBumonZandakaRow
            ' Pattern 1 only reloads the row and writes nothing back here. Patterns 2 and 3 read
            ' the recalculated values under the same tsukisu suffix used for the copy above.
            If sheetDataPattern = 1 Then
                row = cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex)
            ElseIf sheetDataPattern = 2 Then
                row = cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex)
                ' Each SetDBValue call passes the cell position, the dataset value, two False
                ' flags and the overflow message string.
                shtBumonKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), _
                                        row.Item("KarikataHasseiGaku" & tsukisu), _
                                         False, False, "オーバーフローが発生しました。")
                shtBumonKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), _
                                         row.Item("KashikataHasseiGaku" & tsukisu), _
                                         False, False, "オーバーフローが発生しました。")
                shtBumonKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), _
                                         row.Item("Zandaka" & tsukisu), _
                                         False, False, "オーバーフローが発生しました。")
            ElseIf sheetDataPattern = 3 Then
                ' Pattern 3 writes back the same three columns as pattern 2; only the way tsukisu
                ' was chosen differs.
                row = cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex)
                shtBumonKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), _
                                        row.Item("KarikataHasseiGaku" & tsukisu), _
                                         False, False, "オーバーフローが発生しました。")
                shtBumonKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), _
                                         row.Item("KashikataHasseiGaku" & tsukisu), _
                                         False, False, "オーバーフローが発生しました。")
                shtBumonKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), _
                                         row.Item("Zandaka" & tsukisu), _
                                         False, False, "オーバーフローが発生しました。")
            End If

            '前払費用・未収収益対象区分である時
            If NInt(cboKiKbn.SelectedItem.Value) = 1 Then
                'まだ設定されていない時または
                '現在編集しているシートが過去の月であり、
                '古い情報か確かめ
                If haifuKeisanSetTsukisu = -1 OrElse _
                   tsukisu < haifuKeisanSetTsukisu Then
                    '残高が変わった月が過去の情報だったなら過去の情報を保持しておく
                    haifuKeisanSetTsukisu = tsukisu
                End If
            End If

            ''再描画要求を再び付ける
            If redraw Then
                ' Redraw is turned back on only if it was on at entry, so the row repaints once
                ' with all written values.
                shtBumonKamokuZandakaTsuki.Redraw = True
            End If

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートのセルデータ変更処理で例外が発生しました。", ex)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 連月シートのセルデータ変更処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント発生時の引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaRengetsu_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtBumonKamokuZandakaRengetsu.ValueChanged
        ' This mirrors the month-sheet handler. One edited cell is copied into the dataset row for
        ' its month, the gateway recalculates, and then every enabled month column plus column 14
        ' is rewritten from the recalculated row.
        Try
            If isExecuting Then
                Return
            End If
            ' The flag keeps the SetDBValue writes below from re-entering this handler.
            isExecuting = True

            Dim redraw As Boolean = False

            '再描画要求を外す
            redraw = shtBumonKamokuZandakaRengetsu.Redraw

            Dim rowIndex As Integer = e.Range.Position.Row
            Dim colIndex As Integer = e.Range.Position.Column

            ' As in the month sheet, the sheet row index is the dataset row index.
            Dim kamokuNaibuID As Integer = cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex).KamokuNaibuID

            Dim tsukisu As Integer
            ' Column 2 holds month 1, so tsukisu is colIndex - 1; for example, column 5 gives 4. A
            ' column beyond KessanTsuki is clamped to KessanTsuki, so with KessanTsuki 12 an edit
            ' in column 14 maps to 12.
            If KessanTsuki < colIndex Then
                tsukisu = KessanTsuki
            Else
                tsukisu = colIndex - 2 + 1
            End If

            'データをデータセットに取得
            Dim row As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonZandakaData.C_ZaiBumonZandakaRow = cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex)

            '決算月を含む連月シートにおいて
            'データの出力方法が決算年度向けと非決算年度向け 1 or 3 であれば
            If sheetDataPattern = 1 OrElse _
                        sheetDataPattern = 3 Then
                With row
                    ' Patterns 1 and 3 treat the edited cell as an occurrence amount. They write
                    ' it to both the plain and the KessanNashi HasseiGaku columns, then
                    ' recalculate balances with "1".
                    .Item("HasseiGaku" & tsukisu) = shtBumonKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(colIndex, rowIndex))
                    .Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(colIndex, rowIndex))
                End With

                '親シートの再計算
                Dim logic As New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsZandakaKeiLogicGW
                cKamokuZandakaData = logic.BumonHasseiToZandakaCalc(UserContext, cKamokuZandakaData, uclBumonCode.GetBumonNaibuID, kamokuNaibuID, tsukisu, "1")
            ElseIf sheetDataPattern = 2 OrElse _
                        sheetDataPattern = 4 Then
                '決算月を含まない連月シートにおいて
                'データの出力方法が決算年度向けと非決算年度向け 2 or 4 であれば
                With row
                    ' Patterns 2 and 4 treat the edited cell as a balance, write both Zandaka
                    ' columns, and have the gateway derive occurrences from it.
                    .Item("Zandaka" & tsukisu) = shtBumonKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(colIndex, rowIndex))
                    .Item(String.Format("Zandaka{0}KessanNashi", tsukisu)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(colIndex, rowIndex))
                End With

                '親シートの再計算
                Dim logic As New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsZandakaKeiLogicGW
                cKamokuZandakaData = logic.BumonZandakaToHasseiCalc(UserContext, cKamokuZandakaData, uclBumonCode.GetBumonNaibuID, kamokuNaibuID, tsukisu)
            End If

            'データの持ち方 0 のセルに値を代入する時に出力する部分から0へは伝播しない時に
            'シートの再描画の２度手間を防ぐ為の処理
            If redraw Then
                '再描画要求
                shtBumonKamokuZandakaRengetsu.Redraw = False
            End If

            'データセットをシートに描画
            row = cKamokuZandakaData.C_ZaiBumonZandaka(rowIndex)
            '決算月を含む連月シートにおいて
            'データの出力方法が決算年度向けと非決算年度向け 1 or 3 であれば
            If sheetDataPattern = 1 OrElse _
                        sheetDataPattern = 3 Then
                ' i runs 0 to 11 for columns 2 to 13. Because & binds looser than +, the key is
                ' "HasseiGaku" & (i + 1), so i = 0 reads HasseiGaku1. Disabled columns are left
                ' untouched.
                For i As Integer = 0 To 11
                    If shtBumonKamokuZandakaRengetsu.Columns(2 + i).Enabled Then
                        shtBumonKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2 + i, rowIndex), _
                                                row.Item("HasseiGaku" & i + 1), _
                                                False, False, "オーバーフローが発生しました。")
                    End If
                Next
                ' Column 14 is filled from the NHasseiGaku13 property rather than from an Item
                ' key.
                shtBumonKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(14, rowIndex), _
                                        row.NHasseiGaku13, _
                                         False, False, "オーバーフローが発生しました。")
            ElseIf sheetDataPattern = 2 OrElse _
                        sheetDataPattern = 4 Then
                '決算月を含まない連月シートにおいて
                'データの出力方法が決算年度向けと非決算年度向け 2 or 4 であれば
                For i As Integer = 0 To 11
                    If shtBumonKamokuZandakaRengetsu.Columns(2 + i).Enabled Then
                        shtBumonKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2 + i, rowIndex), _
                                                row.Item("Zandaka" & i + 1), _
                                                 False, False, "オーバーフローが発生しました。")
                    End If
                Next
                ' For balance patterns, column 14 shows NZandaka13. A sheetDataPattern outside 1
                ' to 4 writes nothing back.
                shtBumonKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(14, rowIndex), _
                                        row.NZandaka13, _
                                         False, False, "オーバーフローが発生しました。")
            End If

            '前払費用・未収収益対象区分である時
            If NInt(cboKiKbn.SelectedItem.Value) = 1 Then
                'まだ設定されていない時または
                '現在編集しているシートが過去の月であり、
                '古い情報か確かめ
                If haifuKeisanSetTsukisu = -1 OrElse _
                   tsukisu < haifuKeisanSetTsukisu Then
                    '古い残高が変わった月が過去の情報だったなら過去の情報を保持しておく
                    haifuKeisanSetTsukisu = tsukisu
                End If
            End If

            ''再描画要求を再び付ける
            If redraw Then
                ' Redraw is restored only if it was on when the handler started.
                shtBumonKamokuZandakaRengetsu.Redraw = True
            End If
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートのセルデータ変更処理で例外が発生しました。", ex)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 月別シートでキーが押された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaTsuki_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtBumonKamokuZandakaTsuki.KeyDown
        'セルに値がないときにdeleteキーが押されたときの処理
        If e.KeyData = Keys.Delete Then
            '再描画を停止する
            shtBumonKamokuZandakaTsuki.Redraw = False
        ElseIf e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
            'フォーカス移動設定がまずセル単位だった場合最後のセルでないならセルを移動する
            If Not Me.SetActiveCellHorizontalTsuki(shtBumonKamokuZandakaTsuki.ActivePosition.Column, _
                                                     shtBumonKamokuZandakaTsuki.ActivePosition.Row, _
                                                     Not e.Shift) Then
                '最後のセルならコントロールを移動する
                SelectNextControl(shtBumonKamokuZandakaTsuki, Not e.Shift, True, True, True)
            End If

            'Enterキーの処理時にデフォルトの動作を抑止する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 月別シートでキーが離された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaTsuki_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtBumonKamokuZandakaTsuki.KeyUp
        'セルに値がないときにdeleteキーが押されたときの処理
        If e.KeyData = Keys.Delete Then
            '再描画を再開する
            shtBumonKamokuZandakaTsuki.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' 連月シートでキーが押された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaRengetsu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtBumonKamokuZandakaRengetsu.KeyDown
        'セルに値がないときにdeleteキーが押されたときの処理
        If e.KeyData = Keys.Delete Then
            '再描画を停止する
            shtBumonKamokuZandakaRengetsu.Redraw = False
        ElseIf e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
            '現在のアクティブセルの行列位置を取得する
            Dim col As Integer = shtBumonKamokuZandakaRengetsu.ActivePosition.Column
            ' Unlike the month sheet, where Enter/Tab always moves horizontally, this sheet
            ' follows EnterMoveDirection, which the cursor movement option sets. Shift reverses
            ' the direction in both cases.
            Dim row As Integer = shtBumonKamokuZandakaRengetsu.ActivePosition.Row

            If shtBumonKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.right Then
                ' A False result means there is no further cell in that direction across the
                ' months. Focus then leaves the sheet for the next control, or the previous one
                ' with Shift.
                If Not Me.SetActiveCellHorizontal(col, row, Not e.Shift) Then
                    '次のコントロールにフォーカスを移動する
                    SelectNextControl(shtBumonKamokuZandakaRengetsu, Not e.Shift, True, True, True)
                End If
            Else
                ' Vertical mode walks down the rows instead, with the same fallback to the
                ' neighbouring control once the last row is passed.
                If Not Me.SetActiveCellVertical(col, row, Not e.Shift) Then
                    '次のコントロールにフォーカスを移動する
                    SelectNextControl(shtBumonKamokuZandakaRengetsu, Not e.Shift, True, True, True)
                End If
            End If

            'Enterキーの処理時にデフォルトの動作を抑止する
            e.Handled = True
        End If
    End Sub

#End Region

End Class
