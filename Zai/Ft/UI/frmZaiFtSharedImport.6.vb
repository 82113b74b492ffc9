' Event handlers for the shared-import form: the voucher image pane, the data list grid, the
' journal entry input control and dialog keys. Each handler shows exceptions as an error message
' instead of letting them escape. When the detached image viewer closes, it hands its files,
' analysis position and page back to the embedded zoom picture. Moving to another row of the data
' list sets a flag in EnteringCell, and EnteredCell consumes it to re-filter and jump into the
' journal grid. The quick-deposit handler fills placeholder account IDs from a dialog, then
' re-derives tax defaults through a temporary voucher dataset before refreshing the grid.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data

Partial Public Class frmZaiFtSharedImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>
    ''' Puts the image back into the form after the separate viewer window closes, restoring the
    ''' viewer's state into picZoomImage and releasing the viewer.
    ''' </summary>
    Private Sub frmVoucherImage_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            '閉じられた後に処理
            isImageImplant = True
            ' The zoom pane and splitter are shown again, and the pane sizes are then checked for
            ' overflow. For example, with pnlMain 1000 wide, pnlUpperRight at Left 200 and Width
            ' 900 (right edge 1100), MinExtra 300, splitter 4 and scrollbar 17, the list pane
            ' shrinks to 300 and the image pane gets 1000 - 321 = 679.
            pnlZoomImage.Visible = True
            splVertical.Visible = True
            '画面がすこし小さくなったときにペインではみ出した場合
            If pnlMain.Width < pnlUpperRight.Left + pnlUpperRight.Width Then
                'データ一覧のペイン待て小さく（splitterのMinextra）
                pnlUpperRight.Width = splVertical.MinExtra
                'ふえた分はイメージペインにわりあて
                pnlZoomImage.Width = pnlMain.Width - (pnlUpperRight.Width + splVertical.Size.Width + SystemInformation.VerticalScrollBarWidth)
            End If
            ' Files are assigned before AnalysisPosition and Page, so the embedded picture resumes
            ' on the same file set, position and page the viewer last showed.
            picZoomImage.ImageFiles = frmVoucherImage.ImageFiles
            picZoomImage.AnalysisPosition = frmVoucherImage.AnalysisPosition
            picZoomImage.Page = frmVoucherImage.Page
            ' Unhooking this handler removes the popup's delegate back to this form before the
            ' popup is disposed.
            RemoveHandler frmVoucherImage.FormClosed, AddressOf frmVoucherImage_Closed
            ' The popup's ImageFiles is cleared before Dispose, and the field is set to Nothing,
            ' so this form keeps no reference to the disposed viewer.
            frmVoucherImage.ImageFiles = Nothing
            frmVoucherImage.Dispose()
            frmVoucherImage = Nothing
            Refresh()
        Catch ex As OutOfMemoryException
            ' Large or damaged images surface as OutOfMemoryException. Both catch branches still
            ' make the zoom pane visible, so the form is not left without its image area.
            UIUtil.ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            pnlZoomImage.Visible = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("拡大表示画面を閉じる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            pnlZoomImage.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' 新規帳票出力ボタン押下時のアクション
    ''' </summary>
    Private Sub btnALT_Z_Click(sender As Object, e As EventArgs) Handles btnALT_Z.Click

        ' Opens the active journal row's Path in the default browser.
        Try
            ' Only the BillOne service type has web vouchers; for any other type the button does
            ' nothing.
            If ServiceType = ZaiFwConst.SharedImport.ServiceType.BillOne Then

                Dim DataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
                DataRow = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)

                ' A blank Path is skipped. A value must parse as an absolute URI with an http or
                ' https scheme, so a relative path, or a drive-letter path that parses as a file
                ' URI, is silently ignored.
                If DataRow.Path.Trim <> String.Empty Then
                    Dim webUri As Uri = Nothing
                    If Uri.TryCreate(DataRow.Path.Trim, UriKind.Absolute, webUri) _
                    AndAlso (webUri.Scheme = Uri.UriSchemeHttp OrElse webUri.Scheme = Uri.UriSchemeHttps) Then
                        ' Passing the URI string to Process.Start lets the shell open it with the
                        ' registered browser.
                        System.Diagnostics.Process.Start(webUri.AbsoluteUri)
                    End If
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Webサイト証憑表示処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' First half of a two-step row-change detection: this event still knows the current active
    ''' row, so it can tell whether the pending move lands on a different multi-row.
    ''' </summary>
    Private Sub dgdDataList_EnteringCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MEnteringCellEventArgs) Handles dgdDataList.EnteringCell
        Try
            ' Moves between cells of the same row leave the flag untouched, so no re-filter
            ' happens.
            If e.NewPosition.MRow <> dgdDataList.ActiveMRowIndex Then
                isDataListNewMRowPotision = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ一覧シートのフォーカス取得中時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Second half of the row-change detection, run after the move has finished.
    ''' </summary>
    Private Sub dgdDataList_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdDataList.EnteredCell
        Try
            ' Only a real row change re-filters and moves focus to the journal grid's first cell.
            ' The entered-cell logic of the input control is then called directly.
            If isDataListNewMRowPotision Then
                SetDataListMRowNewPotisionFilter()
                uclShiwakeInput.dgdShiwakeDenpyo.Focus()
                uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = New MPosition(0, 0, 0)
                'フォーカス取得後処理を行う
                uclShiwakeInput_EnteredCell(uclShiwakeInput.dgdShiwakeDenpyo, Nothing)
            End If
            ' The flag is reset after every entered cell, so the next move starts clean.
            isDataListNewMRowPotision = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ一覧シートのフォーカス取得時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the input control's quick deposit request for one journal row. It shows the deposit
    ''' account dialog and writes the chosen account into every matching row. It then restores the
    ''' active cell and starts editing.
    ''' </summary>
    Private Sub uclShiwakeInput_FastYokin(ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByVal CellKey As String) _
    Handles uclShiwakeInput.FastYokin
        Try

            ' Using guarantees the dialog is disposed, whether it was accepted, cancelled or
            ' failed.
            Using yokinScr As New frmZaiFtDepositInput

                '初期値設定
                Dim dfMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = _
                        sharedImportData.SharedImportMappingData.M_ZaiSharedImportMapping.FirstOrDefault(Function(m) m.DefaultSiwakeType = 4)
                ' The mapping row with DefaultSiwakeType 4 supplies the dialog's preset account. A
                ' null sub-account becomes -1, and with no such mapping row no defaults are
                ' passed.
                If dfMappingRow IsNot Nothing Then
                    yokinScr.DefaultKamokuNaibuID = dfMappingRow.KamokuNaibuID
                    yokinScr.DefaultHojoNaibuID = If(dfMappingRow.IsHojoNaibuIDNull(), -1, dfMappingRow.HojoNaibuID)
                End If

                'イメージ設定
                Dim dataListRow As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = dataList.C_ZaiSharedImportDataList.FindByUniqueKey(row.UniqueKey)
                If dataListRow IsNot Nothing Then
                    ' The cut image for the row's ImageKey is preferred over the full image list.
                    ' Only the first image of either list is shown, and if neither list has the
                    ' key, no image is set.
                    If cutImageList.ContainsKey(dataListRow.ImageKey) Then
                        yokinScr.DepositImage(cutImageList(dataListRow.ImageKey)(0))
                    ElseIf imageList.ContainsKey(dataListRow.ImageKey) Then
                        yokinScr.DepositImage(imageList(dataListRow.ImageKey)(0))
                    End If
                End If

                ' Only an OK result counts as a selection. Any other result takes the cancel path
                ' below, which resets placeholders.
                Dim result As DialogResult = FormController.Instance.ShowDialog(yokinScr, Me, Nothing)
                Dim isUsed As Boolean = (result = DialogResult.OK)

                'シートの再計算を起こさずに値設定処理を行う
                uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
                ' Redraw and layout stay off while many cells change, so the grid is not repainted
                ' row by row.
                uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
                Try
                    Me.Cursor = Cursors.WaitCursor

                    ' Every row is scanned rather than stopping at the first match, so all rows
                    ' sharing the event row's UniqueKey get the same update.
                    For i = 0 To uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1

                        Dim dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse(i)
                        If dataRow.UniqueKey = row.UniqueKey Then

                            ' Only debit or credit sides whose account ID is -999 are filled from
                            ' the dialog. shohizeiKbnMode records which sides changed: none, debit
                            ' only, credit only, or both.
                            If isUsed Then
                                Dim shohizeiKbnMode As ShohizeiKbnDefaultMode = ShohizeiKbnDefaultMode.none

                                '預金科目、補助科目設定
                                If dataRow.KariKamokuNaibuID = -999 Then
                                    dataRow.KariKamokuNaibuID = yokinScr.Kamokurow.KamokuNaibuID
                                    dataRow.KariKamokuCode = yokinScr.Kamokurow.KamokuCodeChar.Trim
                                    dataRow.KariKamokuName = yokinScr.Kamokurow.HyojiName
                                    dataRow.KariHojoShiyoKbn = yokinScr.Kamokurow.HojoShiyoKbn
                                    dataRow.KariSpaceHojoShiyoKbn = yokinScr.Kamokurow.SpaceHojoShiyoKbn
                                    dataRow.KariBumonShiyoKbn = yokinScr.Kamokurow.BumonShiyoKbn
                                    dataRow.KariProjectShiyoKbn = yokinScr.Kamokurow.ProjectShiyoKbn

                                    ' The sub-account is copied only when the dialog returned one;
                                    ' otherwise the row's existing sub-account fields stay as they
                                    ' were.
                                    If yokinScr.Hojorow IsNot Nothing Then
                                        dataRow.KariHojoNaibuID = yokinScr.Hojorow.HojoNaibuID
                                        dataRow.KariHojoCode = yokinScr.Hojorow.HojoCode
                                        dataRow.KariHojoName = yokinScr.Hojorow.HyojiName
                                    End If

                                    shohizeiKbnMode = ShohizeiKbnDefaultMode.KarikataOnly

                                End If

                                If dataRow.KashiKamokuNaibuID = -999 Then
                                    dataRow.KashiKamokuNaibuID = yokinScr.Kamokurow.KamokuNaibuID
                                    dataRow.KashiKamokuCode = yokinScr.Kamokurow.KamokuCodeChar.Trim
                                    dataRow.KashiKamokuName = yokinScr.Kamokurow.HyojiName
                                    dataRow.KashiHojoShiyoKbn = yokinScr.Kamokurow.HojoShiyoKbn
                                    dataRow.KashiSpaceHojoShiyoKbn = yokinScr.Kamokurow.SpaceHojoShiyoKbn
                                    dataRow.KashiBumonShiyoKbn = yokinScr.Kamokurow.BumonShiyoKbn
                                    dataRow.KashiProjectShiyoKbn = yokinScr.Kamokurow.ProjectShiyoKbn

                                    If yokinScr.Hojorow IsNot Nothing Then
                                        dataRow.KashiHojoNaibuID = yokinScr.Hojorow.HojoNaibuID
                                        dataRow.KashiHojoCode = yokinScr.Hojorow.HojoCode
                                        dataRow.KashiHojoName = yokinScr.Hojorow.HyojiName
                                    End If

                                    ' If the debit side was already filled, the mode becomes
                                    ' KariKashi. Otherwise it becomes KashikataOnly, so a row with
                                    ' both placeholders ends with KariKashi.
                                    shohizeiKbnMode = If(shohizeiKbnMode = ShohizeiKbnDefaultMode.none, ShohizeiKbnDefaultMode.KashikataOnly, ShohizeiKbnDefaultMode.KariKashi)

                                End If

                                ' Tax defaults are recomputed only when at least one side got a
                                ' new account.
                                If shohizeiKbnMode <> ShohizeiKbnDefaultMode.none Then

                                    '消費税区分のデフォルト設定
                                    Dim denpyoData As New ZaiShiwakeDenpyoData
                                    ' A throwaway one-row voucher dataset is built to ask the
                                    ' shared default logic for tax settings; it is never saved
                                    ' here.
                                    Dim denpyoRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = denpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

                                    denpyoRow.JimushoID = UserContext.JimushoID
                                    denpyoRow.NaibuID = UserContext.Komonsaki.NaibuID
                                    denpyoRow.SerialNumber = 0

                                    ' The row is added to its table before its remaining fields
                                    ' are filled.
                                    denpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(denpyoRow)

                                    ' An unset voucher date (Nothing) falls back to yokkiToDate.
                                    ' The same fallback date is used for the request-category
                                    ' lookup below.
                                    denpyoRow.DenpyoDate = If(dataRow.DenpyoDate = Nothing, yokkiToDate, dataRow.DenpyoDate)
                                    denpyoRow.KariKamokuNaibuID = dataRow.KariKamokuNaibuID
                                    denpyoRow.KariHojoNaibuID = dataRow.KariHojoNaibuID
                                    denpyoRow.KariBumonNaibuID = dataRow.KariBumonNaibuID
                                    denpyoRow.KashiKamokuNaibuID = dataRow.KashiKamokuNaibuID
                                    denpyoRow.KashiHojoNaibuID = dataRow.KashiHojoNaibuID
                                    denpyoRow.KashiBumonNaibuID = dataRow.KashiBumonNaibuID
                                    denpyoRow.Kingaku = dataRow.Kingaku
                                    Dim seikyuLists = seikyuLogicGW.GetSeikyuKbn(Me.UserContext, If(dataRow.DenpyoDate.Equals(Nothing), yokkiToDate, dataRow.DenpyoDate), True, True)
                                    Dim shohiSet As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(denpyoData)

                                    If shohizeiKbnMode = ShohizeiKbnDefaultMode.KariKashi OrElse shohizeiKbnMode = ShohizeiKbnDefaultMode.KarikataOnly Then
                                        ' The rate category is overwritten only when the row
                                        ' already holds "0" and the default is not "0", because
                                        ' the first test excludes an empty value.
                                        ' NotSetZeiritsuKbn takes priority over the default when
                                        ' it is set.
                                        dataRow.KariInputKbn = shohiSet.KariInputKbn

                                        '税率区分考慮なしの追加時のみ設定
                                        If dataRow.KariZeiritsuKbn <> "" AndAlso ((dataRow.KariZeiritsuKbn = "0" AndAlso shohiSet.KariZeiritsuKbn <> "0") OrElse ((dataRow.KariZeiritsuKbn = "0" OrElse dataRow.KariZeiritsuKbn = "") AndAlso shohiSet.KariZeiritsuKbn <> "0")) Then
                                            '未設定の場合はNotSetZeiritsuKbnにデフォルト値を設定
                                            dataRow.KariZeiritsuKbn = If(Not dataRow.IsNotSetZeiritsuKbnNull, dataRow.NotSetZeiritsuKbn, shohiSet.KariZeiritsuKbn)
                                        End If
                                        dataRow.KariKazeiKbn = shohiSet.KariKazeiKbn
                                        dataRow.KariSeikyuKbn = shohiSet.KariSeikyuKbn
                                        ' The True flag selects the debit side. No mapping row is
                                        ' passed, so the helper works from the row, the invoice
                                        ' transition range and the request-category lists.
                                        ZaiFtUiUtil.SetMappinfShohizeiData(Me.UserContext, True, CType(Nothing, ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow), dataRow, uclShiwakeInput.InvoiceKeikasochiFrom, uclShiwakeInput.InvoiceKeikasochiTo, KazeiKbn, seikyuLists, uclShiwakeInput.SeikyuDataMaster)
                                    End If

                                    If shohizeiKbnMode = ShohizeiKbnDefaultMode.KariKashi OrElse shohizeiKbnMode = ShohizeiKbnDefaultMode.KashikataOnly Then
                                        dataRow.KashiInputKbn = shohiSet.KashiInputKbn
                                        '税率区分考慮なしの追加時のみ設定
                                        If dataRow.KashiZeiritsuKbn <> "" AndAlso ((dataRow.KashiZeiritsuKbn = "0" AndAlso shohiSet.KashiZeiritsuKbn <> "0") OrElse ((dataRow.KashiZeiritsuKbn = "0" OrElse dataRow.KashiZeiritsuKbn = "") AndAlso shohiSet.KashiZeiritsuKbn <> "0")) Then
                                            '未設定の場合はNotSetZeiritsuKbnにデフォルト値を設定
                                            dataRow.KashiZeiritsuKbn = If(Not dataRow.IsNotSetZeiritsuKbnNull, dataRow.NotSetZeiritsuKbn, shohiSet.KashiZeiritsuKbn)
                                        End If
                                        dataRow.KashiKazeiKbn = shohiSet.KashiKazeiKbn
                                        dataRow.KashiSeikyuKbn = shohiSet.KashiSeikyuKbn
                                        ' Same as the debit side, with False selecting the credit
                                        ' side.
                                        ZaiFtUiUtil.SetMappinfShohizeiData(Me.UserContext, False, CType(Nothing, ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow), dataRow, uclShiwakeInput.InvoiceKeikasochiFrom, uclShiwakeInput.InvoiceKeikasochiTo, KazeiKbn, seikyuLists, uclShiwakeInput.SeikyuDataMaster)
                                    End If


                                    ' Once either side of the event's row carries its stored
                                    ' NotSetZeiritsuKbn, that stored value is cleared.
                                    If Not row.IsNotSetZeiritsuKbnNull Then
                                        If row.NotSetZeiritsuKbn = row.KariZeiritsuKbn OrElse
                                        row.NotSetZeiritsuKbn = row.KashiZeiritsuKbn Then
                                            row.SetNotSetZeiritsuKbnNull()
                                        End If
                                    End If
                                End If

                            Else
                                ' On cancel, placeholder account IDs on either side are set back
                                ' to 0. Sides that were already set are left alone.
                                If dataRow.KariKamokuNaibuID = -999 Then
                                    '選択されなかった場合は未設定科目IDを0に戻す
                                    dataRow.KariKamokuNaibuID = 0
                                End If
                                If dataRow.KashiKamokuNaibuID = -999 Then
                                    dataRow.KashiKamokuNaibuID = 0
                                End If
                            End If

                        End If
                    Next


                    ' The tax display columns are recalculated once after all rows change, and
                    ' only when something was selected.
                    If isUsed Then
                        '消費税表示項目を再設定する
                        uclShiwakeInput.SetAllValue()
                    End If

                Catch ex As Exception
                    UIUtil.ShowErrorMessage("預金科目選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Finally
                    ' The Finally block restores the cursor, redraw and layout even when the
                    ' update loop throws.
                    Me.Cursor = Cursors.Default
                    uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
                    uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
                End Try

                '起動した入力セルにアクティブを戻す
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = CellKey
                ' Focus returns to the cell that raised the request, and ClearAndEdit starts
                ' editing there.
                uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(MKeyAction.ClearAndEdit)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("預金科目選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    '''  画面を閉じるボタンのアクセラレータ変更
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Overrides dialog-key handling so Tab and Shift+Tab on the confirm button wrap into the
        ' journal grid instead of following the normal tab order.
        Try

            ' The custom handling applies only while the confirm button has focus; every other
            ' control gets base behaviour.
            If Me.ActiveControl Is btnBaseAffirmation Then
                If keyData.Equals(Keys.Shift Or Keys.Tab) _
                OrElse keyData.Equals(Keys.Shift Or Keys.Enter) Then
                    ' Shift+Tab or Shift+Enter goes to the last grid row and lands on FusenButton.
                    ' ImportFlg is made active first, before the row index changes.
                    Me.ActiveControl = uclShiwakeInput
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count - 1
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
                    ' Returning True marks the key as handled, so the base form does not also move
                    ' focus.
                    Return True
                ElseIf keyData.Equals(Keys.Tab) Then
                    ' Plain Tab goes to the ImportFlg cell of the first grid row.
                    Me.ActiveControl = uclShiwakeInput
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = 0
                    Return True
                End If
            End If
            ' All other keys and controls fall through to the base form's handling.
            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' After an error the key is still passed to the base handler, so it is processed as
            ' usual rather than dropped.
            Return MyBase.ProcessDialogKey(keyData)
        End Try

    End Function

End Class
