' Handles the input events of a form where per-project balance data is edited in one of two grids:
' a single-month sheet (Tsuki) and a multi-month sheet (Rengetsu). A cell edit is copied into the
' matching row of cKamokuZandakaData, and ZaiPjZandakaCalcLogicGW recalculates it. The dataset it
' returns replaces cKamokuZandakaData, and the edited row and the miseiKojiRow row are then
' written back to the sheet. A shared isExecuting flag makes handlers exit early while another
' handler or a programmatic change is running. The confirm button saves only when changes are
' detected, then clears the project code and the sheets.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Pj.Data

Partial Public Class frmZaiPjZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '決算月の定数

    '仕訳入力開始月数

    '未成工事行インデックス

    '実行制御（ON=実行中として制御）

    '画面表示時にイベントが連続発生しても処理を行わない為の変数（Enter/Leave）


    Private Sub optCursorIdoSettei0_Validated(sender As Object, e As System.EventArgs) Handles optCursorIdoSettei1.Validated, optCursorIdoSettei0.Validated
        Dim topRow As Integer
        Try
            ' Skips the cursor reset while another handler holds isExecuting; the flag is set here
            ' so the focus and scroll calls below don't re-enter it.
            If isExecuting = True Then Exit Sub
            isExecuting = True
            ' Acts only when focus is already on the Rengetsu sheet and its grid is shown;
            ' otherwise the handler only clears the flag.
            If Me.ActiveControl.Name = shtProjectKamokuZandakaRengetsu.Name AndAlso dgdProjectKamokuZandakaRengetsu.Visible Then
                topRow = 0
                ' When miseiKojiRow is 0, row 0 is that row, so the cursor starts on row 1
                ' instead; topRow keeps the scroll target on the same row as the active cell.
                If miseiKojiRow <> 0 Then
                    shtProjectKamokuZandakaRengetsu.ActivePosition = New Position(2, 0)
                Else
                    shtProjectKamokuZandakaRengetsu.ActivePosition = New Position(2, 1)
                    topRow = 1
                End If
                'カーソル位置を左上にする
                ZaiFw2GridUtility.ScrollTopLeft(shtProjectKamokuZandakaRengetsu, New Position(2, topRow))
                shtProjectKamokuZandakaRengetsu.Focus()
            End If
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定からフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Clears the flag here too, so one failure doesn't leave every guarded handler
            ' disabled.
            isExecuting = False
        End Try
    End Sub


    ''' <summary>確認ボタンクリック時の処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Try
            'SS-84 CZaiKamokuZandakaがない場合は処理をしない ※任意の項目　空で確認ボタンを押す場合があるため

            If cKamokuZandakaData IsNot Nothing AndAlso 0 < cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count Then
                '更新処理
                If dgdProjectKamokuZandakaTsuki.Visible Then
                    '月別シートの値を残高データに反映する
                    WriteTsukiToCZaiKamokuZandaka()
                    ' IsModifiedTsuki runs only when isModified is still False, so changes already
                    ' flagged elsewhere are kept, and the comparison is skipped when it can't
                    ' change the outcome.
                    If Not isModified AndAlso IsModifiedTsuki() Then
                        isModified = True
                    End If
                ElseIf dgdProjectKamokuZandakaRengetsu.Visible Then
                    '連月シートの値を残高データに反映する
                    WriteRengetsuToCZaiKamokuZandaka()
                    If Not isModified AndAlso IsModifiedRengetsu() Then
                        isModified = True
                    End If
                End If
                'SS-84
                If isModified Then
                    ' The update runs only when a change was found, and the flag is reset after it
                    ' so the next project starts unmodified.
                    UpdateKamokuZandaka()
                    isModified = False
                End If

            End If
            ' Sets the flag without testing it, so the project code clear, control enabling and
            ' sheet clear below can't start guarded handlers; this runs even when nothing was
            ' saved.
            isExecuting = True

            'プロジェクトコードクリア
            uclProjectCode.Text = ""

            '入力項目制御
            SetEnabledForProjectCodeChanged(uclProjectCode.Text)

            'シートデータクリア
            ClearSheet()
            uclProjectCode.Focus()
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' Enter and EnteredCell both record the sheet's current row, and Leave resets it to -1, so a
    ''' value of -1 means the sheet doesn't have focus.
    ''' </summary>
    Private Sub shtProjectKamokuZandakaTsuki_Enter(sender As Object, e As EventArgs) Handles shtProjectKamokuZandakaTsuki.Enter
        Try
            '月別シートの選択行を保持
            Me.BeforeTangetsuRowIndex = shtProjectKamokuZandakaTsuki.ActivePosition.Row
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートにフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub shtProjectKamokuZandakaRengetsu_Enter(sender As Object, e As EventArgs) Handles shtProjectKamokuZandakaRengetsu.Enter
        Try
            '連月シートの選択行を保持
            Me.BeforeRengetsuRowIndex = shtProjectKamokuZandakaRengetsu.ActivePosition.Row
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートにフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtProjectKamokuZandakaTsuki_EnteredCell(sender As Object, e As System.EventArgs) Handles shtProjectKamokuZandakaTsuki.EnteredCell
        Try
            '月別シートの選択行を保持
            Me.BeforeTangetsuRowIndex = shtProjectKamokuZandakaTsuki.ActivePosition.Row

        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートのセルフォーカス後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtProjectKamokuZandakaRengetsu_EnteredCell(sender As Object, e As EventArgs) Handles shtProjectKamokuZandakaRengetsu.EnteredCell
        Try
            '連月シートの選択行を保持
            Me.BeforeRengetsuRowIndex = shtProjectKamokuZandakaRengetsu.ActivePosition.Row

        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートのセルフォーカス後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the edited Tsuki cells into their data row, recalculates through the gateway, then
    ''' writes the edited row and the miseiKojiRow row back. Column 2 holds KarikataHasseiGaku,
    ''' column 3 KashikataHasseiGaku and column 4 either Zandaka or KishuZandaka.
    ''' </summary>
    Private Sub shtProjectKamokuZandakaTsuki_ValueChanged(sender As Object, e As ValueChangedEventArgs) Handles shtProjectKamokuZandakaTsuki.ValueChanged
        Dim gokeiNaibuID As Integer
        Dim u As Integer

        Try
            ' The write-back below runs with the flag held, so a ValueChanged raised by SetDBValue
            ' would exit here instead of recalculating again.
            If isExecuting Then Exit Sub
            isExecuting = True
            ' Records the caller's Redraw setting, so painting is suspended during the write-back
            ' only if it was on, and is restored to that setting afterwards.
            Dim redraw As Boolean = shtProjectKamokuZandakaTsuki.Redraw

            Dim activePos As GrapeCity.Win.ElTabelle.Position = e.Range.Position

            Dim iRow As Integer = activePos.Row

            ' Sheet row indexes are used directly as indexes into C_ZaiProjectGokeiZandaka, so
            ' sheet row N must be data row N.
            gokeiNaibuID = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(iRow).GokeiNaibuID

            ' With pattern 1 only column 4 is stored, into KishuZandaka, and u stays 0. With any
            ' value other than 1, 2 or 3, nothing is copied and u stays 0.
            If sheetDataPattern = 1 Then
                u = 0
                cKamokuZandakaData.C_ZaiProjectGokeiZandaka(iRow)("KishuZandaka") = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(4, iRow))

            ElseIf sheetDataPattern = 2 OrElse
                    sheetDataPattern = 3 Then

                If sheetDataPattern = 2 Then
                    ' The month suffix is one less than the start month count; for example,
                    ' shiwakeInputKaishiTsukisu = 4 gives u = 3, so the cells go to
                    ' KarikataHasseiGaku3, KashikataHasseiGaku3 and Zandaka3.
                    u = shiwakeInputKaishiTsukisu - 1 '算用数字に合わせる
                ElseIf sheetDataPattern = 3 Then
                    ' Pattern 3 takes the suffix from the month selected in uclKeikaTsuki through
                    ' GetTsukisu.
                    u = GetTsukisu(uclKeikaTsuki.Value)
                End If

                cKamokuZandakaData.C_ZaiProjectGokeiZandaka(iRow)("KarikataHasseiGaku" & u) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(2, iRow))
                cKamokuZandakaData.C_ZaiProjectGokeiZandaka(iRow)("KashikataHasseiGaku" & u) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(3, iRow))
                cKamokuZandakaData.C_ZaiProjectGokeiZandaka(iRow)("Zandaka" & u) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(4, iRow))
            End If

            ' Each gateway call receives the whole dataset plus the department ID, GokeiNaibuID
            ' and month, and its return value replaces cKamokuZandakaData. Rows read later must
            ' therefore come from the new dataset.
            Dim logicGw As ServiceGateway.ZaiPjZandakaCalcLogicGW = New ServiceGateway.ZaiPjZandakaCalcLogicGW

            ' sheetDrawPattern, not sheetDataPattern, picks the calculation direction: 1 derives
            ' the occurrence amounts from the balance, and 2 derives the balance from the
            ' occurrence amounts. Any other value skips the recalculation.
            If sheetDrawPattern = 1 Then
                'イベント制御用のプロパティはここで設定
                cKamokuZandakaData = logicGw.ZandakaToHasseiCalc(Me.UserContext,
                                                               cKamokuZandakaData,
                                                               uclProjectCode.GetBumonNaibuID,
                                                               gokeiNaibuID, u)
            ElseIf sheetDrawPattern = 2 Then

                'イベント制御用のプロパティはここで設定
                cKamokuZandakaData = logicGw.HasseiToZandakaCalc(Me.UserContext,
                                                                           cKamokuZandakaData,
                                                                           uclProjectCode.GetBumonNaibuID,
                                                                           gokeiNaibuID, u, CStr(0))
            End If

            '万が一、未成工事項目が選択されていた場合該当行のデータもシートに反映する
            Call MiseiKojiShisyutsukinCalc(gokeiNaibuID, u)

            If redraw Then
                shtProjectKamokuZandakaTsuki.Redraw = False
            End If

            Dim w As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(iRow)

            ' The miseiKojiRow row is redisplayed after every edit, because
            ' MiseiKojiShisyutsukinCalc may have changed it as a result of the edited row.
            Dim wMisei As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(miseiKojiRow)

            If sheetDataPattern = 1 Then
                shtProjectKamokuZandakaTsuki.SetDBValue(New Position(4, iRow), w.KishuZandaka, False, False,
                                                        "オーバーフローが発生しました。")
                '未成工事行
                shtProjectKamokuZandakaTsuki.SetDBValue(New Position(4, miseiKojiRow), wMisei.KishuZandaka, False, False,
                                                        "オーバーフローが発生しました。")
            ElseIf sheetDataPattern = 2 OrElse
                    sheetDataPattern = 3 Then
                ' When the edited row is itself miseiKojiRow, this block is skipped and that row
                ' is written only once, by the lines below.
                If miseiKojiRow <> iRow Then
                    shtProjectKamokuZandakaTsuki.SetDBValue(New Position(2, iRow), w("KarikataHasseiGaku" & u), False, False,
                                                            "オーバーフローが発生しました。")
                    shtProjectKamokuZandakaTsuki.SetDBValue(New Position(3, iRow), w("KashikataHasseiGaku" & u), False, False,
                                                            "オーバーフローが発生しました。")
                    shtProjectKamokuZandakaTsuki.SetDBValue(New Position(4, iRow), w("Zandaka" & u), False, False,
                                                            "オーバーフローが発生しました。")
                End If
                '未成工事行
                shtProjectKamokuZandakaTsuki.SetDBValue(New Position(2, miseiKojiRow), wMisei("KarikataHasseiGaku" & u), False, False,
                                                            "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New Position(3, miseiKojiRow), wMisei("KashikataHasseiGaku" & u), False, False,
                                                            "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New Position(4, miseiKojiRow), wMisei("Zandaka" & u), False, False,
                                                            "オーバーフローが発生しました。")
            End If

            ' This restores painting only on the normal path; the catch block doesn't touch
            ' Redraw.
            If redraw Then
                shtProjectKamokuZandakaTsuki.Redraw = True
            End If

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートのセルデータ変更処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Resets the flag on failure, so later edits are still processed.
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' Handles an edit in the Rengetsu sheet, where each column is a month. The edited value goes
    ''' into the data row, the matching gateway calculation runs, and then column 2, every enabled
    ''' month column and column 15 are refreshed for the edited row and for miseiKojiRow.
    ''' </summary>
    Private Sub shtProjectKamokuZandakaRengetsu_ValueChanged(sender As Object, e As ValueChangedEventArgs) Handles shtProjectKamokuZandakaRengetsu.ValueChanged
        Dim gokeiNaibuID As Integer
        Dim col As Integer
        Dim row As Integer
        Dim isRedraw As Boolean
        Dim tsuki As Integer

        Try

            If isExecuting Then Exit Sub
            isExecuting = True
            isRedraw = shtProjectKamokuZandakaRengetsu.Redraw

            row = e.Range.Position.Row
            col = e.Range.Position.Column

            gokeiNaibuID = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(row).GokeiNaibuID

            ' Maps the column to a month. Column 2 gives tsuki 0, which means KishuZandaka.
            ' Columns 3 to 14 give months 1 to 12; for example, column 5 gives 3. Any column above
            ' 14 uses KessanTsuki.
            If col > 14 Then
                tsuki = KessanTsuki
            Else
                tsuki = col - 2
            End If

            Dim logicGw As ServiceGateway.ZaiPjZandakaCalcLogicGW = New ServiceGateway.ZaiPjZandakaCalcLogicGW

            Dim w As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(row)

            With w

                ' Patterns 1 and 3 edit occurrence amounts (HasseiGaku) and derive the balance,
                ' passing "1" as the last argument, while the Tsuki sheet passes "0". Patterns 2
                ' and 4 edit the balance (Zandaka) and derive the occurrence amounts.
                If sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then

                    If tsuki = 0 Then
                        .Item("KishuZandaka") = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(col, row))
                    Else
                        .Item("HasseiGaku" & tsuki) = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(col, row))
                    End If

                    'イベント制御用のプロパティはここで設定
                    cKamokuZandakaData = logicGw.HasseiToZandakaCalc(Me.UserContext, _
                                                                   cKamokuZandakaData, _
                                                                   uclProjectCode.GetBumonNaibuID, _
                                                                   gokeiNaibuID, tsuki, CStr(1))

                ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then

                    If tsuki = 0 Then
                        .Item("KishuZandaka") = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(col, row))
                    Else
                        .Item("Zandaka" & tsuki) = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(col, row))
                    End If
                    'イベント制御用のプロパティはここで設定
                    cKamokuZandakaData = logicGw.ZandakaToHasseiCalc(Me.UserContext,
                                                                           cKamokuZandakaData,
                                                                           uclProjectCode.GetBumonNaibuID, _
                                                                           gokeiNaibuID, tsuki)
                End If

            End With

            '万が一、未成工事項目が選択されていた場合該当行のデータもシートに反映する
            Call MiseiKojiShisyutsukinCalc(gokeiNaibuID, tsuki)
            Dim wMisei As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(miseiKojiRow)
            ' Re-reads the edited row from the dataset the gateway returned, because w still
            ' refers to the row taken before cKamokuZandakaData was replaced.
            w = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(row)
            If isRedraw Then
                shtProjectKamokuZandakaRengetsu.Redraw = False
            End If

            '行データへの格納
            '初期繰越
            shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(2, row), w.KishuZandaka, False, False, "オーバーフローが発生しました。")
            shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(2, miseiKojiRow), wMisei.KishuZandaka, False, False, "オーバーフローが発生しました。")

            If sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then

                'col:3～
                For tsuki = 0 To 11
                    ' Disabled month columns are left as they are on the sheet, even though the
                    ' data row may hold values for them.
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsuki).Enabled Then
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(3 + tsuki, row), _
                                                                   NullReplace.NDec(w("HasseiGaku" & tsuki + 1)), False, False, "オーバーフローが発生しました。")
                    End If
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsuki).Enabled Then
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(3 + tsuki, miseiKojiRow), _
                                           NullReplace.NDec(wMisei("HasseiGaku" & tsuki + 1)), False, False, "オーバーフローが発生しました。")
                    End If
                Next

                ' Column 15 always shows field 13, whatever month was edited; this matches the
                ' mapping above, where edits in columns past 14 use KessanTsuki.
                shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(15, row), w.NHasseiGaku13, False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(15, miseiKojiRow), wMisei.NHasseiGaku13, False, False, "オーバーフローが発生しました。")

            ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then

                For tsuki = 0 To 11
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsuki).Enabled Then
                        ' Unlike the HasseiGaku branch, Zandaka values are passed without
                        ' NullReplace.NDec.
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(3 + tsuki, row), _
                                                                   w("Zandaka" & tsuki + 1), False, False, "オーバーフローが発生しました。")
                    End If
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsuki).Enabled Then
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(3 + tsuki, miseiKojiRow), _
                                        wMisei("Zandaka" & tsuki + 1), False, False, "オーバーフローが発生しました。")
                    End If
                Next

                shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(15, row), w.NZandaka13, False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaRengetsu.SetDBValue(New Position(15, miseiKojiRow), wMisei.NZandaka13, False, False, "オーバーフローが発生しました。")
            End If

            If isRedraw Then
                shtProjectKamokuZandakaRengetsu.Redraw = True
            End If
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートのセルデータ変更処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub


    Private Sub shtProjectKamokuZandakaTsuki_Leave(sender As Object, e As EventArgs) Handles shtProjectKamokuZandakaTsuki.Leave
        Try
            Me.BeforeTangetsuRowIndex = -1
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub shtProjectKamokuZandakaRengetsu_Leave(sender As Object, e As EventArgs) Handles shtProjectKamokuZandakaRengetsu.Leave
        Try
            Me.BeforeRengetsuRowIndex = -1
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' Runs after a project is picked from the guide and moves focus on to the input style options.
    ''' </summary>
    Private Sub uclProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclProjectCode.GuideSelected
        Try

            If isExecuting Then Exit Sub
            ' The flag is set and cleared at once, so the guard stops this handler only while
            ' another one is running and doesn't protect the focus calls below.
            isExecuting = True

            isExecuting = False

            Me.optInputStyle0.Focus()
            '★M010 Start
            If optInputStyle0.Enabled = False Then
                Me.btnBaseAffirmation.Focus()
                Me.optInputStyle0.Focus()
            End If
            '★M010 End
        Catch ex As Exception

            UIUtil.ShowErrorMessage("プロジェクトコードが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the project code gains focus and keeps its current value for later comparison or
    ''' restoring.
    ''' </summary>
    Private Sub uclProjectCode_Enter(sender As Object, e As EventArgs) Handles uclProjectCode.Enter
        Try

            If isExecuting Then Exit Sub
            isExecuting = True

            ' The previous code and department ID are replaced only when the control has no error,
            ' so they always hold the last valid input.
            If uclProjectCode.IsError = False Then
                '入力中の値を保持
                beforeProjectCode = uclProjectCode.Text
                beforeProjectNaibuID = uclProjectCode.GetBumonNaibuID
            End If

            ' SetEnabledSF2AndSF3 is called with True on every entry, whether or not the current
            ' code is in error.
            SetEnabledSF2AndSF3(True)

            isExecuting = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("プロジェクトコードが編集状態になった時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            isExecuting = False
        End Try
    End Sub

End Class
