' Handles the voucher-list and header-field events of the transfer voucher input form. It covers
' buttons that move to, add or delete vouchers, scrolling and mouse clicks on the dgdDenpyoList
' grid, and the focus, validation and key-exit events of the voucher number, month, day and
' internal-transaction fields. Grid clicks work as a pair: MouseDown (or a press on lblTekiyoDisp)
' sets isListClick and turns grid Redraw off, and MouseUp opens the clicked row, then restores
' Redraw and clears isListClick in its Finally block. The KeyExit handlers record Enter and Tab
' exits in isForwardTabMove and isForwardTabMoveByEnter, which the date GotFocus handlers consume
' and txtDenpyoNumber_Enter resets. Each handler catches its own exceptions and reports them
' through UIUtil.ShowErrorMessage instead of letting them propagate.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Common
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region "定数"
    ' 貸借区分が含まれる列インデックス
#End Region

#Region "変数"
#End Region

#Region "イベント"
    ''' <summary>
    ''' 次伝番ボタンクリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnNextDenpyo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNextDenpyo.Click
        Try
            ' When IsError reports an error for the focused control, the move stops before the
            ' voucher key changes.
            If IsError(Me.ActiveControl) Then
                Exit Sub
            End If
            ' Passes btnBaseAffirmation rather than the clicked button, so ChangeFurikaeKey
            ' receives the confirm button as its source.
            ChangeFurikaeKey(btnBaseAffirmation)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("次伝票へボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票追加ボタンクリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDenpyoAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDenpyoAdd.Click
        Try
            If IsError(Me.ActiveControl) Then
                Exit Sub
            End If
            ' Unlike the next-voucher handler, the add button itself is passed as the source.
            ChangeFurikaeKey(sender)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票追加ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票削除ボタンクリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDenpyoDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDenpyoDelete.Click
        Try
            ' Any answer other than Yes to the delete confirmation leaves the form untouched.
            If UIUtil.ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            ' The current index and input type are saved here because the loop below overwrites
            ' both for every side it deletes.
            Dim DenpyoIndex As Integer = CurrentDenpyoIndex
            Dim InputTypeTemp As TorihikiType = InputType
            ' Selects rows with at least one side not flagged deleted, highest MeisaiID first; a
            ' row whose debit side is already deleted still matches through KashiDeleteKbn = 0.
            Dim datarows As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow() = DirectCast(FurikaeData.C_ZaiFurikaeInfo.Select("KariDeleteKbn = 0 OR KashiDeleteKbn = 0", "MeisaiID DESC"), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow())
            Dim preFurikaeInfo As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow = Nothing
            ' When DelDenpyoDispKbn is False, a detached copy of the first selected row (highest
            ' MeisaiID) is taken before deleting and added back afterwards; with no matching rows,
            ' datarows(0) throws and the Catch reports it.
            If BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = False Then
                preFurikaeInfo = FurikaeData.C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow
                preFurikaeInfo.ItemArray = datarows(0).ItemArray
            End If
            For Each furikaeInfo As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In datarows
                ' TanitsuFukugoKbn 0 marks a single-entry row, deleted once as Tanisu; any other
                ' value is handled per side. The target index is MeisaiID minus one, so MeisaiID 4
                ' targets index 3.
                If furikaeInfo.TanitsuFukugoKbn = 0 Then
                    InputType = TorihikiType.Tanisu
                    CurrentDenpyoIndex = furikaeInfo.MeisaiID - 1
                    DeleteShiwakeDenpyo()
                Else
                    ' A side is deleted only when its UI management ID is set and its own delete
                    ' flag is still False, so an already deleted side is skipped; the credit side
                    ' goes before the debit side.
                    Dim isExistKari As Boolean = (furikaeInfo.IsKariTanitsuUIKanriIDNull = False)
                    Dim isExistKashi As Boolean = (furikaeInfo.IsKashiTanitsuUIKanriIDNull = False)
                    ' 削除フラグが立っていないものを削除する
                    If isExistKashi = True AndAlso furikaeInfo.KashiDeleteKbn = False Then
                        InputType = TorihikiType.FukugoKashi
                        CurrentDenpyoIndex = furikaeInfo.MeisaiID - 1
                        DeleteShiwakeDenpyo()
                    End If
                    If isExistKari = True AndAlso furikaeInfo.KariDeleteKbn = False Then
                        InputType = TorihikiType.FukugoKari
                        CurrentDenpyoIndex = furikaeInfo.MeisaiID - 1
                        DeleteShiwakeDenpyo()
                    End If
                End If
            Next
            '****************************課題管理No.386対応 2014.01.28 START***********************************
            If BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = True Then
                '****************************課題管理No.386対応 2014.01.28 END*************************************
                Dim isOriginalCelMode As Boolean = IsShownReceiptImage = False
                ' isOriginalCelMode is captured before InitJishoInyo and the rebind, so it
                ' reflects whether the receipt image was hidden before the delete.
                InitJishoInyo()
                ReBindShiwakeDenpyo(False)
                ' Restores the index and input type saved before the loop.
                CurrentDenpyoIndex = DenpyoIndex
                InputType = InputTypeTemp
                '****************************課題管理No.433対応 2014.06.20 START***********************************
                Dim currentIndex As Integer = CurrentDenpyoIndex
                ' If no row exists at the restored index, the input area is shown at the index
                ' returned by GetMovePreIndex instead.
                If CurrentShiwakeRow Is Nothing = True Then
                    currentIndex = GetMovePreIndex()
                End If
                ShowInputAreaByIndex(currentIndex, False, isOriginalCelMode)
                '****************************課題管理No.433対応 2014.06.20 END*************************************
                SelectFirstInputControl()
            Else
                ' Puts the saved copy back into C_ZaiFurikaeInfo, then switches vouchers with the
                ' delete button as source.
                FurikaeData.C_ZaiFurikaeInfo.AddC_ZaiFurikaeInfoRow(preFurikaeInfo)
                ChangeFurikaeKey(sender)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票削除ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' スプリッター移動時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub splBaseImplantGuide_SplitterMoved(ByVal sender As Object, ByVal e As SplitterEventArgs) Handles splBaseImplantGuide.SplitterMoved
        Try
            ' The list is rebound each time the splitter is moved.
            ReBindShiwakeDenpyo(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("スプリッターを動かした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 新仕訳スクロールバー値変更時の処理
    ''' </summary>
    ''' <param name="sender">新仕訳スクロールバー</param>
    ''' <param name="e">イベントアーギメント</param>
    Private Sub vsbDenpyoIchiran_ValueChanged(sender As Object, e As EventArgs) Handles vsbDenpyoIchiran.ValueChanged

        Try

            ' 新仕訳セルサイズ変更中の場合、処理を行わない
            If Me.m_mRowSheetSizeChanged Then
                Return
            End If

            ' Redraw が false の場合、処理を行わない
            If Me.dgdDenpyoList.Redraw = False Then
                Return
            End If

            ReBindShiwakeDenpyo(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' 新仕訳スクロールバースクロール時の処理
    ''' </summary>
    ''' <param name="sender">新仕訳スクロールバー</param>
    ''' <param name="e">イベントアーギメント</param>
    Private Sub vsbDenpyoIchiran_Scroll(sender As Object, e As ScrollEventArgs) Handles vsbDenpyoIchiran.Scroll

        Try

            ' Page up and page down step by the number of displayed rows; every other scroll type
            ' keeps the NewValue the control proposed.
            Dim dispRowCount As Integer = GetDispRowCount()

            If e.Type = ScrollEventType.LargeDecrement Then

                ' スクロールバーが上方向へPageUP

                Dim scrollBar As JalnorexScrollBar = DirectCast(sender, JalnorexScrollBar)
                ' Clamped at Minimum: with Value 5, 8 displayed rows and Minimum 0, 5 - 8 = -3 is
                ' below 0, so NewValue becomes 0; with Value 10 it becomes 2.
                If (scrollBar.Value - dispRowCount) < scrollBar.Minimum Then
                    e.NewValue = scrollBar.Minimum
                Else
                    e.NewValue = scrollBar.Value - dispRowCount
                End If

            ElseIf e.Type = ScrollEventType.LargeIncrement Then

                ' スクロールバーが下方向へPageDown

                Dim scrollBar As JalnorexScrollBar = DirectCast(sender, JalnorexScrollBar)
                ' Clamped at Maximum: with Value 95, 8 displayed rows and Maximum 100, 103 exceeds
                ' 100, so NewValue becomes 100; with Value 50 it becomes 58.
                If scrollBar.Maximum < (scrollBar.Value + dispRowCount) Then
                    e.NewValue = scrollBar.Maximum
                Else
                    e.NewValue = scrollBar.Value + dispRowCount
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' 新仕訳クリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdDenpyoList_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgdDenpyoList.MouseDown
        Try
            ' Cleared first so a stale flag from an earlier click cannot make MouseUp open a row.
            isListClick = False
            ' On an error the handler leaves before Redraw is turned off.
            If IsError(Me.ActiveControl) Then
                Exit Sub
            End If
            ' Redraw stays off until dgdDenpyoList_MouseUp's Finally block restores it, for
            ' non-left buttons and header clicks too.
            dgdDenpyoList.Redraw = False
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' A left click counts as a row click only when the list has rows, X lies right of
                ' the top-left header cell, and Y lies below the header row unless
                ' UseImplantGuideArea is set; the handler then returns without moving focus.
                If 0 < Me.dgdDenpyoList.MaxMRows Then
                    If dgdDenpyoList.ColumnHeaders(0, 0).Size.Width < e.X Then
                        If UseImplantGuideArea OrElse dgdDenpyoList.ColumnHeaders(0, 0).Size.Height < e.Y Then
                            isListClick = True
                            Exit Sub
                        End If
                    End If
                End If
                ' Any other left click moves focus to pnlBaseList.
                Me.ActiveControl = pnlBaseList
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳一覧をクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 新仕訳クリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdDenpyoList_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgdDenpyoList.MouseUp
        Try
            If isListClick Then
                Dim index As Integer
                Dim position As GrapeCity.Win.ElTabelle.MPosition
                position = dgdDenpyoList.ActivePosition
                ' MRow counts from the first visible row, so the scroll bar value is added to get
                ' the absolute row: MRow 2 with the scroll bar at 10 gives index 12.
                index = position.MRow + vsbDenpyoIchiran.Value

                ' With no row at that cell, the list is only rebound when IsSelectedNoKakuteiTsuki
                ' is False or IsKakuteiGappi is True for the entered month and day; otherwise a
                ' new row index comes from GetNewRowIndex.
                If IsExistRow(position.Column, index) = False Then
                    If IsSelectedNoKakuteiTsuki() = False OrElse IsKakuteiGappi(CInt(txtTsuki.CalculateValue), CInt(txtDay.CalculateValue)) = True Then
                        ReBindShiwakeDenpyo(False)
                        Exit Sub
                    End If
                    '****************************課題管理No.232対応 2013.02.20 START***********************************
                    If position.Column < KashikataStartColumn AndAlso InputType = TorihikiType.FukugoKashi Then
                        InputType = TorihikiType.FukugoKari
                    ElseIf KashikataStartColumn <= position.Column AndAlso InputType = TorihikiType.FukugoKari Then
                        InputType = TorihikiType.FukugoKashi
                    End If
                    index = GetNewRowIndex()
                    '****************************課題管理No.232対応 2013.02.20 END*************************************

                End If
                ' Opens the input area at the chosen row and focuses its first input control; Exit
                ' Sub still runs the Finally block.
                InitJishoInyo()
                ShowInputAreaByIndex(index, False, True)
                SelectFirstInputControl()
                Exit Sub
            End If
            ' A MouseUp without a preceding row click only rebinds the list.
            ReBindShiwakeDenpyo(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳一覧をクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Runs on every path, including early exits and exceptions, so Redraw is turned back
            ' on and the click flag does not carry over to the next click.
            If dgdDenpyoList.Redraw = False Then
                dgdDenpyoList.Redraw = True
            End If
            isListClick = False
        End Try
    End Sub

    ''' <summary>
    ''' 新仕訳マウス移動時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdDenpyoList_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgdDenpyoList.MouseMove
        Try
            ' Skipped while Redraw is off, that is between a list click's MouseDown and MouseUp.
            If 0 < Me.dgdDenpyoList.MaxMRows AndAlso dgdDenpyoList.Redraw = True Then
                MouseMoveTekiyoLabel(e)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳一覧でマウスを動かした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 摘要ラベルマウスダウン時の処理
    ''' </summary>
    ''' <param name="sender">摘要ラベル</param>
    ''' <param name="e">イベントアーギメント</param>
    Private Sub lblTekiyoDisp_MouseDown(sender As Object, e As MouseEventArgs) Handles lblTekiyoDisp.MouseDown
        Try
            ' Non-left buttons leave isListClick and Redraw untouched.
            If e.Button <> Windows.Forms.MouseButtons.Left Then
                Return
            End If

            ' Sets the same state dgdDenpyoList_MouseDown sets for a row click, so the MouseUp
            ' handler called below treats this press as one.
            isListClick = True

            dgdDenpyoList.Redraw = False

            ' The cursor position is converted to grid coordinates to compare with tekiyoCellX and
            ' tekiyoCellWidth.
            Dim pos As Point = dgdDenpyoList.PointToClient(Control.MousePosition)

            ' 摘要ラベルをクリックした場合、摘要セルへ切り替え
            If Me.tekiyoCellX <= pos.X AndAlso pos.X <= Me.tekiyoCellX + Me.tekiyoCellWidth Then
                ' 摘要ラベルクリック中、背景色を "摘要" セルの背景色に合わせる
                dgdDenpyoList.FocusBackColor = dgdDenpyoList(LabelTekiyoMRowIndex, "Key4").BackColor
                ' The range is inclusive: with tekiyoCellX 100 and width 200, X 300 still selects
                ' column 1, while X 301 selects KashikataStartColumn in the same row.
                dgdDenpyoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(LabelTekiyoMRowIndex, 1, 0)
            Else
                ' 摘要ラベルクリック中、背景色を "貸方摘要" セルの背景色に合わせる
                dgdDenpyoList.FocusBackColor = dgdDenpyoList(LabelTekiyoMRowIndex, "Key21").BackColor
                dgdDenpyoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(LabelTekiyoMRowIndex, KashikataStartColumn, 0)
            End If

            ' The MouseUp handler is called directly with the label's event arguments; its Finally
            ' block restores Redraw and clears isListClick.
            dgdDenpyoList_MouseUp(dgdDenpyoList, e)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要ラベルをクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' 摘要ラベルマウスリーブ時の処理
    ''' </summary>
    ''' <param name="sender">摘要ラベル</param>
    ''' <param name="e">イベントアーギメント</param>
    Private Sub lblTekiyoDisp_MouseLeave(sender As Object, e As EventArgs) Handles lblTekiyoDisp.MouseLeave
        Try
            ' Called each time the pointer leaves the label, with empty text, 0, 0 and -1 as
            ' arguments.
            DisplayTekiyoLabel(String.Empty, 0, 0, -1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要ラベルでマウスを動かした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 決算区分ダブルクリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKessanKbn_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtKessanKbn.DoubleClick
        Try
            KessanKbnChange()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("決算区分のダブルクリック時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票番号フォーカス時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumber_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDenpyoNumber.Enter
        Try
            ' Entering the voucher number resets both forward-move flags, so a flag left by an
            ' earlier Enter or Tab exit does not reach the date fields.
            ChangeImplantGuideArea(False)
            isForwardTabMove = False
            isForwardTabMoveByEnter = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票番号検証時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDenpyoNumber.Validating
        Try
            ' Only a non-empty value of 0 is rejected; an empty field passes. Setting Cancel keeps
            ' focus on the field after the message.
            If txtDenpyoNumber.Value IsNot Nothing _
                AndAlso txtDenpyoNumber.CalculateValue = 0 Then
                txtDenpyoNumber.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")

                e.Cancel = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票番号からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumber.KeyExit
        Try
            ' Enter sets both flags and Tab only isForwardTabMove; the date GotFocus handlers
            ' clear them when focus arrives.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                isForwardTabMove = True
                isForwardTabMoveByEnter = True
                Return
            End If
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                isForwardTabMove = True
                Return
            End If
            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter OrElse _
               e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                ' Shift+Enter and Shift+Tab show the row from GetMovePreIndex when it returns 0 or
                ' more (-1 shows nothing), then reselect the voucher number so focus stays on this
                ' field.
                Dim moveIndex As Integer = GetMovePreIndex()
                If -1 < moveIndex Then
                    InitJishoInyo()
                    ShowInputAreaByIndex(moveIndex, False, True)
                End If
                txtDenpyoNumber.Select()
                Return
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(月)フォーカス時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDenpyoDateMonth.Enter
        Try
            ChangeImplantGuideArea(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(月)ゴッドフォーカス時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateMonth_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtDenpyoDateMonth.GotFocus
        Try
            ' When IsKoteiCopy holds for this field, the month from PreFurikaeDenpyo is copied in
            ' if it differs and validated, and focus then moves on, so the field is passed over.
            If IsKoteiCopy(sender) = True Then
                If PreFurikaeDenpyo IsNot Nothing AndAlso _
                    txtDenpyoDateMonth.CalculateValue <> PreFurikaeDenpyo.DenpyoMonth Then
                    '****************************課題管理No.105対応 2012.12.12 START***********************************
                    txtDenpyoDateMonth.DBValue = PreFurikaeDenpyo.NDenpyoMonth
                    '****************************課題管理No.105対応 2012.12.12 END*************************************

                    ValidatedDenpyoDate(True)
                End If
                ' Moves forward through tab stops, including nested controls, and wraps at the
                ' end.
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                Exit Sub
            End If
            ' Arriving after a forward Enter or Tab exit consumes both flags.
            If isForwardTabMove Then
                isForwardTabMove = False
                isForwardTabMoveByEnter = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(月)検証時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDenpyoDateMonth.Validating
        Try
            ' Only an edited, non-empty value is checked; 1 through 13 are accepted, so 0 or 14
            ' shows the range message and cancels leaving the field.
            If txtDenpyoDateMonth.Modified Then
                If txtDenpyoDateMonth.Value IsNot Nothing Then
                    If (txtDenpyoDateMonth.CalculateValue < 1) OrElse 13 < txtDenpyoDateMonth.CalculateValue Then
                        txtDenpyoDateMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
                        e.Cancel = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(月)検証後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateMonth_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtDenpyoDateMonth.Validated
        Try
            If txtDenpyoDateMonth.Modified Then
                ' Modified is cleared first so the follow-up runs once per edit.
                txtDenpyoDateMonth.Modified = False
                ' In Add mode past the first voucher (index above 0), the typed month is replaced
                ' with txtTsuki's value; at index 0 or in any other mode the date is validated
                ' instead.
                If CurrentInputAreaMode = InputAreaMode.Add AndAlso 0 < CurrentDenpyoIndex Then
                    txtDenpyoDateMonth.DBValue = txtTsuki.DBValue
                Else
                    ValidatedDenpyoDate(True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(月)からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoDateMonth.KeyExit
        Try
            ' Same flag handling as the voucher number, without a backward-move case.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                isForwardTabMove = True
                isForwardTabMoveByEnter = True
                Return
            End If
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                isForwardTabMove = True
                Return
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(月)からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(日)フォーカス時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateDay_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDenpyoDateDay.Enter
        Try
            ChangeImplantGuideArea(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(日)ゴッドフォーカス時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateDay_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtDenpyoDateDay.GotFocus
        Try
            ' Mirrors the month handler: with IsKoteiCopy true, the day from PreFurikaeDenpyo is
            ' copied in when it differs, and focus skips ahead to the next tab stop.
            If IsKoteiCopy(sender) = True Then
                If PreFurikaeDenpyo IsNot Nothing AndAlso _
                    txtDenpyoDateDay.CalculateValue <> PreFurikaeDenpyo.DenpyoDay Then
                    '****************************課題管理No.105対応 2012.12.12 START***********************************
                    txtDenpyoDateDay.DBValue = PreFurikaeDenpyo.NDenpyoDay
                    '****************************課題管理No.105対応 2012.12.12 END*************************************


                    ValidatedDenpyoDate(True)
                End If
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                Exit Sub
            End If
            ' Arriving after a forward Enter or Tab exit consumes both flags.
            If isForwardTabMove Then
                isForwardTabMove = False
                isForwardTabMoveByEnter = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(日)検証後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateDay_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtDenpyoDateDay.Validated
        Try
            If txtDenpyoDateDay.Modified Then
                ' Cleared first so the follow-up runs once per edit.
                txtDenpyoDateDay.Modified = False
                ' As with the month, in Add mode past the first voucher the edited day is replaced
                ' with txtDay's value; otherwise the date is validated.
                If CurrentInputAreaMode = InputAreaMode.Add AndAlso 0 < CurrentDenpyoIndex Then
                    txtDenpyoDateDay.DBValue = txtDay.DBValue
                Else
                    ValidatedDenpyoDate(True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票日付(日)からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoDateDay_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoDateDay.KeyExit
        Try
            ' Same flag handling as the month field.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                isForwardTabMove = True
                isForwardTabMoveByEnter = True
                Return
            End If
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                isForwardTabMove = True
                Return
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 内部取引区分フォーカス時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkNaibuTorihikiKbn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles chkNaibuTorihikiKbn.Enter
        Try
            ' Like the voucher number and date fields, entering this check box calls
            ' ChangeImplantGuideArea(False).
            ChangeImplantGuideArea(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("内部取引区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
