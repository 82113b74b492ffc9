' Builds each receipt image's thumbnail and keeps the form's per-image bookkeeping.
' GetThumbnailImage reads the file and, for a PDF, renders its first page and prepares split files
' in WorkPath. It hashes the original bytes, recompresses oversized non-PDF images to JPEG and
' passes the thumbnail and hash to SetThumbnailContorlImage. That method moves to the control's
' thread, sets the status from matching extension rows and counts duplicate hashes in
' imageDuplicationList. AddMemoryCheckedThumbnail turns checked controls into analysis
' reservations, in selection order, through SetReserveImageConvert and UnsetReserveImageConvert,
' and can lock each file; ClearThmbnail resets the queues, duplicate counts and controls.
Partial Class frmZaiFtReceiptDataImportThumbnail
    Inherits Zai.Fw.UI.frmZaiFwFormBase
    Implements System.Windows.Forms.IMessageFilter

    ''' <summary>
    ''' 証憑画像のサムネイル取得
    ''' </summary>
    ''' <param name="obj"></param>
    ''' <remarks></remarks>
    Private Sub GetThumbnailImage(ByVal obj As ZaiFtFintechThumbnailControl)

        ' Declared outside the Try so both Catch blocks can log it; it stays empty if the failure
        ' happens before the path is read.
        Dim imagePath As String = String.Empty
        Try

            '証憑イメージ情報設定
            Dim imageData As System.Drawing.Image = Nothing


            'PDFの場合、先頭1ページを画像化（編集用）
            If IO.Path.GetExtension(obj.ImageFullPath).ToLower = ".pdf" Then
                ' Only the PDF branch sets this result; for other files PDFImagePath and
                ' PDFSplitFiles are left as the control already has them.
                Dim pdfImageResult As Zai.Fw.UI.ZaiFwFintechUILogic.ExportPDFToImagesResult = Nothing
                Try
                    ' The rendered page files are written under WorkPath at PDF_DPI; a ReturnCode
                    ' of 0 is the only case that queues the path and fills the split data further
                    ' down.
                    pdfImageResult = Me.fintechUILogic.ExportPDFTopImage(obj.ImageFullPath, WorkPath, PDF_DPI)
                    If pdfImageResult.ReturnCode = 0 Then
                        ' The lowercased full path goes into both thumbnailGetReadyList and
                        ' thumbnailQueue under the same lock, so both collections change together;
                        ' ClearThmbnail empties them under that lock too.
                        SyncLock thumbnailGetReadyList
                            Me.thumbnailGetReadyList.Add(obj.ImageFullPath.ToLower, Nothing)
                            Me.thumbnailQueue.Enqueue(obj.ImageFullPath.ToLower)
                        End SyncLock
                    End If
                Catch ex As System.IO.IOException
                    ' The low 16 bits of the exception's HRESULT are kept; codes 32 and 33 mark
                    ' the thumbnail as locked instead of raising.
                    Dim errorCode As Integer = System.Runtime.InteropServices.Marshal.GetHRForException(ex) And 65535
                    If errorCode = 32 OrElse errorCode = 33 Then
                        ' If the exit or abort flag has been set in the meantime, the method
                        ' returns without touching the control.
                        If Me.isImageThumbnailLoopExit = True Then
                            Return
                        End If
                        If Me.isImageThumbnailLoopAbort = True Then
                            Return
                        End If
                        ' A one-byte hash array is the marker for "no usable hash":
                        ' SetThumbnailContorlImage skips duplicate counting and status lookup when
                        ' the length is 1.
                        Me.SetThumbnailContorlImage(obj, False, True, Nothing, New Byte() {0})
                        Return
                    End If
                    ' Any other IO error goes to the outer handler, which logs it and shows an
                    ' empty thumbnail.
                    Throw
                End Try

                ' The exit and abort flags are rechecked after each expensive step, so a
                ' cancellation stops the work before the next step and leaves the control
                ' unchanged.
                If Me.isImageThumbnailLoopExit = True Then
                    Return
                End If
                If Me.isImageThumbnailLoopAbort = True Then
                    Return
                End If

                If pdfImageResult.ReturnCode = 0 Then
                    obj.PDFImagePath = pdfImageResult.ReturnFileName

                    ' PDFファイルの容量が分割の最大サイズを超える場合は最大サイズの一部で分割する
                    Dim wk_PDFFileInfo As New System.IO.FileInfo(obj.ImageFullPath)
                    ' Splitting is used when the PDF is larger than imageFileMaxSize or when more
                    ' than 19 page images were exported. For example, a small 25-page file is
                    ' split, while a small 10-page file is only copied.
                    If wk_PDFFileInfo.Length > imageFileMaxSize OrElse pdfImageResult.ReturnFileName.Count > 19 Then
                        ' Each split piece is limited by imageFileMaxSize and pdfMaxPage.
                        obj.PDFSplitFiles = Me.fintechUILogic.PDFFileSplitBySizeLimit(obj.ImageFullPath, WorkPath, imageFileMaxSize, pdfMaxPage)
                    Else
                        ' 分割不要時は分割情報を作っていなかったため作成する
                        Dim splitedFilePath As String = System.IO.Path.Combine(WorkPath, System.IO.Path.GetFileName(obj.ImageFullPath))
                        ' The copy overwrites any file of the same name already in WorkPath, so
                        ' importing the same file name twice reuses one working copy.
                        System.IO.File.Copy(obj.ImageFullPath, splitedFilePath, True)
                        Dim splitedPDFFiles As New List(Of Zai.Fw.Data.ZaiFwFintechSplitPageData)
                        ' An empty pages list is what the unsplit case stores; the only entry is
                        ' the whole copied file.
                        splitedPDFFiles.Add(New Zai.Fw.Data.ZaiFwFintechSplitPageData With {.FileName = splitedFilePath,
                                                                                            .pages = New List(Of Integer)})
                        obj.PDFSplitFiles = splitedPDFFiles
                    End If
                End If
            End If

            If Me.isImageThumbnailLoopExit = True Then
                Return
            End If
            If Me.isImageThumbnailLoopAbort = True Then
                Return
            End If

            ' From here on the original file, not the rendered page, is what gets hashed.
            imagePath = obj.ImageFullPath
            Dim buff() As Byte = Nothing
            ''2015/11/19 CHANGE START
            '証憑用のイメージでサムネイル、イメージ情報取得
            For i As Integer = 0 To 5
                Try
                    ' Up to six reads are tried (i from 0 to 5), with 200 ms between attempts for
                    ' IO errors other than 32 and 33.
                    buff = System.IO.File.ReadAllBytes(imagePath)
                    Exit For
                Catch ex As System.IO.IOException
                    Dim errorCode As Integer = System.Runtime.InteropServices.Marshal.GetHRForException(ex) And 65535
                    If errorCode = 32 OrElse errorCode = 33 Then
                        If Me.isImageThumbnailLoopExit = True Then
                            Return
                        End If
                        If Me.isImageThumbnailLoopAbort = True Then
                            Return
                        End If
                        ' A locked file gives up at once without retrying, using the same one-byte
                        ' marker as the PDF branch.
                        Me.SetThumbnailContorlImage(obj, False, True, Nothing, New Byte() {0})
                        Return
                    Else
                        System.Threading.Thread.Sleep(200)
                    End If
                Catch ex As Exception
                    Throw
                End Try
            Next
            ''2015/11/19 CHANGE END

            If Me.isImageThumbnailLoopExit = True Then
                Return
            End If
            If Me.isImageThumbnailLoopAbort = True Then
                Return
            End If

            '2015/11/13 CHANGE START 画像の重複判定をサムネイル取得時から変更
            Dim imageHashValue() As Byte = sha256.ComputeHash(buff)
            '2015/11/13 CHANGE END
            If obj.PDFImagePath IsNot Nothing AndAlso obj.PDFImagePath.Count > 0 Then

                ' For a PDF the decoded image comes from the first rendered page, while the hash
                ' computed above still comes from the original PDF bytes.
                buff = System.IO.File.ReadAllBytes(obj.PDFImagePath(0))
            End If
            Using imageStream As New System.IO.MemoryStream(buff)
                ' GetExifInfoReflectionImage is applied to the decoded bitmap, and the result is
                ' the source of the thumbnail below.
                imageData = Zai.Fw.UI.ZaiFwUIUtil.GetExifInfoReflectionImage(New System.Drawing.Bitmap(imageStream))
            End Using
            ' This length belongs to whatever buff now holds, which is the page image for a PDF;
            ' the compression step below skips PDFs anyway.
            Dim imagesize As Integer = buff.Length

            '2015/09/28 ADD START
            If GC.GetTotalMemory(False) > 419430400L Then
                GC.Collect()
            End If
            '2015/09/28 ADD END

            If Me.isImageThumbnailLoopExit = True Then
                Return
            End If
            If Me.isImageThumbnailLoopAbort = True Then
                Return
            End If

            Dim isSizeOver As Boolean = False
            Dim isResized As Boolean = False

            '2014/12/11 ADD START
            '画像サイズが制限値を超える場合、画像を圧縮
            If imagesize > Me.imageFileMaxSize AndAlso IO.Path.GetExtension(obj.ImageFullPath).ToLower <> ".pdf" Then

                ' A GUID file name keeps each recompressed image unique in WorkPath.
                Dim resizeImagePath As String = System.IO.Path.Combine(WorkPath, Guid.NewGuid.ToString & ".jpg") '2015/12/17 CHANGE

                ' JPEG files are not re-encoded here; their own path is checked against the size
                ' limit below.
                If IO.Path.GetExtension(obj.ImageFullPath).ToLower <> ".jpeg" AndAlso IO.Path.GetExtension(obj.ImageFullPath).ToLower <> ".jpg" Then
                    'jpg以外のファイルはjpegに変換
                    Dim wk_image As System.Drawing.Image = Zai.Fw.UI.ZaiFwUIUtil.GetExifInfoReflectionImage(imagePath)
                    ' Drawing onto a new bitmap cleared to white gives transparent areas a white
                    ' background before JPEG encoding. The property items are copied so that the
                    ' metadata survives the re-encode.
                    Dim CopiedBit As System.Drawing.Bitmap = New Bitmap(wk_image.Width, wk_image.Height)
                    Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(CopiedBit)
                    g.Clear(Color.White)

                    g.DrawImage(wk_image, New Rectangle(0, 0, CopiedBit.Width, CopiedBit.Height))
                    For Each p As System.Drawing.Imaging.PropertyItem In wk_image.PropertyItems
                        CopiedBit.SetPropertyItem(p)
                    Next

                    CopiedBit.Save(resizeImagePath, System.Drawing.Imaging.ImageFormat.Jpeg)

                    g.Dispose()
                    g = Nothing
                    wk_image.Dispose()
                    wk_image = Nothing
                    CopiedBit.Dispose()
                    CopiedBit = Nothing

                    ' Once an image is resized, PDFImagePath points at the JPEG, and the later
                    ' block that copies the original into WorkPath is skipped.
                    obj.PDFImagePath = New List(Of String) From {resizeImagePath}
                    isResized = True


                Else
                    ' A JPEG keeps its original path, so the next size check measures the original
                    ' file.
                    resizeImagePath = imagePath
                End If

                Dim wk_Info As New System.IO.FileInfo(resizeImagePath)
                ' Pixel scaling happens only when the JPEG (converted or original) is still larger
                ' than imageFileMaxSize.
                If wk_Info.Length > Me.imageFileMaxSize Then

                    ' Dimensions are read again from the original file, not from the converted
                    ' JPEG.
                    Dim wk_rect As System.Drawing.Image = Zai.Fw.UI.ZaiFwUIUtil.GetExifInfoReflectionImage(imagePath)
                    Dim BrobRectMax As Integer = System.Math.Max(wk_rect.Width, wk_rect.Height) '元画像の大きい方を取得

                    ' If the longer side does not exceed serverUpImageMaxSize, the image stays as
                    ' it is and isSizeOver remains False even though the file is over the byte
                    ' limit.
                    If BrobRectMax > Me.serverUpImageMaxSize Then

                        '色選択画面のサムネイル用にExif情報が書き込まれている画像を生成する
                        Dim resizeratio As Double = 2048 / BrobRectMax
                        Dim CopiedBit As System.Drawing.Bitmap = New Bitmap(CInt(wk_rect.Width * resizeratio), CInt(wk_rect.Height * resizeratio)) ' 描画先とするImageオブジェクトを作成する
                        Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(CopiedBit) 'ImageオブジェクトのGraphicsオブジェクトを作成する
                        g.Clear(Color.White)
                        '描画に必要な各種の値を設定する
                        g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBilinear
                        g.DrawImage(wk_rect, New Rectangle(0, 0, CopiedBit.Width, CopiedBit.Height))
                        ' A new GUID path is used, so an earlier converted JPEG is left in
                        ' WorkPath but is no longer referenced by PDFImagePath.
                        resizeImagePath = System.IO.Path.Combine(WorkPath, Guid.NewGuid.ToString & ".jpg") '2015/12/17 CHANGE
                        For Each p As System.Drawing.Imaging.PropertyItem In wk_rect.PropertyItems
                            CopiedBit.SetPropertyItem(p)
                        Next

                        CopiedBit.Save(resizeImagePath, System.Drawing.Imaging.ImageFormat.Jpeg)
                        g.Dispose()
                        g = Nothing
                        CopiedBit.Dispose()
                        CopiedBit = Nothing

                        obj.PDFImagePath = New List(Of String) From {resizeImagePath} '2017/02/23 CHANGE PDFImagePathはPDFの時に先頭ページのイメージ格納パスである、ZaiFwFintechUILogic.CreateAnalysisDataでPDFImagePath(0)を参照している
                        isResized = True

                        wk_Info = New System.IO.FileInfo(resizeImagePath)
                        ' isSizeOver is set only when even the scaled JPEG is over
                        ' imageFileMaxSize; this flag becomes IsImageSizeOver on the control.
                        If wk_Info.Length > Me.imageFileMaxSize Then
                            isSizeOver = True
                        End If
                    End If
                    wk_rect.Dispose()
                End If
            End If
            '2014/12/11 ADD END

            If Me.isImageThumbnailLoopExit = True Then
                Return
            End If
            If Me.isImageThumbnailLoopAbort = True Then
                Return
            End If

            'PDFの場合、PDF画像抽出の元ファイルを保存する
            If (obj.PDFSplitFiles Is Nothing OrElse obj.PDFSplitFiles.Count = 0) AndAlso Not isResized Then
                '2016/01/26 ADD START
                ' PDFの画像変換元となるオリジナルファイルのパスがPdfImagePathとファイル名による差し替えでnullになっているため作るよう変更した
                Dim newFilePath As String = System.IO.Path.Combine(WorkPath, System.IO.Path.GetFileName(imagePath))

                ' This runs when neither split information nor a resized image exists. The
                ' bytes read above are written under the original file name in WorkPath, and
                ' PDFImagePath ends up pointing at this copy.
                System.IO.File.WriteAllBytes(newFilePath, buff)
                obj.PDFImagePath = New List(Of String) From {newFilePath}
            End If

            '2015/04/07 ADD START サムネイル化で不要な画像イメージを破棄
            'Dispose例外が例外となるのを防ぐためDisposeを取り止めてGCが呼ばれるGC.Collect()を実行
            buff = Nothing

            '2015/10/13 CHANGE START メモリーリーク低減
            If GC.GetTotalMemory(False) > 419430400L Then
                GC.Collect()
            End If
            '2015/10/13 CHANGE END

            If Me.isImageThumbnailLoopExit = True Then
                Return
            End If
            If Me.isImageThumbnailLoopAbort = True Then
                Return
            End If

            ' The smaller of the two ratios is used so the thumbnail fits both bounds. For
            ' example, a 1000×2000 image in a 100×100 box gives ratios of 0.1 and 0.05, so it is
            ' scaled by 0.05 to 50×100.
            Dim XRate As Double = thumbnailImageWidth / imageData.Width
            Dim YRate As Double = thumbnailImageHeight / imageData.Height
            Dim wkRate As Double = If(XRate < YRate, XRate, YRate)

            ' This call carries the real SHA hash, and only calls with a hash longer than one byte
            ' update the duplicate counts and the status.
            Me.SetThumbnailContorlImage(obj, isSizeOver, False, imageData.GetThumbnailImage(CInt(imageData.Width * wkRate), CInt(imageData.Height * wkRate), AddressOf dummy, IntPtr.Zero), imageHashValue)
            imageData.Dispose()
            imageData = Nothing
        Catch ex As OutOfMemoryException
            ' GDI+ raises OutOfMemoryException for image data it cannot decode, so this case is
            ' logged as a damaged image. Either failure leaves the control with no image and the
            ' one-byte marker hash.
            Framework.Library.Logger.Instance.WriteLine(Framework.Library.LogLevel.Warning, "画像取得時エラー(画像破損)[{0}]:{1}", imagePath, ExceptionMessage(ex, String.Empty))
            Me.SetThumbnailContorlImage(obj, False, False, Nothing, New Byte() {0})
            Return
        Catch ex As Exception
            Framework.Library.Logger.Instance.WriteLine(Framework.Library.LogLevel.Warning, "画像取得時エラー[{0}]:{1}", imagePath, ExceptionMessage(ex, String.Empty))
            Me.SetThumbnailContorlImage(obj, False, False, Nothing, New Byte() {0})
        End Try
    End Sub

    ''' <summary>
    ''' Image.GetThumbnailImage requires a callback of this shape; this one always returns False.
    ''' </summary>
    Private Function dummy() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' サムネイルオブジェクトにイメージ情報をセットする
    ''' </summary>
    ''' <param name="obj"></param>
    ''' <param name="isOverSize"></param>
    ''' <param name="isLock"></param>
    ''' <param name="img"></param>
    ''' <remarks></remarks>
    Private Sub SetThumbnailContorlImage(ByVal obj As ZaiFtFintechThumbnailControl, ByVal isOverSize As Boolean, ByVal isLock As Boolean, ByVal img As System.Drawing.Image, ByVal imageHashValue As Byte())

        ' A control that is Nothing is ignored rather than raising.
        If obj Is Nothing Then
            Return
        End If
        If obj.InvokeRequired Then
            ' When called from a worker thread, the same arguments go through
            ' thumbnailContorlImageDelegate with Invoke, which blocks until the control's thread
            ' has run it.
            obj.Invoke(thumbnailContorlImageDelegate, obj, isOverSize, isLock, img, imageHashValue)
        Else
            Try
                ' The hash and image are stored even in the locked case, so a locked control holds
                ' the one-byte marker as its ImageHash.
                obj.ImageHash = imageHashValue

                obj.ThumbnailImage = img
                '2014/12/11 ADD START
                obj.IsImageSizeOver = isOverSize
                '2014/12/11 ADD END
                If isLock Then
                    ' In the locked case the status is set and the hash-based work below is
                    ' skipped.
                    obj.ImageStatus = Zai.Fw2.Data.ZaiFw2Const.FintechThumbnailControl.Status.Lock

                Else
                    ' A Nothing hash or the one-byte failure marker leaves the status and the
                    ' duplicate flag unchanged.
                    If imageHashValue IsNot Nothing AndAlso
                        imageHashValue.Length <> 1 Then
                        ' The first extension row whose stored ImageHash matches byte for byte
                        ' decides the status: ImageType "4" or "3" gives Kaiten, any other type
                        ' gives Analysis, and no match leaves the status as it is.
                        Dim isImageKaiten As Zai.Fw.Data.ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = (ReceiptImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.FirstOrDefault(Function(dr) Not dr.IsImageHashNull AndAlso dr.ImageHash.SequenceEqual(imageHashValue)))
                        If isImageKaiten IsNot Nothing Then
                            If isImageKaiten.ImageType = "4" OrElse isImageKaiten.ImageType = "3" Then
                                obj.ImageStatus = Zai.Fw2.Data.ZaiFw2Const.FintechThumbnailControl.Status.Kaiten
                            Else
                                obj.ImageStatus = Zai.Fw2.Data.ZaiFw2Const.FintechThumbnailControl.Status.Analysis
                            End If
                        End If

                        ' The hash becomes an uppercase hex string without dashes and serves as
                        ' the duplicate-count key.
                        Dim hash As String = BitConverter.ToString(imageHashValue).Replace("-", "")
                        ' The first control with a given hash gets count 1 and is not flagged.
                        ' Every later one increments the count and is flagged, so only the second
                        ' and later copies show as duplicates.
                        If imageDuplicationList.ContainsKey(hash) Then
                            imageDuplicationList(hash) += 1
                            obj.IsImageDuplication = True
                        Else
                            obj.IsImageDuplication = False
                            imageDuplicationList.Add(hash, 1)
                        End If

                        ' The zoom view is refreshed only when this visible control is the active
                        ' thumbnail.
                        If obj.Visible Then
                            If activeThumbnail IsNot Nothing Then
                                If activeThumbnail Is obj Then
                                    Call SetZoomImage()
                                End If
                            End If
                        End If

                    End If
                End If
            Catch ex As Exception
                Throw
            End Try
        End If
    End Sub
    ''' <summary>
    ''' サムネイルクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearThmbnail()
        Try
            Me.pnlThumbnail.SuspendLayout()

            MultSelectClear()
            ' pdfConvInterrupt and the thumbnail queue/ready list are each cleared under their own
            ' locks, because worker threads use them.
            SyncLock pdfConvInterrupt
                pdfConvInterrupt.Clear()
            End SyncLock
            SyncLock thumbnailGetReadyList
                thumbnailQueue.Clear()
                thumbnailGetReadyList.Clear()
            End SyncLock
            '2015/03/04 ADD 画像重複リストクリア
            imageDuplicationList.Clear()

            Dim i As Integer
            ' The loop walks backwards because each Remove shifts the indexes of the controls
            ' after it.
            For i = Me.pnlThumbnail.Controls.Count - 1 To 0 Step -1

                If TypeOf Me.pnlThumbnail.Controls(i) Is ZaiFtFintechThumbnailControl Then
                    Dim tmp As ZaiFtFintechThumbnailControl = DirectCast(Me.pnlThumbnail.Controls(i), ZaiFtFintechThumbnailControl)
                    ' Handlers are detached before Dispose so the removed control no longer calls
                    ' back into this form.
                    Me.pnlThumbnail.Controls.Remove(tmp)
                    RemoveHandler tmp.FocusEvent, AddressOf ImageFocusEvent
                    RemoveHandler tmp.CheckEvent, AddressOf ImageCheckEvent
                    RemoveHandler tmp.UnCheckEvent, AddressOf ImageUnCheckEvent
                    tmp.Dispose()
                    tmp = Nothing
                End If
            Next
            ' Reset after the loop so no reference remains to a disposed control.
            activeThumbnail = Nothing
        Catch ex As Exception
            Throw
        Finally
            Me.pnlThumbnail.ResumeLayout()
        End Try

    End Sub
    ''' <summary>
    ''' フォーカス取得イメージコントロール次コントロールクリック
    ''' </summary>
    ''' <param name="controlNo"></param>
    ''' <remarks></remarks>
    Private Sub SetFocusNextThumbnailControl(ByVal controlNo As Integer)

        ' Controls are found by the name "C_" plus a number, so this relies on thumbnails being
        ' named C_1 through C_n, where n is the panel's control count.
        Dim isFocusSet As Boolean = False
        ' The forward search starts after controlNo and gives focus to the chkAnalyze box of the
        ' first visible control.
        For i As Integer = controlNo + 1 To Me.pnlThumbnail.Controls.Count
            If (DirectCast(Me.pnlThumbnail.Controls("C_" & i.ToString), ZaiFtFintechThumbnailControl)).Visible = True Then
                Me.ActiveControl = (DirectCast(Me.pnlThumbnail.Controls("C_" & i.ToString), ZaiFtFintechThumbnailControl)).chkAnalyze
                isFocusSet = True
                Exit For
            End If
        Next

        If isFocusSet = False Then
            ' If no later control is visible, the search runs backwards from the last one. If none
            ' is visible at all, focus moves to the next control after the panel.
            For i As Integer = Me.pnlThumbnail.Controls.Count To 1 Step -1
                If (DirectCast(Me.pnlThumbnail.Controls("C_" & i.ToString), ZaiFtFintechThumbnailControl)).Visible = True Then
                    Me.ActiveControl = (DirectCast(Me.pnlThumbnail.Controls("C_" & i.ToString), ZaiFtFintechThumbnailControl)).chkAnalyze
                    isFocusSet = True
                    Exit For
                End If
            Next
            If isFocusSet = False Then
                Me.SelectNextControl(Me.pnlThumbnail, True, True, True, True)
            End If
        End If
    End Sub

    Public Function GetThumbnailSelectionIndexCount() As Integer
        ' The counter only increases and is never reset in this code, so each call returns a value
        ' one higher than the previous call.
        m_maxThumbnailSelectionIndexCount += 1
        Return m_maxThumbnailSelectionIndexCount
    End Function

    ''' <summary>
    ''' サムネイル化済み画像をメモリ上にキープ
    ''' </summary>
    ''' <param name="isLock"></param>
    ''' <remarks></remarks>
    Private Function AddMemoryCheckedThumbnail(ByVal isLock As Boolean) As Boolean

        Dim selectedThumbnailControls As New Dictionary(Of Integer, ZaiFtFintechThumbnailControl)
        Dim unSelectedThumbnailControls As New List(Of ZaiFtFintechThumbnailControl)
        For i As Integer = 0 To Me.pnlThumbnail.Controls.Count - 1
            If TypeOf Me.pnlThumbnail.Controls(i) Is ZaiFtFintechThumbnailControl Then
                Dim thumbnailControl As ZaiFtFintechThumbnailControl = DirectCast(Me.pnlThumbnail.Controls(i), ZaiFtFintechThumbnailControl)
                ' A control not in page-move mode whose file no longer exists is unchecked, has
                ' its reservation removed and is kept for removal at the end.
                If Not thumbnailControl.IsPageMoveMode AndAlso Not IO.File.Exists(thumbnailControl.ImageFullPath) Then
                    thumbnailControl.Checked = False
                    unSelectedThumbnailControls.Add(thumbnailControl)
                    UnsetReserveImageConvert(thumbnailControl)
                Else
                    If thumbnailControl.Checked Then
                        ' SelectionOrder is the dictionary key, so two checked controls with the
                        ' same SelectionOrder would make Add raise an ArgumentException.
                        selectedThumbnailControls.Add(thumbnailControl.SelectionOrder, thumbnailControl)
                    Else
                        UnsetReserveImageConvert(thumbnailControl)
                    End If
                End If
            End If
        Next

        Dim orderedThumbnailControls As New List(Of ZaiFtFintechThumbnailControl)
        ' Reservations are added in ascending SelectionOrder, so imageAnalysisNumber lists the
        ' paths in the order the user selected them.
        For Each tmp In From dr In selectedThumbnailControls Order By dr.Key Select dr.Value
            SetReserveImageConvert(tmp)
            orderedThumbnailControls.Add(tmp)
        Next

        Dim isNotLock As Boolean = False

        ' Locking runs only when isLock is True and the owner form, which must be a
        ' frmZaiFtReceiptDataImport, has a lockManager.
        If isLock AndAlso DirectCast(Me.Owner, frmZaiFtReceiptDataImport).lockManager IsNot Nothing Then
            Dim lockMamager As frmZaiFtReceiptDataImport.FileLockManager = DirectCast(Me.Owner, frmZaiFtReceiptDataImport).lockManager
            For Each thumbnailControl In orderedThumbnailControls
                Try
                    ' If a lock cannot be taken, the control is unchecked, marked Lock and
                    ' unreserved, and the method will return True.
                    If Not lockMamager.LockFile(thumbnailControl.ImageFullPath) = True Then
                        ' IsNotCheckedCallBack is True only while Checked is being changed here.
                        thumbnailControl.IsNotCheckedCallBack = True
                        thumbnailControl.Checked = False
                        thumbnailControl.IsNotCheckedCallBack = False
                        thumbnailControl.ImageStatus = Zai.Fw2.Data.ZaiFw2Const.FintechThumbnailControl.Status.Lock

                        UnsetReserveImageConvert(thumbnailControl)
                        isNotLock = True

                    End If
                Catch ex As Exception
                    ' An exception from LockFile is logged only; that control stays checked and
                    ' reserved.
                    Framework.Library.Logger.Instance.WriteLine(Framework.Library.LogLevel.Warning, "画像ファイル排他エラー[{0}]:{1}", thumbnailControl.ImageFullPath, ex.ToString)
                End Try
            Next
            lockMamager = Nothing
        End If
        '2016/01/27 ADD END

        ' 2016/02/18 ADD START 
        orderedThumbnailControls.Clear()
        orderedThumbnailControls = Nothing
        ' 2016/02/18 ADD END

        ''20161020 CHANGE 帳票プリントの時の手順で「明細追加」ダイアログで対象の範囲を追加する操作を行っていたが、
        ''あとから選択した画像を削除するとthumbnailControlLockGetMode=Falseのままなので明細追加、仕分中の状態でサムネイル画像が削除されている状態になった
        ''これは「削除」のパスが動作してから▲展開ボタン、明細追加動作があり仕分中の状況になり、あとから「削除」したときに起こり
        ''dgvIchiranの明細行にはデータがまだ追加されていないのでデータは追加されず画像は削除されているのであった
        ''FtonG719の修正影響と思われる
        ''根本対策として前に実行された処理による画像選択の状態変更時に事後発生する削除確認が多い
        ''考えられる対策は今回削除対象の画像をDictionary化しているので非同期のダイアログ「削除」を表示する前にも同じ判断を行い
        ''削除対象があればlaterでForm_Loadから呼び出す、しかなさそう
        ''暫定対策として以降pnlThumbnailのコントロールの中でisChecked=Falseの場合は削除することとした
        For Each unSelectedImage In unSelectedThumbnailControls
            ' If the removed control is the active thumbnail, the zoom view is cleared: the
            ' embedded picZoomImage when IsImageImplant is set, otherwise frmVoucherImage if it
            ' exists.
            If activeThumbnail Is unSelectedImage Then
                activeThumbnail = Nothing
                If Me.IsImageImplant Then
                    Me.picZoomImage.ImageFiles = Nothing
                Else
                    If Not Me.frmVoucherImage Is Nothing Then
                        Me.frmVoucherImage.ImageFiles = Nothing
                    End If
                End If
            End If
            ' Only the missing-file controls collected earlier are removed; unchecked controls
            ' whose files still exist stay in the panel.
            Me.pnlThumbnail.Controls.Remove(unSelectedImage)
            RemoveHandler unSelectedImage.FocusEvent, AddressOf ImageFocusEvent
            RemoveHandler unSelectedImage.CheckEvent, AddressOf ImageCheckEvent
            RemoveHandler unSelectedImage.UnCheckEvent, AddressOf ImageUnCheckEvent
            unSelectedImage.Dispose()
            unSelectedImage = Nothing
        Next

        ' True means at least one checked file could not be locked.
        Return isNotLock
    End Function

    Private Function ExceptionMessage(ByVal ex As Exception, ByVal msg As String) As String

        ' Each level adds its full ToString and a line break, then the function recurses into
        ' InnerException. For example, an exception with one inner exception yields two blocks,
        ' outer first.
        msg &= ex.ToString & vbCrLf

        If ex.InnerException IsNot Nothing Then
            Return ExceptionMessage(ex.InnerException, msg)
        End If
        Return msg


    End Function

    ''' <summary>
    ''' 画像変換・解析サーバ送信用の格納
    ''' </summary>
    ''' <param name="obj"></param>
    ''' <remarks></remarks>
    Private Sub SetReserveImageConvert(ByVal obj As ZaiFtFintechThumbnailControl)

        ' Entries are keyed by ImageFullPath, so reserving the same path twice is ignored and
        ' imageAnalysisNumber gets no duplicate.
        If Not imageAnalysisInstructData.ContainsKey(obj.ImageFullPath) Then
            ' IsReparse is True only when the control's status is Kaiten at the time of reserving.
            ' ImageHash must be set first, because BitConverter.ToString needs the array.
            imageAnalysisInstructData.Add(obj.ImageFullPath, New Zai.Fw2.Data.ZaiFw2FintechAnalysisInstructData() With {.ImageHash = obj.ImageHash,
                                                                 .ImageHashText = BitConverter.ToString(obj.ImageHash).Replace("-", ""),
                                                                 .isSeizo = obj.IsSeizo,
                                                                 .ImageFullPath = obj.ImageFullPath,
                                                                 .PDFImagePath = obj.PDFImagePath,
                                                                 .PDFSplitFiles = obj.PDFSplitFiles,
                                                                 .IsReparse = obj.ImageStatus = Zai.Fw2.Data.ZaiFw2Const.FintechThumbnailControl.Status.Kaiten})
            imageAnalysisNumber.Add(obj.ImageFullPath)
        End If
    End Sub
    ''' <summary>
    ''' 画像変換・解析サーバ送信用の格納解除
    ''' </summary>
    ''' <param name="obj"></param>
    ''' <remarks></remarks>
    Private Sub UnsetReserveImageConvert(ByVal obj As ZaiFtFintechThumbnailControl)

        ' The dictionary entry and the ordered list entry are removed together, so the two always
        ' hold the same paths.
        If imageAnalysisInstructData.ContainsKey(obj.ImageFullPath) Then
            imageAnalysisInstructData.Remove(obj.ImageFullPath)
            imageAnalysisNumber.Remove(obj.ImageFullPath)
        End If

    End Sub
    Private Sub GetLocalFolderPath()

        ' Two path settings are read: a shared "LocalFolder" and one suffixed with the current
        ' KomonsakiID.
        Dim wkLocalFolderPath As Framework.Data.PathInfoData = Framework.UI.PathController.Instance.GetPathInfo(Me.FormID, Me.HelpID, "LocalFolder")

        Dim wkKomonsakiLocalFolderPath As Framework.Data.PathInfoData = Framework.UI.PathController.Instance.GetPathInfo(Me.FormID, Me.HelpID, $"LocalFolder:{UserContext.Komonsaki.KomonsakiID}")

        ' FtonG918ダイアログの「所属専用フォルダを保存する際のおすすめフォルダとする」がチェックされた場合は所属専用フォルダを優先する それ以外は
        ' 共通をチーム毎にフォルダを切った方法にすぐに切り替えたいためパス設定としてのほうが実装が短く済む

        If (Me.ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).IsKomonsakiLocalFolder AndAlso Not wkKomonsakiLocalFolderPath Is Nothing AndAlso System.IO.Directory.Exists(wkKomonsakiLocalFolderPath.Path)) Then
            m_LocalFolderPath = wkKomonsakiLocalFolderPath.Path
        ElseIf (Not wkLocalFolderPath Is Nothing AndAlso System.IO.Directory.Exists(wkLocalFolderPath.Path)) Then
            m_LocalFolderPath = wkLocalFolderPath.Path
        Else
            m_LocalFolderPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyPictures)
        End If

        ' 2013/02/08 ADD END

        '所属専用フォルダ 
        Dim wkResult As Framework.UI.ServiceGateway.FwkFolderSettingLogicGW = New Framework.UI.ServiceGateway.FwkFolderSettingLogicGW()
        ' The library folder is the configured ExportFolderPath with the KomonsakiID appended as a
        ' subfolder.
        m_KomonsakiLibraryFolderPath = System.IO.Path.Combine(wkResult.GetFolderPath(UserContext, "ExportFolderPath"), UserContext.Komonsaki.KomonsakiID)

        If (Not System.IO.Directory.Exists(m_KomonsakiLibraryFolderPath)) Then
            Try
                ' If the folder cannot be created, optPath1 is disabled instead of raising.
                System.IO.Directory.CreateDirectory(m_KomonsakiLibraryFolderPath)
            Catch ex As Exception
                Me.optPath1.Enabled = False
            End Try
        End If

    End Sub

End Class
