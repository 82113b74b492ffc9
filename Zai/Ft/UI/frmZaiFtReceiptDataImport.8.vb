' Turns a click on the zoomed receipt image into a selected journal row, forwards wheel messages
' to the control under the cursor, and starts image analysis from the thumbnail dialog on a single
' background thread. It also decides which image list (corrected or original) and which position
' boxes the viewer shows, and sets the function-key labels. ShowThumbnail fills analysisListData
' with one row per image, keyed by image hash, and the image path on each row is the key into
' imageAnalysisInstructData. SetZoomImage finds a row by that key, sets the SF1 toggle, then calls
' SelectUseImage. SelectUseImage reads the per-page UseImage flag through GetUseImage and hands
' the result to SetImage. SetImage writes to picZoomImage when IsImageImplant is set, otherwise to
' frmVoucherImage.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports System.IO

Partial Public Class frmZaiFtReceiptDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase
    Implements IMessageFilter

    ''' <summary>
    ''' イメージポジションデータ検索イベント
    ''' </summary>
    ''' <param name="page"></param>
    ''' <param name="x_pos"></param>
    ''' <param name="y_pos"></param>
    Private Sub ImageToDataViewEvent(ByVal page As Integer, ByVal x_pos As Integer, ByVal y_pos As Integer) Handles picZoomImage.ImageToDataViewEvent
        ' Any exception during the hit test is logged as a warning and not rethrown. This includes
        ' a position entry with fewer than five comma fields, where datas(1..4) goes out of range.
        Try
            ' Does nothing while no row of the data list is active.
            If dgdDataList.ActiveMRowIndex < 0 Then Return

            ' detectionRowIndex is the fallback: the first journal row on the clicked page.
            ' nearRowIndex and nearPos track the row whose box centre is vertically closest, among
            ' boxes that span the click horizontally.
            Dim detectionRowIndex As Integer = -1
            Dim nearRowIndex As Integer = -1
            Dim nearPos As Integer = -1
            For mrowIdx As Integer = 0 To uclShiwakeInput.dgdShiwakeDenpyo.MaxMRows - 1 Step 1
                Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = uclShiwakeInput.GetSihwakeViewRow(mrowIdx)

                ' Only journal rows whose ImagePageNo matches the clicked page are examined.
                If row.ImagePageNo = page Then
                    If detectionRowIndex = -1 Then detectionRowIndex = mrowIdx

                    ' This Exit For leaves the row loop, not just this row. The first page row
                    ' without positions stops the scan, and the fallbacks below still apply.
                    If row.AnalysisPosition = String.Empty Then Exit For

                    ' Only passbook, credit and accounting-book rows are hit-tested. Any other
                    ' class on the page ends the scan the same way.
                    Select Case row.DataClass
                        Case ZaiFwConst.SharedImport.DataClass.Passbook.Value,
                             ZaiFwConst.SharedImport.DataClass.Credit.Value,
                             ZaiFwConst.SharedImport.DataClass.AccountingBook.Value
                            '処理続行
                        Case Else
                            Exit For
                    End Select

                    Dim datas() As String
                    Dim aryStr As String
                    Dim as_X As Integer
                    Dim as_Y As Integer
                    Dim as_W As Integer
                    Dim as_H As Integer
                    ' AnalysisPosition holds tab-separated entries, each comma-separated, with
                    ' fields 1 to 4 read as X, Y, width and height. Field 0 is not used here.
                    For Each aryStr In row.AnalysisPosition.Split(vbTab)
                        datas = aryStr.Split(",")

                        as_X = NullReplace.NInt(datas(1))
                        as_Y = NullReplace.NInt(datas(2))
                        as_W = NullReplace.NInt(datas(3))
                        as_H = NullReplace.NInt(datas(4))

                        ' The box test is inclusive on all edges. Example: a box with X=100,
                        ' Y=200, W=50, H=20 contains click (120,210), so that row is activated at
                        ' once and the method returns.
                        If as_X <= x_pos AndAlso as_Y <= y_pos AndAlso as_X + as_W >= x_pos AndAlso as_Y + as_H >= y_pos Then
                            'クリックされた座標がポジションデータの範囲内
                            uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = mrowIdx
                            Return
                        ElseIf (nearRowIndex = -1 OrElse Math.Abs(nearPos - y_pos) > Math.Abs(as_Y + as_H \ 2 - y_pos)) AndAlso as_X <= x_pos AndAlso as_X + as_W >= x_pos Then
                            nearPos = as_Y + as_H \ 2
                            nearRowIndex = mrowIdx
                        End If
                    Next
                End If
            Next mrowIdx

            ' Order of choice: an exact hit has already returned. Otherwise the vertically nearest
            ' box wins, then the first row on the page. If none applies, the selection is
            ' unchanged.
            If nearRowIndex <> -1 Then
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = nearRowIndex
            ElseIf detectionRowIndex <> -1 Then
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = detectionRowIndex
            End If
        Catch ex As Exception
            Logger.Instance.WriteLine(LogLevel.Warning, String.Format("イメージポジションデータ選択時エラー：{0}", ex.ToString()))
        End Try
    End Sub

    ''' <summary>
    ''' 選択中のフォームが最前面の場合のこちらのメッセージ処理が重要
    ''' Windowsメッセージのマウスホ-ルのイベントが発生した場合、FromMouseWheelで送信先のフォームのコントロールに対して処理する。
    ''' windows10現在のため他のOSの場合動作保証なし
    ''' </summary>
    ''' <param name="m"></param>
    ''' <returns></returns>
    Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements IMessageFilter.PreFilterMessage
        'PreFilterMessageでメッセージをキャッチし自フォームにイベント設定しないでマウスホイール処理を実行する
        Try
            ' Per the summary, this is the mouse-wheel message. Its LParam packs screen
            ' coordinates, which Point(Int32) splits into low-word X and high-word Y.
            If m.Msg = &H20A Then
                Dim p As New Point(m.LParam.ToInt32)
                Dim targethWnd As IntPtr = WindowFromPoint(p)
                ' The message is forwarded only when the window under the cursor is not the one
                ' that received it, is a managed control, and belongs to a form with this form's
                ' Name. If FindForm returns Nothing, the resulting exception makes the method
                ' return False.
                If targethWnd <> IntPtr.Zero AndAlso targethWnd <> m.HWnd AndAlso Control.FromHandle(targethWnd) IsNot Nothing AndAlso
                    Control.FromHandle(targethWnd).FindForm().Name = Me.Name Then
                    SendMessage(targethWnd, m.Msg, m.WParam, m.LParam)
                    ' Returning True consumes the original message so it is not dispatched
                    ' normally. Every other path, including exceptions, returns False and leaves
                    ' normal processing in place.
                    Return True
                End If
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

#Region "APIプロック"

    ''' <summary>
    ''' Loops while PeekMessage returns a message, dispatching only WM_PAINT and codes at or above
    ''' &amp;H1C00; messages with other codes are not dispatched. Exceptions are swallowed.
    ''' </summary>
    Private Sub MessageDispatch()
        Try
            Dim msg As New NativeMessage
            'PeekMessageでメッセージポンプで受信したメッセージ取得
            While PeekMessage(msg, 0, 0, 0, 1)
                If msg.msg = WM_PAINT OrElse msg.msg >= &H1C00 Then
                    DispatchMessage(msg)
                End If
            End While
        Catch ex As Exception
        End Try
    End Sub

#End Region

    Private Sub GetDataFromLogic()
        ' Both culture and UI culture of the calling thread are set to ja-JP, so formatting and
        ' resources on that thread follow Japanese settings.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ja-JP", False)
        Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("ja-JP", False)

        ' The local server connection must exist before the business-logic call below, so it is
        ' opened first when not already in use.
        If ZaiFwUIUtil.LocalServerUse = False Then
            ZaiFwUIUtil.LocalServerConnect()
        End If

        shiwakeDenpyoData = New ZaiFtFintechBusinessLogicGW().GetDuplicateCheckShiwakeData(UserContext)
    End Sub

#Region "サムネイル画面表示"
    Private Sub ShowThumbnail()

        ' Cleared before a new analysis run starts.
        isAnalysisLoopExit = False

        Using frmRead As New frmZaiFtReceiptDataImportThumbnail
            frmRead.ReceiptImportData = receiptImportData
            frmRead.WorkPath = workPath
            frmRead.KamokuTaikeiID = kamokuTaikeiID
            frmRead.imageAnalysisInstructData = imageAnalysisInstructData
            frmRead.imageAnalysisNumber = imageAnalysisNumber
            ' The dialog's all-analysis choice starts from Filler1 of the first fintech info row,
            ' and the user's final choice is read back after OK.
            frmRead.IsAllAnalys = FintechInfoData.M_ZaiFintechInfo(0).Filler1
            ' Any result other than OK closes this form: it is flagged as closing, minimised,
            ' hidden and closed if not yet disposed. No analysis starts.
            If FormController.Instance.ShowDialog(frmRead, Me, Nothing) <> DialogResult.OK Then
                _isClosing = True
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                If IsDisposed = False Then
                    CloseMe()
                End If
                Return
            End If

            ' A fresh list is built on every call. Each image row is keyed by its hash and
            ' labelled "解析待ち" until analysis fills it.
            analysisListData = New CZaiSharedImportDataListData
            isAllAnalys = frmRead.IsAllAnalys

            ' Exclusion is requested only for foreground analysis in main-input mode, and only
            ' once. hasExclusion also controls whether SetF5Key shows its label.
            If hasExclusion = False AndAlso isAllAnalys = False AndAlso isMainInput Then

                If MyBase.SetExclusion(True) Then hasExclusion = True
            End If

            For Each imageFilePath As String In imageAnalysisNumber

                Dim analysisListDataRow As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = analysisListData.C_ZaiSharedImportDataList.NewC_ZaiSharedImportDataListRow
                ' Each path in imageAnalysisNumber must be a key of imageAnalysisInstructData,
                ' otherwise the dictionary lookup throws.
                Dim imageData As ZaiFw2FintechAnalysisInstructData = imageAnalysisInstructData(imageFilePath)

                analysisListDataRow.UniqueKey = imageData.ImageHashText
                analysisListDataRow.ImageFilePath = imageFilePath
                analysisListDataRow.FileName = Path.GetFileName(imageFilePath)
                analysisListDataRow.IsAutoOCR = imageData.isSeizo
                analysisListDataRow.DataTypeName = "解析待ち"

                analysisListData.C_ZaiSharedImportDataList.AddC_ZaiSharedImportDataListRow(analysisListDataRow)
            Next

            '先にFormを表示しないように非表示にしておく
            Me.Visible = False
            ' Opacity 0 is the marker SF11Enabled checks to know the form has not been revealed
            ' yet.
            Me.Opacity = 0

            ' Foreground analysis shows a progress dialog. Background analysis instead shows a
            ' balloon, initialises the taskbar and minimises the form.
            If isAllAnalys = False Then
                '解析に掛かる時間を考慮してここでローディングダイアログを表示
                ShowLoadProgress("解析準備中...", "解析準備中です。" & vbCrLf &
                                     "しばらくお待ちください。")
            Else
                ShowNotifyBalloon(
                    "バックグラウンドで解析",
                    "「通帳・レシート読取」の画像解析をバックグラウンドで実行し、完了後に通知されます。" & vbNewLine &
                    "※e-PAPを終了すると解析が中断されます。",
                    False,
                    True)
                InitTaskBer()
                Me.WindowState = FormWindowState.Minimized
                Me.Refresh()
            End If

            ' One worker thread is reused. It is created once as a background thread, so it does
            ' not keep the process alive, and later calls only resume it if it is suspended.
            If threadAnalysis Is Nothing Then
                'スレッド開始
                threadAnalysis = New Threading.Thread(AddressOf ImageAnalysisThread)
                threadAnalysis.IsBackground = True
                threadAnalysis.Start()
            Else
                If threadAnalysis.ThreadState = Threading.ThreadState.Suspended Then
                    threadAnalysis.Resume()
                End If
            End If
        End Using
    End Sub
#End Region

    ''' <summary>
    ''' A Nothing key clears the active viewer and resets it to page 1. DoEvents lets it repaint
    ''' before continuing.
    ''' </summary>
    Private Sub SetZoomImage(ByVal uniquKey As String, ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        If uniquKey Is Nothing Then
            If IsImageImplant Then
                picZoomImage.ImageFiles = Nothing
                picZoomImage.ClearAnalysisPosition()
                picZoomImage.Page = 1
                Application.DoEvents()
            Else
                If frmVoucherImage IsNot Nothing Then
                    frmVoucherImage.ImageFiles = Nothing
                    frmVoucherImage.ClearAnalysisPosition()
                    frmVoucherImage.Page = 1
                    Application.DoEvents()
                End If
            End If
        Else
            Dim dataListRow As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = analysisListData.C_ZaiSharedImportDataList.FindByUniqueKey(uniquKey)

            If dataListRow IsNot Nothing Then
                Dim imageData As ZaiFw2FintechAnalysisInstructData = Nothing
                If imageAnalysisInstructData.ContainsKey(dataListRow.ImageFilePath) Then
                    imageData = imageAnalysisInstructData(dataListRow.ImageFilePath)
                End If

                If imageData IsNot Nothing Then
                    ' The SF1 toggle follows the UseImage flag for the row's page. 0 offers
                    ' "元画像へ切替", other values except -1 offer "補正画像へ切替", and -1 or no row disables
                    ' the key.
                    If row Is Nothing OrElse GetUseImage(imageData.UseImage, row.ImagePageNo) = -1 Then
                        'ページが選択されていないorボタン非表示の場合ボタンを使用不可にする
                        uclBaseFunction.SF1KeyText = ""
                        uclBaseFunction.SF1Enabled = False
                    Else
                        'ページが選択されている場合はボタンテキスト（切替先）を変更
                        If GetUseImage(imageData.UseImage, row.ImagePageNo) = 0 Then
                            uclBaseFunction.SF1KeyText = "元画像へ切替"
                        Else
                            uclBaseFunction.SF1KeyText = "補正画像へ切替"
                        End If
                        uclBaseFunction.SF1Enabled = True
                    End If
                Else
                    'ポジションデータがない場合ボタンを使用不可にする
                    uclBaseFunction.SF1KeyText = ""
                    uclBaseFunction.SF1Enabled = False
                End If

                SelectUseImage(dataListRow, row)
            Else
                '該当するデータが無い場合画像をクリアする
                SetImage(Nothing, String.Empty, 1)
                uclBaseFunction.SF1KeyText = ""
                uclBaseFunction.SF1Enabled = False
            End If
        End If
    End Sub

    Private Sub SelectUseImage(ByVal dataListRow As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow, ByVal shiwakeRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        Dim images As New List(Of String)
        Dim imageData As ZaiFw2FintechAnalysisInstructData = Nothing
        ' With no journal row, page 1 is used.
        Dim page As Integer = If(shiwakeRow Is Nothing, 1, shiwakeRow.ImagePageNo)

        If imageAnalysisInstructData.ContainsKey(dataListRow.ImageFilePath) Then

            imageData = imageAnalysisInstructData(dataListRow.ImageFilePath)

            ' Corrected images are used only when the page flag is 0 and CutImagePath is
            ' non-empty. Otherwise PDFImagePath is used.
            If GetUseImage(imageData.UseImage, page) = 0 AndAlso imageData.CutImagePath IsNot Nothing AndAlso imageData.CutImagePath.Count <> 0 Then
                '補正ありの場合
                images = imageData.CutImagePath
            Else
                'それ以外は元画像を使用
                images = imageData.PDFImagePath
            End If
        Else
            images = Nothing
        End If

        ' Position boxes are passed when the flag is 0 or -1. For any other flag an empty string
        ' is passed, so no boxes are drawn.
        If imageData IsNot Nothing AndAlso GetUseImage(imageData.UseImage, page) = 0 Then
            SetImage(images, If(shiwakeRow Is Nothing, String.Empty, shiwakeRow.AnalysisPosition), If(shiwakeRow Is Nothing, 1, shiwakeRow.ImagePageNo))
        Else
            'ポジションをセット
            SetImage(images, If(shiwakeRow IsNot Nothing AndAlso imageData IsNot Nothing AndAlso GetUseImage(imageData.UseImage, page) = -1, shiwakeRow.AnalysisPosition, String.Empty), If(shiwakeRow Is Nothing, 1, shiwakeRow.ImagePageNo))
        End If
    End Sub

    ''' <summary>
    ''' Builds one empty position string per image and places analysisPositions at index page-1.
    ''' Example: 3 images and page 2 give {"", positions, ""}. A non-empty position string needs
    ''' page to be at most the image count.
    ''' </summary>
    Private Sub SetImage(ByVal images As List(Of String), ByVal analysisPositions As String, ByVal page As Integer)
        '生データをつっこんだリストA
        Dim workAnalysisPositions As List(Of String) = Enumerable.Repeat(String.Empty, If(images Is Nothing, 0, images.Count)).ToList()

        'ページを指定した場合のみ生データをAリストに設定する
        If page > 0 AndAlso analysisPositions <> String.Empty Then
            workAnalysisPositions(page - 1) = analysisPositions
        End If

        If IsImageImplant Then
            '元々フォーム上にイメージリストの紐づけがあったため残しとく
            Dim isSet As Boolean = False
            ' SequenceEqual compares the path lists in order, so the viewer is reloaded only when
            ' the list changes or either side is Nothing. isSet then forces positions and page to
            ' be reapplied.
            If images Is Nothing OrElse picZoomImage.ImageFiles Is Nothing OrElse (Not picZoomImage.ImageFiles.SequenceEqual(images)) Then
                picZoomImage.ImageFiles = images
                isSet = True
            End If
            If isSet OrElse Not picZoomImage.AnalysisPosition.SequenceEqual(workAnalysisPositions) Then picZoomImage.AnalysisPosition = workAnalysisPositions

            ' Page 0 is never applied on its own; it only takes effect when the image list was
            ' just replaced.
            If isSet OrElse (picZoomImage.Page <> page AndAlso Not page = 0) Then
                '対象のリスト順するためページ番号を設定
                picZoomImage.Page = page
            End If
        Else
            ' The separate viewer follows the same rules, and is skipped while it is not open.
            If frmVoucherImage IsNot Nothing Then
                Dim isSet As Boolean = False
                If images Is Nothing OrElse frmVoucherImage.ImageFiles Is Nothing OrElse (Not frmVoucherImage.ImageFiles.SequenceEqual(images)) Then
                    frmVoucherImage.ImageFiles = images
                    isSet = True
                End If
                If isSet OrElse Not frmVoucherImage.AnalysisPosition.SequenceEqual(workAnalysisPositions) Then
                    frmVoucherImage.AnalysisPosition = workAnalysisPositions
                End If

                If isSet OrElse (frmVoucherImage.Page <> page AndAlso Not page = 0) Then
                    '対象のリスト順するためページ番号を設定
                    frmVoucherImage.Page = page
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' useImage holds one flag per 1-based page, and pages beyond its length fall back to entry 0.
    ''' Example: {0} with page 3 returns 0. page must be 1 or more.
    ''' </summary>
    Private Function GetUseImage(ByVal useImage As List(Of Integer), ByVal page As Integer) As Integer
        If useImage.Count >= page Then
            Return useImage(page - 1)
        Else
            Return useImage(0)
        End If
    End Function

    ''' <summary>
    ''' Writes into the caller's list itself, so every holder of that List instance sees the change.
    ''' Out-of-range pages write entry 0, mirroring GetUseImage.
    ''' </summary>
    Private Sub SetUseImage(ByVal useImage As List(Of Integer), ByVal page As Integer, value As Integer)
        If useImage.Count >= page Then
            useImage(page - 1) = value
        Else
            useImage(0) = value
        End If
    End Sub

    ''' <summary>
    ''' Recurses down InnerException, appending each exception's text followed by CRLF, outermost
    ''' first.
    ''' </summary>
    Private Function ExceptionMessage(ex As Exception, msg As String) As String
        msg = msg & ex.ToString & vbCrLf
        If ex.InnerException IsNot Nothing Then
            Return ExceptionMessage(ex.InnerException, msg)
        End If
        Return msg
    End Function

