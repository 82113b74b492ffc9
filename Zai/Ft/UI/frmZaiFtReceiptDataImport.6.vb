' This partial form handles the function keys raised by uclBaseFunction for receipt-data import:
' moving between entries in the imported data list, confirming, closing, toggling whether an image
' page is used, switching to date entry, and swapping the debit and credit sides of a journal row.
' Most handlers first commit any pending key input in the journal grid with KeyAction(LastCell).
' Before moving to another list entry they park the grid cursor on the FusenButton cell. SF1 links
' the active list row to its analysis instruction through the row's UniqueKey and the image file
' path held in imageAnalysisInstructData. Any exception is caught and shown as an error message
' rather than propagated.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase

#Region "プロパティ"

#End Region


#Region "ファンクションキー用イベントメソッド"

    ''' <summary>
    ''' F8キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() _
            Handles uclBaseFunction.F8KeyDown
        Try
            ' An empty key caption means the key is disabled for now, so the handler does nothing.
            If uclBaseFunction.F8KeyText = "" Then Return

            ' The position is saved before KeyAction so the original row can be restored after the
            ' pending input is committed.
            Dim pos = uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition

            ' 付箋編集に移動する
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(MKeyAction.LastCell)
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
            ' Restores the row saved before KeyAction, so the cursor sits on FusenButton in the
            ' row that was being edited.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = pos.MRow

            ' At the first row (index 0) nothing moves; there is no wrap-around.
            If (dgdDataList.ActiveMRowIndex > 0) Then
                dgdDataList.ActiveMRowIndex -= 1
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() _
            Handles uclBaseFunction.F9KeyDown
        Try
            If uclBaseFunction.F9KeyText = "" Then Return

            Dim pos = uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition

            ' 付箋編集に移動する
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(MKeyAction.LastCell)
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = pos.MRow

            '解析中のデータがあればそちらに移動
            If (dgdDataList.ActiveMRowIndex < dgdDataList.MaxMRows - 1) Then
                Dim row = dgdDataList.MRows(dgdDataList.ActiveMRowIndex + 1)
                ' A row that cannot be activated is one whose data is still being analysed, so the
                ' user is told to wait instead of the cursor moving.
                If (row.CanActivate) Then
                    dgdDataList.ActiveMRowIndex += 1
                Else
                    UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtReceiptDataImport_Analyzing, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Focusing the button first takes focus away from the control being edited, as a mouse
            ' click would, before the click runs.
            btnBaseAffirmation.Focus()
            btnBaseAffirmation.PerformClick()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Set before Close so the flag is already true while the form's closing events run.
            _isClosing = True
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF1キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF1KeyDown() Handles uclBaseFunction.SF1KeyDown
        Try
            If uclBaseFunction.SF1KeyText = "" Then Return

            Dim data As ZaiFw2FintechAnalysisInstructData

            Dim useRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing
            ' -1 means no journal row is active; useRow then stays Nothing and no toggle happens.
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                useRow = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)
            End If

            ' The UniqueKey of the active list row finds the matching row in analysisListData,
            ' whose ImageFilePath is the key into the instruction dictionary.
            Dim key = dgdDataList(dgdDataList.ActiveMRowIndex, "UniqueKey").Text

            Dim row = Me.analysisListData.C_ZaiSharedImportDataList.FindByUniqueKey(key)
            data = Nothing
            ' With no instruction for this image, data stays Nothing and the toggle is skipped.
            If Me.imageAnalysisInstructData.ContainsKey(row.ImageFilePath) Then
                data = Me.imageAnalysisInstructData(row.ImageFilePath)
            End If

            ' A result of -1 from GetUseImage is treated as "no flag for this page", so only pages
            ' with a flag are toggled.
            If (Not useRow Is Nothing AndAlso Not data Is Nothing AndAlso GetUseImage(data.UseImage, useRow.ImagePageNo) <> -1) Then

                ' A value of 0 becomes 1 and any other value becomes 0; for example, 1 becomes 0.
                SetUseImage(data.UseImage, useRow.ImagePageNo, If(GetUseImage(data.UseImage, useRow.ImagePageNo) = 0, 1, 0))

                ' The zoomed image is refreshed after the flag changes, so the display follows the
                ' new setting.
                SetZoomImage(key, useRow)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF1キー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' SF5キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF5KeyDown() Handles uclBaseFunction.SF5KeyDown
        Try
            If uclBaseFunction.SF5KeyText = "" Then Return

            ' Commits any pending key input in the journal grid before changing mode.
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(MKeyAction.LastCell)

            ' The date-input mode is set, and an empty string is passed to SetFunction, only when
            ' focus is not already inside the journal input control.
            If (Not Me.ActiveControl Is uclShiwakeInput) Then
                uclShiwakeInput.SetDenpyoDateInputMode(True, True)
                uclShiwakeInput.SetFunction("")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF5キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If uclBaseFunction.SF6KeyText = "" Then Return

            Dim index = uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex
            ' -1 means no journal row is active, so there is nothing to swap.
            If index = -1 Then Return

            'キー入力されていたものを完了する
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(MKeyAction.LastCell)

            '確認メッセージ表示。YES:即時実行。NO:処理を抜ける
            If (UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtReceiptDataImport_SwapKariKashi, MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk, False) <> DialogResult.Yes) Then Return

            ' The active cell key is saved and the cursor parked on FusenButton, so no editable
            ' cell is active while the fields change. The key is restored afterwards.
            Dim activeCellKey = uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"

            ' Layout and redraw are suspended so the many field swaps do not repaint the grid one
            ' by one. The Finally block turns them back on even after an exception.
            uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

            ' The swaps are made on this view row and then written back to the grid row at the
            ' same index with SetMRowValue.
            Dim row = uclShiwakeInput.GetSihwakeViewRow(index)

            ' 貸方科目と借方科目を入れ替える
            ZaiFwUIUtil.Swap(row.NKariKamokuNaibuID, row.NKashiKamokuNaibuID)
            ' Each ID, code, name and usage flag is swapped as a pair, so every side keeps a
            ' matching set of account, sub-account, department and tax values.
            ZaiFwUIUtil.Swap(row.NKariKamokuCode, row.NKashiKamokuCode)
            ZaiFwUIUtil.Swap(row.NKariKamokuName, row.NKashiKamokuName)
            ZaiFwUIUtil.Swap(row.NKariHojoNaibuID, row.NKashiHojoNaibuID)
            ZaiFwUIUtil.Swap(row.NKariHojoCode, row.NKashiHojoCode)
            ZaiFwUIUtil.Swap(row.NKariHojoName, row.NKashiHojoName)
            ZaiFwUIUtil.Swap(row.NKariBumonNaibuID, row.NKashiBumonNaibuID)
            ZaiFwUIUtil.Swap(row.NKariBumonCode, row.NKashiBumonCode)
            ZaiFwUIUtil.Swap(row.NKariHojoShiyoKbn, row.NKashiHojoShiyoKbn)
            ZaiFwUIUtil.Swap(row.NKariSpaceHojoShiyoKbn, row.NKashiSpaceHojoShiyoKbn)
            ZaiFwUIUtil.Swap(row.NKariBumonShiyoKbn, row.NKashiBumonShiyoKbn)
            ZaiFwUIUtil.Swap(row.NKariProjectShiyoKbn, row.NKashiProjectShiyoKbn)

            'ADD 2011/08/08 Start --------------------------------------------------------------------->>>
            ZaiFwUIUtil.Swap(row.NKariInputKbn, row.NKashiInputKbn)           '入力区分
            ZaiFwUIUtil.Swap(row.NKariZeiritsuKbn, row.NKashiZeiritsuKbn)       '税率区分
            ZaiFwUIUtil.Swap(row.NKariKazeiKbn, row.NKashiKazeiKbn)           '課税区分
            'ADD 2011/08/08 End <<<---------------------------------------------------------------------

            ZaiFwUIUtil.Swap(row.NKariSeikyuKbn, row.NKashiSeikyuKbn)       '取引区分

            'ADD 2013/02/01 Start -------------------------------------------------------------->>>
            row.JiKarikashiKbn = Not row.JiKarikashiKbn
            'ADD 2013/02/01 End <<<----------------------------------------------------------------

            uclShiwakeInput.SetMRowValue(index, False, False)

            ' By this point the swapped values, including the inverted JiKarikashiKbn, have been
            ' written to the grid, so the saved cell can be made active again.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = activeCellKey
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Finally runs on success as well, so after a normal swap these calls repeat the ones
            ' just made; on an exception they are what re-enable drawing.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
        End Try
    End Sub
#End Region

End Class
