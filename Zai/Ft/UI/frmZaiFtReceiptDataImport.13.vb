' Adjusts page images before their analysis results are used. An optional adjust step may replace
' the analysis model. Each page is then rotated by its detected angle, or cropped to a returned
' box, and written to the work folder, and the item positions on that page are mapped into the new
' image's coordinates. ImageRotateCheck drives this through ImageAdjust, then PositionRotate,
' which calls RotatePoint for each corner. The rest of the form finds a duplicate instance or the
' matching menu form, reports a modal form, sends exception messages to the UI thread, calls the
' tax default service from cached form data, and restores the form after analysis.
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiFtReceiptDataImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"
#End Region

#Region "変数"

    '事前推測勝手転記
#End Region

#Region "メンバ変数"
#End Region

#Region "メソッド"
    ''' <summary>画像イメージを調整する(方向など)</summary>
    Private Function ImageRotateCheck(ByRef analysisData As ZaiFwFintechAnalysisResultModel, imageFiles As List(Of String), analysisInstructData As ZaiFw2FintechAnalysisInstructData) As Integer
        ' Stays -1 unless at least one page is actually rotated or cropped. A -1 result also
        ' clears CutImagePath at the end.
        Dim imageError As Integer = -1
        Dim iamgeAdjustResult As ZaiFwFintechUILogic.ZaiFwFintechImageAdjustResult = Nothing
        ' isRemote decides whether the images are first copied into a fresh folder under
        ' remoteTempBasePath before ImageAdjust sees them.
        Dim isRemote As Boolean = AccessController.Instance.isRemote()
        Dim usePath As String = String.Empty
        ' The adjust step is skipped when LocalServerUse is off, or when ImageType is "5" and
        ' isSkipSuitochoGuess is True. In those cases iamgeAdjustResult stays Nothing and the loop
        ' below relies only on analysisData.Angles.
        If ZaiFwUIUtil.LocalServerUse Then
            '物品購入贈与契約書は空撮影データからイメージ作成した為、事前推測勝手転記は行わない
            If analysisData.ImageType <> "5" OrElse Not isSkipSuitochoGuess Then
                '●画像イメージ調整処理
                Dim imageFilesUseToImageAdjust As List(Of String)
                If isRemote Then
                    imageFilesUseToImageAdjust = New List(Of String)
                    Try
                        ''リモート端末でフォルダを事前作成し、ファイルをコピーする
                        usePath = Path.Combine(remoteTempBasePath, Guid.NewGuid.ToString("N"))
                        If Not Directory.Exists(usePath) Then
                            Directory.CreateDirectory(usePath)
                        End If
                        For Each imageFile In imageFiles
                            Dim destPath As String = Path.Combine(usePath, Path.GetFileName(imageFile))
                            ' Copies overwrite any existing file and are listed in the same order
                            ' as imageFiles, so indexes in the adjust result still line up with
                            ' pages. A copy failure is only logged; files copied so far stay in
                            ' the list and the adjust step still runs.
                            System.IO.File.Copy(imageFile, destPath, True)
                            imageFilesUseToImageAdjust.Add(destPath)
                        Next
                    Catch ex As Exception
                        Logger.Instance.WriteLine(LogLevel.ERROR, "画像イメージ調整エラー(Remote)：{0}", ExceptionMessage(ex, String.Empty))
                    End Try
                Else
                    ' Locally the caller's list itself is handed to ImageAdjust.
                    imageFilesUseToImageAdjust = imageFiles
                End If
                Try
                    ' isSeizo comes from the instruction data. The result may carry per-page
                    ' details in result and a replacement model in data.
                    iamgeAdjustResult = ImageAdjust(imageFilesUseToImageAdjust, analysisData, analysisInstructData.isSeizo)
                    If iamgeAdjustResult IsNot Nothing AndAlso
                       iamgeAdjustResult.data IsNot Nothing AndAlso
                       imageFilesUseToImageAdjust.Count > 0 Then
                        ' analysisData is ByRef, so the caller's model is replaced by the adjusted
                        ' one. The Count check keeps a run over an empty list, for example when
                        ' the first remote copy failed, from replacing it.
                        analysisData = iamgeAdjustResult.data
                    End If
                Catch ex As Exception
                    Logger.Instance.WriteLine(LogLevel.ERROR, "画像イメージ調整エラー：{0}", ExceptionMessage(ex, String.Empty))
                End Try
                If isRemote Then
                    'リモート端末で事前作成されたファイルを削除する
                    Try
                        ' The recursive delete removes the copies whether or not ImageAdjust
                        ' succeeded; a failure here is only logged.
                        Directory.Delete(usePath, True)
                    Catch ex As Exception
                        Logger.Instance.WriteLine(LogLevel.ERROR, "画像イメージ調整エラー(Remote)：{0}", ExceptionMessage(ex, String.Empty))
                    End Try
                End If
            End If
        End If
        ' The Try sits inside the loop, so a failing page is logged, adds nothing to CutImagePath,
        ' and the next page still runs.
        For iLoop = 0 To imageFiles.Count - 1
            Try
                Dim pageImageFile As String = imageFiles(iLoop)
                Dim angleDegrees As Double = 0
                ' Angles is keyed by 1-based page number, so index 0 looks up key 1. A missing key
                ' or a missing dictionary means no rotation.
                If analysisData.Angles IsNot Nothing AndAlso analysisData.Angles.ContainsKey(iLoop + 1) Then
                    angleDegrees = analysisData.Angles(iLoop + 1)
                End If
                Dim resultData As ZaiFwFintechUILogic.ZaiFwFintechImageAdjustResult.ZaiFwFintechImageAdjustResultDetail = Nothing
                ' Adjust details are matched by zero-based position in result, not by page key. A
                ' shorter list leaves later pages without a box.
                If iamgeAdjustResult IsNot Nothing AndAlso
                    iamgeAdjustResult.result IsNot Nothing AndAlso
                    iamgeAdjustResult.result.Count > iLoop Then
                    resultData = iamgeAdjustResult.result(iLoop)
                End If
                ' Pages with neither a nonzero angle nor a box pass through unchanged; the Else
                ' branch adds their original path.
                If angleDegrees <> 0 OrElse (resultData IsNot Nothing AndAlso resultData.bbox IsNot Nothing) Then
                    ' Width and height of this loaded image give the rotation centre and the
                    ' canvas growth below.
                    Using originalImage As Image = ZaiFwUIUtil.GetExifInfoReflectionImage(pageImageFile)
                        Dim cuttingLocation As List(Of Integer) = Nothing
                        ' The angle is rounded to whole degrees by CInt and negated before
                        ' rotating; for example, a detected 90.4 becomes -90. The first two
                        ' entries of cuttingLocation, after this call, are later subtracted from
                        ' every rotated point.
                        Using newImage As Image = ZaiFwUIUtil.ImageRotate(originalImage, CInt(angleDegrees) * -1, cuttingLocation)
                            Dim cutImageFilePath As String = Path.Combine(workPath, $"{Path.GetFileNameWithoutExtension(pageImageFile)}_Cut.jpg")
                            ' Without a box the whole rotated image is saved and the positions are
                            ' rotated. With a box the rotated image is cropped instead, and no
                            ' positions are transformed here.
                            If resultData Is Nothing OrElse resultData.bbox Is Nothing Then
                                newImage.Save(cutImageFilePath)
                                ' In this branch only a nonzero angle counts as a change; a page
                                ' saved with angle 0 leaves imageError as it was.
                                If angleDegrees <> 0 Then
                                    imageError = 0
                                    ' Half the canvas growth in each direction, using integer
                                    ' division. For example, a 100x200 original in a 200x100
                                    ' canvas gives offsets 50 and -50, which RotatePoint adds to
                                    ' move points into the new frame.
                                    Dim additionalCanvasX As Integer = (newImage.Width - originalImage.Width) \ 2
                                    Dim additionalCanvasY As Integer = (newImage.Height - originalImage.Height) \ 2
                                    ' Uses the same rounded, negated angle as the image, so item
                                    ' points turn with the pixels; 90 becomes -π/2 radians.
                                    Dim angleRad As Double = CInt(angleDegrees) * -1 * (Math.PI / 180)
                                    ' The centre of the original image is the pivot for every
                                    ' point on this page.
                                    Dim centerX As Double = originalImage.Width / 2
                                    Dim centerY As Double = originalImage.Height / 2

                                    '明細座標情報を回転させる
                                    If analysisData.PassBook IsNot Nothing AndAlso analysisData.PassBook.Details IsNot Nothing Then
                                        ' Passbook and accounting details carry their position in
                                        ' LinePosition. PositionRotate ignores any that belong to
                                        ' other pages.
                                        For Each detail In analysisData.PassBook.Details
                                            If detail.LinePosition IsNot Nothing Then
                                                PositionRotate(detail.LinePosition, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                            End If
                                        Next
                                    End If
                                    If analysisData.AccountingBook IsNot Nothing AndAlso
                                   analysisData.AccountingBook.AccountingPages IsNot Nothing Then
                                        For Each accountingPage In analysisData.AccountingBook.AccountingPages
                                            For Each detail In accountingPage.Details
                                                If detail.LinePosition IsNot Nothing Then
                                                    PositionRotate(detail.LinePosition, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                                End If
                                            Next
                                        Next
                                    End If
                                    ' Invoice, receipt and credit models are walked the same way.
                                    ' Each present field's Position and each detail's Position is
                                    ' mapped for the current page.
                                    For Each ivc In {analysisData.Invoice, analysisData.Receipt, analysisData.Credit}
                                        If ivc IsNot Nothing Then
                                            If ivc.DieselTaxAmount IsNot Nothing Then PositionRotate(ivc.DieselTaxAmount.Position, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                            If ivc.Payment IsNot Nothing Then PositionRotate(ivc.Payment.Position, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                            If ivc.ReceiptDate IsNot Nothing Then PositionRotate(ivc.ReceiptDate.Position, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                            If ivc.StoreName IsNot Nothing Then PositionRotate(ivc.StoreName.Position, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                            If ivc.Tel IsNot Nothing Then PositionRotate(ivc.Tel.Position, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                            If ivc.TotalAmount IsNot Nothing Then PositionRotate(ivc.TotalAmount.Position, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                            If ivc.Details IsNot Nothing Then
                                                For Each detail In ivc.Details
                                                    If detail.Position IsNot Nothing Then PositionRotate(detail.Position, centerX, centerY, angleRad, additionalCanvasX, additionalCanvasY, cuttingLocation, iLoop + 1)
                                                Next
                                            End If
                                        End If
                                    Next
                                End If
                            Else
                                '切り抜き
                                Using cutImage As New Bitmap(resultData.bbox(2) - resultData.bbox(0), resultData.bbox(3) - resultData.bbox(1))
                                    ' bbox is read as left, top, right, bottom in the rotated
                                    ' image's pixels. For example, {10, 20, 110, 70} gives a
                                    ' 100x50 bitmap filled from the region starting at (10, 20).
                                    Using graphic As Graphics = Graphics.FromImage(cutImage)
                                        graphic.DrawImage(newImage, New Rectangle(0, 0,
                                                                                  resultData.bbox(2) - resultData.bbox(0),
                                                                                  resultData.bbox(3) - resultData.bbox(1)),
                                                          New Rectangle(resultData.bbox(0), resultData.bbox(1),
                                                                        resultData.bbox(2) - resultData.bbox(0),
                                                                        resultData.bbox(3) - resultData.bbox(1)),
                                                          GraphicsUnit.Pixel)
                                    End Using
                                    cutImage.Save(cutImageFilePath)
                                End Using
                                ' A crop always counts as a change, whatever the angle.
                                imageError = 0
                            End If
                            ' Paths are appended in page order, one per page that did not throw.
                            analysisInstructData.CutImagePath.Add(cutImageFilePath)
                        End Using
                    End Using
                Else
                    ' An unchanged page keeps its source path, so CutImagePath still lists it.
                    analysisInstructData.CutImagePath.Add(pageImageFile)
                End If
            Catch ex As Exception
                Logger.Instance.WriteLine(LogLevel.ERROR, "画像イメージ調整エラー：{0}", ExceptionMessage(ex, String.Empty))
            End Try
        Next
        If imageError = -1 Then
            ' When nothing was rotated or cropped, the pass-through paths added above are
            ' discarded too.
            analysisInstructData.CutImagePath.Clear()
        End If
        Return imageError
    End Function

    ''' <summary>画像イメージを調整する(方向など)</summary>
    Private Function ImageAdjust(targetFales As List(Of String), analysisData As ZaiFwFintechAnalysisResultModel, isSeizo As Boolean) As ZaiFwFintechUILogic.ZaiFwFintechImageAdjustResult
        ' Every threshold and filler setting comes from the first row of M_ZaiFintechInfo, so that
        ' table must hold at least one row. The client ID comes from the user context, and
        ' _vectorPath is forwarded as is.
        Return fintechUILogic.FintechImageAdjust(targetFales,
                                                 UserContext.Komonsaki.KomonsakiID,
                                                 analysisData,
                                                 FintechInfoData.M_ZaiFintechInfo(0).NameMatchThreshold1,
                                                 FintechInfoData.M_ZaiFintechInfo(0).NameMatchThreshold2,
                                                 FintechInfoData.M_ZaiFintechInfo(0).NameMatchThreshold3,
                                                 FintechInfoData.M_ZaiFintechInfo(0).NameMatchThreshold4,
                                                 FintechInfoData.M_ZaiFintechInfo(0).NameMatchTekiyoThreshold,
                                                 FintechInfoData.M_ZaiFintechInfo(0).Filler10,
                                                 FintechInfoData.M_ZaiFintechInfo(0).Filler11,
                                                 isSeizo,
                                                 _vectorPath)
    End Function
    ''' <summary>
    ''' Only position.Rect1 changes. The corners are rotated on a deep copy, so Points keep
    ''' original-image coordinates and a repeated call starts from them again. Positions without
    ''' Points, or on another page, are left untouched.
    ''' </summary>
    Private Sub PositionRotate(ByRef position As ZaiFwFintechAnalysisItemPosition, cx As Double, cy As Double, angleRad As Double, offset_x As Integer, offset_y As Integer, bbox As List(Of Integer), page As Integer)
        If position IsNot Nothing AndAlso
           position.Points IsNot Nothing Then
            ' page is 1-based, matching the keys of Angles.
            If position.Page <> page Then
                Return
            End If
            Dim newPosition As ZaiFwFintechAnalysisItemPosition = ZaiFwUIUtil.DeepCopy(position)
            '座標情報はなく、四辺の座標を保持
            RotatePoint(newPosition.Points.X1, newPosition.Points.Y1, cx, cy, angleRad, offset_x, offset_y, bbox)
            RotatePoint(newPosition.Points.X2, newPosition.Points.Y2, cx, cy, angleRad, offset_x, offset_y, bbox)
            RotatePoint(newPosition.Points.X3, newPosition.Points.Y3, cx, cy, angleRad, offset_x, offset_y, bbox)
            RotatePoint(newPosition.Points.X4, newPosition.Points.Y4, cx, cy, angleRad, offset_x, offset_y, bbox)
            ' CovertFourPointsToRectangle turns the four rotated corners into one rectangle. Rect1
            ' is replaced only when that rectangle has nonzero width and height; otherwise the old
            ' Rect1 stays.
            Dim rect1 As Rectangle = CovertFourPointsToRectangle(newPosition.Points)
            If Math.Max(rect1.X, 0) >= 0 AndAlso Math.Max(rect1.Y, 0) >= 0 AndAlso
                rect1.Width <> 0 AndAlso rect1.Height <> 0 Then
                position.Rect1 = New ZaiFwFintechAnalysisItemPosition.RectData With {.X = rect1.X, .Y = rect1.Y, .Width = rect1.Width, .Height = rect1.Height}
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rotates one point about (cx, cy), adds the canvas offset, and subtracts bbox(0) and bbox(1),
    ''' so bbox needs at least two entries. The values passed in are written back. For example, with
    ''' centre (50, 100), angle -π/2, zero offsets and bbox starting (0, 0), the point (60, 100)
    ''' gives originalX 10 and originalY 0, so x becomes 50 and y becomes 90.
    ''' </summary>
    Private Sub RotatePoint(ByRef x As Integer, ByRef y As Integer, cx As Double, cy As Double, angleRad As Double, offset_x As Integer, offset_y As Integer, bbox As List(Of Integer))
        Dim originalX As Double = x - cx
        Dim originalY As Double = y - cy
        ' 回転行列を適用
        x = CInt(cx + originalX * Math.Cos(angleRad) - originalY * Math.Sin(angleRad)) + offset_x - bbox(0)
        ' 回転行列を適用
        y = CInt(cy + originalX * Math.Sin(angleRad) + originalY * Math.Cos(angleRad)) + offset_y - bbox(1)
        ' Negative results are clamped to 0, so points pushed past the left or top edge land on
        ' it.
        If x < 0 Then
            x = 0
        End If
        If y < 0 Then
            y = 0
        End If
    End Sub

    ''' <summary>
    ''' 例外メッセージを表示する(スレッド対応)
    ''' </summary>
    ''' <param name="message"></param>
    ''' <param name="ex"></param>
    ''' <remarks></remarks>
    Private Sub ShowExceptionMessage(ByVal message As String, ByVal ex As Exception)

        ' BeginInvoke posts the call to the form's thread and returns without waiting. The args
        ' array must match showExceptionMessageDelegate: the message, then the exception.
        If Me.InvokeRequired Then
            '現在のスレッドが作成していないコントロールをさわっているとき
            Dim args() As [Object] = {message, ex}
            Me.BeginInvoke(Me.showExceptionMessageDelegate, args)
        Else
            '現在のスレッドが作成したコントロールをさわっているとき
            UIUtil.ShowErrorMessage(message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End If
    End Sub

    ''' <summary>
    ''' [Method Name]
    ''' ShohizeiKbnDefaultコール処理
    ''' </summary>
    ''' <remarks>
    ''' serviceGateway.GetShiwakeShohizeiKbnDefaultDBLess2 : DB接続レス版ShiwakeShohizeiKbnDefault処理
    ''' </remarks>
    Private Function CallShohizeiKbnDefault(dsShiwake As ZaiShiwakeDenpyoData, zeiritsuData As ZaiFwZeiritsuListData()) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        'ShohizeiKbnDefaultInputDataテーブルのインスタンス作成
        Dim inputData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData = New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData

        'サービスゲートウェイの呼出
        Dim serviceGateway As ZaiFw2ShohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW

        ' Apart from zeiritsuData and dsShiwake, every input comes from members already cached on
        ' the form, so those must be loaded before this is called.
        inputData.CShiwakeDs = dsShiwake

        'inputData引数設定
        inputData.KomonsakiInfoDs = Me.CmmKomonsakiInfo
        inputData.KazeiKbnDs = Me.KazeiKbn
        inputData.KazeiKbnSetteiDs = Me.KazeiKbnSetteiData
        inputData.BasicInfoDs = Me.BasicInfoData

        ' The gateway's output is returned as is, with no check for Nothing.
        Return serviceGateway.GetShiwakeShohizeiKbnDefaultDBLess2(
            Me.UserContext,
            inputData,
            Me.KariukeShohizeiNaibuID,
            Me.KaribaraiShohizeiNaibuID,
            YosoShikibetsuShohizeiKbn,
            KanjoKamokuData,
            HojoKamoku,
            KomonsakiBumonInfo,
            CmmKomonsakiEarlyShohizeiInfo,
            zeiritsuData)

    End Function

    ''' <summary>２重起動制御メソッド（自画面）</summary>
    ''' <remarks></remarks>
    Private Function GetSelfCheck() As Boolean

        ' Returns True on the first other open form of exactly this type whose JimushoID,
        ' Komonsaki.NaibuID, SubSystemID and SubSystemVersion all match. The exact type comparison
        ' means a subclass instance does not match.
        For Each openForm As Form In Application.OpenForms

            If openForm IsNot Me Then
                If openForm.GetType() Is GetType(frmZaiFtReceiptDataImport) Then
                    Dim checkForm As frmZaiFtReceiptDataImport = DirectCast(openForm, frmZaiFtReceiptDataImport)
                    If checkForm.UserContext.JimushoID = Me.UserContext.JimushoID AndAlso _
                       checkForm.UserContext.Komonsaki.NaibuID = Me.UserContext.Komonsaki.NaibuID AndAlso _
                       checkForm.UserContext.SubSystemID = Me.UserContext.SubSystemID AndAlso _
                       checkForm.UserContext.SubSystemVersion = Me.UserContext.SubSystemVersion Then
                        ' A hidden or fully transparent instance still counts as a duplicate but
                        ' is not brought to the front.
                        If checkForm.Visible = True AndAlso checkForm.Opacity <> 0 Then
                            Call checkForm.BringToFront()
                        End If
                        Return True
                    End If
                End If
            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' 画面ハンドルの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMenuHandle() As IntPtr

        ' IntPtr.Zero means no matching menu form is open. Reading Handle creates the window
        ' handle if it does not exist yet.
        Dim menuForm As FormBase = GetMenuForm()
        If menuForm Is Nothing Then
            Return IntPtr.Zero
        End If
        Return menuForm.Handle

    End Function

    ''' <summary>
    ''' メニュー画面の取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMenuForm() As FormBase

        ' Uses the same four matching keys as GetSelfCheck, applied to frmZaiFwMenu forms; the
        ' first match is returned.
        For Each openForm As Form In Application.OpenForms

            If openForm IsNot Me Then
                If openForm.GetType() Is GetType(frmZaiFwMenu) Then
                    Dim checkForm As frmZaiFwMenu = DirectCast(openForm, frmZaiFwMenu)
                    If checkForm.UserContext.JimushoID = Me.UserContext.JimushoID AndAlso
                       checkForm.UserContext.Komonsaki.NaibuID = Me.UserContext.Komonsaki.NaibuID AndAlso
                       checkForm.UserContext.SubSystemID = Me.UserContext.SubSystemID AndAlso
                       checkForm.UserContext.SubSystemVersion = Me.UserContext.SubSystemVersion Then
                        Return checkForm
                    End If
                End If
            End If

        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' SF12使用制御メソッド（親画面）
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SF12EnableCheck() As String

        For Each checkForm As Form In Application.OpenForms
            ' Returns the caption of the first modal form in Application.OpenForms, this form
            ' included, or "モーダル表示" when that caption is blank. An empty string means no open form
            ' is modal.
            If checkForm.Modal = True Then
                Dim formName As String
                If checkForm.Text.Trim = String.Empty Then
                    formName = "モーダル表示"
                Else
                    formName = checkForm.Text
                End If
                Return formName
            End If
        Next

        Return String.Empty

    End Function

    ''' <summary>
    ''' 解析画面完了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowAnalysComplete(idx As Integer)
        ' Pending messages are processed before the progress display closes. The form is then
        ' restored to normal, full opacity and visible, whatever state it had before.
        System.Windows.Forms.Application.DoEvents()
        CloseLoadProgress()
        Me.WindowState = FormWindowState.Normal
        Me.Show()
        Me.Opacity = 1
        Me.Visible = True
        Me.Refresh()
        ' AndAlso keeps MRows from being indexed with -1. An index of -1, or a disabled row, only
        ' refreshes the grid.
        If idx <> -1 AndAlso
           dgdDataList.MRows(idx).Enabled Then
            Me.dgdDataList.ActiveMRowIndex = idx
            Me.SetDataListMRowNewPotisionFilter(False)
            Me.uclShiwakeInput.Select()
            ' Activate is skipped while a frmZaiFtDepositInput is the active form, so that window
            ' keeps focus.
            If Form.ActiveForm Is Nothing OrElse Form.ActiveForm.GetType IsNot GetType(frmZaiFtDepositInput) Then
                Me.Activate()
            End If
            Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing
            ' row stays Nothing when the input control has no active data row.
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                row = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)
            End If
            ' The zoom is refreshed by one of two paths, chosen by IsImageImplant.
            If IsImageImplant = False Then
                ' 画像ズームウィンドウの表示を更新
                ZoomImageWindow()
            Else
                ' Passes the UniqueKey cell text of the active grid row, or Nothing when no row is
                ' active, together with the active input row.
                SetZoomImage(If(dgdDataList.ActiveMRowIndex < 0, Nothing, dgdDataList(dgdDataList.ActiveMRowIndex, "UniqueKey").Text), row)
            End If

        Else
            dgdDataList.Refresh()
        End If
    End Sub

#End Region

End Class
