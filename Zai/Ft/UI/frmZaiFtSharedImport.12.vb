' Shows the page images for imported accounting data and runs the journal import from this form. A
' background thread downloads each distinct image key's page and cut images into the work folder
' and records their paths in shared dictionaries, retrying failed keys up to three times. SetImage
' pushes a page list, per-page analysis positions and a page number either to the embedded zoom
' control or, once ZoomImageWindow has detached it, to the separate image window. ShiwakeImport
' validates the input control, runs the import, saves mapping, capture-date and display settings
' when they changed, and then either closes the form or reloads the data.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Consts
Imports Jalnorex.Ixvorio.Framework.UI.UIBase
Imports Jalnorex.Ixvorio.Framework.UI.Utilities
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports System.IO

Partial Public Class frmZaiFtSharedImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "コントロール"

    '' <summary>
    '' 仕訳インポートコントロール
    '' </summary>
    '' <remarks></remarks>
    '' <summary>
    '' 画面分割用スプリット
    '' </summary>
    '' <remarks></remarks>
    '' <summary>
    '' 画像コントロール
    '' </summary>
    '' <remarks></remarks>
    '' <summary>
    '' 画像表示コントロール
    '' </summary>
    '' <remarks></remarks>

#End Region

#Region "メンバー"

    '' <summary>
    '' 証憑インポートデータ
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 会計データリスト
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 選択グループ
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' インポートデータ一覧
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 取込選択情報
    '' </summary>
    '' <remarks></remarks>


    '' <summary>
    '' 画像パスリスト
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 切り取り画像パスリスト
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 処理年月
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' インポート処理が行われました。
    '' </summary>
    '' <remarks></remarks>
    '' <summary>
    '' Fintechプロジェクトロジック
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 画像窓
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 画像埋め込みフラグ
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 作業フォルダパス
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' スレッドオプシェクト
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' スレッド終了後オプシェクト
    '' </summary>
    '' <remarks></remarks>

    '' <summary>
    '' 画像取得Retry用
    '' </summary>
    '' <remarks></remarks>

#End Region

#Region "プロパティ"

#End Region


