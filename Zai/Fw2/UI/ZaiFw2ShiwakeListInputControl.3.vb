' Handles focus and overwrite events for the journal-entry sheet. When the sheet is entered, it
' highlights and advances the active cell and sets the function keys and fixed guide. In
' receipt-import or smart-storage mode, it may also raise FastYokin for the current row. Leaving
' the sheet resets the forward flag, guides, remembered row and function keys. Toggling overwrite
' on the tax cell updates the row's flag and recalculates consumption tax. Every handler reports
' exceptions through UIUtil.ShowErrorMessage instead of letting them propagate.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

    '-------------------------------------------------------------------------------
    '   メンバー(ZaiFw2ShiwakeListInputControl.vb)
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   イベント
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   プロパティ
    '-------------------------------------------------------------------------------

#Region " dgdDenpyo event "

    '-------------------------------------------------------------------------------
    '   シートEnterイベント
    '-------------------------------------------------------------------------------
    Private Sub dgdShiwakeDenpyo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdShiwakeDenpyo.Enter

        Try
            '取込チェックエラー時処理スルー
            If Me.IsImportCheckError = True Then
                ' Returning here skips highlighting, function-key setup and the FastYokin check
                ' while an import check error is pending.
                Exit Sub
            End If

            ' シートにフォーカスがあり当たり行にする背景色を設定
            If (Me.dgdShiwakeDenpyo.ActiveMRowIndex <> -1) Then
                ' Only runs when a row is active, so ActiveCell is assumed non-null here.
                Me.dgdShiwakeDenpyo.ActiveCell.BackColor = focusBackColor     '背景色
                ' These shortcut removals repeat on every Enter, so they hold even if the sheet
                ' has registered the keys again.
                Me.dgdShiwakeDenpyo.Shortcuts.Remove(Keys.F4)
                Me.dgdShiwakeDenpyo.Shortcuts.Remove(Keys.Alt Or Keys.Back Or Keys.Space)
                Me.dgdShiwakeDenpyo.Shortcuts.Remove(Keys.Alt Or Keys.Space Or Keys.MButton Or Keys.RButton)
            End If

            ' This check is independent of the row test above, so the move to the next cell can
            ' happen even when ActiveMRowIndex is -1.
            If Me.dgdShiwakeDenpyo.ActiveCell Is Nothing = False Then
                Me.dgdShiwakeDenpyo.KeyAction(MKeyAction.NextCell)
            End If


            ' ファンクションを設定する
            SetFunction("")

            ' 固定ガイドを設定する
            SetFixGuide()

            '領収書取込モードまたはスマート保管モードの場合
            If (Me.m_Mode = ModeType.ReceiptImportMode OrElse Me.m_Mode = ModeType.SmartStorageMode) Then

                '現在行のローデータ取得
                If Me.dgdShiwakeDenpyo.DataSource Is Nothing Then Exit Sub
                ' Passing -1 rather than an explicit row index; the DataSource guard above ensures
                ' there is data to read.
                Dim setRowData As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(-1)

                'データ区分が通帳または会計帳簿で、借方か貸方の科目が金融機関の場合
                If setRowData.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse _
                    setRowData.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
                    ' The event fires if either the debit or credit internal ID equals -999, and
                    ' only for passbook or accounting-book rows.
                    If setRowData.KariKamokuNaibuID = -999 OrElse _
                        setRowData.KashiKamokuNaibuID = -999 Then
                        ' 金融機関繰り返し起動用Eventを発生させる
                        RaiseEvent FastYokin(setRowData, Me.dgdShiwakeDenpyo.ActiveCellKey)
                    End If
                End If
            End If

        Catch ex As Exception
            ' The error is shown to the user and swallowed, so focus handling continues.
            UIUtil.ShowErrorMessage("シートのフォーカス取得時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    '   シートフォーカス外れる処理
    '-------------------------------------------------------------------------------
    Private Sub dgdShiwakeDenpyo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdShiwakeDenpyo.Leave

        Try
            ' Clears the forward flag so it does not carry over to the next entry into the sheet.
            isForward = False
            AllGuideClode()
            ' Resets the remembered row so no previous row is carried into the next visit.
            beforeMRow = -1

            ' Passing "none" here, unlike the empty string used on Enter, gives the off-sheet
            ' function-key state.
            SetFunction("none")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '-------------------------------------------------------------------------------
    '   シート 「上書き」列上でクリックされた場合のイベント
    '-------------------------------------------------------------------------------
    Private Sub dgdShiwakeDenpyo_OverWriteCheckedChanged(ByVal CellPosition As MPosition) Handles dgdShiwakeDenpyo.OverWriteCheckedChanged
        Try
            '税額列の場合の処理
            If CellPosition.Column = 24 AndAlso _
                CellPosition.Row = 2 Then
                Dim setRowdata As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(CellPosition.MRow)
                ' Builds the tax cell's position for the clicked row.
                Dim setCellPosition As New MPosition(CellPosition.MRow, 24, 2)
                If dgdShiwakeDenpyo.Controller.IsResultCell(setCellPosition) = True Then
                    ' A result cell takes its overwrite state from whether it is write-only; any
                    ' other cell forces the flag to False.
                    setRowdata.IsZeigakuOverWrite = dgdShiwakeDenpyo.Controller.IsCellWriteOnly(setCellPosition)
                Else
                    setRowdata.IsZeigakuOverWrite = False
                End If

                ' Called only after the row's flag has been set, so the recalculation runs with
                ' the updated overwrite state.
                Me.CalcShohizeigaku(CellPosition.MRow, Nothing, False, False, Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Clicks on any other column or row skip straight past this block without
            ' recalculating.
            UIUtil.ShowErrorMessage("セルの上書き切換え時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
