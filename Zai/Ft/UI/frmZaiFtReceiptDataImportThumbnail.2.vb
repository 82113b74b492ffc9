' Drives a form where the user picks receipt images to import, and maps function keys on it to
' bulk check and uncheck, running an external image-cutting tool, and showing image details. Load
' reads registry settings and the first fintech info row to set the storage option, the
' counterpart-account combo, the image size limit and the tool path, and starts the thumbnail
' worker thread. Shown then fills the thumbnails. FormClosing writes changed choices back to that
' same row and flags the owner form. FormClosed stops folder watching, tells the worker and PDF
' processing to stop, and releases the image viewers. The F2, F3, F6, F7 and F8 handlers do
' nothing while their key caption is empty, so the focus handlers that set those captions decide
' which keys act.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports System.Collections.Generic
Imports System.Linq
Imports System.IO
Imports GrapeCity.Win.Input

Imports System.Windows.Forms


Partial Public Class frmZaiFtReceiptDataImportThumbnail
    Inherits frmZaiFwFormBase
    Implements System.Windows.Forms.IMessageFilter

#Region "画面起動＆初期表示処理"

    Private Sub frmZaiFtReceiptDataImportThumbnail_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Dim filePath As String = RegUtil.GetSettingString("FintechImageFileMaxSize", Nothing)
            ' The setting is read as megabytes: 2.5 gives 2.5 × 1024 × 1024 = 2,621,440 bytes. A
            ' missing or non-numeric value leaves imageFileMaxSize unchanged.
            If filePath IsNot Nothing AndAlso IsNumeric(filePath) Then
                Me.imageFileMaxSize = Convert.ToInt64(CDec(filePath) * 1024 * 1024)
            End If

            ' データお預り所は2024年9月30日でサービスを終了する
            If ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).ImageStorageType = "2" Then
                ' Resetting "2" to "0" makes the option selection below check optPath0.
                ' IsShowPostToolTip then makes Shown display a notice, and makes FormClosing write
                ' the row back even if the user changes nothing.
                ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).ImageStorageType = "0"
                IsShowPostToolTip = True
            End If

            ' 画面操作方法に関する説明
            Dim guide As New FwkFixGuideLogicGW

            Dim fixGuideData As FixGuideData = guide.GetGuideData(UserContext, FormID)
            ' A guide entry that is blank or only whitespace falls back to the form-wide guide
            ' text. The page-move text below follows the same rule.
            fixGuideThumbnailText = If(fixGuideData.GetGuideinfo("pnlThumbnail").Trim.Equals(String.Empty), fixGuideData.GetGuideinfo(Me.Name), fixGuideData.GetGuideinfo("pnlThumbnail"))
            fixGuideThumbnailMovePageText = If(fixGuideData.GetGuideinfo("pnlThumbnail_PageMove").Trim.Equals(String.Empty), fixGuideData.GetGuideinfo(Me.Name), fixGuideData.GetGuideinfo("pnlThumbnail_PageMove"))
            ' The guide object is disposed once both texts have been copied into fields, since
            ' nothing else reads it.
            fixGuideData.FixGuide.Dispose()
            fixGuideData = Nothing

            ' The selection limit comes from the size of imageAnalysisNumber at load time.
            Me.m_maxThumbnailSelectionIndexCount = imageAnalysisNumber.Count

            GetLocalFolderPath()

            ' IsImageImplant is the inverse of the stored IsImageWindow flag. ZoomImageWindow runs
            ' only when it is False.
            Me.IsImageImplant = Not ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).IsImageWindow

            If Not Me.IsImageImplant Then
                ZoomImageWindow()
            End If

            ' When every form is set to be replaced, the analyse-all checkbox is locked at its
            ' current state.
            If LocalSettings.Instance.AlwaysReplaceForm Then
                Me.chkAllAnalys.Enabled = False
            End If

            ' The worker thread is started here, during Load. The handlers below only ever resume
            ' it when it is suspended.
            Me.threadImageThumbnail.Start()
            ' "1" selects index 1, and any other value, including blank, selects index 0.
            ' FormClosing maps the index back the same way.
            Select Case ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).ReceiptAiteKamoku
                Case "1"
                    Me.cboAiteKamoku.SelectedIndex = 1
                Case Else
                    Me.cboAiteKamoku.SelectedIndex = 0
            End Select

            ' Account systems 2 and 3 force index 1 and lock the combo, overriding the stored
            ' value. If the stored value was "0", closing will then write "1" back.
            Select Case KamokuTaikeiID
                Case 2, 3
                    Me.cboAiteKamoku.SelectedIndex = 1
                    Me.cboAiteKamoku.Enabled = False
            End Select

            ' beforePathSelect records the name of whichever option was checked at load. Only "1"
            ' selects optPath1.
            Select Case ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).ImageStorageType
                Case "1"
                    Me.optPath1.Checked = True
                    beforePathSelect = Me.optPath1.Name
                Case Else
                    Me.optPath0.Checked = True
                    beforePathSelect = Me.optPath0.Name
            End Select

            ' The tool path is the install location plus a sub-path that differs for cloud and
            ' local installs. If the file is missing, the path becomes empty, which blanks the F6
            ' caption in pnlThumbnail_Enter and so disables F6.
            smartImageCutPath = RegUtil.GetSettingString("InstallPosition", "InstallInfo")
            If Not AccessController.Instance.isCloud() Then
                smartImageCutPath = smartImageCutPath & "ePAP\Tools\SmartImageCut\SmartImageCut.exe"
            Else
                smartImageCutPath = smartImageCutPath & "ePAPCloud\Tools\SmartImageCut\SmartImageCut.exe"
            End If
            If Not File.Exists(smartImageCutPath) Then
                smartImageCutPath = String.Empty
            End If

            '20210720 ファンクションキー設定処理修正
            SetFunction()

        Catch ex As System.Net.WebException
            ' Only a connection failure gets the server message. Any other web error gets the
            ' internet-settings message.
            If ex.Status = Net.WebExceptionStatus.ConnectFailure Then
                UIUtil.ShowErrorMessage("スマート・インプット処理用サーバに接続できませんでした。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbNewLine & _
                                        "インターネット設定を確認した後に再度おこなってください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            End If
            ' After any load error the form is minimized, hidden and closed. Because Shown has not
            ' yet cleared isload, FormClosing skips its write-back.
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            Me.Hide()
            MyBase.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            Me.Hide()
            MyBase.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 画面表示完了時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント ハンドラー</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtReceiptDataImportThumbnail_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try

            ' Clearing isload switches FormClosing to saving settings and changes how SizeChanged
            ' treats padding.
            isload = False

            ' The notice is anchored to optPath0, the option Load switched to.
            If IsShowPostToolTip Then
                '帳票ポストを選択
                myTipInfo.Icon = CType(3, IconType)
                myTipInfo.Caption = "＜通知＞"
                myTipInfo.Text = "データお預り所は2024年9月30日でサービスを終了しましたので「帳票ポスト」は使用できなくなりました。" & vbCrLf & "そのため、画像データ参照場所を「ローカルフォルダ」に変更しました。"
                myTipInfo.CaptionForeColor = System.Drawing.Color.Red
                myTipInfo.TextForeColor = System.Drawing.Color.Red
                myTipInfo.TextFont = New System.Drawing.Font(myTipInfo.TextFont.Name, 12, System.Drawing.FontStyle.Bold)
                myTipInfo.Span = 20000
                myballoonTip.Show(optPath0, CType(2, TipPosition), myTipInfo)
            End If

            ' サムネイル表示
            SetThumbnail(False, False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面表示完了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "画面終了処理"

    Private Sub frmZaiFtReceiptDataImportThumbnail_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' While isload is still set, the settings row is left untouched.
            If isload Then Exit Sub

            If Me.IsDisposed Then
                Exit Sub
            End If

            ' This is the same first row that Load read and may have altered.
            Dim fintechInfo As ZaiFintechInfoData.M_ZaiFintechInfoRow = ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0)

            ' Control states are mapped back to the stored codes, mirroring the mapping in Load.
            Dim imageStorageType As String = If(Me.optPath1.Checked, "1", "0")
            Dim receiptAiteKamoku As String = If(Me.cboAiteKamoku.SelectedIndex = 1, "1", "0")
            Dim isAllAnalys As Boolean = Me.chkAllAnalys.Checked

            ' The row is updated only when a value differs or the storage type was forced in Load.
            ' Filler1 stores the analyse-all checkbox state.
            If IsShowPostToolTip OrElse
                fintechInfo.ImageStorageType <> imageStorageType OrElse
                fintechInfo.ReceiptAiteKamoku <> receiptAiteKamoku OrElse
                fintechInfo.Filler1 <> isAllAnalys Then

                fintechInfo.ImageStorageType = imageStorageType
                fintechInfo.ReceiptAiteKamoku = receiptAiteKamoku
                fintechInfo.Filler1 = isAllAnalys

                ' The flag tells the owner import form that the thumbnail settings need writing.
                ' The cast requires the owner to be that form.
                CType(Me.Owner, frmZaiFtReceiptDataImport).IsThumbnailSettingWrite = True

            End If
            fintechInfo = Nothing


            ' Runs on every close that passes the checks above, even when no setting changed.
            SetLocalFolderPath()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント ハンドラー</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtReceiptDataImportThumbnail_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.WindowState = FormWindowState.Minimized

            'フォルダ監視停止
            RemoveFolderWatch()

            ' Both stop flags are set before a suspended worker is resumed, so it wakes with them
            ' already set.
            isImageThumbnailLoopExit = True
            Me.fintechUILogic.PDFAbortRequested = True


            If threadImageThumbnail IsNot Nothing AndAlso threadImageThumbnail.ThreadState = Threading.ThreadState.Suspended Then
                threadImageThumbnail.Resume()
            End If

            ' The reference is dropped without waiting for the thread to finish.
            threadImageThumbnail = Nothing

            'サムネイル一覧のクリア
            ClearThmbnail()

            If frmVoucherImage IsNot Nothing Then
                frmVoucherImage.ImageFiles = Nothing
                frmVoucherImage.Dispose()
                frmVoucherImage = Nothing
            End If

            ' ImageFiles is cleared before Dispose, for both the zoom picture and the voucher
            ' image form above.
            If picZoomImage IsNot Nothing Then
                picZoomImage.ImageFiles = Nothing
                picZoomImage.Dispose()
            End If
            picZoomImage = Nothing
            sha256 = Nothing

            Me.fintechUILogic = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "画面サイズ変更処理"
    'ユーザーにより画面サイズが変更された場合
    Private Sub frmZaiFtReceiptDataImportThumbnail_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Try
            ' AutoScroll is turned off while the right padding is set to the scroll bar width and
            ' turned on again, so the panel's scroll range is re-evaluated with the new padding.
            pnlThumbnail.SuspendLayout()
            Me.pnlThumbnail.AutoScroll = False
            pnlThumbnail.Padding = New Padding(0, 0, SystemInformation.VerticalScrollBarWidth, 0)
            Me.pnlThumbnail.AutoScroll = True

            ' The padding is kept only while the window is maximized and isload is still True. In
            ' every other case it is reset to zero.
            If Me.WindowState <> FormWindowState.Maximized OrElse Not Me.isload Then
                pnlThumbnail.Padding = New Padding(0)

            End If

            pnlThumbnail.ResumeLayout()
            Me.Refresh()
        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面サイズ変更後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' サムネイル表示パネルのサイズ変更後の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント ハンドラー</param>
    ''' <remarks></remarks>
    Private Sub pnlThumbnail_SizeChanged(sender As Object, e As EventArgs) Handles pnlThumbnail.SizeChanged
        Try
            Dim s As ScrollableControl = DirectCast(sender, ScrollableControl)

            ' A visible horizontal bar leads to padding the right edge by the vertical scroll bar
            ' width. Otherwise the padding is cleared.
            If s.HorizontalScroll.Visible Then
                pnlThumbnail.AutoScroll = False
                pnlThumbnail.Padding = New Padding(0, 0, SystemInformation.VerticalScrollBarWidth, 0)
                pnlThumbnail.AutoScroll = True
                Me.pnlThumbnail.Refresh()
                Return
            End If

            pnlThumbnail.Padding = New Padding(0)
            Me.pnlThumbnail.Refresh()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("サムネイル表示パネルのサイズ変更後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "ファンクションキー設定処理"
    ''' <summary>
    ''' 画像分析一覧フォーカス時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント ハンドラー</param>
    ''' <remarks></remarks>
    Private Sub pnlThumbnail_Enter(sender As Object, e As EventArgs) Handles pnlThumbnail.Enter
        Try
            ' These captions are what enable F2, F3, F6 and F7, since those handlers exit on an
            ' empty caption. F6 gets a caption only when the tool path was found in Load.
            Me.uclBaseFunction.F2KeyText = "全て選択"
            Me.uclBaseFunction.F3KeyText = "全て外す"
            Me.uclBaseFunction.F5KeyText = ""
            Me.uclBaseFunction.F6KeyText = If(Me.smartImageCutPath.Equals(String.Empty), "", "画像切出")
            Me.uclBaseFunction.F7KeyText = "画像情報"
            Me.uclBaseFunction.SF1KeyText = ""
            Me.uclBaseFunction.SF5KeyText = ""
            Me.uclBaseFunction.SF7KeyText = ""
            Me.uclBaseFunction.SF8KeyText = ""

        Catch ex As Exception
            UIUtil.ShowErrorMessage("サムネイル一覧フォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画像一覧からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント ハンドラー</param>
    ''' <remarks></remarks>
    Private Sub pnlThumbnail_Leave(sender As Object, e As EventArgs) Handles pnlThumbnail.Leave
        Try
            ' Clearing the captions when focus leaves the panel disables the thumbnail keys again.
            Me.uclBaseFunction.F2KeyText = ""
            Me.uclBaseFunction.F3KeyText = ""
            Me.uclBaseFunction.F5KeyText = ""
            Me.uclBaseFunction.F6KeyText = ""
            Me.uclBaseFunction.F7KeyText = ""
            Me.uclBaseFunction.SF1KeyText = ""
            Me.uclBaseFunction.SF5KeyText = ""
            Me.uclBaseFunction.SF6KeyText = ""
            Me.uclBaseFunction.SF7KeyText = ""
            Me.uclBaseFunction.SF8KeyText = ""

        Catch ex As Exception
            UIUtil.ShowErrorMessage("サムネイル一覧からフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 取込ボタンフォーカス時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント ハンドラー</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Enter(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Enter
        Try
            ' The import button clears the same captions, so the thumbnail keys do nothing while
            ' it has focus.
            Me.uclBaseFunction.F2KeyText = ""
            Me.uclBaseFunction.F3KeyText = ""
            Me.uclBaseFunction.F5KeyText = ""
            Me.uclBaseFunction.F6KeyText = ""
            Me.uclBaseFunction.F7KeyText = ""
            Me.uclBaseFunction.SF1KeyText = ""
            Me.uclBaseFunction.SF5KeyText = ""
            Me.uclBaseFunction.SF6KeyText = ""
            Me.uclBaseFunction.SF7KeyText = ""
            Me.uclBaseFunction.SF8KeyText = ""

        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタンフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
    '20210720 ファンクションキー設定処理修正 
#Region "F2キー処理"
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try

            ' Every control in the panel is cast to the thumbnail control type, and controls
            ' without a hash, page-move controls, duplicates and oversized images are skipped.
            If Me.uclBaseFunction.F2KeyText = "" Then Exit Sub

            'すべてON
            For Each c As ZaiFtFintechThumbnailControl In pnlThumbnail.Controls
                If c.ImageHash Is Nothing OrElse c.IsPageMoveMode OrElse c.Checked Then Continue For
                If c.IsImageDuplication OrElse c.IsImageSizeOver Then Continue For
                ' Only controls whose checkbox allows automatic checking are checked.
                ' IsNotCheckedCallBack is raised just for the programmatic change and reset right
                ' after.
                If c.Checked OrElse c.chkAnalyze.AutoCheck Then
                    c.IsNotCheckedCallBack = True
                    c.Checked = True
                    c.IsNotCheckedCallBack = False
                End If
            Next

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2キー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
    '20210720 ファンクションキー設定処理修正 
#Region "F3キー処理"
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try

            If Me.uclBaseFunction.F3KeyText = "" Then Exit Sub

            'すべてOFF
            For Each c As ZaiFtFintechThumbnailControl In pnlThumbnail.Controls
                ' Unchecking skips the same kinds of control as F2 but applies no AutoCheck test.
                If c.ImageHash Is Nothing OrElse c.IsPageMoveMode OrElse Not c.Checked Then Continue For
                If c.IsImageDuplication OrElse c.IsImageSizeOver Then Continue For
                c.IsNotCheckedCallBack = True
                c.Checked = False
                c.IsNotCheckedCallBack = False
            Next

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3キー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region
    '20210720 ファンクションキー設定処理修正
#Region "F6キー処理"

    ''' <summary>
    ''' F6キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        Try
            ' The key needs a selected thumbnail, a non-empty caption, a real image and a
            ' non-page-move control.
            If Me.activeThumbnail Is Nothing Then Exit Sub
            If Me.uclBaseFunction.F6KeyText = "" Then Exit Sub

            If Me.activeThumbnail.IsPageMoveMode Then Exit Sub
            If Me.activeThumbnail.ImageHash Is Nothing Then Exit Sub

            ' Duplicate images and voucher-file thumbnails are refused with a message instead of
            ' being opened.
            If Me.activeThumbnail.IsImageDuplication OrElse Me.activeThumbnail.ImageStatus = ZaiFw2Const.FintechThumbnailControl.Status.VoucherFile Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_NotTargetImageSmartImageCut", "", "", "", "", "", "")
                Exit Sub
            End If

            Dim isPDF As Boolean = System.IO.Path.GetExtension(Me.activeThumbnail.ImageFullPath).ToLower() = ".pdf"
            ' Only paths starting with \\tsclient (in any case) count as a network drive, and only
            ' these get the before-and-after scan of new files.
            Dim isNetworkDrive As Boolean = Me.activeThumbnail.ImageFullPath.ToLower().StartsWith("\\tsclient")

            Dim imagePath As String = String.Empty
            ' For a PDF that has page images, the tool receives the first page image and, via
            ' option, the PDF path as a third quoted argument. A PDF with no page images is passed
            ' as itself.
            If isPDF AndAlso Me.activeThumbnail.PDFImagePath.Count <> 0 Then
                imagePath = Me.activeThumbnail.PDFImagePath(0)
            Else
                imagePath = Me.activeThumbnail.ImageFullPath
            End If

            Dim folder As String = Path.GetDirectoryName(Me.activeThumbnail.ImageFullPath)
            ' For C:\in\receipt.pdf, the folder is C:\in and the pattern is "receipt*.jpg",
            ' matching JPEGs the tool writes next to the source.
            Dim searchPattern As String = Path.GetFileNameWithoutExtension(Me.activeThumbnail.ImageFullPath) & "*.jpg"

            Dim [option] As String = String.Empty
            If isPDF Then [option] = $" ""{Me.activeThumbnail.ImageFullPath}"""

            '実行前のファイル一覧取得
            Dim beforeImageList As List(Of String) = New List(Of String)
            If isNetworkDrive Then
                For Each imageFullPath As String In Directory.GetFiles(folder, searchPattern, System.IO.SearchOption.TopDirectoryOnly)
                    beforeImageList.Add(imageFullPath)
                Next
            End If

            ' The form's bounds are joined with commas: X=100, Y=50, 800×600 gives
            ' "100,50,800,600".
            Dim argument As New List(Of String)
            argument.Add(Me.Location.X.ToString())
            argument.Add(Me.Location.Y.ToString())
            argument.Add(Me.Width.ToString())
            argument.Add(Me.Height.ToString())

            Dim startInfo As New ProcessStartInfo
            Dim cutProcess As Process = Nothing
            startInfo.FileName = Me.smartImageCutPath
            ' This builds, for example, "C:\in\receipt_1.jpg" "100,50,800,600"
            ' "C:\in\receipt.pdf", with the last part only for PDFs.
            startInfo.Arguments = $"""{imagePath}"" ""{String.Join(",", argument.ToArray())}""{[option]}"
            startInfo.UseShellExecute = True

            cutProcess = Process.Start(startInfo)

            ' After the tool goes idle, its main window handle is polled every 10 ms until it
            ' appears or the process exits.
            cutProcess.WaitForInputIdle()

            Dim processOwnerPtr As IntPtr = IntPtr.Zero

            While processOwnerPtr.Equals(IntPtr.Zero) AndAlso
                cutProcess.HasExited = False

                Threading.Thread.Sleep(10)
                cutProcess.Refresh()

                processOwnerPtr = cutProcess.MainWindowHandle

            End While

            If cutProcess.HasExited = False AndAlso Not processOwnerPtr.Equals(IntPtr.Zero) Then
                ' The tool's window gets the AppUserModelID this app builds from the user context,
                ' which Windows uses to group taskbar buttons.
                UIUtil.SetTaskBarID(processOwnerPtr, UIUtil.GetAppUserModelID(Me.UserContext.SubSystemID, Me.UserContext.SubSystemVersion, Me.UserContext.Komonsaki.NaibuID, Me.UserContext.IsKanendo), Nothing)
            End If

            ' The UI thread blocks here until the tool closes.
            cutProcess.WaitForExit()
            cutProcess.Dispose()

            ' 帳票ポストへの送信は行わない場合処理をスキップ
            If String.Concat(RegUtil.GetSettingString("ReceiptDispatchDisabled", Nothing), "").ToUpper() = "Y" Then
            Else
                MessageDispatch()
            End If

            '追加されたイメージがある場合
            If isNetworkDrive Then
                Dim isUpdateFiles As Boolean = False
                '実行後のファイル一覧取得
                For Each newImageFile As String In Directory.GetFiles(folder, searchPattern, System.IO.SearchOption.TopDirectoryOnly)

                    ' Files already present before the run are skipped. Both scans use the same
                    ' folder and pattern, so the paths compare equal.
                    If beforeImageList.Contains(newImageFile) Then Continue For
                    '追加されたイメージをサムネイルに追加する

                    If Not isNetworkDrive Then
                        Dim newPostFile As ZaiFwFintechFormPostFile = New ZaiFwFintechFormPostFile
                        newPostFile.Extension = Me.activeThumbnail.FormPostInfoData.Extension
                        newPostFile.FileComment = $"[画像切出]{Me.activeThumbnail.FormPostInfoData.FileComment}"
                        newPostFile.FileID = Me.activeThumbnail.FormPostInfoData.FileID
                        newPostFile.FileName = Me.activeThumbnail.FormPostInfoData.FileName
                        newPostFile.FileTitle = Me.activeThumbnail.FormPostInfoData.FileTitle
                        newPostFile.FileUrl = String.Empty
                        newPostFile.FolderID = Me.activeThumbnail.FormPostInfoData.FolderID
                        newPostFile.ThumbnailUrl = newImageFile
                        postList.Add(newPostFile)

                        If Me.postList.Count - 1 > ((Me.imagePage * Me.imagePageMaxCount) - 1) Then
                            'ページを跨ぐ場合
                            If Me.pnlThumbnail.Controls.Count = Me.imagePageMaxCount Then
                                AddThumbnailPageMoveControl(True)
                            End If
                        Else
                            AddThumbnailControl(newImageFile, newPostFile)
                            isUpdateFiles = True
                        End If
                    Else
                        'ネットワークドライブの場合
                        Dim thumbnailCount As Integer = Me.pnlThumbnail.Controls.Count - 1

                        ' thumbnailCount is the last control index, compared with the last
                        ' index within one page. 20 per page gives 20 − 1 = 19.
                        If thumbnailCount >= (Me.imagePageMaxCount - 1) Then
                            '次ページを跨ぐ場合
                            If Me.pnlThumbnail.Controls.Count = Me.imagePageMaxCount Then
                                ' With 20 per page and 20 controls, one page-move control is
                                ' added, making 21. Later new files then match neither branch and
                                ' are not shown.
                                AddThumbnailPageMoveControl(True)
                            End If
                        Else
                            ' Network-drive images are added with no post info, which F7 later
                            ' shows as a local file.
                            AddThumbnailControl(newImageFile, Nothing)
                            isUpdateFiles = True
                        End If
                    End If

                Next

                ' The worker is resumed only if a thumbnail was actually added and it is currently
                ' suspended.
                If isUpdateFiles AndAlso
                    threadImageThumbnail.ThreadState = Threading.ThreadState.Suspended Then

                    threadImageThumbnail.Resume()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
    '20210720 ファンクションキー設定処理修正 
#Region "F7キー処理"
    ''' <summary>
    ''' F7キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        Try
            If Me.activeThumbnail Is Nothing Then Exit Sub
            If Me.uclBaseFunction.F7KeyText = "" Then Exit Sub

            If Me.activeThumbnail.IsPageMoveMode Then Exit Sub

            Using f As New frmZaiFtImageInfo

                ' Without post info, mode "0" shows the file name and the file system's creation
                ' and last-write times.
                If Me.activeThumbnail.FormPostInfoData Is Nothing Then
                    f.SelectMode = "0"
                    f.FileName = Path.GetFileName(Me.activeThumbnail.ImageFullPath)
                    f.CreateData = File.GetCreationTime(Me.activeThumbnail.ImageFullPath).ToString
                    f.UpdateData = File.GetLastWriteTime(Me.activeThumbnail.ImageFullPath).ToString
                Else
                    f.SelectMode = "1"
                    ' The extension is appended only when it is non-blank: "scan" with "jpg" gives
                    ' "scan.jpg", and with a blank extension stays "scan".
                    f.FileName = Me.activeThumbnail.FormPostInfoData.FileName & If(Me.activeThumbnail.FormPostInfoData.Extension.Trim.Equals(String.Empty), "", "." & Me.activeThumbnail.FormPostInfoData.Extension)
                    f.DocumentData = Me.activeThumbnail.FormPostInfoData.FileTitle
                    f.CommentData = Me.activeThumbnail.FormPostInfoData.FileComment
                End If

                ' The Using block disposes the dialog once the modal call returns.
                FormController.Instance.ShowDialog(f, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7キー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F8キー処理"


    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' F8 depends on a caption that is set outside the focus handlers shown here.
            If Me.uclBaseFunction.F8KeyText = "" Then Exit Sub
            SetFolder()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "F10キー処理"

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Focusing the button first runs btnBaseAffirmation_Enter, which clears the captions,
            ' before the click runs. F10 has no caption check, so it works from any focus.
            Me.btnBaseAffirmation.Focus()
            Me.btnBaseAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
