' Prepares the shared-import form at startup: it gets import data by a method chosen from the
' service type, lets the user pick groups in a selection dialog, fills the list grid, and turns
' the chosen data into rows of the journal input control. DataFileImportSatrt is the entry path.
' It calls BillOneFileImport for the BillOne service and CreateDataList for the other grid
' services, and then SmartDataToShiwakeData. ReMakeShiwakeData repeats only the conversion and
' repositioning, using the smartData already held. The steps share form fields such as smartData,
' dataList, sharedImportData, selectAccuntingData and the isImport/isDataSet/isMappingUpdate
' flags. SetAiteMapTekiyo merges a mapping row's description into a journal row.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data

Partial Public Class frmZaiFtSharedImport
    Inherits frmZaiFwFormBase

#Region "メンバー変数 プロパティー"
    '**************************************************************************
    '***  [概要      ] メンバー変数
    '***  [パラメータ] 
    '***  [備考      ] 
    '************************************** ************************************

#End Region

#Region "private関数"

    '**************************************************************************
    '***  [概要      ] 取り込み元のファイルを選択開始処理
    '***  [パラメータ] 
    '***  [備考      ] 
    '************************************** ************************************
    Private Sub DataFileImportSatrt()
        ' Every early Return still passes through the Finally at the end, so no progress window is
        ' left open, and isDataSet stays False unless the whole method completes.
        Try

            ' The form stays hidden while data is gathered. The three flags are cleared first, and
            ' only isDataSet is set back to True later in this method.
            Visible = False
            isImport = False

            isDataSet = False

            isMappingUpdate = False

            ' Only the two server-backed services go through the group-selection dialog. BillOne
            ' reads a file instead, and any other service type skips both and goes straight to
            ' loading the shared import data.
            If ((_serviceType = ZaiFwConst.SharedImport.ServiceType.SmartStorage) OrElse _
               (_serviceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri)) Then
                ShowProgress("処理中.....", "サーバからデータを取得中です。" & Chr(13) & Chr(10) & _
                   "しばらくお待ちください。")

                Dim accountingSelectData As ZaiFwSharedImportResultAccountingDataSelectModel = Nothing

                Try
                    ' This call has its own Try so that a thrown error shows a message and closes
                    ' the form. Its Finally removes the progress window before the later checks
                    ' can show messages.
                    accountingSelectData = fintechUILogic.GetSmartAccountingSelectData(UserContext, ServiceType.ToString)
                Catch ex As Exception
                    Call UIUtil.ShowErrorMessage("取込対象データが取得できませんでした。", ex, _
                                                 MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    ' The usual abort sequence minimizes the form, hides it and calls CloseMe;
                    ' some abort paths below call Close instead.
                    WindowState = FormWindowState.Minimized
                    Hide()
                    CloseMe()
                    Return

                Finally
                    Call CloseProgress()
                End Try

                ' A Nothing result is treated the same as a thrown error.
                If (accountingSelectData Is Nothing) Then
                    Call UIUtil.ShowErrorMessage("取込対象データが取得できませんでした。", _
                                                 MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    WindowState = FormWindowState.Minimized
                    Hide()
                    CloseMe()
                    Return
                End If

                ' "00" is the only return code accepted as success. On any other code, the
                ' server's ReturnMessage is shown on a new line under the fixed text.
                If (accountingSelectData.ReturnCode <> "00") Then
                    Call UIUtil.ShowErrorMessage(String.Format("取込対象データが取得できませんでした。{0}{1}", Chr(13) & Chr(10), accountingSelectData.ReturnMessage), _
                                                 MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    WindowState = FormWindowState.Minimized
                    Close()
                    Return
                End If

                ' A result with a Nothing or empty group list has nothing to import, so the form
                ' closes.
                If (accountingSelectData.SelectGroups Is Nothing) OrElse (accountingSelectData.SelectGroups.Count = 0) Then
                    Call UIUtil.ShowErrorMessage("取込対象データがありません。", _
                                                 MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    WindowState = FormWindowState.Minimized
                    Close()
                    Return
                End If

                ' The Using block disposes the dialog once its results have been copied into form
                ' fields.
                Using frm As New frmZaiFtSharedImportShiji

                    frm.ServiceType = _serviceType
                    frm.AccountingSelectData = accountingSelectData
                    frm.BasicInfoData = Me.uclShiwakeInput.BasicInfoData

                    ' Only OK keeps going. The four results saved here are used later: smartData
                    ' feeds CreateDataList and SmartDataToShiwakeData, and selectAccuntingData is
                    ' handed to the journal control.
                    If FormController.Instance.ShowDialog(frm, Me, Nothing) = DialogResult.OK Then
                        selectAccuntingData = frm.ResultSelectGroupModel
                        smartData = frm.ResultData
                        importSelectInfo = frm.ResultSharedImportSelectInfoData
                        IsKamokuCandidates = frm.ResultIsKamokuCandidates
                    Else
                        WindowState = FormWindowState.Minimized
                        Hide()
                        CloseMe()
                        Return
                    End If

                End Using

            Else
                '請求書事前取込の場合の取込み動作
                If ((_serviceType = ZaiFwConst.SharedImport.ServiceType.BillOne)) Then


                    ' True means the file path was empty or the import failed, with any error
                    ' already reported, so the form closes.
                    If BillOneFileImport() = True Then
                        WindowState = FormWindowState.Minimized
                        Hide()
                        CloseMe()
                        Return
                    End If

                End If
            End If


            ' Loaded for every service type. The first row of its FintechInfoData later sets the
            ' date input mode and whether the image window is shown.
            sharedImportData = (New ZaiFtSharedImportBusinessLogicGW).GetSharedImportData(UserContext, ServiceType.ToString)
            uclShiwakeInput.ShiwakeExtensionData = DirectCast(sharedImportData.ShiwakeDenpyoExtensionData, ZaiShiwakeDenpyoExtensionData)
            ShowProgress("処理中.....", "明細データを作成中です。" & Chr(13) & Chr(10) & _
                   "しばらくお待ちください。")

            ' Cleared so that a repeated start does not add rows to old ones.
            dataList.Clear()

            ' BillOne has no list grid. The upper panel and splitter are hidden, the F8/F9 keys
            ' are blanked and disabled, and dataList stays empty.
            If (_serviceType = ZaiFwConst.SharedImport.ServiceType.BillOne) Then
                '請求書事前取込は、先頭行で動作するため
                uclShiwakeInput.Mode = ZaiFw2ShiwakeListInputControl.ModeType.Normal
                pnlUpper.Visible = False
                splHorizontal.Visible = False
                uclBaseFunction.F8KeyText = String.Empty
                uclBaseFunction.F8Enabled = False

                uclBaseFunction.F9KeyText = String.Empty
                uclBaseFunction.F9Enabled = False

            Else
                CreateDataList(smartData)

                ' The image download starts before the grid is bound to dataList.
                StorageImageDownLoadThread()
                Me.dgdDataList.DataSource = dataList
                Me.dgdDataList.DataMember = "C_ZaiSharedImportDataList"
                '仕訳画面更新
                If (_serviceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri) Then
                    '請求管理は、先頭行で動作するため
                    uclShiwakeInput.Mode = ZaiFw2ShiwakeListInputControl.ModeType.Invoice
                    ' In invoice mode, column headers 4, 6 and 7 get relabeled for invoice data.
                    dgdDataList.ColumnHeaders(4, 0).Caption = "合計金額"
                    dgdDataList.ColumnHeaders(6, 0).Caption = "取引先電話番号"
                    dgdDataList.ColumnHeaders(7, 0).Caption = "請求番号 / 入金番号"
                Else
                    uclShiwakeInput.Mode = ZaiFw2ShiwakeListInputControl.ModeType.Shiwake
                End If

                ' Every split line in the column headers is hidden.
                dgdDataList.ColumnHeaders.HideSplitLine = GrapeCity.Win.ElTabelle.DirectionMode.All

            End If
            ' Builds shiwakeData from smartData. If no journal rows come out, the form shows the
            ' no-data message and closes before any month is claimed below.
            SmartDataToShiwakeData(smartData)
            If (shiwakeData.C_ZaiShiwakeListInputControlUse.Count = 0) Then

                Call UIUtil.ShowMessage(UserContext, "Zai_Err_FintechImportNoData", "", "", "", "", "", "")
                WindowState = FormWindowState.Minimized
                Hide()
                CloseMe()
                Return
            End If

            ' In multi-user mode the values 1 through 16 are sent to UpdateGetsujiSelecterData. A
            ' result of 1 shows the message under key Zai_Err_OccupyShiwakeTsuki and closes the
            ' form.
            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim list As New List(Of Integer)

                For i As Integer = 1 To 16
                    list.Add(i)
                Next

                Dim result As Integer = (New ZaiFwCommonLogicGW).UpdateGetsujiSelecterData(UserContext, list)

                If result = 1 Then
                    Call UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki", "", "", "", "", "", "")
                    WindowState = FormWindowState.Minimized
                    Hide()
                    CloseMe()
                    Return
                End If
            End If
            ' The second argument is the negation of the IsSeirekiInput setting.
            uclShiwakeInput.SetDenpyoDateInputMode(False, Not sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).IsSeirekiInput)

            uclShiwakeInput.SharedImportMapping = sharedImportData.SharedImportMappingData

            '画像組み込み画面連携
            isImageImplant = Not sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).IsImageWindow

            ' The image window is zoomed only for the non-BillOne services, and only when
            ' IsImageWindow is set, because isImageImplant holds its negation.
            If (Not (ServiceType = ZaiFwConst.SharedImport.ServiceType.BillOne)) Then
                If (isImageImplant = False) Then
                    '画像組込み
                    ZoomImageWindow()
                End If
            End If

            '記録後反映行画面連動する場合実行
            SetDataListMRowNewPotisionFilter()

            ' The control receives the same dataList and group model objects the form holds, plus
            ' the service type, so later work in the control sees this form's data.
            uclShiwakeInput.SharedImportDataList = dataList
            uclShiwakeInput.SharedImportGroupModel = selectAccuntingData

            '処理種別を仕訳コントロールに反映
            uclShiwakeInput.SharedImportServiceType = ServiceType

            ' The form is shown only after all loading has succeeded.
            Visible = True

            uclShiwakeInput.dgdShiwakeDenpyo.Focus()

            ' When journal rows exist, the first cell is activated and the EnteredCell handler is
            ' called directly, so its work runs as if the user had entered that cell.
            If (uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count <> 0) Then
                uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                Call uclShiwakeInput_EnteredCell(uclShiwakeInput.dgdShiwakeDenpyo, Nothing)
            End If

            ' Reached only when no step aborted, so isDataSet marks a fully prepared form.
            isDataSet = True

        Finally
            Call CloseProgress()
        End Try
    End Sub

    '**************************************************************************
    '***  [概要      ] 取り込み元のファイルを選択再検索
    '***  [パラメータ] 
    '***  [備考      ] 
    '************************************** ************************************
    Private Sub ReMakeShiwakeData()
        ' Rebuilds only the journal rows from the smartData already held. dataList and the
        ' selection dialog are not touched.
        Try
            ShowProgress("処理中.....", "明細データを作成中です。" & Chr(13) & Chr(10) & _
                   "しばらくお待ちください。")

            ' Repainting stays off while the rows are regenerated. The Finally turns it back on
            ' even if the rebuild throws.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

            SmartDataToShiwakeData(smartData)

            SetDataListMRowNewPotisionFilter()

            uclShiwakeInput.dgdShiwakeDenpyo.Focus()

            ' Returns to the first cell and runs the EnteredCell handler, as DataFileImportSatrt
            ' does.
            uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
            Call uclShiwakeInput_EnteredCell(uclShiwakeInput.dgdShiwakeDenpyo, Nothing)

        Finally
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            CloseProgress()
        End Try
    End Sub

    '**************************************************************************
    '***  [概要      ] 請求書事前取込 (BillOne) からファイルを取り込む
    '***  [パラメータ] 
    '***  [備考      ] 
    '************************************** ************************************
    Private Function BillOneFileImport() As Boolean

        'ファイル選択なくデータを取得
        Dim impotPath As String = GetImportFilePath()

        ' No path means nothing to import. The function returns True with no message, and the
        ' caller closes the form.
        If impotPath = String.Empty Then


            Return True
        End If
        ShowProgress("処理中.....", "ファイルを読み込み、" & Chr(13) & Chr(10) & _
               "データ形式を解析中です。" & Chr(13) & Chr(10) & _
                "しばらくお待ちください。")
        Try

            ' The parsed file result is stored in smartData, the same field the server-backed
            ' services fill, so the later conversion steps work the same way.
            smartData = fintechUILogic.SharedFileImport(UserContext, impotPath)

            ' Any code other than "00" shows the returned message as an error and stops the
            ' import.
            If (smartData.ReturnCode <> "00") Then
                Call UIUtil.ShowErrorMessage(smartData.ReturnMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return True
            Else
                ' A success that still carries a message shows it as a warning, and the import
                ' goes on.
                If (smartData.ReturnMessage <> String.Empty) Then

                    Call UIUtil.ShowWarningMessage(smartData.ReturnMessage, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)

                End If
            End If


        Catch ex As System.Net.WebException
            ' Only WebException is caught here. Other exceptions reach the caller after the
            ' Finally closes the progress window.
            Call UIUtil.ShowErrorMessage("サーバからデータ取得時に例外が発生しました。" & ex.Message, ex, _
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return True
        Finally
            CloseProgress()
        End Try
        ' False tells the caller that smartData is ready and startup should continue.
        Return False
    End Function

    '**************************************************************************
    '***  [概要      ] インポートデータリストへ追加
    '***  [パラメータ] 
    '***  [備考      ] 
    '************************************** ************************************
    Private Sub CreateDataList(ByVal importData As ZaiFwSharedImportResultAccountingDataModel)

        Dim items As List(Of ZaiFwSharedImportAccountingModel)

        ' For SmartStorage with the Filler2 setting on, items are sorted by TradeDate. Missing
        ' dates count as Date.MinValue, so they come first, and OrderBy keeps the server order
        ' among equal dates. Otherwise the server's list is used as is.
        If (Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartStorage) Then
            If sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).Filler2 Then
                items = importData.Accountings.OrderBy(Function(x) If(x.TradeDate Is Nothing, Date.MinValue, x.TradeDate.Value)).ToList
            Else
                items = importData.Accountings
            End If
        Else
            items = importData.Accountings
        End If

        For Each itemData As ZaiFwSharedImportAccountingModel In items
            Dim dataListRow As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow
            dataListRow = dataList.C_ZaiSharedImportDataList.NewC_ZaiSharedImportDataListRow

            dataListRow.UniqueKey = itemData.FileID
            dataListRow.ImageKey = itemData.ImageKey
            ' A missing date or Date.MinValue leaves both date columns empty.
            If itemData.TradeDate Is Nothing OrElse itemData.TradeDate.Equals(Date.MinValue) Then
                dataListRow.TradeDateWareki = String.Empty
                dataListRow.TradeDate = String.Empty
            Else
                ' A real date gets era text from Text2 and a Western date. Its year is padded to
                ' width four, and a single-digit month or day is right-aligned with a leading
                ' space to width two.
                Dim dateWareki As JapaneseEra = dateUtil.ToJapaneseEra(itemData.TradeDate.Value)

                dataListRow.TradeDateWareki = dateWareki.Text2

                '「{0,2}」を「{0,4}」をに変更
                dataListRow.TradeDate = String.Format("{0,4}年{1,2}月{2,2}日", itemData.TradeDate.Value.Year, itemData.TradeDate.Value.Month, itemData.TradeDate.Value.Day)
            End If

            dataListRow.TradeName = itemData.TradeName.Value

            ' Each known DataClass value maps to a display label. Any other value shows その他, while
            ' the raw value is still kept in DataType.
            Select Case itemData.DataClass
                Case ZaiFwConst.SharedImport.DataClass.Receipt.Value
                    dataListRow.DataTypeName = "ﾚｼｰﾄ･領収書"

                Case ZaiFwConst.SharedImport.DataClass.Invoice.Value
                    dataListRow.DataTypeName = "請求書"

                Case ZaiFwConst.SharedImport.DataClass.Credit.Value
                    dataListRow.DataTypeName = "クレジット"

                Case ZaiFwConst.SharedImport.DataClass.Passbook.Value
                    dataListRow.DataTypeName = "通帳"

                Case ZaiFwConst.SharedImport.DataClass.Receivable.Value
                    dataListRow.DataTypeName = "請求書(売掛)"

                Case ZaiFwConst.SharedImport.DataClass.ReceivableDeposit.Value
                    dataListRow.DataTypeName = "入金処理"

                Case ZaiFwConst.SharedImport.DataClass.DepositCancell.Value
                    dataListRow.DataTypeName = "入金取消"

                Case Else
                    dataListRow.DataTypeName = "その他"

            End Select

            dataListRow.DataType = itemData.DataClass

            ' Credit and passbook data show a detail count instead of an amount.
            Dim bDetail As Boolean = (itemData.DataClass = ZaiFwConst.SharedImport.DataClass.Credit.Value OrElse itemData.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value)


            ' For example, a receipt with Amount 1234567 shows "1,234,567" with unit 円, and a
            ' credit item with 12 details shows "12" with unit 枚. A credit item with Nothing for
            ' Details falls back to Amount and 円.
            dataListRow.AmauntOrCount = String.Format("{0:#,##0}", If(itemData.Details Is Nothing OrElse Not bDetail, itemData.Amount.Value, itemData.Details.Count))

            If itemData.Details Is Nothing OrElse Not bDetail Then
                dataListRow.Unit = "円"
            Else
                dataListRow.Unit = "枚"
            End If
            ' For SmartSeikyuKanri this column is filled from TradeTel, and empty when TradeTel is
            ' Nothing. The other services use InvoiceNo.
            If (Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri) Then
                dataListRow.InvoiceNumber = If(itemData.TradeTel Is Nothing, String.Empty, itemData.TradeTel.Value)
            Else
                dataListRow.InvoiceNumber = If(itemData.InvoiceNo.Value Is Nothing, String.Empty, itemData.InvoiceNo.Value)
            End If

            dataListRow.FileName = itemData.FileName
            ' The file name is stored as both the display name and the image path.
            dataListRow.NImageFilePath = itemData.FileName
            ' UseImage is 0 only for SmartStorage receipts and passbooks, and -1 in every other
            ' case.
            If (Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartStorage) Then
                If itemData.DataClass = ZaiFwConst.SharedImport.DataClass.Receipt.Value _
                   OrElse itemData.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value Then
                    dataListRow.UseImage = 0
                Else
                    dataListRow.UseImage = -1
                End If
            Else
                '「も」「SM」データも請求と相似で -1 ※「も」
                dataListRow.UseImage = -1
            End If
            dataList.C_ZaiSharedImportDataList.AddC_ZaiSharedImportDataListRow(dataListRow)

        Next

    End Sub

    '**************************************************************************
    '***  [概要      ] 相手先マッピング情報、摘要への設定処理
    '***  [パラメータ] 
    '***  [備考      ] 
    '************************************** ************************************
    Private Sub SetAiteMapTekiyo(ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByVal aiteMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow)

        ' "1" replaces the description, "2" puts the mapped text in front and "3" puts it after,
        ' each joined with one space. With mapped text A and row text B, "2" gives "A B" and "3"
        ' gives "B A". Any other value leaves the row's description unchanged.
        If aiteMap.TekiyoConditions = "1" Then
            row.Tekiyo = aiteMap.Tekiyo
        ElseIf aiteMap.TekiyoConditions = "2" Then
            row.Tekiyo = aiteMap.Tekiyo + Space(1) + row.Tekiyo
        ElseIf aiteMap.TekiyoConditions = "3" Then
            row.Tekiyo = row.Tekiyo + Space(1) + aiteMap.Tekiyo
        End If

    End Sub
#End Region

End Class
