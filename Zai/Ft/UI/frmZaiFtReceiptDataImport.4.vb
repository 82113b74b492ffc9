' Handles the events of the data list grid, its context menu, the journal input control and the
' affirmation button on the receipt import form. Every handler does its work inside a Try block
' and reports any exception with UIUtil.ShowErrorMessage instead of letting it escape. Focus
' changes rewrite the function-key captions on uclBaseFunction. The data list's active row and the
' journal control stay linked: image paging moves the data list row, and an import check error
' finds the matching receipt by UniqueKey and the matching journal row by key number and
' sub-number. The handlers share the fields isRecoveryColumn, dateWidthWareki and dateWidthSeireki
' and the control's IsImportCheckError flag.
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway

Partial Public Class frmZaiFtReceiptDataImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase
    Implements IMessageFilter

#Region "イベント定義"

    ''' <summary>
    ''' データ一覧シートヘッダー幅変更時に呼び出されるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdDataList_ColumnWidthChanged(sender As Object, e As GrapeCity.Win.ElTabelle.ResizedEventArgs) Handles dgdDataList.ColumnWidthChanged
        Try
            ' While isRecoveryColumn is False, column 0 is set back to width 0 after any column
            ' resize, so dragging a header cannot bring it back into view.
            If isRecoveryColumn = False Then
                '戻る値の列を非表示にする
                dgdDataList.SetColumnWidth(0, 0)

            End If

            ' Reapplies the date column widths for the current era mode, so a resize leaves only
            ' one of the two date columns showing.
            uclShiwakeInput_DateDisplayTypeChange(uclShiwakeInput.IsWarekiInput)
            ' The loop index counts columns, not rows: every column from index 9 to the last is
            ' forced back to width 0. If MaxColumns is 9 or less, the loop does not run.
            For rowIndex As Integer = 9 To dgdDataList.ColumnHeaders.MaxColumns - 1
                dgdDataList.SetColumnWidth(rowIndex, 0)
            Next
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ一覧シートのヘッダー幅変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#Region "コンテキストメニュー一覧"

    ''' <summary>
    ''' データ一覧のコンテキストメニューのチェックするメニュー選択時に呼び出されるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuListCheckItem_Click(sender As Object, e As EventArgs) Handles mnuListCheckItem.Click
        Try
            ' The check and uncheck menu items differ only in the Boolean they pass to SetCheck.
            SetCheck(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ一覧シートのコンテキストメニューの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' データ一覧のコンテキストメニューのチェック外すメニュー選択時に呼び出されるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuListUnCheckItem_Click(sender As Object, e As EventArgs) Handles mnuListUnCheckItem.Click
        Try
            SetCheck(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ一覧シートのコンテキストメニューの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "仕訳データ入力コントロール一覧"


    ''' <summary>
    ''' 仕訳データ入力コントロールフォーカス時に呼び出されるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_Enter(sender As Object, e As EventArgs) Handles uclShiwakeInput.Enter
        Try
            ' SetF5Key decides the F5 caption. After it, SF6 and SF7 get captions and F6, F7, SF1
            ' and SF8 are cleared.
            SetF5Key()
            'F6キー　押下不可
            uclBaseFunction.F6KeyText = ""
            'F7キー　押下不可
            uclBaseFunction.F7KeyText = ""
            'SF1キー　仕分データ作成　押下不可
            uclBaseFunction.SF1KeyText = ""
            'SF6キー　借貸入替　押下可能
            uclBaseFunction.SF6KeyText = "借貸入替"
            'SF7キー　行複写　押下可能
            uclBaseFunction.SF7KeyText = "行複写"
            'SF8キー　押下不可
            uclBaseFunction.SF8KeyText = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳データ入力コントロールからフォーカスが外れる時に呼び出されるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_Leave(sender As Object, e As EventArgs) Handles uclShiwakeInput.Leave
        Try

            ' Leaving the control clears every caption from F4 to SF8. That includes F4, which the
            ' Enter handler does not touch.
            uclBaseFunction.F4KeyText = ""
            'F5キー　検索　押下不可
            uclBaseFunction.F5KeyText = ""
            'F6キー　新規作成　押下不可
            uclBaseFunction.F6KeyText = ""
            'F7キー　更新　押下不可
            uclBaseFunction.F7KeyText = ""
            'SF1キー　仕分データ作成　押下不可
            uclBaseFunction.SF1KeyText = ""
            'SF5キー　仕訳行削除　押下不可
            uclBaseFunction.SF5KeyText = ""
            'SF6キー　借貸入替　押下不可
            uclBaseFunction.SF6KeyText = ""
            'SF7キー　行複製　押下不可
            uclBaseFunction.SF7KeyText = ""
            'SF8キー　行挿入　押下不可
            uclBaseFunction.SF8KeyText = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳データ入力コントロールのセルフォーカス時に呼び出されるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_EnteredCell(sender As Object, e As EventArgs)
        Try
            ' row stays Nothing when the journal control has no active data row, which it reports
            ' as index -1.
            Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                row = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)
            End If

            Dim UniqueKey As String = dgdDataList.Item(dgdDataList.ActiveMRowIndex, "UniqueKey").Text
            ' The zoom image is refreshed only when the journal control's filter equals the filter
            ' built from the data list's active UniqueKey. This means the control is showing that
            ' receipt's journal rows.
            If uclShiwakeInput.ViewFilter = CreateShiwakeFilterText(UniqueKey) Then
                SetZoomImage(UniqueKey, row)
            End If

            ' SF7 gets a caption only when an actual data row is active.
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then
                'SF7キー　行複写 押下不可
                uclBaseFunction.SF7KeyText = ""
            Else
                'SF7キー　行複写 押下可能
                uclBaseFunction.SF7KeyText = "行複写"
            End If

            ' SetF6Key is reached from here only when row was fetched, so it never receives
            ' Nothing from this handler.
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                SetF6Key(row)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールのセルフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 仕訳訂正コントロールの日付形式変更時に呼び出されるイベント
    ''' </summary>
    ''' <param name="IsWarekiInput"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_DateDisplayTypeChange(IsWarekiInput As Boolean) Handles uclShiwakeInput.DateDisplayTypeChange
        Try
            ' Redraw is turned off so the width changes are drawn once. The Finally block turns it
            ' back on, even after an exception.
            dgdDataList.Redraw = False

            ' While dateWidthWareki is -1, neither date column width is changed.
            If dateWidthWareki <> -1 Then
                ' Exactly one of columns 1 and 2 keeps a width. Column 1 uses dateWidthWareki and
                ' column 2 uses dateWidthSeireki.
                If IsWarekiInput = True Then
                    '和暦時
                    dgdDataList.SetColumnWidth(1, dateWidthWareki)
                    dgdDataList.SetColumnWidth(2, 0)
                Else
                    '西暦時
                    dgdDataList.SetColumnWidth(1, 0)
                    dgdDataList.SetColumnWidth(2, dateWidthSeireki)
                End If
            End If
            ' Exit Try still runs the Finally block, so Redraw is restored.
            Exit Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付形式変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            dgdDataList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 証憑イメージボタン押下時に呼び出されるイベント
    ''' </summary>
    ''' <param name="IsNext">True:次へ押下　False:前へ押下</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_ImageChange(IsNext As Boolean) Handles uclShiwakeInput.ImageChange
        Try
            If IsNext = True Then
                ' At the last data list row, Next does not wrap to the first receipt. It moves
                ' focus forward to the next control in tab order instead.
                If dgdDataList.ActiveMRowIndex = dgdDataList.MaxMRows - 1 Then
                    Me.SelectNextControl(uclShiwakeInput, True, True, True, True)
                Else
                    '解析中の場合
                    If dgdDataList.MRows(dgdDataList.ActiveMRowIndex + 1).CanActivate = False Then
                        UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtReceiptDataImport_Analyzing, MessageBoxButtons.OK, MessageBoxIcon.Information, False)
                        'ImportFlg列にフォーカスをセット
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                    Else
                        dgdDataList.ActiveMRowIndex = dgdDataList.ActiveMRowIndex + 1
                    End If

                End If
            Else
                ' At the first row, Previous moves focus backward to the previous control instead
                ' of changing rows.
                If dgdDataList.ActiveMRowIndex = 0 Then
                    Me.SelectNextControl(uclShiwakeInput, False, True, True, True)
                Else
                    dgdDataList.ActiveMRowIndex = dgdDataList.ActiveMRowIndex - 1
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("証憑イメージ切替時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳の日付または金額変更時に呼び出されるイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_DuplicateCheckEvent(CellKey As String, row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow) Handles uclShiwakeInput.DuplicateCheckEvent
        Try
            ' SetDuplicate runs before SetF6Key, so the F6 caption is worked out after the
            ' duplicate state has been updated for the changed date or amount.
            SetDuplicate(row, True)
            SetF6Key(row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳の日付または金額変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 取込仕訳がエラーの場合に呼び出される
    ''' </summary>
    ''' <param name="Key">UniqueKey</param>
    ''' <param name="KeyNumber">仕訳一覧のKey番号</param>
    ''' <param name="KeySubNumber">仕訳一覧のKey枝番</param>
    ''' <param name="MessageID">メッセージID</param>
    ''' <param name="ColumnName">フォーカスをセットする列のColumnName</param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_ImportCheckError(Key As String, KeyNumber As Integer, KeySubNumber As Integer, MessageID As String, ColumnName As String) Handles uclShiwakeInput.ImportCheckError
        Try
            '取込のエラーフラグをTrueに
            uclShiwakeInput.IsImportCheckError = True

            'メッセージ表示前にレコードに対してActiveMrowIndexを設定する。
            For i As Integer = 0 To dgdDataList.MaxMRows - 1
                ' This is a linear search that stops at the first row with a matching UniqueKey.
                ' If no row matches, the active row stays as it was. A Nothing cell value throws
                ' here and is reported by the Catch block.
                If dgdDataList.Item(i, "UniqueKey").Value.ToString = Key Then
                    dgdDataList.ActiveMRowIndex = i
                    Exit For
                End If
            Next

            ' A journal row must match both KeyNumber and KeySubNumber. Nothing rows are skipped.
            ' Only the first match is activated, and its zoom image is shown.
            For i As Integer = 0 To uclShiwakeInput.dgdShiwakeDenpyo.MaxMRows - 1
                Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = uclShiwakeInput.GetSihwakeViewRow(i)
                If row IsNot Nothing Then
                    If row.UniqueKeyNumber = KeyNumber AndAlso
                        row.UniqueKeySubNumber = KeySubNumber Then
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = i

                        '一覧にフォーカスがあっていない場合にアクティブレコード、アクティブセルがセットされないことがあるため再度セット
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                        SetZoomImage(Key, row)
                        Exit For
                    End If
                End If
            Next

            'エラーのフラグを戻す
            uclShiwakeInput.IsImportCheckError = False

            'エラーのメッセージ表示
            UIUtil.ShowMessage(UserContext, MessageID, "", "", "", "", "", "")

            ' Once the message is dismissed, focus moves to the column named by ColumnName,
            ' replacing the ImportFlg cell set above.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = ColumnName
            Exit Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込時のエラー内容表示処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            'エラーのフラグを戻す
            uclShiwakeInput.IsImportCheckError = False
        End Try
    End Sub
#End Region


#Region "取込ボタン"
    ''' <summary>
    ''' 解析ボタンフォーカス時に呼び出されるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Enter(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Enter
        ' Same as leaving the journal control: every caption from F4 to SF8 is cleared.
        Try
            'F4キー　解析　押下不可
            uclBaseFunction.F4KeyText = ""
            'F5キー　検索　押下不可
            uclBaseFunction.F5KeyText = ""
            'F6キー　新規作成　押下不可
            uclBaseFunction.F6KeyText = ""
            'F7キー　更新　押下不可
            uclBaseFunction.F7KeyText = ""
            'SF1キー　仕分データ作成　押下不可
            uclBaseFunction.SF1KeyText = ""
            'SF5キー　仕訳行削除　押下不可
            uclBaseFunction.SF5KeyText = ""
            'SF6キー　借貸入替　押下不可
            uclBaseFunction.SF6KeyText = ""
            'SF7キー　行複製　押下不可
            uclBaseFunction.SF7KeyText = ""
            'SF8キー　行挿入　押下不可
            uclBaseFunction.SF8KeyText = ""


        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタンフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

End Class