#Region "FunctioonControl"

    ''' <summary>
    ''' ファンクションキー"F5"表示非表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF5Key()
        ' The mapping-registration label appears only in main-input mode while exclusion is held.
        ' Otherwise the label is emptied.
        If isMainInput AndAlso hasExclusion Then
            uclBaseFunction.F5KeyText = "マッピング登録"
        Else
            uclBaseFunction.F5KeyText = ""
        End If
    End Sub

    ''' <summary>
    ''' ファンクションキー"F6"表示非表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF6Key(row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' The duplicate-check key is labelled only when the current row carries duplicate-check
        ' data.
        If row IsNot Nothing AndAlso Not row.IsDuplicateCheckDataNull() Then
            uclBaseFunction.F6KeyText = "同一仕訳確認"
        Else
            uclBaseFunction.F6KeyText = ""
        End If
    End Sub

    Private Sub SF11Enabled()
        ' Called from the analysis thread, so it re-posts itself to the UI thread with
        ' BeginInvoke, which does not block the worker.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(AddressOf SF11Enabled))
        Else

            '解析が終わってから一時保存ボタンを押下可能に変更する
            SetTaskbarProgressValue(analysFileMaxCount)
            ' Moves taskbar progress to the full file count, closes it, then enables the
            ' temporary-save and remapping keys.
            CloseTaskbarProgress()
            uclBaseFunction.SF11KeyText = "一時保存終了"
            uclBaseFunction.SF11Enabled = True

            uclBaseFunction.SF9KeyText = "再マッピング"
            uclBaseFunction.SF9Enabled = True

            ' Opacity 0 means the form was never revealed. It is shown once and activated, then
            ' minimised at full opacity so it waits in the taskbar.
            If Me.Opacity = 0 Then
                Me.Opacity = 0
                Me.WindowState = FormWindowState.Normal
                Me.Show()
                Me.Activate()
                Application.DoEvents()
                Me.WindowState = FormWindowState.Minimized
                Me.Opacity = 1
                isAllAnalysFast = True
                Application.DoEvents()
                If (taskbar IsNot Nothing) Then
                    '通知バルーン設定
                    ShowNotifyBalloon(
                        "解析完了",
                        "「通帳・レシート読取」の画像解析が完了しました。" & vbNewLine &
                        "本通知をクリックするか、タスクバーで最小化されている画面を開いてください。",
                        True,
                        False)
                    '点滅させる
                    Dim fws As New FLASHWINFO
                    ' FlashWindowEx requires cbSize to hold the structure's marshalled size before
                    ' it reads the other fields.
                    fws.cbSize = Convert.ToUInt32(System.Runtime.InteropServices.Marshal.SizeOf(fws))
                    fws.hwnd = Me.Handle
                    fws.dwFlags = &H2
                    fws.uCount = UInt32.MaxValue
                    fws.dwTimeout = 0
                    FlashWindowEx(fws)
                End If
            End If

        End If
    End Sub
#End Region

End Class
