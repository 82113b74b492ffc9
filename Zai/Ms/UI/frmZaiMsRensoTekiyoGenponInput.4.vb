' Handles the events of the dgdRensoTekiyo multi-row sheet and its tax-category guide for this
' form. Entering column 2 saves the cell's text and can open guiKazeiKbnGuide with SF2/SF3 hints.
' Leaving the edit checks the category through CallShohizeiKbnLogic, then either restores the
' saved text and cancels, or applies the result through SetShohizeiKbnLogic. Leaving a cell sends
' the cursor to a new position, which depends on optCursorIdoSettei1. The handlers share form
' fields: tmpFurigana, beforeKazeiKbn, isKazeiKbnError, and isNoLeaveCell, which marks cursor
' moves made by code. Each handler catches its own exceptions and shows an error message.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Attributes
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexColumnDataNameConst
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Partial Public Class frmZaiMsRensoTekiyoGenponInput
    Inherits TreePageBase2

#Region "定数"

#End Region

#Region "変数"

#End Region


#Region "マルチフレックスシートイベント"
    ''' <summary>
    ''' マルチフレックスシートLeave処理
    ''' </summary>
    ''' <param name="sender">イベント発生複合</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_Leave(sender As Object, e As EventArgs) Handles dgdRensoTekiyo.Leave
        ' Runs when focus leaves the whole sheet. It drops the highlight, closes the guide, and
        ' blanks and disables the F6, F7, F8, SF8, SF2 and SF3 keys, so no sheet-specific key
        ' stays usable once focus is elsewhere.
        Try
            Dim dtlRow As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim column As Integer = dgdRensoTekiyo.ActivePosition.Column


            '範囲選択を解除
            dgdRensoTekiyo.KeepHighlighted = False

            '課税区分ガイドを閉じる
            guiKazeiKbnGuide.DeleteGuide()

            'F6、F7、F8、SF8無効化
            uclBaseFunction.F6Enabled = False
            uclBaseFunction.F6KeyText = String.Empty
            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F8Enabled = False
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.SF8Enabled = False
            uclBaseFunction.SF8KeyText = String.Empty

            '画面下部の案内を無効化
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty

            '仮名項目変換処理(仮名Nullかつ摘要内容はセットの場合カーソルを進めても入力された文字列がセットされない為)
            If column = 0 AndAlso String.Empty.Equals(dgdRensoTekiyo(dtlRow, 1, 0).Text) _
                AndAlso Not String.Empty.Equals(dgdRensoTekiyo(dtlRow, 0, 0).Text) Then
                ' Same kana rule as in LeaveCell, applied here so that leaving the sheet straight
                ' from column 0 still fills the kana. Example: column 0 holds text and column 1 is
                ' "", so column 1 receives tmpFurigana, which may itself be empty if EnterEdit
                ' cleared it.
                dgdRensoTekiyo(dtlRow, 1, 0).Text = tmpFurigana
            End If

            ' The column is read again from ActivePosition. When the column 4 cell holds
            ' InputKbnZeiGai, that row and column are passed to SetInPutKbnZeigai.
            If dgdRensoTekiyo.ActivePosition.Column = 4 AndAlso dgdRensoTekiyo(dtlRow, 4, 0).Text.Equals(InputKbnZeiGai) Then
                If SetInPutKbnZeigai(dtlRow, column) Then
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' マルチフレックスシートEnterEdit処理
    ''' </summary>
    ''' <param name="sender">イベント発生複合</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_EnterEdit(sender As Object, e As MEnterEditEventArgs) Handles dgdRensoTekiyo.EnterEdit
        ' tmpFurigana is kept only when editing starts in column 0 of the last row (MaxMRows - 1).
        ' Any other cell clears it, so kana left over from an earlier edit cannot be copied into
        ' another row. Example with MaxMRows = 5: editing row 4 column 0 keeps it, and editing row
        ' 2 column 0 clears it.
        Try
            '連想摘要と仮名項目同時設定処理(仮名項目が入力済の場合値をtmpFuriganaにセットしない)
            If dgdRensoTekiyo.ActivePosition.Column <> 0 OrElse dgdRensoTekiyo.ActivePosition.MRow <> dgdRensoTekiyo.MaxMRows - 1 Then
                tmpFurigana = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのEnterEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' マルチフレックスシートEnterCell処理
    ''' </summary>
    ''' <param name="sender">イベント発生複合</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_EnteredCell(sender As System.Object, e As EventArgs) Handles dgdRensoTekiyo.EnteredCell
        Try
            Dim dtlRow As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim column As Integer = dgdRensoTekiyo.ActivePosition.Column

            If column = 2 Then
                ' beforeKazeiKbn is the value that LeaveEdit writes back when the new category
                ' fails validation.
                beforeKazeiKbn = dgdRensoTekiyo(dtlRow, column, 0).Text
                If isKazeiKbnGuideDisplay Then
                    '画面下部の案内を表示
                    uclBaseFunction.SF2KeyText = SF2Text
                    uclBaseFunction.SF2Enabled = True
                    uclBaseFunction.SF3KeyText = SF3Text
                    uclBaseFunction.SF3Enabled = True
                    ' The guide is anchored to the current cell before it is shown; GuideClose
                    ' later writes the chosen value into the active cell.
                    guiKazeiKbnGuide.TargetMRowSheetPosition = dgdRensoTekiyo.ActivePosition
                    guiKazeiKbnGuide.DisplayGuide()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのEnterCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' マルチフレックスシートLeaveEdit処理
    ''' </summary>
    ''' <param name="sender">イベント発生複合</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_LeaveEdit(sender As System.Object, e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdRensoTekiyo.LeaveEdit

        ' Only column 2 is handled. The hints and guide are always removed first; then the entry
        ' is either cleared, rejected or applied.
        Try
            Dim dtlRow As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim column As Integer = dgdRensoTekiyo.ActivePosition.Column

            If column = 2 Then
                '画面下部の案内を無効化
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()

                ' An empty category disables columns 3 and 4 and clears column 2. Defaults are
                ' then looked up with the KazeiKbn of the row selected in uclKamokuCode, not with
                ' the cell. Column 5 is enabled according to SeikyuYukoKbn. Only when that flag is
                ' true are column 5's text and column 6's item name passed to SetKbn; otherwise
                ' empty strings are passed.
                If String.Empty.Equals(dgdRensoTekiyo.ActiveCell.Text) Then
                    dgdRensoTekiyo(dtlRow, 3, 0).Enabled = False
                    dgdRensoTekiyo(dtlRow, 4, 0).Enabled = False
                    dgdRensoTekiyo(dtlRow, 2, 0).Value = Nothing
                    Dim kazeiResultData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = CallShohizeiKbnLogic(dtlRow, uclKamokuCode.GetSelectRow.KazeiKbn.ToString())
                    dgdRensoTekiyo(dtlRow, 5, 0).Enabled = kazeiResultData.SeikyuYukoKbn
                    SetKbn(dtlRow, String.Empty, String.Empty, If(kazeiResultData.SeikyuYukoKbn, dgdRensoTekiyo(dtlRow, 5, 0).Text, String.Empty), If(kazeiResultData.SeikyuYukoKbn, GetComboItemName(dgdRensoTekiyo(dtlRow, 6, 0).Text), String.Empty))
                    SetTokureiEnable(dtlRow)
                    isKazeiKbnError = False
                Else
                    Dim kazeiResultData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = CallShohizeiKbnLogic(dtlRow, dgdRensoTekiyo.ActiveCell.Text)
                    ' A result Code of 1 counts as invalid. The cell is marked, the message is
                    ' shown, the old text is restored, the guide reopens and the edit is
                    ' cancelled, so the cursor stays put. Example: beforeKazeiKbn is "1" and an
                    ' invalid code is typed, so the cell shows "1" again.
                    If kazeiResultData.Code = 1 Then
                        Dim cellPos As MPosition = New MPosition(dtlRow, 2, 0)
                        '該当項目にフォーカスを設定
                        dgdRensoTekiyo.Controller.SetCellError(cellPos)
                        dgdRensoTekiyo.Focus()
                        UIUtil.ShowMessage(userContext, ErrKazeiKbn, "", "", "", "", "", "")
                        dgdRensoTekiyo.ActiveCell.Text = beforeKazeiKbn
                        guiKazeiKbnGuide.DisplayGuide()
                        isKazeiKbnError = True
                        e.Cancel = True
                        Return
                    Else
                        ' A valid code is applied to the row through SetShohizeiKbnLogic, and the
                        ' error flag is reset.
                        SetShohizeiKbnLogic(dtlRow, kazeiResultData, dgdRensoTekiyo.ActiveCell.Text, True)
                        isKazeiKbnError = False
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのLeaveEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' マルチフレックスシートLeaveCell処理
    ''' </summary>
    ''' <param name="sender">イベント発生複合</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_LeaveCell(sender As Object, e As MLeaveCellEventArgs) Handles dgdRensoTekiyo.LeaveCell
        Try
            Dim dtlRow As Integer
            Dim setFlg As Boolean
            Dim tempColumn As Integer

            '課税区分ガイド選択処理なら処理を抜ける
            If isNoLeaveCell Then
                ' isNoLeaveCell is set by GuideClose around its own cursor moves. Here only
                ' SetInPutKbnZeigai runs, and the method returns so the navigation below cannot
                ' override the position the guide chose.
                SetInPutKbnZeigai(dgdRensoTekiyo.ActivePosition.MRow, dgdRensoTekiyo.ActivePosition.Column)
                Return
            End If

            dtlRow = dgdRensoTekiyo.ActivePosition.MRow
            Dim column As Integer = dgdRensoTekiyo.ActivePosition.Column
            If column = 2 Then
                ' Custom navigation applies only to PositiveFixed, HorPositiveMove and
                ' NegativeFixed moves out of column 2; any other move keeps the grid's own target.
                If e.MoveStatus = MoveStatus.PositiveFixed OrElse e.MoveStatus = MoveStatus.HorPositiveMove OrElse e.MoveStatus = MoveStatus.NegativeFixed Then

                    ' With optCursorIdoSettei1 checked, column 2 is walked row by row. A backward
                    ' move from row 0 wraps to column 1 of the last row; otherwise it goes to
                    ' column 2 of the row above.
                    If optCursorIdoSettei1.Checked Then
                        '▼▼▼2017/04/20 課税区分と6項目の連動 ADD START▼▼▼
                        If (e.NewPosition.MRow = dgdRensoTekiyo.MaxMRows - 1 AndAlso dtlRow = 0) OrElse _
                           (e.NewPosition.MRow < dtlRow AndAlso dtlRow <> dgdRensoTekiyo.MaxMRows - 1) OrElse _
                           (e.NewPosition.MRow < dtlRow AndAlso e.NewPosition.Column = 2 AndAlso dtlRow = dgdRensoTekiyo.MaxMRows - 1) Then
                            ' Example with MaxMRows = 5: a backward move from row 3 lands on (2,
                            ' 2), and a backward move from row 0 lands on (4, 1).
                            If dtlRow = 0 Then
                                e.NewPosition = New MPosition(dgdRensoTekiyo.MaxMRows - 1, 1, 0)
                            Else
                                e.NewPosition = New MPosition(dtlRow - 1, 2, 0)
                            End If
                        '▲▲▲2017/04/20 課税区分と6項目の連動 ADD END▲▲▲
                        ElseIf dtlRow = dgdRensoTekiyo.MaxMRows - 1 Then
                            '▼▼▼2016/06/28 課税区分と6項目の連動 ADD START▼▼▼
                            Dim jobFlg As Boolean = False
                            ' From the last row, the scan runs column by column over columns 3 to
                            ' 6, each column from top to bottom, and stops at the first enabled
                            ' cell. If every cell is disabled, NewPosition stays as the grid
                            ' chose.
                            For tempColumn = 3 To 6
                                For index = 0 To dgdRensoTekiyo.MaxMRows - 1
                                    If dgdRensoTekiyo(index, tempColumn, 0).Enabled Then
                                        e.NewPosition = New MPosition(index, tempColumn, 0)
                                        jobFlg = True
                                        Exit For
                                    End If
                                Next
                                If jobFlg Then
                                    Exit For
                                End If
                            Next
                            '▲▲▲2016/06/28 課税区分と6項目の連動 ADD END▲▲▲
                        Else
                            ' From any other row, the cursor moves down to column 2 of the next
                            ' row.
                            e.NewPosition = New MPosition(dtlRow + 1, 2, 0)
                        End If
                    Else
                        '▼▼▼2015/09/04 課税区分と6項目の連動 ADD START▼▼▼
                        If (5 < column AndAlso e.NewPosition.MRow = dtlRow) OrElse e.NewPosition.Column = 1 Then
                            '▲▲▲2015/09/04 課税区分と6項目の連動 ADD END▲▲▲
                            e.NewPosition = New MPosition(dtlRow, 1, 0)
                        Else
                            '▼▼▼2015/09/04 課税区分と6項目の連動 ADD START▼▼▼
                            setFlg = False
                            ' Otherwise the cursor goes to the first enabled cell among columns 3
                            ' to 6 of the same row.
                            For tempColumn = 3 To 6
                                If dgdRensoTekiyo(dtlRow, tempColumn, 0).Enabled Then
                                    e.NewPosition = New MPosition(dtlRow, tempColumn, 0)
                                    setFlg = True
                                    Exit For
                                End If
                            Next
                            '▲▲▲2015/09/04 課税区分と6項目の連動 ADD END▲▲▲
                            If Not setFlg Then
                                ' When the row has no enabled cell there, the last row hands focus
                                ' to btnAffirmation and leaves NewPosition unchanged; earlier rows
                                ' continue at column 0 of the next row.
                                If dtlRow = dgdRensoTekiyo.MaxMRows - 1 Then
                                    btnAffirmation.Focus()
                                Else
                                    e.NewPosition = New MPosition(dtlRow + 1, 0, 0)
                                End If
                            End If
                        End If
                    End If
                End If

            End If

            ' Copies the kana when the cursor moves on from column 0 and the kana cell is empty,
            ' because otherwise the typed string would not be set, as noted in the Leave handler.
            If column = 0 AndAlso String.Empty.Equals(dgdRensoTekiyo(dtlRow, 1, 0).Text) _
                AndAlso Not String.Empty.Equals(dgdRensoTekiyo(dtlRow, 0, 0).Text) Then
                dgdRensoTekiyo(dtlRow, 1, 0).Text = tmpFurigana
            End If

            ' Removes the hints and guide whenever the cursor leaves column 2, so they do not stay
            ' on screen after any kind of move.
            If column = 2 Then
                '画面下部の案内を無効化
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()
            End If

            ' A row whose input category is 税外 skips ahead when SetInPutKbnZeigai returns True. A
            ' forward horizontal move goes to column 0 of the next row (the confirm button after the
            ' last row), and a backward fixed move goes back to column 2.
            If dgdRensoTekiyo.ActivePosition.Column = 4 AndAlso dgdRensoTekiyo(dtlRow, 4, 0).Text.Equals(InputKbnZeiGai) Then
                If SetInPutKbnZeigai(dtlRow, column) Then
                    If MoveStatus.HorPositiveMove.Equals(e.MoveStatus) Then
                        If dtlRow = dgdRensoTekiyo.MaxMRows - 1 Then
                            btnAffirmation.Focus()
                        Else
                            e.NewPosition = New MPosition(dtlRow + 1, 0, 0)
                        End If
                    ElseIf MoveStatus.NegativeFixed.Equals(e.MoveStatus) Then
                        ' Move statuses other than these two keep the grid's chosen target.
                        e.NewPosition = New MPosition(dtlRow, 2, 0)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのLeaveCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' マルチフレックスシートCellValueChanged処理
    ''' </summary>
    ''' <param name="sender">イベント発生複合</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_CellValueChanged(sender As System.Object, e As GrapeCity.Win.ElTabelle.MCellValueChangedEventArgs) Handles dgdRensoTekiyo.CellValueChanged
        ' While isCancel is set, changes are ignored and isUpdate is not touched.
        Try
            'キャンセル確認
            If isCancel Then Exit Sub

            Dim dtlRow As Integer = dgdRensoTekiyo.ActivePosition.MRow
            ' Position is taken from the active cell, not from the event arguments, so column 5
            ' here means the active column.
            Dim column As Integer = dgdRensoTekiyo.ActivePosition.Column

            '消費税区分と特例項目のEnable制御
            If column = 5 Then
                SetTokureiEnable(dtlRow)
            End If

            ' Any accepted change, in any column, marks the form as updated.
            isUpdate = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのCellValueChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分ガイドGuideClose処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <param name="isOKClose"></param>
    ''' <remarks></remarks>
    Private Sub guiKazeiKbnGuide_GuideClose(selectData As DataSet, isOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose
        ' Nothing happens unless the guide closed with OK. The chosen code is read from the first
        ' column of the first row of the first table. An empty selection set throws and is
        ' reported by the Catch.
        Try
            Dim dtlRow As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim column As Integer = dgdRensoTekiyo.ActivePosition.Column

            If isOKClose Then
                ' An empty string clears the cell; anything else goes through NullReplace.NStr
                ' into the number editor.
                If selectData.Tables(0).Rows(0).Item(0).Equals(String.Empty) Then
                    dgdRensoTekiyo.ActiveCell.Value = Nothing
                Else
                    dgdRensoTekiyo.SetTextToNumberEditor(NullReplace.NStr(selectData.Tables(0).Rows(0).Item(0)))
                End If
                Dim kazeiResultData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = CallShohizeiKbnLogic(dtlRow, dgdRensoTekiyo.ActiveCell.Text)
                ' The check matches LeaveEdit, but on failure it only marks the cell and shows the
                ' message. The cell is not restored and the cursor is not moved.
                If kazeiResultData.Code = 1 Then
                    Dim cellPos As MPosition = New MPosition(dtlRow, 2, 0)
                    '該当項目にフォーカスを設定
                    dgdRensoTekiyo.Controller.SetCellError(cellPos)
                    UIUtil.ShowMessage(userContext, ErrKazeiKbn, "", "", "", "", "", "")
                    Return
                Else
                    Dim setFlg As Boolean
                    SetShohizeiKbnLogic(dtlRow, kazeiResultData, dgdRensoTekiyo.ActiveCell.Text, True)
                    setFlg = False
                    ' In vertical mode, the last row searches columns 3 to 5 column by column for
                    ' the first enabled cell. Any other row moves to the same column one row down.
                    If optCursorIdoSettei1.Checked Then
                        If dtlRow = dgdRensoTekiyo.MaxMRows - 1 Then
                            For indexCol = 3 To 5
                                For indexRow = 0 To dgdRensoTekiyo.MaxMRows - 1
                                    If dgdRensoTekiyo(indexRow, indexCol, 0).Enabled Then
                                        ' isNoLeaveCell brackets each assignment, so a LeaveCell
                                        ' raised by the move runs only SetInPutKbnZeigai and skips
                                        ' its own navigation.
                                        isNoLeaveCell = True
                                        dgdRensoTekiyo.ActivePosition = New MPosition(indexRow, indexCol, 0)
                                        isNoLeaveCell = False
                                        setFlg = True
                                        Exit For
                                    End If
                                Next
                                If setFlg Then
                                    Exit For
                                End If
                            Next
                        Else
                            isNoLeaveCell = True
                            dgdRensoTekiyo.ActivePosition = New MPosition(dtlRow + 1, column, 0)
                            isNoLeaveCell = False
                            setFlg = True
                        End If
                        ' setFlg stays False only when the last-row search found no enabled cell.
                        If Not setFlg Then
                            '連想摘要ボタンにフォーカスを設定
                            btnAffirmation.Focus()
                        End If
                    Else
                        ' In horizontal mode, the cursor goes to the first enabled cell among
                        ' columns 3 to 5 of the same row. Failing that, it goes to column 0 of the
                        ' next row, or to btnAffirmation on the last row.
                        For indexCol = 3 To 5
                            If dgdRensoTekiyo(dtlRow, indexCol, 0).Enabled Then
                                isNoLeaveCell = True
                                dgdRensoTekiyo.ActivePosition = New MPosition(dtlRow, indexCol, 0)
                                isNoLeaveCell = False
                                setFlg = True
                                Exit For
                            End If
                        Next
                        If Not setFlg Then
                            If dtlRow = dgdRensoTekiyo.MaxMRows - 1 Then
                                '連想摘要ボタンにフォーカスを設定
                                btnAffirmation.Focus()
                            Else
                                isNoLeaveCell = True
                                dgdRensoTekiyo.ActivePosition = New MPosition(dtlRow + 1, 0, 0)
                                isNoLeaveCell = False
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分ガイドのGuideClose処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "マウスホイール処理"
    ''' <summary>
    ''' マウスホイールのスクロール処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub dgdRensoTekiyo_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdRensoTekiyo.MouseWheel
        Try
            ' Marking the event handled suppresses the standard wheel scrolling, so only the
            ' one-row steps below apply.
            DirectCast(e, HandledMouseEventArgs).Handled = True    'MouseWheel標準処理を無効化
            ' A negative Delta scrolls down by moving TopLeft one row. Any other Delta scrolls up
            ' one row. Each event moves exactly one row whatever its size. Example: TopLeft row 3
            ' with Delta -120 becomes row 4.
            If e.Delta < 0 Then
                ' Scrolling stops once the last row is at the top, and scrolling up stops at row
                ' 0, so TopLeft never leaves 0 to MaxMRows - 1.
                If dgdRensoTekiyo.TopLeft.MRow.Equals(dgdRensoTekiyo.MaxMRows - 1) Then
                    Exit Sub
                End If
                dgdRensoTekiyo.TopLeft = New MPosition(dgdRensoTekiyo.TopLeft.MRow + 1, dgdRensoTekiyo.TopLeft.Column, 0)
            Else
                If dgdRensoTekiyo.TopLeft.MRow.Equals(0) Then
                    Exit Sub
                End If
                dgdRensoTekiyo.TopLeft = New MPosition(dgdRensoTekiyo.TopLeft.MRow - 1, dgdRensoTekiyo.TopLeft.Column, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
