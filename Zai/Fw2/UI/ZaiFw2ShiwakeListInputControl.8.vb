' Handles the journal-entry grid dgdShiwakeDenpyo while the user types, leaves cells and closes
' lookup guides. LeaveCell turns raw codes in the active cell back into display text from the row
' fetched by GetDataRow(-1), updates the verification balance, hides open guides and the dropdown,
' and recolours the row. CellNotify locks the import flag, keeps the billing-category dropdown in
' step with typing, opens the sticky-note dialog for button cells, and trims the Tekiyo text by
' Shift-JIS byte count. Each GuideClose handler applies the chosen row only on OK, and then calls
' SetFunction(String.Empty) whether the guide was confirmed or cancelled.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Windows.Forms
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Data
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolTip
Imports System.Linq
Imports System.Collections.Generic

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Zai.Fw.UI.ZaiFwUserControlBase

#Region "内部変数"
    '入力済科目リストからドロップダウンリストで選択する時に使用する
    'ドロップダウンリストボックス

#End Region

#Region "イベント処理(表データ)"

    ''' <summary>
    ''' セルからフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdShiwakeDenpyo.LeaveCell
        ' Any exception here is shown as a message box and not rethrown, so leaving the cell still
        ' succeeds.
        Try
            ' The row is fetched once before the Select Case, and every branch compares the active
            ' cell's text against this row's stored values.
            Dim dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = GetDataRow(-1)
            Select Case dgdShiwakeDenpyo.ActiveCellKey
                Case "DenpyoEra"    '伝票日付の和暦名
                    ' The stored era value is resolved to an era; the cell shows its symbol, or is
                    ' cleared when the value maps to no era.
                    Dim eraInfo As DateUtil.JapaneseEraInfo = GetEraInfoNumber(dataRow.DenpyoEra)
                    If eraInfo IsNot Nothing Then
                        ' The value is written only when it differs, so leaving an already correct
                        ' cell does not set the value again.
                        If dgdShiwakeDenpyo.ActiveCell.Text <> eraInfo.Symbol Then
                            dgdShiwakeDenpyo.ActiveCell.Value = eraInfo.Symbol
                        End If
                    Else
                        dgdShiwakeDenpyo.ActiveCell.Value = String.Empty
                    End If
                Case "KariInputKbn_Input"    '借方入力区分
                    ' The cell is converted only when its text still equals the stored code. The
                    ' max length is set to 4, and the cell then shows the name from inputKbnList,
                    ' or an empty string when the code is not in the list.
                    If dgdShiwakeDenpyo.ActiveCell.Text = dataRow.KariInputKbn Then
                        SetCellMaxLength(4, False, Nothing, True)
                        If inputKbnList.ContainsKey(dataRow.KariInputKbn) Then
                            dgdShiwakeDenpyo.ActiveCell.Value = inputKbnList(dataRow.KariInputKbn)
                        Else
                            dgdShiwakeDenpyo.ActiveCell.Value = ""
                        End If
                    End If
                Case "KariZeiritsuKbn_Input"    '借方 消費税率
                    ' The typed text is mapped back to a tax-rate code. When that code matches the
                    ' row, the cell switches to a length of 6 and shows the rate name from
                    ' GetZeiritsuName.
                    Dim buffValue As String = GetZeiritsuKbn(dgdShiwakeDenpyo.ActiveCell.Text)
                    If buffValue = dataRow.KariZeiritsuKbn Then
                        dataRow.KariZeiritsuKbn = buffValue
                        SetCellMaxLength(6, False, Nothing, True)
                        dgdShiwakeDenpyo.ActiveCell.Value = GetZeiritsuName(dataRow.KariZeiritsuKbn)
                    End If
                ' This works like the input category, but the display text is the HyojiName of the
                ' seikyuKbnList entry.
                Case "KariSeikyuKbn_Input"    '借方 売上請求区分
                    If dgdShiwakeDenpyo.ActiveCell.Text = dataRow.KariSeikyuKbn Then
                        SetCellMaxLength(4, False, Nothing, True)
                        If seikyuKbnList.ContainsKey(dataRow.KariSeikyuKbn) Then
                            dgdShiwakeDenpyo.ActiveCell.Value = seikyuKbnList(dataRow.KariSeikyuKbn).HyojiName
                        Else
                            dgdShiwakeDenpyo.ActiveCell.Value = ""
                        End If
                    End If
                ' This is the credit-side counterpart of the debit input-category branch above,
                ' using KashiInputKbn.
                Case "KashiInputKbn_Input"    '貸方入力区分
                    If dgdShiwakeDenpyo.ActiveCell.Text = dataRow.KashiInputKbn Then
                        SetCellMaxLength(4, False, Nothing, True)
                        If inputKbnList.ContainsKey(dataRow.KashiInputKbn) Then
                            dgdShiwakeDenpyo.ActiveCell.Value = inputKbnList(dataRow.KashiInputKbn)
                        Else
                            dgdShiwakeDenpyo.ActiveCell.Value = ""
                        End If
                    End If
                ' This is the credit-side counterpart of the debit tax-rate branch, using
                ' KashiZeiritsuKbn.
                Case "KashiZeiritsuKbn_Input"    '貸方 消費税率
                    Dim buffValue As String = GetZeiritsuKbn(dgdShiwakeDenpyo.ActiveCell.Text)
                    If buffValue = dataRow.KashiZeiritsuKbn Then
                        dataRow.KashiZeiritsuKbn = buffValue
                        SetCellMaxLength(6, False, Nothing, True)
                        dgdShiwakeDenpyo.ActiveCell.Value = GetZeiritsuName(dataRow.KashiZeiritsuKbn)
                    End If
                ' This is the credit-side counterpart of the debit billing-category branch, using
                ' KashiSeikyuKbn.
                Case "KashiSeikyuKbn_Input"    '貸方 売上請求区分
                    If dgdShiwakeDenpyo.ActiveCell.Text = dataRow.KashiSeikyuKbn Then
                        SetCellMaxLength(4, False, Nothing, True)
                        If seikyuKbnList.ContainsKey(dataRow.KashiSeikyuKbn) Then
                            dgdShiwakeDenpyo.ActiveCell.Value = seikyuKbnList(dataRow.KashiSeikyuKbn).HyojiName
                        Else
                            dgdShiwakeDenpyo.ActiveCell.Value = ""
                        End If
                    End If
                Case "Kingaku"    '金額
                    ' A changed amount makes SetVerification recompute the verification display
                    ' for the active row.
                    SetVerification(dgdShiwakeDenpyo.ActiveMRowIndex, True)
                Case "Verification"    '検証
                    ''検証残高における金額未入力時のスキップ、入力時クリア制御 [Start]
                    If dataRow.IsVerification Then
                        Dim kingaku As Decimal = NDec(dgdShiwakeDenpyo.ActiveCell.Value)
                        ' AndAlso binds tighter than OrElse, so this reads: balance is zero, OR
                        ' (balance is non-zero AND differs from the cell). For example, a balance
                        ' of 0 or 500 with a cell of 300 stores 300. A balance of 500 with a cell
                        ' of 500 falls to the Else branch.
                        If dataRow.VerificationZandaka = Decimal.Zero OrElse dataRow.VerificationZandaka <> Decimal.Zero AndAlso dataRow.VerificationZandaka <> kingaku Then
                            dataRow.VerificationZandaka = NDec(dgdShiwakeDenpyo.ActiveCell.Value)
                        Else
                            ' Leaving the cell with the same amount as the stored balance clears
                            ' the balance to zero, except on row 0, where the balance is kept.
                            If dgdShiwakeDenpyo.ActiveMRowIndex <> 0 AndAlso dataRow.VerificationZandaka = kingaku Then
                                dataRow.VerificationZandaka = Decimal.Zero
                            End If
                        End If
                    End If
                    ''検証残高における金額未入力時のスキップ、入力時クリア制御 [End]
                    SetVerification(dgdShiwakeDenpyo.ActiveMRowIndex, True)
            End Select

            'ガイドを閉じる
            AllGuideClode()

            ' The dropdown is hidden so it does not stay open over the next cell.
            If DropDownListFrom.Visible = True Then
                DropDownListFrom.Visible = False
            End If

            '明細行の背景色をセットする
            SetValueColor(dgdShiwakeDenpyo.ActiveMRowIndex, dgdShiwakeDenpyo.ActiveCellKey, dataRow, False, Nothing, Nothing)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on cell notifications, and every branch acts on the active cell only. The order
    ''' matters: the import-flag lock and the billing-category cells both exit before the
    ''' button-editor and Tekiyo handling.
    ''' </summary>
    Private Sub dgdShiwakeDenpyo_CellNotify(sender As Object, e As MCellNotifyEventArgs) Handles dgdShiwakeDenpyo.CellNotify
        Try
            '削除不可行のインポートフラグを操作不能にする
            If dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg" AndAlso GetDataRow(-1).ImportFlgDisableKbn AndAlso CBool(dgdShiwakeDenpyo.ActiveCell.Value) Then
                GetDataRow(-1).ImportFlg = False
                dgdShiwakeDenpyo.ActiveCell.Value = False
                Exit Sub
            End If
            '売上請求区分は入力ガイドが2種類のため個別に処理通過
            If (dgdShiwakeDenpyo.ActiveCellKey = "KariSeikyuKbn_Input" OrElse dgdShiwakeDenpyo.ActiveCellKey = "KashiSeikyuKbn_Input") Then
                ' Billing-category cells always exit here. Only a text change while
                ' DropDownListbox is visible does anything: typed text equal to some HyojiName
                ' selects that entry, and any other text clears the selection.
                If e.Name = CellNotifyEvents.CellConnectionTextChanged Then
                    'キーボード入力の場合
                    If DropDownListbox.Visible Then
                        If seikyuKbnList.Values.Any(Function(n) n.HyojiName = dgdShiwakeDenpyo.ActiveCell.Text) Then
                            DropDownListboxSelect(dgdShiwakeDenpyo.ActiveCell.Text)
                        Else
                            DropDownListbox.SelectedItem = Nothing
                        End If
                        Exit Sub
                    End If
                End If
                Exit Sub
            End If

            ' A button-editor cell opens the sticky-note dialog, seeded from the row's colour
            ' code, title and text.
            If TypeOf dgdShiwakeDenpyo.ActiveCell.Editor Is ButtonEditor Then
                Dim datarow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = GetDataRow(-1)
                Using guiFusen As New Zai.Fw.UI.frmZaiFwClipNote()
                    Select Case datarow.FusenColorKbn
                        ' Only the codes "0" to "3" are converted to ClipNoteColorType by numeric
                        ' value, and any other code opens the dialog with Non.
                        Case "0", "1", "2", "3"
                            guiFusen.BackColorMode = CType(datarow.FusenColorKbn, ClipNoteColorType)
                        Case Else
                            guiFusen.BackColorMode = ClipNoteColorType.Non
                    End Select
                    guiFusen.TitleText = datarow.FusenTitle
                    guiFusen.Text = datarow.FusenText
                    ' The dialog's right edge is aligned with the active cell's right edge, and
                    ' its top with the cell's bottom, in screen coordinates. For example, a sheet
                    ' at screen (100,200), cell bounds Right 300 and Bottom 40, and a dialog width
                    ' 250 give a location of (150,240).
                    Dim sheetBounds As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                    Dim sheetLocation As Point = dgdShiwakeDenpyo.PointToScreen(New Point(0, 0))
                    guiFusen.Location = New Point(sheetLocation.X + sheetBounds.Right - guiFusen.Width, sheetLocation.Y + sheetBounds.Bottom)
                    Try
                        If guiFusen.ShowDialog = DialogResult.OK Then
                            ' Redraw is switched off while the row and the image are updated. The
                            ' Finally block turns it back on, even after an exception.
                            dgdShiwakeDenpyo.Redraw = False
                            Select Case guiFusen.BackColorMode
                                ' Only Red, Yellow, Blue and Green are stored, as their integer
                                ' value in text form. Any other mode clears the colour code.
                                Case ClipNoteColorType.Red, ClipNoteColorType.Yellow, ClipNoteColorType.Blue, ClipNoteColorType.Green
                                    datarow.FusenColorKbn = CStr(CInt(guiFusen.BackColorMode))
                                Case Else
                                    datarow.FusenColorKbn = String.Empty
                            End Select
                            datarow.FusenTitle = guiFusen.TitleText
                            datarow.FusenText = guiFusen.Text
                            ' The fusen image for the active row is refreshed from the mode chosen
                            ' in the dialog.
                            SetFusenImage(guiFusen.BackColorMode, dgdShiwakeDenpyo.ActiveMRowIndex)
                        End If
                    Catch ex As Exception
                        UIUtil.ShowErrorMessage("付箋紙の入力処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                    Finally
                        If Not dgdShiwakeDenpyo.Redraw Then
                            dgdShiwakeDenpyo.Redraw = True
                        End If
                        guiFusen.Dispose()
                    End Try
                End Using
            ElseIf e.Name = CellNotifyEvents.CellConnectionTextChanged AndAlso dgdShiwakeDenpyo.ActiveCellKey = "Tekiyo" Then
                '10.1.7　摘要欄Backspace時の挙動変更
                Dim tekiyoEditor As TextEditor = CType(dgdShiwakeDenpyo.ActiveCell.Editor, TextEditor)
                ' The text and cursor are captured before editing so the cursor can be put back
                ' after the text is rewritten.
                Dim buffTekiyo As String = dgdShiwakeDenpyo.ActiveCell.Text
                Dim cursorPos As Integer = tekiyoEditor.CursorPosition
                ''改行分を除外したうえで「行末改行＋先頭改行」削除時の挙動
                Dim nullCnt As Integer = buffTekiyo.Length - buffTekiyo.Replace(vbCrLf, "").Length

                ' With more than one break, the loop removes nullCnt/2 - 1 breaks, so one remains.
                ' Each pass removes the last CRLF before the cursor and moves the cursor back 2.
                ' For example, nullCnt 4 gives one pass.
                If 2 < nullCnt Then
                    For kaigyo As Integer = 1 To CInt(nullCnt / 2) - 1
                        Dim kaigyoPos As Integer = buffTekiyo.LastIndexOf(vbCrLf, cursorPos - 1)
                        buffTekiyo = buffTekiyo.Substring(0, kaigyoPos) & buffTekiyo.Substring(kaigyoPos + vbCrLf.Length)
                        cursorPos = cursorPos - 2
                    Next
                End If
                ' At this point the text has at most one line break, so it is either one line or
                ' two.
                If -1 <> buffTekiyo.IndexOf(vbCrLf) Then
                    '改行がある場合Maxを2行36バイト計74バイトとする(改行1)
                    If tekiyoEditor.MaxLength <> 74 Then
                        ' The editor max length is set to 74 only when it differs, so repeated
                        ' keystrokes do not reset it.
                        SetCellMaxLength(74, False, dgdShiwakeDenpyo.ActivePosition, False)
                    End If
                    Dim buffSplitText As String() = Split(buffTekiyo, vbCrLf)
                    ' Each line is limited to (tekiyoMaxLength - 2) / 2 Shift-JIS bytes. For
                    ' example, a tekiyoMaxLength of 74 gives a limit of 36. Because the test is
                    ' >=, a line exactly at the limit also passes through MidB unchanged.
                    If sJIS.GetByteCount(buffSplitText(0)) >= (tekiyoMaxLength - 2) / 2 Then
                        '1行目が摘要欄の長さを超える場合
                        Dim nextCursor As Boolean = buffSplitText(0).Length <= cursorPos
                        Dim lenstr As Integer = buffSplitText(0).Length
                        buffSplitText(0) = MidB(buffSplitText(0), 1, CInt((tekiyoMaxLength - 2) / 2))
                        cursorPos -= If(nextCursor, lenstr - buffSplitText(0).Length, 0)
                    End If
                    If sJIS.GetByteCount(buffSplitText(1)) >= (tekiyoMaxLength - 2) / 2 Then
                        '2行目が摘要欄の長さを超える場合
                        buffSplitText(1) = MidB(buffSplitText(1), 1, CInt((tekiyoMaxLength - 2) / 2))
                    End If
                    ' The whole text is written back with a single CRLF, and then the adjusted
                    ' cursor is restored, because replacing Text moves the caret.
                    Me.dgdShiwakeDenpyo.ActiveCell.Text = buffSplitText(0) & vbCrLf & buffSplitText(1)
                    tekiyoEditor.CursorPosition = cursorPos
                Else
                    '改行がない場合Maxを72バイトとする
                    If tekiyoEditor.MaxLength <> 72 Then
                        ' Without a break, the editor max length becomes 72, and the byte limit is
                        ' tekiyoMaxLength - 2.
                        SetCellMaxLength(72, False, dgdShiwakeDenpyo.ActivePosition, False)
                    End If
                    If sJIS.GetByteCount(buffTekiyo) >= tekiyoMaxLength - 2 Then
                        ' The text is cut by Shift-JIS bytes with MidB, and the cursor is restored
                        ' only when a cut happened.
                        Me.dgdShiwakeDenpyo.ActiveCell.Text = MidB(buffTekiyo, 1, tekiyoMaxLength - 2)
                        tekiyoEditor.CursorPosition = cursorPos
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception from this handler is shown as a message box and not rethrown.
            UIUtil.ShowErrorMessage("セル編集中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#Region "伝票入力でのイベント処理"

#Region "勘定科目ガイド"

    ''' <summary>
    ''' 勘定科目ガイド終了処理
    ''' </summary>
    ''' <param name="selectData">選択データ。選択されなかった場合は空のデータセットとなる。</param>
    ''' <param name="isOKClose">OKで終了された場合True、キャンセルで終了された場合False。</param>
    Private Sub guiKamokuGuide_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiKamokuGuide.GuideClose
        ' Errors are reported in a message box, and SetFunction is then skipped.
        Try
            'IMEモードを解除
            If dgdShiwakeDenpyo.ActiveMRowIndex <> -1 Then
                ' IME input is turned off only when a row is active.
                dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable
            End If

            If isOKClose Then
                '選択の場合

                dgdShiwakeDenpyo.ActiveCell.Value = NStr(selectData.Tables(0).Rows(0).Item("Code"))

                ' The side is taken from the cell key: keys starting with "Kari" are debit, and
                ' all others are credit. The chosen code is looked up with GetKamouRow and applied
                ' to the active row with SetKamoku.
                SetKamoku(If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"), KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, GetKamouRow(NStr(selectData.Tables(0).Rows(0).Item("Code"))))

                ' Tab moves to the next cell once the account is set.
                dgdShiwakeDenpyo.KeyAction(MKeyAction.Tab)

            End If
            '起動しているガイドがない(ガイド終了)ため、呼出元を初期化する

            SetFunction(String.Empty)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目ガイド終了時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目候補ガイド終了処理
    ''' </summary>
    ''' <param name="selectData">選択データ。選択されなかった場合は空のデータセットとなる。</param>
    ''' <param name="isOKClose">OKで終了された場合True、キャンセルで終了された場合False。</param>
    Private Sub guiKamokuCandidatesGuide_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiKamokuCandidatesGuide.GuideClose
        ' Unlike the other guides, this one does not write to the active cell and does not tab.
        ' SetKamokuCandidates receives the "No" column of the first selected row.
        Try
            If isOKClose Then
                '選択の場合
                dgdShiwakeDenpyo.Redraw = False

                ' Redraw is off at this point. The Finally block below restores it whether or not
                ' SetKamokuCandidates throws.
                SetKamokuCandidates(selectData.Tables(0).Rows(0).Item("No").ToString)

            End If

            '起動しているガイドがない(ガイド終了)ため、呼出元を初期化する
            SetFunction(String.Empty)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目候補ガイド終了時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            If Not dgdShiwakeDenpyo.Redraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 補助科目ガイド終了時処理
    ''' </summary>
    ''' <param name="selectData">選択データ。選択されなかった場合は空のデータセットとなる。</param>
    ''' <param name="isOKClose">OKで終了された場合True、キャンセルで終了された場合False。</param>
    Private Sub guiHojoGuide_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiHojoGuide.GuideClose
        ' This follows the same order as the account guide: IME off, code into the cell, apply,
        ' Tab, then reset.
        Try
            'IMEモードを解除
            If dgdShiwakeDenpyo.ActiveMRowIndex <> -1 Then
                dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable
            End If

            If isOKClose Then
                '選択の場合
                dgdShiwakeDenpyo.ActiveCell.Value = NStr(selectData.Tables(0).Rows(0).Item("Code"))

                ' The sub-account lookup is keyed on guiHojoGuide.KamokuNaibuID together with the
                ' chosen code, so it uses the account the guide was opened with.
                SetHojo(If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"), KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, GetHojoRow(guiHojoGuide.KamokuNaibuID, NStr(selectData.Tables(0).Rows(0).Item("Code"))))

                dgdShiwakeDenpyo.KeyAction(MKeyAction.Tab)

            End If

            '起動しているガイドがない(ガイド終了)ため、呼出元を初期化する
            SetFunction(String.Empty)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目ガイド終了時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門ガイド終了時処理
    ''' </summary>
    ''' <param name="selectData">選択データ。選択されなかった場合は空のデータセットとなる。</param>
    ''' <param name="isOKClose">OKで終了された場合True、キャンセルで終了された場合False。</param>
    Private Sub guiBumonGuide_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiBumonGuide.GuideClose
        Try
            ' IME input is turned off only when a row is active, as in the other code guides.
            If dgdShiwakeDenpyo.ActiveMRowIndex <> -1 Then
                dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable
            End If

            If isOKClose Then
                ''選択の場合

                dgdShiwakeDenpyo.ActiveCell.Value = NStr(selectData.Tables(0).Rows(0).Item("Code"))
                Dim kariKashi As KariKashiKbn = If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"), KariKashiKbn.Kari, KariKashiKbn.Kashi)

                ' The department lookup also takes the account code from the same row's
                ' KariKamokuCode or KashiKamokuCode cell, matching the side chosen by the cell
                ' key.
                SetBumon(kariKashi, dgdShiwakeDenpyo.ActiveMRowIndex, GetBumonRow(NStr(selectData.Tables(0).Rows(0).Item("Code")), CStr(dgdShiwakeDenpyo(CInt(dgdShiwakeDenpyo.ActiveMRowIndex), If(kariKashi = KariKashiKbn.Kari, "KariKamokuCode", "KashiKamokuCode")).Text)))

                dgdShiwakeDenpyo.KeyAction(MKeyAction.Tab)

            End If

            '起動しているガイドがない(ガイド終了)ため、呼出元を初期化する
            SetFunction(String.Empty)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイド終了時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 課税区分ガイド終了時処理
    ''' </summary>
    ''' <param name="selectData">選択データ。選択されなかった場合は空のデータセットとなる。</param>
    ''' <param name="isOKClose">OKで終了された場合True、キャンセルで終了された場合False。</param>
    Private Sub guiKazeiKbnGuide_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose

        ' This handler does not reset the IME mode. The tax-category code is converted to an
        ' integer with NInt before GetKazeiRow.
        Try
            If isOKClose Then
                '選択の場合

                dgdShiwakeDenpyo.ActiveCell.Value = NStr(selectData.Tables(0).Rows(0).Item("Code"))

                'カーソル位置変更＆編集モード終了
                SetKazeiKbn(If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"), KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, GetKazeiRow(NInt(selectData.Tables(0).Rows(0).Item("Code"))))

                ' Tab moves to the next cell once the tax category is set.
                dgdShiwakeDenpyo.KeyAction(MKeyAction.Tab)

            End If

            '起動しているガイドがない(ガイド終了)ため、呼出元を初期化する
            SetFunction(String.Empty)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分ガイド終了時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' 帳簿のみ保存の特例ガイド終了時処理
    ''' </summary>
    ''' <param name="selectData">選択データ。選択されなかった場合は空のデータセットとなる。</param>
    ''' <param name="isOKClose">OKで終了された場合True、キャンセルで終了された場合False。</param>
    Private Sub guiTokureiGuide_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiTokureiGuide.GuideClose
        ' The selected row's "Name" column, not a code, is passed to SetInvoiceTokurei for the
        ' active row. The cell is not written directly and no Tab follows.
        Try
            If isOKClose Then
                '選択の場合
                SetInvoiceTokurei(NStr(selectData.Tables(0).Rows(0).Item("Name")), CInt(dgdShiwakeDenpyo.ActiveMRowIndex))
            End If

            '起動しているガイドがない(ガイド終了)ため、呼出元を初期化する
            SetFunction(String.Empty)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳簿のみ保存の特例ガイド終了時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

End Class
