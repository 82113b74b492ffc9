' Keeps a paged panel of thumbnail controls for the image and PDF files in a chosen folder, with
' the images loaded on a background thread. SetThumbnail lists the folder and builds one page of
' controls. Each control is registered in thumbnailGetReadyList under its lowercase path, and the
' same key is queued in thumbnailQueue. ThumbnailImageLoad drains the PDF interrupt list first and
' then the queue, and suspends itself when both are empty; SetThumbnail resumes it. The folder
' rename handler re-keys or reloads controls still waiting, and thumbnailGetReadyList is the lock
' shared by the UI, watcher and worker threads.
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiFtReceiptDataImportThumbnail
    Inherits frmZaiFwFormBase
    Implements IMessageFilter

#Region "フィールド"

    '変数記録処理中フラグ

    'ページ制御
    'プレビュー用
    'サムネイル制御

#End Region

#Region "イベント"

    ''' <summary>
    ''' ファイル名変更イベント
    ''' </summary>
    ''' <param name="source">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' 参考URL：http://www.atmarkit.co.jp/ait/articles/1712/04/news023.html
    ''' 古いファイル名から一時ファイルを生成しない場合があるため以下のようにする
    ''' 【Word】
    ''' 古：ABC.doc　⇒　1.一時ファイル「~1255984A.tmp」生成　⇒　2.「ABC.doc」削除　⇒　3.一時ファイルを「ABC.doc」へ変更
    ''' 新：      　⇒　.一時ファイル「~7765984B.tmp」生成　⇒　.一時ファイルを「ABC.doc」へ変更
    ''' 【Excel】
    ''' 古：ABC.xls　⇒　..一時ファイル「~1255984A.tmp」生成・「ABC.xls」を一時ファイルへコピー　⇒　..「ABC.xls」削除　⇒　3.一時ファイルを「ABC.xls」へ変更
    ''' 新：      　⇒　..一時ファイル「 ~7765984B.tmp」生成・「ABC.xls」を一時ファイルへコピー　⇒　..一時ファイルを「ABC.xls」へ変更
    ''' </remarks>
    Private Sub watcher_Renamed(ByVal source As Object, ByVal e As RenamedEventArgs)

        Dim tmpFileName As String
        Dim visitThumbnail As ZaiFtFintechThumbnailControl

        Try
            ' Removes the old name from the new one. For example, old "ABC.pdf" and new
            ' "ABC.pdf~1A.tmp" leave "~1A.tmp".
            tmpFileName = e.Name.Replace(e.OldName, "")

            ' A rename from a file's own name to "<name>~....tmp" is treated as its content being
            ' replaced in place. The control for the old path is then reloaded instead of
            ' re-keyed.
            If e.Name.StartsWith(e.OldName, StringComparison.Ordinal) AndAlso tmpFileName.StartsWith("~") AndAlso tmpFileName.ToUpper.EndsWith(".TMP") Then

                visitThumbnail = Nothing
                ' The lookup is locked because the worker removes entries concurrently. Only
                ' controls the worker has not yet dequeued are still in the list, so
                ' visitThumbnail stays Nothing for every other file.
                SyncLock thumbnailGetReadyList
                    thumbnailGetReadyList.TryGetValue(e.OldFullPath.ToLower, visitThumbnail)
                End SyncLock
                If visitThumbnail IsNot Nothing Then
                    ' Waits half a second on the watcher's event thread before the image is read
                    ' again.
                    Thread.Sleep(500)

                    If visitThumbnail.ImageHash IsNot Nothing Then
                        ' Builds the duplicate-list key as uppercase hex without dashes. For
                        ' example, bytes &HAB,&H01 give "AB01".
                        Dim hashKey As String = BitConverter.ToString(visitThumbnail.ImageHash).Replace("-", "")
                        ' Decrements the old content's duplicate count and drops the entry at
                        ' zero, so the old image no longer counts before the file is read again.
                        If imageDuplicationList.ContainsKey(hashKey) Then
                            imageDuplicationList(hashKey) -= 1
                            If imageDuplicationList(hashKey) = 0 Then
                                imageDuplicationList.Remove(hashKey)
                            End If
                        End If
                    End If
                    GetThumbnailImage(visitThumbnail)
                    Exit Sub

                End If
            Else
                ' For an ordinary rename, a pending control is moved to its new lowercase key, its
                ' path is updated and it is queued again. Renames of files that are not pending
                ' are ignored.
                SyncLock thumbnailGetReadyList
                    If thumbnailGetReadyList.ContainsKey(e.OldFullPath.ToLower) Then
                        visitThumbnail = thumbnailGetReadyList(e.OldFullPath.ToLower)
                        '古いキーから削除し新しいキーで登録
                        '登録と同時に取得キュー
                        visitThumbnail.ImageFullPath = e.FullPath
                        thumbnailGetReadyList.Remove(e.OldFullPath.ToLower)
                        thumbnailGetReadyList.Add(e.FullPath.ToLower, visitThumbnail)
                        ' The old key may still sit in thumbnailQueue, but the worker skips any
                        ' dequeued key that has no entry in thumbnailGetReadyList.
                        thumbnailQueue.Enqueue(e.FullPath.ToLower)
                    End If
                End SyncLock
            End If

        Catch ex As Exception
            'ログへ
            Logger.Instance.WriteLine(LogLevel.Error, "ファイル名変更イベント時エラー：{0}", ExceptionMessage(ex, String.Empty))
        End Try


    End Sub

    ''' <summary>
    ''' 画像読込イベント時、対象のイメージ表示より優先して取得する
    ''' </summary>
    ''' <param name="path">対象のイメージパス</param>
    Private Sub picZoomImage_NoImage(ByVal path As String) Handles picZoomImage.NoImage

        Try

            'イメージ割込
            SetInterrupt(path)

        Catch ex As Exception
            ' The error is logged with the path and not rethrown, so the viewer's event returns
            ' normally.
            Logger.Instance.WriteLine(LogLevel.Error, "イメージ割込準備イベント時エラー：{0}:{1}", path, ExceptionMessage(ex, String.Empty))
        End Try

    End Sub

    ''' <summary>
    ''' マウスホイール制御のためマウスホイールメッセージをフック
    ''' </summary>
    ''' <param name="m">マウスホイールメッセージ</param>
    ''' <returns>メッセージフックFLG</returns>
    Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
        'マウスポイントのハンドル取得
        'マウスホイール発生時
        'ホイールメッセージ送信
        Try
            ' &H20A is the Win32 WM_MOUSEWHEEL message.
            Const WM_MOUSEWHEEL = &H20A

            If m.Msg = WM_MOUSEWHEEL Then
                'マウスポイントの禁止タブ内にコントロールが存在する場合
                'メッセージを禁止タブ内にコントロールにPostする
                Dim p As Point = New Point(m.LParam.ToInt32)
                ' For wheel messages LParam packs the cursor's screen position, with the low word
                ' as X and the high word as Y. WindowFromPoint finds the window under the cursor.
                Dim c As IntPtr = WindowFromPoint(p)
                ' Forwards the message only when another window of this same form, matched by form
                ' Name, lies under the cursor, so the control under the mouse scrolls rather than
                ' the focused one. Returning True consumes the original message.
                If c <> IntPtr.Zero AndAlso c <> m.HWnd AndAlso FromHandle(c) IsNot Nothing AndAlso FromHandle(c).FindForm.Name = Me.Name Then
                    SendMessage(c, m.Msg, m.WParam, m.LParam)
                    Return True
                End If
            End If
            ' False lets the message run its normal course, and any exception also falls back to
            ' that.
            Return False

        Catch ex As Exception
            Return False
        End Try

    End Function

#End Region

    ''' <summary>
    ''' メッセージ処理
    ''' </summary>
    Private Sub MessageDispatch()
        Try
            Dim msg As NativeMessage

            ' PeekMessage with a last argument of 1 (PM_REMOVE) drains the thread's whole queue.
            ' Only WM_PAINT and messages at or above &H1C00 are dispatched; all other messages are
            ' removed without being dispatched.
            Do While PeekMessage(msg, 0, 0, 0, 1)
            Select Case msg.msg
                Case WM_PAINT, Is >= &H1C00
                    DispatchMessage(msg)
                End Select
            Loop
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SetFunction()

        ' The F8 folder-selection label appears only for the two path options; any other option
        ' blanks it.
        If optPath0.Checked OrElse optPath1.Checked Then
            uclBaseFunction.F8KeyText = "フォルダ指定"
        Else
            uclBaseFunction.F8KeyText = String.Empty
        End If

    End Sub

    Private Sub SetZoomImage()

        ' Does nothing until an active thumbnail exists and its image has been read, which is when
        ' ImageHash is set.
        If activeThumbnail IsNot Nothing AndAlso activeThumbnail.ImageHash IsNot Nothing Then
            'PDF
            '定形：1ページのみ
            '非定形：2ページ目以降取得
            Dim filePaths As List(Of String)
            ' A plain image, or a PDF with no page images, is shown as the file itself; otherwise
            ' the PDFImagePath list is shown.
            If activeThumbnail.PDFImagePath Is Nothing OrElse activeThumbnail.PDFImagePath.Count = 0 Then
                filePaths = New List(Of String)
                filePaths.Add(activeThumbnail.ImageFullPath)
            Else
                filePaths = activeThumbnail.PDFImagePath
            End If
            '非対象ファイルsあれば除外
            If IO.File.Exists(filePaths.Item(0)) AndAlso activeThumbnail.ImageStatus <> ZaiFw2Const.FintechThumbnailControl.Status.NonTarget Then
                If IsImageImplant Then
                    picZoomImage.IsAnalysisPositionDraw = activeThumbnail.IsAnalysisPositionDraw
                    picZoomImage.ImageFiles = filePaths
                Else
                    frmVoucherImage.IsAnalysisPositionDraw = activeThumbnail.IsAnalysisPositionDraw
                    frmVoucherImage.ImageFiles = filePaths
                End If
            Else
                If IsImageImplant Then
                    picZoomImage.ImageFiles = Nothing
                Else
                    frmVoucherImage.ImageFiles = Nothing
                End If
            End If
        End If

    End Sub

    Private Sub SetFolder()

        Dim isAction As Boolean = False

        ' Remote users for whom IsKomonsakiUser is true get JalnorexFolderDialog, which returns
        ' DirectoryPath. Everyone else gets ZaiFwOpenFolderDialog, which returns Folder. Both
        ' dialogs start at the folder of the selected option.
        If AccessController.Instance.isRemote AndAlso Me.UserContext.User.IsKomonsakiUser Then
            Using dialog As New JalnorexFolderDialog(Me.UserContext, If(optPath1.Checked, m_KomonsakiLibraryFolderPath, m_LocalFolderPath))
                If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If optPath1.Checked Then
                        ' The comparison ignores case. Choosing the same folder again keeps the
                        ' current page, while a new folder reloads through SetThumbnail(False),
                        ' which resets to page 1.
                        If m_KomonsakiLibraryFolderPath.ToLower <> dialog.DirectoryPath.ToLower Then
                            m_KomonsakiLibraryFolderPath = dialog.DirectoryPath
                            SetThumbnail(False)
                            isAction = True
                        End If
                    Else
                        If m_LocalFolderPath.ToLower <> dialog.DirectoryPath.ToLower Then
                            m_LocalFolderPath = dialog.DirectoryPath
                            SetThumbnail(False)
                            isAction = True
                        End If

                    End If
                End If

            End Using
        Else
            Using openFolderDialog As New ZaiFwOpenFolderDialog()
                openFolderDialog.InitialFolder = If(optPath1.Checked, m_KomonsakiLibraryFolderPath, m_LocalFolderPath)
                If openFolderDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If optPath1.Checked Then
                        If m_KomonsakiLibraryFolderPath.ToLower <> openFolderDialog.Folder.ToLower Then
                            m_KomonsakiLibraryFolderPath = openFolderDialog.Folder
                            SetThumbnail(False)
                            isAction = True
                        End If
                    Else
                        If m_LocalFolderPath.ToLower <> openFolderDialog.Folder.ToLower Then
                            m_LocalFolderPath = openFolderDialog.Folder
                            SetThumbnail(False)
                            isAction = True
                        End If

                    End If
                End If

            End Using

        End If

        ' Focus after a reload goes to the first thumbnail's checkbox, then the combo box, then
        ' the all-analysis checkbox, then the folder panel.
        If isAction Then
            If pnlThumbnail.Controls.Count <> 0 Then
                Me.ActiveControl = CType(pnlThumbnail.Controls(0), ZaiFtFintechThumbnailControl).chkAnalyze
            ElseIf cboAiteKamoku.Enabled Then
                Me.ActiveControl = cboAiteKamoku
            ElseIf chkAllAnalys.Enabled Then
                Me.ActiveControl = chkAllAnalys
            Else
                Me.ActiveControl = pnlFolder
            End If
        End If

    End Sub

    Private Function AbortImageThumbnail() As Boolean
        ' Raises the abort flag and polls 51 times at 100 ms (about 5.1 s) while pumping messages.
        ' It returns True only if the worker still has not suspended; if it was already suspended
        ' or suspends in time, it returns False.
        If threadImageThumbnail.ThreadState <> ThreadState.Suspended Then
            isImageThumbnailLoopAbort = True
            Dim waitCnt As Integer = 0
            Do Until threadImageThumbnail.ThreadState = ThreadState.Suspended OrElse waitCnt > 50
                Thread.Sleep(100)
                Application.DoEvents()
                waitCnt += 1
            Loop
            If threadImageThumbnail.ThreadState <> ThreadState.Suspended Then
                Return True
            End If
        End If

        Return False

    End Function

    Private Sub SetThumbnail(ByVal isPageMove As Boolean, Optional isFowad As Boolean = False)

        Dim dirPath As String = String.Empty
        Try
            ClearThmbnail()

            ' Empties the viewer and rewinds it to page 1 before the panel is rebuilt.
            If IsImageImplant Then
                picZoomImage.ImageFiles = Nothing
                picZoomImage.Page = 1
                picZoomImage.Refresh()
            Else
                frmVoucherImage.ImageFiles = Nothing
                frmVoucherImage.Page = 1
                frmVoucherImage.Refresh()
            End If

            'フォルダ監視停止（リネーム対策）
            RemoveFolderWatch()

            ' The watcher was stopped above so renames cannot touch the lists while they are
            ' rebuilt. The outer Finally restarts it for any chosen folder, even if listing fails.
            If optPath1.Checked Then
                'イメージフォルダ
                dirPath = m_KomonsakiLibraryFolderPath
            Else
                dirPath = m_LocalFolderPath
            End If

            ' Scrolling is switched off and room for a scrollbar is reserved while controls are
            ' added; the inner Finally restores both.
            pnlThumbnail.AutoScroll = False

            With pnlThumbnail
                .Padding = New Padding(0, 0, SystemInformation.VerticalScrollBarWidth, 0)
            End With

            Try

                'フォルダ内のすべてのイメージファイルを取得する
                Dim filesquery As IEnumerable(Of String)
                Dim files As New List(Of String)

                ' Each pattern is searched separately, and Contains prevents double entries. A
                ' three-letter pattern such as "*.tif" also matches ".tiff", so "a.tiff" is found
                ' twice.
                For Each extension As String In {"*.jpeg", "*.jpg", "*.bmp", "*.png", "*.tiff", "*.tif", "*.gif", "*.pdf"}
                    For Each file As String In System.IO.Directory.GetFiles(dirPath, extension)
                        If files.Contains(file) = False Then
                            files.Add(file)
                        End If
                    Next
                Next

                'ファイル名でソート
                filesquery = From fi In files Order By fi.ToString

                'サムネイル追加
                'ちらつき防止
                pnlThumbnail.SuspendLayout()

                'ページ移動した場合、前項移動前にセット
                If isPageMove Then
                    ' On a page move past page 1, a backward page-move control goes first. A fresh
                    ' load resets to page 1 and clears the saved analysis selections.
                    If imagePage <> 1 Then
                        AddThumbnailPageMoveControl(False)
                    End If
                Else
                    imagePage = 1
                    imageAnalysisInstructData.Clear()
                    imageAnalysisNumber.Clear()
                End If

                'アップされているファイル数分ループ（１ページ分）
                For ikey As Integer = (imagePage - 1) * imagePageMaxCount To (imagePage * imagePageMaxCount) - 1
                    If filesquery.Count - 1 < ikey Then
                        Exit For
                    End If
                    AddThumbnailControl(filesquery(ikey), Nothing)
                Next

                'ページ移動ボタンのセット
                If filesquery.Count - 1 > (imagePage * imagePageMaxCount) - 1 Then
                    ' A forward control is added only when files remain. For example, 45 files
                    ' with max 20 on page 2 gives 44 > 39.
                    AddThumbnailPageMoveControl(True)
                End If

                pnlThumbnail.ResumeLayout()

            Finally
                pnlThumbnail.ResumeLayout()

                pnlThumbnail.AutoScroll = True

                With pnlThumbnail
                    .Padding = New Padding(0, 0, 0, 0)
                End With
            End Try

            If isPageMove Then
                If pnlThumbnail.Controls.Count <> 0 Then
                    ' Page-move controls are the same control type, so the cast holds. Moving
                    ' forward focuses the first control, and moving back focuses the last one.
                    If isFowad Then
                        Me.ActiveControl = CType(pnlThumbnail.Controls(0), ZaiFtFintechThumbnailControl).chkAnalyze
                    Else
                        Me.ActiveControl = CType(pnlThumbnail.Controls(pnlThumbnail.Controls.Count - 1), ZaiFtFintechThumbnailControl).chkAnalyze
                    End If
                ElseIf cboAiteKamoku.Enabled Then
                    Me.ActiveControl = cboAiteKamoku
                Else
                    Me.ActiveControl = pnlFolder
                End If
            Else
                If pnlThumbnail.Controls.Count <> 0 Then
                    Me.ActiveControl = CType(pnlThumbnail.Controls(0), ZaiFtFintechThumbnailControl).chkAnalyze
                ElseIf cboAiteKamoku.Enabled Then
                    Me.ActiveControl = cboAiteKamoku
                Else
                    Me.ActiveControl = pnlFolder
                End If

            End If

            'コントロール生成処理スレッド開始
            If threadImageThumbnail.ThreadState = ThreadState.Suspended Then
                ' The worker is resumed only if it has suspended itself, so it picks up the keys
                ' just queued.
                threadImageThumbnail.Resume()
            End If
        Finally

            'フォルダ監視開始
            If dirPath <> String.Empty Then
                SetFolderWatch(dirPath)
            End If
        End Try

    End Sub

    Private Sub AddThumbnailPageMoveControl(ByVal isFoward As Boolean)

        ' A page-move control has an empty path and is never put in thumbnailGetReadyList, so the
        ' worker never loads an image for it.
        Dim pageMove As New ZaiFtFintechThumbnailControl
        pageMove.ImageFullPath = String.Empty
        pageMove.FormPostInfoData = Nothing
        pageMove.IsPageMoveMode = True
        pageMove.PageMoveValue = imagePageMaxCount
        pageMove.IsFoward = isFoward

        ' ControlNo is the control's 1-based position in the panel.
        pageMove.ControlNo = pnlThumbnail.Controls.Count + 1

        pageMove.FixGuide = uclBaseFixGuide
        pageMove.FixGuideText = fixGuideThumbnailMovePageText
        AddHandler pageMove.FocusEvent, AddressOf ImageFocusEvent

        AddHandler pageMove.PageMove, AddressOf Me.PageMove

        Me.pnlThumbnail.Controls.Add(pageMove)

    End Sub

    Private Sub AddThumbnailControl(ByVal imagePath As String, ByVal formPostInfodata As ZaiFwFintechFormPostFile)

        Dim thumbnail As New ZaiFtFintechThumbnailControl

        'イメージフレーム作成
        thumbnail.ImageFullPath = imagePath
        thumbnail.FormPostInfoData = formPostInfodata
        thumbnail.IsPageMoveMode = False
        'コントロールNo入力の場合
        thumbnail.ControlNo = pnlThumbnail.Controls.Count + 1

        thumbnail.FixGuide = uclBaseFixGuide
        thumbnail.FixGuideText = fixGuideThumbnailText

        AddHandler thumbnail.FocusEvent, AddressOf ImageFocusEvent
        AddHandler thumbnail.CheckEvent, AddressOf ImageCheckEvent
        AddHandler thumbnail.UnCheckEvent, AddressOf ImageUnCheckEvent

        Me.pnlThumbnail.Controls.Add(thumbnail)

        '戻るによる分析済データの場合、チェック情報を反映する
        If imageAnalysisInstructData.ContainsKey(thumbnail.ImageFullPath) Then
            ' Paths kept in imageAnalysisInstructData survive page moves and are shown checked
            ' again. SelectionOrder is the path's index in imageAnalysisNumber, so the third path
            ' selected gets 2.
            Dim analysisInstructData As ZaiFw2FintechAnalysisInstructData = imageAnalysisInstructData(thumbnail.ImageFullPath)

            'チェックON
            thumbnail.SelectionOrder = imageAnalysisNumber.IndexOf(thumbnail.ImageFullPath)

            ' Both flags stay raised while the saved check is reapplied. IsNotSetSeizo is lowered
            ' right after IsSeizo is restored, and IsNotCheckedCallBack is lowered last.
            thumbnail.IsNotCheckedCallBack = True
            thumbnail.IsNotSetSeizo = True

            'チェック状態のセット
            thumbnail.Checked = True


            '製造権限
            thumbnail.IsSeizo = analysisInstructData.isSeizo
            thumbnail.IsNotSetSeizo = False

            thumbnail.IsNotCheckedCallBack = False
        Else
            ' -1 marks a thumbnail with no saved selection.
            thumbnail.SelectionOrder = -1
        End If

        SyncLock thumbnailGetReadyList
            ' The key is lowercased to match the lookups made by the rename handler and the
            ' worker.
            thumbnailGetReadyList.Add(thumbnail.ImageFullPath.ToLower, thumbnail)
            thumbnailQueue.Enqueue(thumbnail.ImageFullPath.ToLower)
        End SyncLock

    End Sub

    Private Sub ThumbnailImageLoad()

        '何もしないが一度しないと例外
        System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP", False)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("ja-JP", False)
        ' Each pass drains the queues until they are empty or an exit or abort is requested. The
        ' Finally then suspends this thread until SetThumbnail resumes it.
        While isImageThumbnailLoopExit = False

            Try

                While thumbnailQueue.Count <> 0 OrElse pdfConvInterrupt.Count <> 0

                    If isImageThumbnailLoopExit Then
                        Exit While
                    End If

                    If isImageThumbnailLoopAbort Then
                        Exit While
                    End If

                    'PDF割込処理
                    If pdfConvInterrupt.Count <> 0 Then
                        ' Pending PDF interrupts take priority, and each one converts its PDF with
                        ' page arguments 2 and -1.
                        Dim result As ZaiFwFintechUILogic.ExportPDFToImagesResult = Nothing
                        Dim key As String = String.Empty
                        Try

                            key = pdfConvInterrupt.Item(0)
                            SyncLock pdfConvInterrupt
                                pdfConvInterrupt.RemoveAt(0)
                            End SyncLock
                            result = fintechUILogic.ExportPDFToRengeImages(key, WorkPath, 2, -1, PDF_DPI)
                            SyncLock thumbnailGetReadyList
                                ' Removing the key from the ready list makes any later dequeue of
                                ' the same key a skip. Leaving the SyncLock through Continue While
                                ' still releases the lock.
                                thumbnailGetReadyList.Remove(key.ToLower)
                                Continue While
                            End SyncLock
                        Catch ex As IOException
                            ' Only IOException is handled here. Any other exception reaches the
                            ' outer Catch, which ends the pass and suspends the thread.
                            Logger.Instance.WriteLine(LogLevel.Error, "PDF割込イメージ変換時エラー:{0}:{1}", key, ExceptionMessage(ex, String.Empty))
                            Continue While
                        End Try
                    End If

                    Dim key1 As String = String.Empty
                    Dim visitThumbnail As ZaiFtFintechThumbnailControl = Nothing
                    SyncLock thumbnailGetReadyList
                        ' The queue and dictionary are read under the same lock the UI thread
                        ' holds when adding to them. Keys with no ready-list entry have been
                        ' renamed, interrupted or already taken, and are skipped.
                        If thumbnailQueue.Count = 0 Then
                            Continue While
                        End If
                        key1 = thumbnailQueue.Dequeue()
                        If thumbnailGetReadyList.TryGetValue(key1, visitThumbnail) = False Then
                            Continue While
                        End If
                        thumbnailGetReadyList.Remove(key1)
                    End SyncLock


                    ' A key whose entry holds no control has its PDF converted with the same page
                    ' arguments as an interrupt.
                    If visitThumbnail Is Nothing Then
                        Dim result As ZaiFwFintechUILogic.ExportPDFToImagesResult = Nothing
                        Try
                            result = fintechUILogic.ExportPDFToRengeImages(key1, WorkPath, 2, -1, PDF_DPI)
                        Catch ex As IOException
                            Logger.Instance.WriteLine(LogLevel.Error, "PDF 2ページ目以降イメージ変換時エラー:{0}:{1}", key1, ExceptionMessage(ex, String.Empty))
                        End Try
                        Continue While
                    End If

                    ' Loads only controls that are not yet hashed and not destroyed. An empty or
                    ' missing path clears the thumbnail instead of reading it.
                    If visitThumbnail.ImageHash Is Nothing AndAlso visitThumbnail.IsDestroyControl = False Then

                        If visitThumbnail.ImageFullPath = String.Empty OrElse IO.File.Exists(visitThumbnail.ImageFullPath) = False Then
                            visitThumbnail.ThumbnailImage = Nothing
                        Else
                            GetThumbnailImage(visitThumbnail)
                        End If

                    End If

                End While

            Catch ex As Exception
                Logger.Instance.WriteLine(LogLevel.Error, "サムネイル画像取得時エラー:{0}", ExceptionMessage(ex, String.Empty))
            Finally
                ' Clears the abort flag so that the next resume processes the queue again.
                isImageThumbnailLoopAbort = False

                If Not isImageThumbnailLoopExit Then
                    ' Suspends the thread unless exit was requested. This Suspended state is what
                    ' AbortImageThumbnail and SetThumbnail check for.
                    threadImageThumbnail.Suspend()
                End If

                GC.Collect()
            End Try
        End While

    End Sub

End Class
