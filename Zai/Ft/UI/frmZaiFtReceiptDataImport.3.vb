' Runs the receipt data import form's lifecycle. Load checks whether the form may open, reads
' settings and restores work data. It gets data on a background thread and waits for it before
' binding the data list, then asks the server for recovery data on the thread pool. FormClosing
' and FormClosed decide whether the form may close, then save, release and dispose shared state.
' Resize finishes the steps that follow a completed analysis. The two cell events hand a
' row-change flag from one to the other. Flags such as _isClosing, isload, hasExclusion and
' isDataListNewMRowPotision carry state between these handlers.
Option Explicit On

Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway


Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase
    Implements IMessageFilter


    ''' <summary>
    ''' フォームロード時の処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtReceiptDataImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every early exit in Load uses the same sequence: set _isClosing, minimize, hide, then
        ' CloseMe and return, so the form closes without being shown. Both catch blocks repeat
        ' that sequence.
        Try
            'セルフチェック
            If Me.GetSelfCheck Then
                ' A True self-check ends Load before any data, thread or work folder is touched.
                _isClosing = True
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Return
            End If

            Me.isMainInput = Zai.Fw.UI.ZaiFwUIUtil.CommonControl(Me.UserContext).isMainInput
            If CheckJalnorexID() Then
                ' The progress display is closed before the message box is shown, so the message
                ' is not covered.
                Me.CloseProgress()
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JalnorexIDPasswordSetting", , , , , , )
                _isClosing = True
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Return
            End If


            ' fintechInfo is used by the return-code check and is handed to the input control
            ' later as FintechInfoResult.
            Dim fintechInfo = fintechUILogic.GetFintechInfo(Me.UserContext)
            'マルチリターンコードチェック
            If ZaiFtUiUtil.CheckReturnCode(Me.UserContext, ZaiFtUiUtil.CheckType.Receipt, fintechInfo) Then
                _isClosing = True
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Return
            End If
            'PDFデータのレンダリングDPIを読み込む
            Dim regDpi As String = Framework.Library.RegUtil.GetSettingString("PdfDIP")
            ' PDF_DPI keeps its default unless the registry value exists and is numeric; "150"
            ' sets 150, while a missing value or "abc" leaves it unchanged.
            If regDpi IsNot Nothing AndAlso IsNumeric(regDpi) Then
                PDF_DPI = CInt(regDpi)
            End If

            'メニューハンドル取得
            MenuHandle = GetMenuHandle()

            '前回保持時の高さをセットする
            Dim ph As Framework.Data.PathInfoData = Framework.UI.PathController.Instance.GetPathInfo(Me.FormID, Me.HelpID, "Other_Height")
            ' The saved value has the form "formHeight:upperHeight", such as "700:350". The upper
            ' panel gets 350 only when the form height is still exactly 700, and any other layout
            ' of the value is ignored.
            If ph IsNot Nothing Then
                Dim sh() As String = ph.Path.Split(":"c)
                If sh.Length = 2 AndAlso IsNumeric(sh(0)) AndAlso IsNumeric(sh(1)) Then
                    If Me.Height = CInt(sh(0)) Then
                        pnlUpper.Height = CInt(sh(1))
                    End If
                End If
            End If

            ' The stopwatch is created only when the MemoryTest setting is exactly "Y".
            isAnalysisLogOut = (Framework.Library.RegUtil.GetSettingString("MemoryTest") = "Y")
            If isAnalysisLogOut Then
                analysisStopWatch = New Stopwatch
            End If

            'ロジッククラスインスタンス生成
            receiptImportData = New ZaiFtFintechBusinessLogicGW().GetReceiptImportData(Me.UserContext)

            ' Only the first M_ZaiFintechInfo row is read, so this line expects at least one row.
            ' The image is embedded when the separate image window is off.
            Me.IsImageImplant = Not receiptImportData.FintechInfoData.M_ZaiFintechInfo(0).IsImageWindow

            ' GetDataFromLogic runs alongside the rest of Load and is joined further down, before
            ' the data list is bound to analysisListData. IsBackground keeps it from holding the
            ' process open.
            initDataThread = New Thread(AddressOf GetDataFromLogic)
            initDataThread.IsBackground = True
            initDataThread.Start()

            '画面ロック用マネージャークラス
            If receiptImportData.FintechInfoData.M_ZaiFintechInfo(0).IsImageLock Then
                ' When IsImageLock is off, lockManager stays Nothing, and FormClosed checks for
                ' Nothing before calling UnlockAll.
                lockManager = New FileLockManager
            End If

            ' This wires the input control to its data set, function keys, conversion data and
            ' logic object. The EnteredCell handler added here is removed in FormClosed before the
            ' control is disposed.
            uclShiwakeInput.ShiwakeData = New CZaiShiwakeListInputControlUseData
            uclShiwakeInput.FunctionControl = uclBaseFunction
            uclShiwakeInput.FintechYosoReverseConvertReceiptData = receiptImportData.FintechYosoReverseConvertReceiptData
            uclShiwakeInput.fintechUILogic = Me.fintechUILogic
            uclShiwakeInput.FintechInfoResult = fintechInfo
            uclShiwakeInput.SetDenpyoDateInputMode(False, Not FintechInfoData.M_ZaiFintechInfo(0).IsSeirekiInput)
            AddHandler DirectCast(uclShiwakeInput.dgdShiwakeDenpyo, GrapeCity.Win.ElTabelle.MultiRowSheet).EnteredCell, AddressOf uclShiwakeInput_EnteredCell
            ' isRecovery decides whether thumbnails are shown, whether rows are locked, whether
            ' focus is restored and whether the server recovery check waits first.
            Dim isRecovery As Boolean = False   '復元ファイル読み込み後フラグ

            '作業用フォルダが存在していれば読み込む
            workPath = String.Format("{0}\JalnorexSoftware\ePAP\Temp\Work\Fintech\{1}_{2}", System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), Me.UserContext.Komonsaki.KomonsakiID, Me.UserContext.Komonsaki.NaibuID)
            If Not System.IO.Directory.Exists(workPath) Then
                System.IO.Directory.CreateDirectory(workPath)
            Else
                isRecovery = RecoveryTempData()
            End If
            ' Unlike workPath, this vector path has no client IDs in it.
            _vectorPath = String.Format("{0}\JalnorexSoftware\ePAP\Temp\Work\Fintech\VectorTempPath", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))

            ' With name matching on, SetSuitochoData runs on its own background thread, which Load
            ' does not join. isSkipSuitochoGuess also decides whether FormClosed saves the
            ' name-match list.
            If FintechInfoData.M_ZaiFintechInfo(0).UseNameMatch Then
                isSkipSuitochoGuess = False

                initSuitochoThread = New Thread(AddressOf SetSuitochoData)
                initSuitochoThread.IsBackground = True
                initSuitochoThread.Start()

            Else
                isSkipSuitochoGuess = True
            End If

            kamokuTaikeiID = BasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID '登録情報の勘定科目体系ID取得

            'みばらい金
            Dim tmpKanjoData As ZaiKanjoKamokuData = Zai.Fw.UI.ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'Mibaraikin'", YosoShikibetsuData, KanjoKamokuData)
            ' Each lookup keeps the first matching row, or leaves the field unchanged when there
            ' is no match. The temporary data set is disposed after each lookup.
            If tmpKanjoData.M_ZaiKanjoKamoku.Count <> 0 Then
                mibaraikinRow = tmpKanjoData.M_ZaiKanjoKamoku(0)
            End If
            tmpKanjoData.Dispose()
            '諸口勘定
            tmpKanjoData = Zai.Fw.UI.ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'ShokuchiKanjo'", YosoShikibetsuData, KanjoKamokuData)
            If tmpKanjoData.M_ZaiKanjoKamoku.Count <> 0 Then
                shokuchiKanjoRow = tmpKanjoData.M_ZaiKanjoKamoku(0)
            End If
            tmpKanjoData.Dispose()
            '複合科目
            tmpKanjoData = Zai.Fw.UI.ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'FukugoKanjo'", YosoShikibetsuData, KanjoKamokuData)
            If tmpKanjoData.M_ZaiKanjoKamoku.Count <> 0 Then
                fukugoKanjoRow = tmpKanjoData.M_ZaiKanjoKamoku(0)
            End If
            tmpKanjoData.Dispose()

            '経過措置に関わる開始日を保持
            Dim seikyuKbnData As ZaiSeikyuKbnInfoData = seikyuLogicGW.GetSeikyuKbnData(Me.UserContext)
            ' From and To hold the earliest start and the latest end among rows where that date is
            ' set.
            invoiceKeikasochiFrom = (From f In seikyuKbnData.M_ZaiSeikyuKbnInfo _
                                    Where f.KeikasochiKigenFrom Is Nothing = False _
                        Select f.KeikasochiKigenFrom).Min()
            invoiceKeikasochiTo = (From f In seikyuKbnData.M_ZaiSeikyuKbnInfo _
                                    Where f.KeikasochiKigenTo Is Nothing = False _
                        Select f.KeikasochiKigenTo).Max()


            '消費税初期設定
            shohizeiLogicShiwakeRow.JimushoID = Me.UserContext.JimushoID
            ' One row with SerialNumber 0 is added under the user's JimushoID and NaibuID.
            ' FormClosed clears and disposes this data set.
            shohizeiLogicShiwakeRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
            shohizeiLogicShiwakeRow.SerialNumber = 0
            shohizeiLogicShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shohizeiLogicShiwakeRow)

            '一度ロジックから分析取得時の日付を設定してキャッシュする
            yokkiToDate = Zai.Fw.UI.ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.Yoki)

            ' This sets a minimum width on wide screens: if columnWidth_Verification is 120 and
            ' the form is 1000 wide, the form grows to 1144.
            If IsScreenWide AndAlso Me.Width < 1024 + uclShiwakeInput.columnWidth_Verification Then
                Me.Width = 1024 + uclShiwakeInput.columnWidth_Verification
            End If
            ' The widths of the wareki and seireki date columns are stored here.
            Me.dateWidthWareki = Me.dgdDataList.GetColumnWidth(1)
            Me.dateWidthSeireki = Me.dgdDataList.GetColumnWidth(2)

            '復元ファイルを読み込んでいない時、サムネイルを表示
            If isRecovery = False Then
                ' Thumbnails are shown only when no local recovery data was loaded.
                ShowThumbnail()
            End If


            ' The UI thread blocks here until GetDataFromLogic finishes. The list is bound only
            ' after this point.
            If initDataThread IsNot Nothing Then
                initDataThread.Join()
                initDataThread = Nothing
            End If

            mnuListMenu.Items.AddRange(New ToolStripItem() {Me.mnuListCheckItem, Me.mnuListUnCheckItem})
            dgdDataList.ContextMenuStrip = mnuListMenu

            ' Binding happens after the Join, so the grid sees whatever the thread has finished.
            dgdDataList.DataSource = analysisListData
            dgdDataList.DataMember = "C_ZaiSharedImportDataList"

            ' Without recovery, every row starts disabled and cannot be activated. Resize later
            ' looks for the first row that can be activated.
            If isRecovery = False Then
                'ロックをかける
                For i As Integer = 0 To dgdDataList.MaxMRows - 1
                    dgdDataList.MRows(i).Enabled = False
                    dgdDataList.MRows(i).CanActivate = False
                Next
            End If

            dgdDataList.ColumnHeaders.HideSplitLine = GrapeCity.Win.ElTabelle.DirectionMode.TopLeft


            ' Load stops here if the form was disposed while it waited.
            If Me.IsDisposed Then Return

            ' The date input mode is set a second time after the data thread has finished.
            uclShiwakeInput.SetDenpyoDateInputMode(False, Not FintechInfoData.M_ZaiFintechInfo(0).IsSeirekiInput)

            If isRecovery Then

                ' With recovery, the first row that can be activated becomes active.
                For i As Integer = 0 To dgdDataList.MaxMRows - 1
                    If dgdDataList.MRows(i).CanActivate Then
                        dgdDataList.ActiveMRowIndex = i
                        Exit For
                    End If
                Next

                '証憑考慮したフォーカス設定に修正(フォーカス再取得後フォーカス設定)
                SetDataListMRowNewPotisionFilter(False)

                ' Focus moves to the first cell of the journal grid only when that grid has rows.
                If uclShiwakeInput.dgdShiwakeDenpyo.MaxMRows <> 0 Then
                    uclShiwakeInput.dgdShiwakeDenpyo.Focus()
                    uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition() = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                End If

                Me.CloseLoadProgress()

            End If

            ' Zooming runs only for a recovered form that is not closing. A separate window is
            ' used when the image is not embedded, and the embedded view is used otherwise.
            If Me._isClosing = False AndAlso isRecovery Then

                Me.Activate()

                If IsImageImplant = False Then
                    ZoomImageWindow()
                ElseIf isRecovery Then
                    Dim tempViewRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing

                    '新規入力画面に表示する行を取得する
                    If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                        tempViewRow = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)
                    End If

                    ' The active row's UniqueKey is passed, or Nothing when no row is active
                    ' (index below 0).
                    SetZoomImage(If(dgdDataList.ActiveMRowIndex < 0, Nothing, dgdDataList(dgdDataList.ActiveMRowIndex, "UniqueKey").Text), tempViewRow)
                End If
            End If

            ' The server recovery query runs on the thread pool so Load can return. After a local
            ' recovery it first waits three seconds. Results reach the UI only when they are
            ' non-empty, through Invoke on the form's thread.
            Task.Run(
                 Sub()

                     ''int?型 引数にnullをセット
                     Dim scheduledSource As Integer? = Nothing

                     If isRecovery = False Then
                         ApicateRecoveryData = fintechUILogic.GetApicateRecoveryData(Me.UserContext, scheduledSource)

                     Else

                         ''3秒間待機する
                         Thread.Sleep(3000)

                         'サーバー上に復元ファイルが存在するか？
                         ApicateRecoveryData = fintechUILogic.GetApicateRecoveryData(Me.UserContext, scheduledSource)

                     End If

                     If ApicateRecoveryData IsNot Nothing AndAlso ApicateRecoveryData.count <> 0 Then

                         Me.Invoke(New DGSetApicateRecoveryData(AddressOf SetApicateRecoveryData))

                     End If

                 End Sub)

        Catch ex As Net.WebException
            ' A ConnectFailure gets a message about the processing server; any other WebException
            ' gets the internet connection message.
            If ex.Status = Net.WebExceptionStatus.ConnectFailure Then
                Framework.UI.UIUtil.ShowErrorMessage("スマート・インプット処理用サーバに接続できませんでした。", ex)
            Else
                Framework.UI.UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & _
                                                     "インターネット設定を確認した後に再度おこなってください。", ex)
            End If

            _isClosing = True
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面起動時の処理で例外が発生しました。", ex)
            _isClosing = True
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            ' CloseMe is skipped when the form is already disposed, because the exception may have
            ' come from the disposed check path.
            If Not Me.IsDisposed Then Me.CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' Shownイベント発生時の処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtReceiptDataImport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try
            ' A form shown with Opacity 0 is hidden at once. Clearing isload lets FormClosing run
            ' its normal confirmation.
            If Me.Opacity = 0 Then
                Me.Visible = False
            End If
            isload = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面表示完了時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' フォームクロージングのイベント時に周り
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtReceiptDataImport_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        Try

            ' Closing is cancelled while the import check is running. While isload is set, the
            ' close goes ahead without the confirmation and only _isClosing is set.
            If isImportCheck Then
                ''インポート確認中はクローズ不可とする
                e.Cancel = True
                Return

            ElseIf isload Then
                ''ロード中はフォームクローズ不可
                _isClosing = True
                Return
            Else

                ''閉じる際の処理
                If isTempSaveClose = False AndAlso
                    uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count <> 0 _
                    AndAlso Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Con_NotImport") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    _isClosing = False
                    Return
                End If

            End If

            ' _isClosing is set only once every check lets the close proceed.
            _isClosing = True     'フォームがクローズ中かどうかのフラグ

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    Private Sub frmZaiFtReceiptDataImport_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Try

            ' SaveFintechInfo runs before any of the data below is disposed. CompleteAdding then
            ' marks interruptPDFData as finished for adding.
            SaveFintechInfo()
            'フォームを閉じる時はwindowStateを最小化にする。
            Me.WindowState = FormWindowState.Minimized
            '閉じるときにPDF分析処理のデータ追加を完了する
            interruptPDFData.CompleteAdding()

            '勘定科目推測
            If isSkipSuitochoGuess = False Then
                ' The client ID is copied before the task starts, because the task runs while the
                ' fields below are being cleared.
                Dim komonsakiID As String = Me.UserContext.Komonsaki.KomonsakiID
                Task.Run(
                   Sub()

                       ' The task builds the content map and passes it with a Nothing
                       ' torihikisakiMap to SaveNameMatchList.
                       Dim yosoShikibetsuMap As SerializableDictionary(Of (String, String), (String, String)) = 取引内容の勘定科目マップの格納値の設定()
                       Dim torihikisakiMap As SerializableDictionary(Of String, (String, String)) = Nothing

                       Dim sHandenKegate As (Boolean, Boolean) = CalcHandenKegate()

                       SaveNameMatchList(komonsakiID, torihikisakiMap, yosoShikibetsuMap)

                   End Sub)
            End If

            '排他を解除する
            If hasExclusion Then
                ' The exclusion is released only if Resize set hasExclusion after acquiring it.
                ReleaseExclusion()
            End If

            ' The handler is removed before the control is disposed, so the grid no longer refers
            ' to this form.
            RemoveHandler DirectCast(uclShiwakeInput.dgdShiwakeDenpyo, GrapeCity.Win.ElTabelle.MultiRowSheet).EnteredCell, AddressOf uclShiwakeInput_EnteredCell
            uclShiwakeInput.Dispose()

            ' ImageFiles is cleared before each image view is disposed.
            If frmVoucherImage IsNot Nothing Then
                frmVoucherImage.ImageFiles = Nothing
                frmVoucherImage.Dispose()
                frmVoucherImage = Nothing
            End If

            If picZoomImage IsNot Nothing Then
                picZoomImage.ImageFiles = Nothing
                picZoomImage.Dispose()
            End If
            picZoomImage = Nothing
            mibaraikinRow = Nothing
            shokuchiKanjoRow = Nothing
            fukugoKanjoRow = Nothing

            If shohizeiLogicShiwakeDs IsNot Nothing Then
                shohizeiLogicShiwakeDs.Clear()
                shohizeiLogicShiwakeDs.Dispose()
            End If
            shohizeiLogicShiwakeDs = Nothing

            ' Each data set held by receiptImportData is cleared, disposed and set to Nothing, and
            ' a null check comes first each time.
            If receiptImportData IsNot Nothing Then
                If receiptImportData.FintechHankanSeizoConvertData IsNot Nothing Then
                    receiptImportData.FintechHankanSeizoConvertData.Clear()
                    receiptImportData.FintechHankanSeizoConvertData.Dispose()
                End If
                receiptImportData.FintechHankanSeizoConvertData = Nothing

                If receiptImportData.FintechInfoData IsNot Nothing Then
                    receiptImportData.FintechInfoData.Clear()
                    receiptImportData.FintechInfoData.Dispose()
                End If
                receiptImportData.FintechInfoData = Nothing

                If receiptImportData.FintechMappingReceiptData IsNot Nothing Then
                    receiptImportData.FintechMappingReceiptData.Clear()
                    receiptImportData.FintechMappingReceiptData.Dispose()
                End If
                receiptImportData.FintechMappingReceiptData = Nothing

                If receiptImportData.FintechYosoConvertReceiptData IsNot Nothing Then
                    receiptImportData.FintechYosoConvertReceiptData.Clear()
                    receiptImportData.FintechYosoConvertReceiptData.Dispose()
                End If
                receiptImportData.FintechYosoConvertReceiptData = Nothing

                If receiptImportData.FintechYosoReverseConvertReceiptData IsNot Nothing Then
                    receiptImportData.FintechYosoReverseConvertReceiptData.Clear()
                    receiptImportData.FintechYosoReverseConvertReceiptData.Dispose()
                End If
                receiptImportData.FintechYosoReverseConvertReceiptData = Nothing

                If receiptImportData.ShiwakeDenpyoExtensionData IsNot Nothing Then
                    receiptImportData.ShiwakeDenpyoExtensionData.Clear()
                    receiptImportData.ShiwakeDenpyoExtensionData.Dispose()
                End If
                receiptImportData.ShiwakeDenpyoExtensionData = Nothing
            End If
            receiptImportData = Nothing

            If shiwakeDenpyoData IsNot Nothing Then
                shiwakeDenpyoData.Dispose()
            End If
            shiwakeDenpyoData = Nothing

            If notifyBalloonIcon IsNot Nothing Then
                notifyBalloonIcon.Dispose()
            End If
            notifyBalloonIcon = Nothing

            fintechUILogic = Nothing


            ' lockManager exists only when IsImageLock was on at load.
            If lockManager IsNot Nothing Then
                lockManager.UnlockAll()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面終了処理で例外が発生しました。", ex)
        Finally
            ' The Finally block runs even if cleanup throws. It sets the exit flag, and a
            ' suspended threadAnalysis is resumed so it can continue past its suspension.
            isAnalysisLoopExit = True
            If threadAnalysis IsNot Nothing Then
                If threadAnalysis.ThreadState = System.Threading.ThreadState.Suspended Then
                    threadAnalysis.[Resume]()
                End If
            End If
            threadAnalysis = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' リサイズ時の処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtReceiptDataImport_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' A minimized window is skipped, because its panel sizes are not meaningful.
            If Me.WindowState <> FormWindowState.Minimized Then
                '幅： 画像・証憑欄が複数分割されている状態で幅を狭めた時、証憑欄の最低幅を確保
                If pnlMain.Width < pnlUpperRight.Left + pnlUpperRight.Width Then
                    pnlUpperRight.Width = splVertical.MinExtra
                    pnlZoomImage.Width = pnlMain.Width - (pnlUpperRight.Width + splVertical.Size.Width + SystemInformation.VerticalScrollBarWidth)
                End If
                '高さ： データ一覧が表示されない不具合の修正
                If pnlMain.Height < pnlUnder.Top + pnlUnder.Height Then
                    ' The same rule applies vertically: the lower list keeps at least
                    ' splHorizontal.MinExtra, and the upper panel takes the rest.
                    pnlUnder.Height = splHorizontal.MinExtra
                    pnlUpper.Height = pnlMain.Height - (pnlUnder.Height + splHorizontal.Size.Height)
                End If
            End If

            If Me.Visible Then
                ' This completion block runs only when both analysis flags are set.
                ' isAllAnalysFast is cleared after every resize, so the block runs once for each
                ' time the flag is set.
                If isAllAnalys AndAlso isAllAnalysFast = True Then
                    ' dwFlags 0 is FLASHW_STOP, so this call stops the window flashing.
                    Dim fwInfo As New FLASHWINFO
                    fwInfo.cbSize = Convert.ToUInt32(Marshal.SizeOf(fwInfo))
                    fwInfo.hwnd = Me.Handle
                    fwInfo.dwFlags = 0
                    fwInfo.uCount = 0
                    fwInfo.dwTimeout = 0

                    FlashWindowEx(fwInfo)

                    'リサイズ後に再表示
                    uclShiwakeInput.ReloadData()

                    '処理終了後 状態をセット
                    Dim tmpIndex As Integer = 0
                    ' tmpIndex defaults to 0 when no row can be activated.
                    For i = 0 To dgdDataList.MRows.Count - 1
                        If dgdDataList.MRows(i).CanActivate Then
                            tmpIndex = i
                            Exit For
                        End If
                    Next
                    ShowAnalysComplete(tmpIndex)

                    ' The exclusion is attempted only for main input and only if it is not already
                    ' held. Failure shows a warning, and success sets hasExclusion so FormClosed
                    ' releases it.
                    If Not hasExclusion AndAlso isMainInput Then
                        If Not SetExclusion(True) Then
                            Framework.UI.UIUtil.ShowWarningMessage(My.Resources.frmZaiFtReceiptDataImport_NotExclusive, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Else
                            hasExclusion = True
                        End If
                    End If

                    SetF5Key()

                End If
            End If
            isAllAnalysFast = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面リサイズ時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' データ一覧の行選択時のイベント 行が変わったかを確認
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdDataList_EnteringCell(sender As Object, e As GrapeCity.Win.ElTabelle.MEnteringCellEventArgs) Handles dgdDataList.EnteringCell
        Try

            ' EnteringCell fires before the move, so the target row can still be compared with the
            ' current active row. The flag is used and cleared by EnteredCell.
            If e.NewPosition.MRow <> dgdDataList.ActiveMRowIndex Then
                isDataListNewMRowPotision = True
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("データ一覧シートのフォーカス取得中時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' データ一覧の行選択時のイベント 行が変わっていたら送信者一覧もフォーカスセット
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdDataList_EnteredCell(sender As Object, e As EventArgs) Handles dgdDataList.EnteredCell
        Try

            ' Only a change of row triggers the refilter and the focus move, so moving between
            ' cells of the same row does neither.
            If isDataListNewMRowPotision Then

                SetDataListMRowNewPotisionFilter(False)

                If uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count <> 0 Then
                    uclShiwakeInput.dgdShiwakeDenpyo.Focus()
                    uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition() = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)

                    ' The handler is called directly with Nothing as its event arguments, so it
                    ' must work without them.
                    uclShiwakeInput_EnteredCell(uclShiwakeInput.dgdShiwakeDenpyo, Nothing)

                End If

            End If
            ' The flag is reset every time, so a later move within the same row is not taken as a
            ' row change.
            isDataListNewMRowPotision = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("データ一覧シートのフォーカス取得時の処理で例外が発生しました。", ex)
        End Try
    End Sub


End Class