#Region "Zoomコントロールの画面運用設定及び表示処理"

    ''' <summary>画像表示コントロールの表示非表示処理</summary>
    ''' <param name="images">対象が画像の場合、Zoomコントロールに表示を行う</param>
    ''' <param name="analysisPositions">対象が画像の場合、文字位置個数分BOXを表示を行う</param>
    ''' <param name="page">対象が画像の場合、ページ情報</param>
    ''' <remarks></remarks>
    Private Sub SetImage(images As List(Of String), analysisPositions As String, page As Integer)

        ' 文字位置はページ数に紐づける
        Dim wPositions As New List(Of String)(Enumerable.Repeat(Of String)(String.Empty, If(images Is Nothing, 0, images.Count)))
        ' Positions are stored only at the slot for the given page, e.g. three images, page 2 and
        ' text "p" give {"", "p", ""}; page 0 or empty text leaves every slot empty.
        If page > 0 AndAlso analysisPositions <> String.Empty Then
            wPositions(page - 1) = analysisPositions
        End If

        ' A missing image window means the images are still shown in the embedded zoom control;
        ' both branches apply the same change checks to their own target.
        If frmVoucherImage Is Nothing Then

            ' 画像窓無しの場合
            Dim isImageChange As Boolean = False

            ' Files are reassigned only when the list differs or either side is Nothing, so an
            ' unchanged selection does not reload the images.
            If images Is Nothing OrElse _
                picZoomImage.ImageFiles Is Nothing OrElse _
                Not Enumerable.SequenceEqual(picZoomImage.ImageFiles, images) Then

                picZoomImage.ImageFiles = images
                isImageChange = True

            End If

            ' New files always get fresh positions, since positions are indexed by the page of the
            ' current file list.
            If isImageChange OrElse _
               Not Enumerable.SequenceEqual(picZoomImage.AnalysisPosition, wPositions) Then

                picZoomImage.AnalysisPosition = wPositions

            End If

            ' Page 0 never moves the view on its own; it is applied only together with a new file
            ' list.
            If isImageChange OrElse (picZoomImage.Page <> page AndAlso page <> 0) Then

                picZoomImage.Page = page

            End If

        Else

            ' 画像窓有りの場合
            Dim isImageChange As Boolean = False

            If images Is Nothing OrElse _
                frmVoucherImage.ImageFiles Is Nothing OrElse _
                Not Enumerable.SequenceEqual(frmVoucherImage.ImageFiles, images) Then

                frmVoucherImage.ImageFiles = images
                isImageChange = True

            End If

            If isImageChange OrElse _
               Not Enumerable.SequenceEqual(frmVoucherImage.AnalysisPosition, wPositions) Then

                frmVoucherImage.AnalysisPosition = wPositions

            End If

            ' As in the embedded case, a new file list resets the page even when it equals the
            ' current one.
            If isImageChange OrElse (frmVoucherImage.Page <> page AndAlso page <> 0) Then

                frmVoucherImage.Page = page

            End If

        End If

    End Sub

    ''' <summary>
    ''' 画像ZoomコントロールWindow化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ZoomImageWindow()

        ' Hides the embedded viewer and its splitter because the images move to a separate window.
        pnlZoomImage.Visible = False
        splVertical.Visible = False

        frmVoucherImage = New frmZaiFwVoucherImage
        ' The closed handler lets the form react when the user shuts the detached window;
        ' isImageImplant False records that images are no longer embedded.
        AddHandler frmVoucherImage.FormClosed, AddressOf frmVoucherImage_Closed
        isImageImplant = False

        ' Copies files, positions and page so the new window opens on the same view the embedded
        ' control had.
        frmVoucherImage.ImageFiles = picZoomImage.ImageFiles
        frmVoucherImage.AnalysisPosition = picZoomImage.AnalysisPosition
        frmVoucherImage.Page = picZoomImage.Page

        ' Showing with Me as owner keeps the window tied to this form.
        frmVoucherImage.Show(Me)

        ' Clearing the embedded control's files makes the next SetImage compare against Nothing
        ' and always reassign to the window.
        picZoomImage.ImageFiles = Nothing

    End Sub

    ''' <summary>
    ''' 仕訳用クエリ条件
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CreateShiwakeFilterText(uniquKey As String) As String

        ' Builds a row filter such as UniqueKey='K01' from the key as passed.
        Return String.Format("UniqueKey='{0}'", uniquKey)

    End Function

    ''' <summary>
    ''' JalnorexID兼ね合い問い合わせ
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckJalnorexID() As Boolean

        ' EssamさんのIDでログインするためのチェック

        Dim ret As ZaiFwFintechResultModel = Me.fintechUILogic.GetLogin(Me.UserContext)

        ' Return code "00" from the login call yields False; any other code yields True.
        If ret.ReturnCode = "00" Then

            Return False

        Else

            Return True

        End If

    End Function

    ''' <summary>
    ''' 画像を取得するスレッドをスタート
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub StorageImageDownLoadThread()

        ' Image downloading runs on a background thread so it cannot keep the process alive after
        ' the form closes.
        storageImageThread = New Threading.Thread(AddressOf GetStorageImage)
        storageImageThread.IsBackground = True
        storageImageThread.Start()
        ' The loading label stays visible until ThreadImageLoadComplete hides it on the UI thread.
        lblImageLoad.Visible = True

    End Sub

    ''' <summary>
    ''' すべての画像を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetStorageImage()

        Try

            ' The worker thread is given the ja-JP culture for both formatting and UI resources,
            ' matching the form's text.
            System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP", False)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("ja-JP", False)

            ' Each distinct non-blank image key is fetched once; keys already in imageList are
            ' skipped, so a rerun only fetches keys still missing.
            For Each imageKey As String In smartData.Accountings.Where(Function(x) x.ImageKey.Trim <> String.Empty).Select(Function(x) x.ImageKey).Distinct()

                ' 画像1件取得
                If Not imageList.ContainsKey(imageKey) Then
                    GetImageWriteImage(imageKey)
                End If

            Next

        Finally

            ' The completion callback is posted only while the window handle exists, because
            ' BeginInvoke needs it; it runs even when the loop throws.
            If Me.IsHandleCreated Then
                Me.storageImageAsyncResult = Me.BeginInvoke(New MethodInvoker(AddressOf ThreadImageLoadComplete))
            End If

        End Try

    End Sub


    ''' <summary>
    ''' 1画像分の画像
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetImageWriteImage(imageKey As String)

        ' Page and cut paths are collected locally first and published to the shared dictionaries
        ' in one locked step afterwards.
        Dim imagePathList As New List(Of String)
        Dim imageClipList As New List(Of String)

        ' A key that has failed three times is no longer requested.
        If reTryGetImageCount.ContainsKey(imageKey) AndAlso reTryGetImageCount(imageKey) >= 3 Then
            Exit Sub
        End If

        Try

            ' One service call returns both the full page images and the cut images for the key.
            Dim freeeImageResultModel As ZaiFwSharedImportResultAccountingImagesModel = fintechUILogic.GetSmartAccountingImages(UserContext, ServiceType.ToString(), imageKey)

            If freeeImageResultModel.ReturnCode = "00" Then

                ' A success clears the retry counts of all keys, not only this one.
                reTryGetImageCount.Clear()

                ' 画像作成
                If freeeImageResultModel.images IsNot Nothing Then

                    ' Pages are written in key order, so the path list order follows page numbers.
                    For Each outImage As KeyValuePair(Of Integer, Byte()) In freeeImageResultModel.images.OrderBy(Function(x) x.Key)

                        ' Page 3 of key K01 becomes K01_000003.jpg in the work folder, the zero
                        ' padding keeping names sortable.
                        Dim filePath As String = Path.Combine(workPath, String.Format("{0}_{1:D6}.jpg", imageKey, outImage.Key))

                        File.WriteAllBytes(filePath, outImage.Value)

                        imagePathList.Add(filePath)

                    Next

                End If

                ' 切り取り画像作成
                If freeeImageResultModel.cutImages IsNot Nothing Then

                    For Each cutImage As KeyValuePair(Of Integer, Byte()) In freeeImageResultModel.cutImages.OrderBy(Function(x) x.Key)

                        ' Cut images use the same pattern with _CUT_, e.g. K01_CUT_000003.jpg, so
                        ' they never overwrite page files.
                        Dim filePath As String = Path.Combine(workPath, String.Format("{0}_CUT_{1:D6}.jpg", imageKey, cutImage.Key))

                        File.WriteAllBytes(filePath, cutImage.Value)

                        imageClipList.Add(filePath)

                    Next
                End If


            ElseIf reTryGetImageCount.ContainsKey(imageKey) Then

                ' Failure counts go 1, 2, 3; the error is logged once the third failure is
                ' reached.
                reTryGetImageCount(imageKey) += 1

                If reTryGetImageCount(imageKey) >= 3 Then
                    Logger.Instance.WriteLine(LogLevel.Error, "画像イメージ取得時エラー：{0}", freeeImageResultModel.ReturnMessage)
                End If

            Else

                ' First failure for this key starts its count at 1.
                reTryGetImageCount.Add(imageKey, 1)

            End If

            ' The imageList lock guards both dictionaries, since the UI thread reads them while
            ' this thread adds; the ContainsKey checks keep a repeated key from throwing.
            SyncLock imageList
                If imagePathList.Count <> 0 AndAlso Not imageList.ContainsKey(imageKey) Then
                    imageList.Add(imageKey, imagePathList)
                End If
                If imageClipList.Count <> 0 AndAlso Not cutImageList.ContainsKey(imageKey) Then
                    cutImageList.Add(imageKey, imageClipList)
                End If
            End SyncLock

            ' With no cut images the matching row is updated on the UI thread, because the data
            ' row belongs to the form's bound list.
            If imageClipList.Count = 0 Then
                If Me.InvokeRequired Then
                    Me.Invoke(New MethodInvoker(Sub() ThreadUnCutImageSet(imageKey)))
                Else
                    ThreadUnCutImageSet(imageKey)
                End If
            End If

        Catch ex As Exception

            Logger.Instance.WriteLine(LogLevel.Error, "画像イメージ取得時エラー：{0}", ExceptionMessage(ex, String.Empty))

        End Try

    End Sub

    ''' <summary>
    ''' 1画像分の画像を出力(1行のみ)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ThreadUnCutImageSet(imageKey As String)

        ' Only the first row whose ImageKey matches is updated; with no match nothing changes.
        Dim imageClipList As Fw2.Data.CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = (From a In dataList.C_ZaiSharedImportDataList Where a.ImageKey = imageKey).FirstOrDefault

        If imageClipList IsNot Nothing Then
            ' UseImage -1 marks the row as having no cut image; the value is written only when it
            ' differs.
            If imageClipList.UseImage <> -1 Then

                SyncLock imageClipList
                    imageClipList.UseImage = -1
                End SyncLock
            End If
        End If


    End Sub

    ''' <summary>
    ''' 例外メッセージ作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ExceptionMessage(ex As Exception, msg As String) As String

        ' Each level appends its full ToString and a line break, from the outer exception inward.
        msg &= ex.ToString + vbNewLine

        ' Recursion walks InnerException until it is Nothing, so an exception with two inner
        ' levels yields three blocks.
        Return If(ex.InnerException IsNot Nothing,
               ExceptionMessage(ex.InnerException, msg),
               msg)

    End Function

    ''' <summary>
    ''' 画像ロードプログレス
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ThreadImageLoadComplete()

        ' Runs on the UI thread through BeginInvoke after all images have been fetched or the loop
        ' ended with an error.
        lblImageLoad.Visible = False

    End Sub

    ''' <summary>
    ''' Imports the rows flagged in the journal input control, then saves mapping and selection
    ''' settings and either closes or reloads.
    ''' </summary>
    Private Sub ShiwakeImport()

        ' 仕訳を制御するコントロールの入力内容の整合性をチェック
        If Me.uclShiwakeInput.ShiwakeCheck Then
            ' NG時は以降の処理を実行しない
            Return
        End If

        ' At least one row must carry ImportFlg; otherwise an error message is shown and nothing
        ' runs.
        If uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(x) x.ImportFlg = True).Count = 0 Then
            UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData")
            Return
        End If

        ' 確認メッセージ
        If UIUtil.ShowMessage(UserContext, "Zai_Con_ImportStart") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim mappingNumber As Integer = 0

        ' 実行
        Dim importResult As Zai.Fw2.Data.ZaiFw2ShiwakeListInputImportResultData

        ' The latest slip date among flagged rows becomes the capture date stored for the group.
        Dim importDate As Date = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(x) x.ImportFlg = True).Max(Function(x) x.DenpyoDate)

        ' 複数ユーザー利用時有る場合
        If Zai.Fw.UI.ZaiFwUIUtil.IsMultiUserEnable Then
            ' With multi-user use, a return of 1 from the month lock means another user holds the
            ' journal month, so the import stops.
            If ZaiFtUiUtil.SetGetsujiSelecterLock(UserContext, uclShiwakeInput.ShiwakeData, yokkiToDate, uclShiwakeInput.TsukisuData) = 1 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki")
                Exit Sub
            End If
        End If

        ' 仕訳データにマッピング情報をはめ込み
        uclShiwakeInput.SharedImportMapping = sharedImportData.SharedImportMappingData
        ' The control receives the current mapping, the already-imported slips and the downloaded
        ' data before it runs the import.
        uclShiwakeInput.SharedImportImportedShiwakeDenpyo = sharedImportData.ShiwakeDenpyoData
        uclShiwakeInput.ShaerdImportData = smartData

        ' The mapping row count before the import is kept so a later count change reveals added
        ' mappings.
        mappingNumber = sharedImportData.SharedImportMappingData.M_ZaiSharedImportMapping.Count

        ' インポートの実行
        importResult = Me.uclShiwakeInput.ExecuteShiwakeDataImport

        ' DoNothing skips every save and follow-up step.
        If importResult.Status <> Zai.Fw2.Data.ZaiFw2ShiwakeListInputImportResultData.StatusType.DoNothing Then

            isImport = True
            ' インポートマッピング情報を保持
            sharedImportData.SharedImportMappingData = uclShiwakeInput.SharedImportMapping

            ' マッピング情報が更新されたか
            Dim isMappingAdd As Boolean = mappingNumber <> sharedImportData.SharedImportMappingData.M_ZaiSharedImportMapping.Count

            ' Select-info saving is considered only for service types other than the excluded one;
            ' the row key is office, internal ID, service type and group.
            Dim isSharedImportSelectUpdate As Boolean = False

            If ServiceType <> ZaiFwConst.SharedImport.ServiceType.BillOne Then

                Dim importSelectRow = importSelectInfo.M_ZaiSharedImportSelectInfo.FindByJimushoIDNaibuIDServiceTypeGroupID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, ServiceType.Value, selectAccuntingData.GroupID)

                ' A missing row is created with the import date, so the first import of a group
                ' always saves.
                If importSelectRow Is Nothing Then

                    importSelectRow = importSelectInfo.M_ZaiSharedImportSelectInfo.NewM_ZaiSharedImportSelectInfoRow

                    importSelectRow.JimushoID = UserContext.JimushoID
                    importSelectRow.NaibuID = UserContext.Komonsaki.NaibuID
                    importSelectRow.ServiceType = ServiceType.Value
                    importSelectRow.GroupID = selectAccuntingData.GroupID
                    importSelectRow.CaptureDate = importDate
                    importSelectRow.LastUpdateUserID = UserContext.User.UserID

                    importSelectInfo.M_ZaiSharedImportSelectInfo.AddM_ZaiSharedImportSelectInfoRow(importSelectRow)

                    isSharedImportSelectUpdate = True

                ElseIf importSelectRow.IsCaptureDateNull OrElse importSelectRow.CaptureDate < importDate Then

                    ' An existing capture date only moves forward; an earlier import date leaves
                    ' it unchanged.
                    importSelectRow.CaptureDate = importDate
                    importSelectRow.LastUpdateUserID = UserContext.User.UserID

                    isSharedImportSelectUpdate = True
                End If
            End If

            Dim isFintechInfoUpdate As Boolean = False
            ' Only the first fintech info row is read and updated.
            Dim fintechINfoModel As ZaiFintechInfoData.M_ZaiFintechInfoRow = sharedImportData.FintechInfoData.M_ZaiFintechInfo(0)

            ' Window and calendar settings are stored inverted: window flag is Not isImageImplant,
            ' Western-year flag is Not IsWarekiInput.
            If fintechINfoModel.IsImageWindow <> Not isImageImplant OrElse
               fintechINfoModel.IsSeirekiInput <> Not uclShiwakeInput.IsWarekiInput Then
                fintechINfoModel.IsImageWindow = Not isImageImplant
                fintechINfoModel.IsSeirekiInput = Not uclShiwakeInput.IsWarekiInput
                isFintechInfoUpdate = True
            End If

            ' Data is written back only when select info, display settings or mappings changed,
            ' overwriting the stored import data.
            If isSharedImportSelectUpdate OrElse isFintechInfoUpdate OrElse isMappingAdd OrElse isMappingUpdate Then
                ' さらに、インポートデータにマッピング情報をはめ込んだ状態で保存（ここでは上書き保存）
                Dim imGw As New ServiceGateway.ZaiFtSharedImportBusinessLogicGW
                imGw.SetSharedImportData(UserContext, sharedImportData, importSelectInfo, ServiceType.Value)
            End If

            ' SuccessAndClose ends the screen directly; Success keeps it open and reloads.
            If importResult.Status = Zai.Fw2.Data.ZaiFw2ShiwakeListInputImportResultData.StatusType.SuccessAndClose Then

                ' 単一決算の場合、一度インタフェース変換を行った後で、画面を閉じる
                Me.CloseMe()

            ElseIf importResult.Status = Zai.Fw2.Data.ZaiFw2ShiwakeListInputImportResultData.StatusType.Success Then

                ' The detached image window is closed before reloading so it does not keep showing
                ' images from the finished import.
                If frmVoucherImage IsNot Nothing Then
                    frmVoucherImage.Close()
                End If

                ' The lock is released before the data is fetched again for the next import.
                Me.ReleaseLock()

                ' 再度インポートデータを取得させる
                Me.DataFileImportSatrt()

            End If
        End If

    End Sub

#End Region



End Class
