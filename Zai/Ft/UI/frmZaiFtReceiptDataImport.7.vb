' Handles the receipt data import form's shift-function keys, its import button, its dialog-key
' navigation and its image viewing. SF7 duplicates the selected journal row inside the input
' control's data table, renumbering sub numbers and optionally turning the pair into a split
' through the shokuchiKanjoRow account. SF9 reruns AI journaling, SF11 writes the working data to
' XML files and closes the form, and SF12 closes every window after a check. The image handlers
' switch between the embedded picZoomImage and the separate frmVoucherImage according to
' IsImageImplant. _isClosing, set by SF11 before closing, makes the voucher window's close handler
' skip re-embedding the image.
#Region "Imports 文"

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

#End Region

'************************************************************************************************
'* クラス名     ： 領収書データ取込
'************************************************************************************************
Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase
    Implements IMessageFilter

#Region "コントロール"

#End Region

#Region "SF7キー押下時処理"

    ''' <summary>
    ''' SF7キー押下時に行コピーを行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        ' Any exception is reported in a message box, and the Finally block always turns redraw
        ' back on and resumes layout, even after an early Exit Sub.
        Try

            'SF7の表示が無い場合は処理を行わない。
            If uclBaseFunction.SF7KeyText = "" Then
                ' An empty key caption means SF7 is not offered in the current state, so the key
                ' press is ignored.
                Exit Sub
            End If

            'データシートのアクティブセルカラムを「付箋ボタンカラム」に変更
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(CType(18, GrapeCity.Win.ElTabelle.MKeyAction))

            '選択行のインデックスを取得
            Dim activeMRowIndex As Integer = uclShiwakeInput.ActiveDataRowIndex

            ' The row is taken before any insertion, so activeMRowIndex still points at the
            ' original row when the copy goes in at activeMRowIndex + 1.
            Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
            row = uclShiwakeInput.GetSihwakeViewRow(activeMRowIndex)

            'メッセージ確認
            Dim isDiffKanjo As Boolean = False '選択行に食値科目・複合科目が含まれているかどうか
            ' isDivide stays False for a plain copy and for rows that already use the shokuchi or
            ' fukugo account, which only get the simple copy confirmation.
            Dim isDivide As Boolean = False '分割先として扱うかどうか

            '食値科目・複合科目が含まれている場合は分割元として扱う。
            If row.KariKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID OrElse row.KariKamokuNaibuID = fukugoKanjoRow.KamokuNaibuID _
            OrElse row.KashiKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID OrElse row.KashiKamokuNaibuID = fukugoKanjoRow.KamokuNaibuID Then
                ' A match on either the debit or the credit side, against either account, is
                ' enough to treat the row as a split source.
                isDiffKanjo = True
            End If

            '行コピーを行うかどうか確認
            If isDiffKanjo = True Then
                ' Anything other than Yes cancels, so no row is copied.
                If UIUtil.ShowMessage(UserContext, "Zai_Con_ShiwakeCopy", "", "", "", "", "", "") <> DialogResult.Yes Then
                    ' Leaving here skips the grid layout suspension, so no data has changed yet.
                    Exit Sub
                End If
            Else
                'メッセージ確認 (食値科目・複合科目以外は分割先として扱うか確認)
                Select Case UIUtil.ShowMessage(UserContext, "Zai_Con_ShiwakeCopy2", "", "", "", "", "", "")
                    ' Yes means a plain copy, with isDivide left False.
                    Case Windows.Forms.DialogResult.Yes
                    Case Windows.Forms.DialogResult.No
                        ' No still copies, but the original and the copy are rewritten below as a
                        ' split pair.
                        isDivide = True
                    Case Else
                        ' Cancel or closing the dialog aborts the copy.
                        Exit Sub
                End Select
            End If

            ' Layout and redraw are suspended so the many row updates below repaint once instead
            ' of row by row.
            Me.uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
            Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

            '選択セルの位置をセル貼り付けを行わないカラムに設定する
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
            ' The row index is set again after the column change so the active cell stays on the
            ' selected row.
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = activeMRowIndex

            '取込に使用する仕訳入力コントロール用データテーブルをロック
            Dim dt As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseDataTable = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse
            ' The lock covers the renumbering and the insertion, so code locking the same table
            ' never sees the sub numbers half shifted.
            SyncLock dt

                '-------------------------------------------------------------------------
                'Dataテーブルに行データを挿入する処理を開始する
                '-------------------------------------------------------------------------

                Dim addRowUnique As String = row.UniqueKey
                ' The copy belongs to the same UniqueKey and UniqueKeyNumber group as the selected
                ' row; only UniqueKeySubNumber tells the rows apart.
                Dim addRowUniqueNumber As Integer = row.UniqueKeyNumber

                '新しく挿入される行データ
                Dim copyMoto = dt.NewC_ZaiShiwakeListInputControlUseRow
                ' ItemArray copies every column value, including UniqueKeySubNumber, which the
                ' next steps then adjust.
                copyMoto.ItemArray = row.ItemArray  '行データをコピー

                '選択行と属性が同じで、選択行より後ろにある行データを取得する
                Dim selectedRows = dt.Where(Function(x) x.UniqueKey = addRowUnique AndAlso x.UniqueKeyNumber = addRowUniqueNumber AndAlso x.UniqueKeySubNumber > row.UniqueKeySubNumber).OrderByDescending(Function(x) x.UniqueKeySubNumber)
                ' Working from the highest sub number down means no shifted row ever takes a
                ' number still held by a later row. Example: if the selected row is 2 and the
                ' group has 3 and 4, 4 becomes 5 and 3 becomes 4, leaving 3 free.
                For Each copySaki In selectedRows

                    '選択行より後ろにある行の枝番を繰り下げる。
                    copySaki.UniqueKeySubNumber += 1
                Next

                'コピー行の枝番を選択行の次に設定する
                copyMoto.UniqueKeySubNumber += 1

                '分割先として扱う場合
                If isDivide = True Then

                    ''コピー元
                    '貸方に食値科目の値を設定
                    row.KashiKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID
                    ' The credit side is copied wholesale from the shokuchi account row, and every
                    ' sub-account and department field is cleared so no stale value from the old
                    ' account remains.
                    row.KashiKamokuCode = shokuchiKanjoRow.KamokuCode.ToString
                    row.KashiKamokuName = shokuchiKanjoRow.HyojiName
                    row.KashiHojoNaibuID = 0
                    row.KashiHojoCode = ""
                    row.KashiHojoName = ""
                    ' The department ID is set to DBNull rather than 0, while the department code
                    ' is blanked.
                    row.SetKashiBumonNaibuIDNull()
                    row.KashiBumonCode = ""
                    row.KashiHojoShiyoKbn = shokuchiKanjoRow.HojoShiyoKbn
                    row.KashiSpaceHojoShiyoKbn = shokuchiKanjoRow.SpaceHojoShiyoKbn
                    row.KashiBumonShiyoKbn = shokuchiKanjoRow.BumonShiyoKbn
                    row.KashiProjectShiyoKbn = shokuchiKanjoRow.ProjectShiyoKbn
                    ' Input, tax-rate, taxation and request classes are reset to fixed values on
                    ' the credit side only; the debit side of the original row is left as it was.
                    row.KashiInputKbn = "0"
                    row.KashiZeiritsuKbn = "0"
                    row.KashiKazeiKbn = 0
                    ' The copy's debit side below gets the same values, so the original row
                    ' credits the shokuchi account and the copy debits it.
                    row.KashiSeikyuKbn = "2"

                    '行を再表示
                    uclShiwakeInput.SetMRowValue(activeMRowIndex, False, False)

                    ''コピー先
                    '借方に食値科目の値を設定
                    copyMoto.KariKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID
                    ' The copy's debit side is set to the shokuchi account, mirroring the original
                    ' row's credit side above.
                    copyMoto.KariKamokuCode = shokuchiKanjoRow.KamokuCode.ToString
                    copyMoto.KariKamokuName = shokuchiKanjoRow.HyojiName
                    copyMoto.KariHojoNaibuID = 0
                    copyMoto.KariHojoCode = ""
                    copyMoto.KariHojoName = ""
                    ' As on the original row, the department ID is set to DBNull while its code is
                    ' blanked.
                    copyMoto.SetKariBumonNaibuIDNull()
                    copyMoto.KariBumonCode = ""
                    copyMoto.KariHojoShiyoKbn = shokuchiKanjoRow.HojoShiyoKbn
                    copyMoto.KariSpaceHojoShiyoKbn = shokuchiKanjoRow.SpaceHojoShiyoKbn
                    copyMoto.KariBumonShiyoKbn = shokuchiKanjoRow.BumonShiyoKbn
                    copyMoto.KariProjectShiyoKbn = shokuchiKanjoRow.ProjectShiyoKbn
                    copyMoto.KariInputKbn = "0"
                    copyMoto.KariZeiritsuKbn = "0"
                    copyMoto.KariKazeiKbn = 0
                    ' The copy's credit side keeps whatever the selected row had, so the copy
                    ' carries the original credit account.
                    copyMoto.KariSeikyuKbn = "2"
                End If

                '挿入する行の付箋情報・検証情報をクリアする。
                copyMoto.FusenTitle = String.Empty
                ' Sticky-note and verification data belong to the original row, so the copy starts
                ' with none.
                copyMoto.FusenText = String.Empty
                copyMoto.FusenColorKbn = String.Empty
                copyMoto.IsVerification = False
                ' The verification balance is set to DBNull instead of 0, so the copy shows no
                ' balance.
                copyMoto.SetVerificationZandakaNull()

                'データテーブルに一行追加する
                dt.Rows.InsertAt(copyMoto, activeMRowIndex + 1)
            End SyncLock

            'データテーブルの変更を確定する
            dt.AcceptChanges()
            ' The grid's cell state is reinitialised after the table change; layout is then
            ' resumed and suspended again for the redisplay loop that follows.
            uclShiwakeInput.dgdShiwakeDenpyo.Controller.InitCell()
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout(False)
            Me.uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
            ' The Finally block is what restores redraw after this second suspension.
            Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

            '挿入された行以降の行データを再表示する
            For i As Integer = activeMRowIndex + 1 To Me.uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count - 1
                ' Inserting a row moves every later row down one position, so every row from the
                ' insertion point to the grid's end is redisplayed and its sticky-note image reset
                ' from its own FusenColorKbn.
                uclShiwakeInput.SetMRowValue(i, False, False)

                '再表示される行データの付箋色区分がブランクの場合は付箋ボタンの非表示色に変更
                uclShiwakeInput.SetFusenImage(CType(If(uclShiwakeInput.GetSihwakeViewRow(i).FusenColorKbn = String.Empty, ZaiFwConst.ClipNoteColorType.NoSetting, CInt(uclShiwakeInput.GetSihwakeViewRow(i).FusenColorKbn)), ZaiFwConst.ClipNoteColorType), i)
            Next

            'データシートのアクティブ位置を挿入行に移す
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeMRowIndex + 1, 0, 0)

        Catch ex As Exception
            ' The message box reports the exception; any table changes already made stay in place.
            UIUtil.ShowErrorMessage("SF7キー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Redraw is turned back on whether the copy finished, was cancelled after suspension,
            ' or failed.
            Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
        End Try
    End Sub

#End Region

#Region "SF9キー押下時処理"

    ''' <summary>
    ''' SF9キー押下時にAI仕訳再実行を行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown
        ' Exceptions from the confirmation or from RemakeShiwakeData are caught here and shown as
        ' an error.
        Try

            'SF9の表示が無い場合は処理を行わない。
            If uclBaseFunction.SF9KeyText = "" Then
                ' No SF9 caption means the function is not offered now.
                Exit Sub
            End If

            '本処理を行うかの確認を行う
            If UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtSharedImport_ReMapping, MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk, False) = DialogResult.Yes Then

                'データシートのアクティブセルカラムを「付箋ボタンカラム」に変更
                uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(CType(18, GrapeCity.Win.ElTabelle.MKeyAction))

                'AI仕訳再実行処理を呼び出す
                RemakeShiwakeData()

            End If
        Catch ex As Exception
            ' A failure inside RemakeShiwakeData ends here without restoring the earlier active
            ' cell.
            UIUtil.ShowErrorMessage("SF9キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "SF11キー押下時処理"

    ''' <summary>
    ''' SF11キーで一時保存処理をおこなう
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF11KeyDown() Handles uclBaseFunction.SF11KeyDown
        ' Errors during any of the five writes are reported, and the form then stays open because
        ' Close is never reached.
        Try
            If uclBaseFunction.SF11KeyText = "" Then
                ' No SF11 caption means temporary save is not offered now.
                Exit Sub
            End If

            ' Five XML files are written in fixed order to workPath, each named with the same
            ' KomonsakiID and NaibuID suffix, so saves by the same client and internal ID
            ' overwrite one another.
            If UIUtil.ShowMessage(UserContext, "Zai_Con_ImportTempSave", "", "", "", "", "", "") = DialogResult.Yes Then
                '■データ一時保存処理
                '・DataSetをファイルシステムにてXML形式で保存
                uclShiwakeInput.ShiwakeData.WriteXml(String.Format("{0}\ReceiptImportTempData1_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID))
                'DataTableに取得した解析データリストをファイルシステムにてXML形式で保存
                analysisListData.C_ZaiSharedImportDataList.WriteXml(String.Format("{0}\ReceiptImportTempData2_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID))
                'Dictionaryに取得したAI仕訳・消し込み結果をXML形式で保存
                ZaiFwUIUtil.DictionarySaveToFile(Of String, ZaiFwFintechAnalysisResultModel)(uclShiwakeInput.AnalysisFeedBackData, String.Format("{0}\ReceiptImportTempData3_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID))
                'Dictionaryに仕訳分割作成に必要となるプロパティ値の保存をファイルシステムでXML形式で保存
                ZaiFwUIUtil.DictionarySaveToFile(Of String, ZaiFw2FintechAnalysisInstructData)(imageAnalysisInstructData, String.Format("{0}\ReceiptImportTempData4_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID))
                'Listにファイル名IDの保存をXML形式で保存
                ZaiFwUIUtil.ListSaveToFile(Of String)(imageAnalysisNumber, String.Format("{0}\ReceiptImportTempData5_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID))

                '一時保存を中断する
                isTempSaveClose = True
                ' Setting _isClosing before Close makes frmVoucherImage_Closed exit at once, so
                ' the closing form does not try to re-embed the image.
                _isClosing = True

                '一時保存後にウィンドウを閉じる
                Me.Close()

            End If
        Catch ex As Exception
            ' If a write fails midway, the files written before it stay on disk.
            UIUtil.ShowErrorMessage("SF11キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "SF12キー押下時処理"

    ''' <summary>
    ''' SF12キーで全てのウィンドウを閉じる(ログアウト)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        ' Errors from the check or from AllClose are shown in an error box.
        Try
            ' An empty string from SF12EnableCheck means nothing blocks closing; any other text is
            ' the reason shown to the user.
            Dim errorMessage As String = SF12EnableCheck()

            '全てのウィンドウを閉じれない場合(エラーあり)
            If errorMessage <> String.Empty Then
                ' The reason text is inserted into the resource message through String.Format.
                UIUtil.ShowWarningMessage(String.Format(My.Resources.frmZaiFtReceiptDataImport_AllCloseError, errorMessage), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)
                ' Nothing is closed when the check returns a reason.
                Exit Sub
            End If

            'すべて閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            ' AllClose is reached only after an empty check result.
            UIUtil.ShowErrorMessage("SF12キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "取込ボタン押下処理"

    ''' <summary>
    ''' 取込ボタン押下時に仕訳の取込を開始する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBaseAffirmation.Click

        ' ShiwakeImportStart does the actual import; this handler only reports failures and resets
        ' the flag.
        Try
            '取込処理
            ShiwakeImportStart()

        Catch ex As Exception
            ' The exception is shown, and the Finally block still resets isImportCheck.
            UIUtil.ShowErrorMessage("取込ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' isImportCheck is reset after every click, whether the import succeeded or threw.
            isImportCheck = False
        End Try

    End Sub

#End Region

#Region "キー操作制御"

    ''' <summary>
    ''' ユーザー操作で実行するショートカットキーの操作を設定する。
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        ' ret stays False if an exception is caught before the base call, so the key is then
        ' treated as not handled.
        Dim ret As Boolean
        ' Only the Shift+Tab or Shift+Enter case on the import button is handled here; every other
        ' key goes to the base class.
        Try
            'アクティブコントロールが取込ボタンに設定されていた場合
            If ActiveControl Is btnBaseAffirmation Then
                'Shift+Tab、Shift+Enterが押下された場合
                If keyData.Equals(Keys.LButton Or Keys.Back Or Keys.Shift) OrElse keyData.Equals(Keys.LButton Or Keys.MButton Or Keys.Back Or Keys.Shift) Then
                    'データ行が1つも無い場合
                    If uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count = 0 Then
                        'アクティブコントロールの設定移動を行う
                        dgdDataList.Select()
                        '本処理を行わず終了する
                        Return True
                    Else
                        'アクティブコントロールに仕訳入力一覧を設定
                        ActiveControl = uclShiwakeInput

                        'アクティブセルを取り込みに設定
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"

                        'アクティブ行を最大行に設定後、付箋ボタンに移動
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count - 1
                        ' ActiveCellKey is set to ImportFlg first, then the last row is made
                        ' active, then the cell moves to FusenButton, so focus lands on the last
                        ' row's sticky-note button.
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"

                        ' Returning True marks the key as handled, so the base class does not also
                        ' move focus.
                        Return True
                    End If
                End If

            End If

            ' Every other key, and these keys when the import button is not active, take the
            ' default dialog-key handling.
            ret = MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            ' After this message the function returns False.
            UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
        ' With no data rows, focus moves back to dgdDataList instead.
        Return ret
    End Function

#End Region

#Region "画像関連処理"

    ''' <summary>
    ''' 画像を拡大する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub picZoomImage_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picZoomImage.MouseDoubleClick
        ' Both catches show frmVoucherImage before reporting, so the enlarged-image window still
        ' appears after a failure.
        Try

            'イメージページエリア外の場合は処理を行わない
            If picZoomImage.CheckPageArea = True Then
                ' CheckPageArea returning True ends the handler before any zoom.
                Exit Sub
            End If

            'イメージが表示されている場合はダブルクリックでイメージの拡大
            ZoomImageWindow()

        Catch ex As OutOfMemoryException
            '拡大画像表示中が有効にならない障害を回避
            frmVoucherImage.Show(Me)

            'メモリが足りない、または破損しているファイルの場合のエラー処理
            UIUtil.ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch ex As Exception
            '拡大画像表示中が有効にならない障害を回避
            frmVoucherImage.Show(Me)

            ' The general catch matches the OutOfMemoryException one except for its message.
            UIUtil.ShowErrorMessage("拡大画像ダブルクリック時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 付箋貼付イメージを表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub ImageFocusEvent(ByVal sender As Object)
        ' Any failure clears the image in whichever viewer is active and shows an error.
        Try

            Dim imgTag As ZaiFtFintechThumbnailControl
            ' sender must be a ZaiFtFintechThumbnailControl; any other type throws and is caught
            ' below.
            imgTag = CType(sender, ZaiFtFintechThumbnailControl)

            ' row stays Nothing when no journal row is active, which ActiveDataRowIndex reports as
            ' -1.
            Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing

            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                row = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)
            End If

            ' A thumbnail without a hash has no image, so the active viewer is emptied instead of
            ' loaded.
            If imgTag.ImageHash Is Nothing Then

                ' IsImageImplant chooses the viewer: True means the embedded picZoomImage, False
                ' the separate frmVoucherImage.
                If IsImageImplant Then
                    picZoomImage.ImageFiles = Nothing
                Else
                    frmVoucherImage.ImageFiles = Nothing
                End If
            Else
                ' The hash bytes become an uppercase hex key with the dashes removed; for example
                ' bytes 0A FF give 0A-FF, and then 0AFF.
                Dim imageString As String = BitConverter.ToString(imgTag.ImageHash).Replace("-", "")
                ' row may be Nothing here when no journal row is active.
                SetZoomImage(imageString, row)
            End If

            ' With no active journal row there is no analysis position to mark, so any earlier
            ' marks are cleared.
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then

                If IsImageImplant Then
                    picZoomImage.ClearAnalysisPosition()
                Else
                    frmVoucherImage.ClearAnalysisPosition()
                End If

                Exit Sub
            End If

            '選択行がある場合は解析位置を設定
            If row IsNot Nothing Then
                ' An empty AnalysisPosition means the row has no analysed location, so the marks
                ' are cleared rather than set.
                If row.AnalysisPosition.Equals(String.Empty) Then
                    If IsImageImplant Then
                        picZoomImage.ClearAnalysisPosition()
                    Else
                        frmVoucherImage.ClearAnalysisPosition()
                    End If
                Else

                    ' The viewers take a list, so the row's single position is wrapped in a
                    ' one-element list.
                    Dim listAnalysisPosition As List(Of String) = New List(Of String)(New String() {row.AnalysisPosition})

                    If IsImageImplant Then
                        picZoomImage.AnalysisPosition = listAnalysisPosition
                    Else
                        frmVoucherImage.AnalysisPosition = listAnalysisPosition
                    End If

                End If

            End If

        Catch ex As OutOfMemoryException
            ' On failure the image is removed from the active viewer so a partly loaded image is
            ' not left on screen.
            If IsImageImplant Then
                picZoomImage.ImageFiles = Nothing
            Else
                frmVoucherImage.ImageFiles = Nothing
            End If
            'メモリが足りない、または破損しているファイルの場合のエラー処理
            UIUtil.ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch ex As Exception
            ' The general catch clears the active viewer in the same way.
            If IsImageImplant Then
                picZoomImage.ImageFiles = Nothing
            Else
                frmVoucherImage.ImageFiles = Nothing
            End If
            UIUtil.ShowErrorMessage("画像選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 拡大表示画面を閉じる時に画像が拡大表示領域に表示・パネル配置を変更する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmVoucherImage_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        ' Re-embeds the image in the main form when the separate voucher window closes, then
        ' releases that window.
        Try

            ' While the form is closing because of SF11, nothing is re-embedded.
            If _isClosing Then
                Exit Sub
            End If

            ' Marks the embedded viewer as active again, so later thumbnail selections go to
            ' picZoomImage.
            IsImageImplant = True
            'イメージのAnalysisPositionをクリア
            picZoomImage.AnalysisPosition.Clear()

            ' The active journal row, if any, is passed to SetZoomImage together with the data
            ' list's key.
            Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing

            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                row = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)
            End If

            ' If no row is active in dgdDataList, Nothing is passed instead of a UniqueKey.
            SetZoomImage(If(dgdDataList.ActiveMRowIndex < 0, Nothing, dgdDataList(dgdDataList.ActiveMRowIndex, "UniqueKey").Text), row)

            'ズームImage領域の表示
            pnlZoomImage.Visible = True
            ' When pnlUpperRight's right edge extends past pnlMain, pnlUpperRight shrinks to the
            ' splitter's MinExtra and the zoom panel gets the rest.
            If pnlMain.Width < pnlUpperRight.Left + pnlUpperRight.Width Then
                'メイン領域の幅オーバー時は明細データ編集領域を狭くする
                pnlUpperRight.Width = splVertical.MinExtra
                ' Example: pnlMain 1000 wide, MinExtra 400, splitter 5 and scroll bar 17 give the
                ' zoom panel 1000 - (400 + 5 + 17) = 578.
                pnlZoomImage.Width = pnlMain.Width - (pnlUpperRight.Width + splVertical.Size.Width + System.Windows.Forms.SystemInformation.VerticalScrollBarWidth)
            End If

            'DisposeされたFormへのアクセスを防止
            RemoveHandler frmVoucherImage.FormClosed, AddressOf frmVoucherImage_Closed

            ' Both handlers are detached before disposal so events cannot reach this form through
            ' the disposed window.
            RemoveHandler frmVoucherImage.ImageToDataViewEvent, AddressOf ImageToDataViewEvent

            ' The window's images are cleared before Dispose.
            frmVoucherImage.ImageFiles = Nothing

            frmVoucherImage.Dispose()
            ' Setting the field to Nothing lets other code see that no separate voucher window
            ' exists.
            frmVoucherImage = Nothing

            '再描画
            Refresh()

        Catch ex As OutOfMemoryException
            'メモリが足りない、または破損しているファイルの場合のエラー処理
            UIUtil.ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            'ズームImage領域の表示
            pnlZoomImage.Visible = True
        Catch ex As Exception
            ' In both catches the zoom panel is shown, so the embedded image area is visible even
            ' after a failure.
            UIUtil.ShowErrorMessage("拡大表示画面を閉じる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            'ズームImage領域の表示
            pnlZoomImage.Visible = True
        End Try
    End Sub

#End Region

End Class
