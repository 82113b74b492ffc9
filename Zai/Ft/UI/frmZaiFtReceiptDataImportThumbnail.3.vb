' Handles the button, key, selection and file-change events of a form that shows image and PDF
' thumbnails in a paged panel, with a zoom area that can also appear as a separate enlarged-image
' window. The import button runs a chain of checks and closes the form with OK only if all of them
' pass. Two pieces of state are shared: _multiSelected is the group that the Space key and check
' actions apply to, and activeThumbnail is the image shown enlarged. ImageFocusEvent,
' ImageCheckEvent and ImageUnCheckEvent keep these two in step, and each programmatic Checked
' change is wrapped with IsNotCheckedCallBack. watcher_Changed reloads, adds or removes thumbnails
' when files change on disk, and keeps the hash-keyed counts in imageDuplicationList consistent.
Imports System.IO
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports System.Net

Partial Public Class frmZaiFtReceiptDataImportThumbnail
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


    ''' <summary>
    ''' キャンセルボタン押下
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Closes the form without setting DialogResult, so the caller sees a different result from
        ' the OK that the import button sets.
        Try
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage("F12キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「取込」ボタン押下時の処理
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click

        ' The checks run in a fixed order: the lock check, a non-empty selection, user
        ' confirmation, and finally the vector-file check. Any failed check returns early and
        ' leaves the form open.
        Try

            ' A True result from AddMemoryCheckedThumbnail(True) stops the import with the
            ' ImageLock message before any other check runs.
            If Me.AddMemoryCheckedThumbnail(True) Then
                ShowInfomationMessage(My.Resources.frmZaiFtReceiptDataImport_ImageLock, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, False)
                Return
            End If

            ' At least one entry must be present in imageAnalysisNumber; when it is empty, the
            ' Zai_Err_SelectOneMore message is shown instead.
            If Me.imageAnalysisNumber.Count = 0 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SelectOneMore", "", "", "", "", "", "")
                Return
            End If

            ' Only a Yes answer continues. No, or closing the message box, returns with nothing
            ' changed.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_SyoriStart", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                Return
            End If

            ' The vector-file check runs only when both name-match flags are set, and it reads
            ' only the first row of M_ZaiFintechInfo.
            If FintechInfoData.M_ZaiFintechInfo(0).UseNameMatch AndAlso FintechInfoData.M_ZaiFintechInfo(0).UseNameMatchTekiyo Then
                ' The marker file name is built from the Komonsaki ID. For example, ID 123 gives
                ' "123_vectors.npy.done" inside VectorPath.
                Dim VectorFileName As String = Path.Combine(VectorPath, String.Format("{0}_vectors.npy.done", Me.UserContext.Komonsaki.KomonsakiID))
                Try
                    If Not File.Exists(VectorFileName) Then
                        ' When the marker file is missing, every answer except No returns, and
                        ' only No lets the import go on to the OK result.
                        If ShowWarningMessage(My.Resources.frmZaiFtReceiptDataImport_JournalAnalysing, Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, False) <> Windows.Forms.DialogResult.No Then
                            Return
                        End If
                    End If
                Catch ex As Exception
                    ' An error while checking the file is only logged at Information level, and
                    ' the import still continues to the OK result.
                    Logger.Instance.WriteLine(Ixvorio.Framework.Library.LogLevel.Information, $"FintechDaemon [{VectorFileName}] File Access Error.{vbCrLf}{ex.ToString()}")
                End Try
            End If

            ' DialogResult is set to OK before Close so the caller can tell a confirmed import
            ' apart from a cancel.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage("取込ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー押下時コントロールをイベントを抑制する
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        ' Any key not handled in this method falls through to the base implementation at the end.
        Try
            Select Case True
                Case Me.ActiveControl Is btnBaseAffirmation
                    ' The custom handling runs only when focus is on the import button and the key
                    ' is Shift+Tab or Shift+Enter.
                    If keyData.Equals(Keys.Tab Or Keys.Shift) OrElse keyData.Equals(Keys.Enter Or Keys.Shift) Then
                        Dim targetThumbnail As ZaiFtFintechThumbnailControl = Nothing
                        ' keyData always includes Shift inside this branch, so it never equals
                        ' plain Keys.Tab. The backward loop therefore runs and picks the last
                        ' visible control.
                        If keyData.Equals(Keys.Tab) Then
                            For i As Integer = 0 To pnlThumbnail.Controls.Count - 1
                                If pnlThumbnail.Controls(i).Visible Then
                                    ' The DirectCast expects every visible child of pnlThumbnail
                                    ' to be a ZaiFtFintechThumbnailControl. Any other type would
                                    ' throw, and the Catch below would report it.
                                    targetThumbnail = DirectCast(pnlThumbnail.Controls(i), ZaiFtFintechThumbnailControl)
                                    Exit For
                                End If
                            Next
                        Else
                            For i As Integer = pnlThumbnail.Controls.Count - 1 To 0 Step -1
                                If pnlThumbnail.Controls(i).Visible Then
                                    targetThumbnail = DirectCast(pnlThumbnail.Controls(i), ZaiFtFintechThumbnailControl)
                                    Exit For
                                End If
                            Next
                        End If
                        ' Focus falls back in this order: the chosen thumbnail's checkbox, then
                        ' cboAiteKamoku if it is enabled, then pnlFolder. Only in the thumbnail
                        ' case is the selection reset to that single control.
                        If targetThumbnail IsNot Nothing Then
                            ActiveControl = targetThumbnail.chkAnalyze
                            MultSelectClear()
                            _multiSelected.Add(targetThumbnail)
                        ElseIf cboAiteKamoku.Enabled Then
                            ActiveControl = cboAiteKamoku
                        Else
                            ActiveControl = pnlFolder
                        End If
                        ' Returning True consumes the key so the base class does not move focus as
                        ' well.
                        Return True
                    End If
            End Select
            ' Space toggles every selected thumbnail that has a hash and is not a page-move,
            ' duplicate or oversized entry. A checked one can always be unchecked, but an
            ' unchecked one is checked only if its chkAnalyze allows AutoCheck.
            If keyData.Equals(Keys.Space) Then
                If _multiSelected.Count <> 0 Then
                    For Each selectData As ZaiFtFintechThumbnailControl In _multiSelected
                        If selectData.ImageHash IsNot Nothing Then
                            If Not selectData.IsPageMoveMode AndAlso Not selectData.IsImageDuplication AndAlso Not selectData.IsImageSizeOver Then
                                If selectData.Checked OrElse selectData.chkAnalyze.AutoCheck Then
                                    selectData.IsNotCheckedCallBack = True
                                    selectData.Checked = Not selectData.Checked
                                    selectData.IsNotCheckedCallBack = False
                                End If
                            End If
                        End If
                    Next
                    ' Space is consumed only when the selection is non-empty. With an empty
                    ' selection it goes to the base class like any other key.
                    Return True
                End If
            End If
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            ' After an exception the function ends without a Return, so it yields False and the
            ' key is reported as unhandled.
            ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Function

    ''' <summary>
    ''' 画像データを参照する場所ラジオボタン変更時の処理
    ''' </summary>
    Private Sub optPath_CheckedChanged(sender As Object, e As EventArgs) Handles optPath1.CheckedChanged, optPath0.CheckedChanged

        Try
            ' isload suppresses this handler while the form is loading.
            If isload Then
                Return
            End If

            ' CheckedChanged fires for both the radio being cleared and the radio being set, and
            ' only the newly checked one goes further.
            If Not DirectCast(sender, JalnorexRadioButton).Checked Then
                Return
            End If

            ' beforePathSelect holds the Name of the last accepted radio, so choosing it again
            ' does nothing.
            If DirectCast(sender, JalnorexRadioButton).Name = Me.beforePathSelect Then
                Return
            End If

            ' When AbortImageThumbnail returns True, the previous radio is checked again. That
            ' re-enters this handler, which then stops at the name comparison above because the
            ' name equals beforePathSelect.
            If AbortImageThumbnail() Then
                DirectCast(pnlFolder.Controls(Me.beforePathSelect), JalnorexRadioButton).Checked = True
                Return
            End If

            ' The new name is recorded only after the abort check has passed. A refused switch
            ' therefore keeps the old value.
            Me.beforePathSelect = DirectCast(sender, JalnorexRadioButton).Name

            'ファンクション初期化
            SetFunction()

            ' SetThumbnail is called with False as its first argument here, whereas PageMove
            ' passes True.
            SetThumbnail(False, False)

        Catch we As WebException
            ' A WebException gets its own connection message. By this point beforePathSelect has
            ' already been updated to the new radio.
            ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", we, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch ex As Exception
            ShowErrorMessage("画像データ参照場所ラジオボタン変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' 拡大画像ダブルクリック時の処理
    ''' </summary>
    Private Sub picZoomImage_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles picZoomImage.MouseDoubleClick
        Try
            ' The double click does nothing when picZoomImage.CheckPageArea is True.
            If Me.picZoomImage.CheckPageArea Then
                Return
            End If
            ZoomImageWindow()
        Catch oom As OutOfMemoryException
            ' On failure the enlarged window's images are cleared, and the window is shown if
            ' hidden, so it stays on screen empty while the message appears.
            Me.frmVoucherImage.ImageFiles = Nothing
            If Not Me.frmVoucherImage.Visible Then
                ShowVoucherImage()
            End If
            ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", oom, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch ex As Exception
            Me.frmVoucherImage.ImageFiles = Nothing
            If Not Me.frmVoucherImage.Visible Then
                ShowVoucherImage()
            End If
            ShowErrorMessage("拡大画像ダブルクリック時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画像選択時の処理
    ''' </summary>
    Private Sub ImageFocusEvent(sender As Object, isMove As Boolean)
        Try

            ' When isMove is True, the selection is replaced by this thumbnail unless it is
            ' already the single selected item.
            Dim thumbnail As ZaiFtFintechThumbnailControl = DirectCast(sender, ZaiFtFintechThumbnailControl)
            If isMove Then
                If Me._multiSelected.Count <> 1 OrElse Not Me._multiSelected.Item(0) Is sender Then
                    MultSelectClear()
                    Me._multiSelected.Add(thumbnail)
                End If
            End If
            ' A thumbnail with no hash clears whichever view is in use: picZoomImage when
            ' IsImageImplant is True, otherwise frmVoucherImage. It still becomes activeThumbnail.
            If thumbnail.ImageHash Is Nothing Then
                If Me.IsImageImplant Then
                    Me.picZoomImage.ImageFiles = Nothing
                Else
                    Me.frmVoucherImage.ImageFiles = Nothing
                End If
                activeThumbnail = DirectCast(sender, ZaiFtFintechThumbnailControl)
                Return
            End If

            ' The reload is skipped when the path matches regardless of case and the hash bytes
            ' are identical. A file rewritten with new content has a different hash and is
            ' reloaded.
            If activeThumbnail IsNot Nothing AndAlso activeThumbnail.ImageHash IsNot Nothing AndAlso activeThumbnail.ImageFullPath.ToLower = thumbnail.ImageFullPath.ToLower AndAlso System.Linq.Enumerable.SequenceEqual(activeThumbnail.ImageHash, thumbnail.ImageHash) Then Return

            ' activeThumbnail is updated before SetZoomImage runs.
            activeThumbnail = DirectCast(sender, ZaiFtFintechThumbnailControl)

            SetZoomImage()

        Catch oom As OutOfMemoryException
            ' Errors clear the same view that was chosen by IsImageImplant above.
            If Me.IsImageImplant Then
                Me.picZoomImage.ImageFiles = Nothing
            Else
                Me.frmVoucherImage.ImageFiles = Nothing
            End If
            ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", oom, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch ex As Exception
            If Me.IsImageImplant Then
                Me.picZoomImage.ImageFiles = Nothing
            Else
                Me.frmVoucherImage.ImageFiles = Nothing
            End If
            ShowErrorMessage("画像選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 拡大表示画面を閉じる時の処理
    ''' </summary>
    Private Sub frmVoucherImage_Closed(sender As Object, e As FormClosedEventArgs)
        Try

            ' IsImageImplant is set back to True first, the same flag this file uses to choose
            ' picZoomImage over the separate window.
            Me.IsImageImplant = True
            SetZoomImage()
            '画像が無くても表示エリアの表示は行う。
            Me.pnlZoomImage.Visible = True

            ' Both handlers are detached before Dispose. The field is then set to Nothing, which
            ' the file-watcher code checks before touching the window.
            RemoveHandler Me.frmVoucherImage.FormClosed, AddressOf Me.frmVoucherImage_Closed
            RemoveHandler Me.frmVoucherImage.NoImage, AddressOf Me.picZoomImage_NoImage
            Me.frmVoucherImage.ImageFiles = Nothing
            Me.frmVoucherImage.Dispose()
            Me.frmVoucherImage = Nothing
            Me.Refresh()

            ' Scrolling brings the active thumbnail back into view after the enlarged window
            ' closes.
            If activeThumbnail IsNot Nothing Then
                Me.pnlThumbnail.ScrollControlIntoView(activeThumbnail)
            End If
        Catch oom As OutOfMemoryException
            ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", oom, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' The zoom area is made visible on the error paths too, so it is not left hidden.
            Me.pnlZoomImage.Visible = True
        Catch ex As Exception
            ShowErrorMessage("拡大表示画面を閉じる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.pnlZoomImage.Visible = True
        End Try
    End Sub


    ''' <summary>
    ''' 画像イメージ選択時の処理
    ''' </summary>
    Private Sub ImageCheckEvent(obj As Object)
        Try
            ' SuspendLayout is paired with the ResumeLayout in Finally, so layout resumes even
            ' when an exception occurs.
            Me.pnlThumbnail.SuspendLayout()
            Dim thumbnail As ZaiFtFintechThumbnailControl = DirectCast(obj, ZaiFtFintechThumbnailControl)
            ' If the checked thumbnail belongs to the selection, every eligible member is checked.
            ' Otherwise the selection is cleared.
            If Me._multiSelected.Count <> 0 AndAlso Me._multiSelected.Contains(thumbnail) Then
                For Each selectData As ZaiFtFintechThumbnailControl In Me._multiSelected
                    If selectData.ImageHash IsNot Nothing Then
                        ' Members must be unchecked, have a hash, and not be page-move, duplicate
                        ' or oversized entries. Combined with the next test, only members whose
                        ' chkAnalyze allows AutoCheck get checked.
                        If Not selectData.IsPageMoveMode AndAlso Not selectData.Checked AndAlso Not selectData.IsImageDuplication AndAlso Not selectData.IsImageSizeOver Then
                            If selectData.Checked OrElse selectData.chkAnalyze.AutoCheck Then
                                selectData.IsNotCheckedCallBack = True
                                selectData.Checked = True
                                selectData.IsNotCheckedCallBack = False
                                selectData.SetFocus(True)
                            End If
                        End If
                    End If
                Next
                ' Each newly checked member gets SetFocus(True), and afterwards the triggering
                ' thumbnail gets SetFocus(False).
                thumbnail.SetFocus(False)
            Else
                MultSelectClear()
            End If

        Catch ex As Exception
            ShowErrorMessage("画像イメージ選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.pnlThumbnail.ResumeLayout()
        End Try
    End Sub

    ''' <summary>
    ''' 画像イメージ選択解除時の処理
    ''' </summary>
    Private Sub ImageUnCheckEvent(obj As Object)
        Try
            Dim thumbnail As ZaiFtFintechThumbnailControl = DirectCast(obj, ZaiFtFintechThumbnailControl)
            ' Unchecking applies to every checked member of the selection, with none of the
            ' eligibility tests used when checking.
            If Me._multiSelected.Count <> 0 AndAlso Me._multiSelected.Contains(thumbnail) Then
                For Each selectData As ZaiFtFintechThumbnailControl In Me._multiSelected
                    If selectData.Checked Then
                        selectData.IsNotCheckedCallBack = True
                        selectData.Checked = False
                        selectData.IsNotCheckedCallBack = False
                    End If
                Next
                thumbnail.SetFocus(False)
            Else
                ' A thumbnail outside the selection is unchecked directly, and the selection is
                ' cleared.
                thumbnail.Checked = False
                MultSelectClear()
            End If
        Catch ex As Exception
            ShowErrorMessage("画像イメージ選択解除時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' サムネイルページ移動時の処理
    ''' </summary>
    Private Sub PageMove(isFoward As Boolean)
        Try
            ' Current state is recorded (its result is not used here) before the page index
            ' changes.
            Me.AddMemoryCheckedThumbnail(False)
            ' imagePage moves by exactly one, and this method applies no bounds check.
            If isFoward Then
                imagePage += 1
            Else
                imagePage -= 1
            End If

            SetThumbnail(True, isFoward)

        Catch ex As Exception
            ShowErrorMessage("サムネイルページ移動時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 画像ファイル変更イベント時の処理
    ''' </summary>
    ''' <param name="source">イベントソースオブジェクト（タイプ：FileSystemWatcher）</param>
    ''' <param name="e">イベント引数（タイプ：FileSystemEventArgs）</param>
    Private Sub watcher_Changed(ByVal source As Object, ByVal e As System.IO.FileSystemEventArgs)
        Try
            Select Case e.ChangeType
                Case WatcherChangeTypes.Changed
                    ' Only these extensions are handled, compared case-insensitively, and all
                    ' other files are ignored.
                    Select Case IO.Path.GetExtension(e.FullPath).ToLower
                        Case ".jpeg", ".jpg", ".bmp", ".png", ".tiff", ".tif", ".gif", ".pdf"
                            'ファイル作成時一度のみ変更通知が発生し、その後1秒以内に複数回通知が発生するため、前回通知日時から5秒未満は無視
                            If Me.LastFileChangePath.ToLower = e.FullPath.ToLower AndAlso Now.Subtract(Me.LastFileChangeDate).TotalSeconds < 5 Then
                                ' For example, a Changed event for a path records its time. A
                                ' second event for the same path 3 seconds later is ignored (3 <
                                ' 5), while one 6 seconds later is handled. Any different path
                                ' resets the window.
                                Return
                            End If
                            ' The time is recorded after the 100 ms pause, so the 5-second window
                            ' is measured from that point.
                            Thread.Sleep(100)
                            Me.LastFileChangePath = e.FullPath
                            Me.LastFileChangeDate = Now

                            ' Here the changed file is compared with the active thumbnail's path
                            ' with exact case. On a match, both zoom views are cleared before the
                            ' reload.
                            If Me.activeThumbnail IsNot Nothing AndAlso Me.activeThumbnail.ImageFullPath = e.FullPath Then
                                Me.picZoomImage.ImageFiles = Nothing
                                If Me.frmVoucherImage IsNot Nothing Then
                                    Me.frmVoucherImage.ImageFiles = Nothing
                                End If
                            End If
                            Dim thumbnail As ZaiFtFintechThumbnailControl = Nothing
                            ' thumbnailGetReadyList is keyed by the lower-cased full path and is
                            ' read under SyncLock here and in the delete branch.
                            SyncLock Me.thumbnailGetReadyList
                                Me.thumbnailGetReadyList.TryGetValue(e.FullPath.ToLower, thumbnail)
                            End SyncLock
                            If thumbnail IsNot Nothing Then
                                ' The old hash's duplicate count is lowered before reloading, so
                                ' the new image is counted from scratch. The key is the hash in
                                ' hex without dashes; for example, bytes 0A 1B give "0A1B", and a
                                ' count of 1 drops to 0 and is removed.
                                If thumbnail.ImageHash IsNot Nothing Then
                                    Dim keyName As String = BitConverter.ToString(thumbnail.ImageHash).Replace("-", "")
                                    If Me.imageDuplicationList.ContainsKey(keyName) Then
                                        Me.imageDuplicationList(keyName) -= 1
                                        If Me.imageDuplicationList(keyName) = 0 Then
                                            Me.imageDuplicationList.Remove(keyName)
                                        End If
                                    End If
                                End If
                                GetThumbnailImage(thumbnail)
                            End If
                    End Select
                Case WatcherChangeTypes.Created
                    Select Case IO.Path.GetExtension(e.FullPath).ToLower
                        Case ".jpeg", ".jpg", ".bmp", ".png", ".tiff", ".tif", ".gif", ".pdf"
                            ' A Created event records the path and time, so a Changed event for
                            ' the same file within 5 seconds is ignored.
                            Me.LastFileChangePath = e.FullPath
                            Me.LastFileChangeDate = Now

                            ' Below imagePageMaxCount a thumbnail is added, and the loading thread
                            ' is resumed if suspended. At the limit (for example 50 of 50), a
                            ' page-move control is appended unless the last control already is
                            ' one.
                            If Me.pnlThumbnail.Controls.Count < imagePageMaxCount Then
                                AddThumbnailControl(e.FullPath, Nothing)

                                If Me.threadImageThumbnail.ThreadState = Threading.ThreadState.Suspended Then
                                    Me.threadImageThumbnail.Resume()
                                End If
                            Else
                                If Not DirectCast(Me.pnlThumbnail.Controls(Me.pnlThumbnail.Controls.Count - 1), ZaiFtFintechThumbnailControl).IsPageMoveMode Then
                                    Me.AddThumbnailPageMoveControl(True)
                                End If
                            End If
                    End Select

                Case WatcherChangeTypes.Deleted
                    Select Case IO.Path.GetExtension(e.FullPath).ToLower
                        Case ".jpeg", ".jpg", ".bmp", ".png", ".tiff", ".tif", ".gif", ".pdf"

                            ' focusPosition stays -1 unless the deleted file was the active
                            ' thumbnail.
                            Dim focusPosition As Integer = -1
                            ' The search runs backward and exits after the first match, so at most
                            ' one panel control is removed.
                            For i As Integer = Me.pnlThumbnail.Controls.Count - 1 To 0 Step -1
                                If TypeOf (Me.pnlThumbnail.Controls(i)) Is ZaiFtFintechThumbnailControl Then
                                    Dim thumbnail As ZaiFtFintechThumbnailControl = DirectCast(Me.pnlThumbnail.Controls(i), ZaiFtFintechThumbnailControl)
                                    If thumbnail.ImageFullPath.ToLower = e.FullPath.ToLower Then
                                        If Me.activeThumbnail Is thumbnail Then
                                            focusPosition = Me.activeThumbnail.ControlNo
                                            Me.activeThumbnail = Nothing
                                            Me.picZoomImage.ImageFiles = Nothing
                                            If Me.frmVoucherImage IsNot Nothing Then
                                                Me.frmVoucherImage.ImageFiles = Nothing
                                            End If
                                        End If

                                        ' Teardown order: release the reserved conversion, hide,
                                        ' remove from the panel, detach the three handlers, then
                                        ' Dispose.
                                        Me.UnsetReserveImageConvert(thumbnail)

                                        thumbnail.Visible = False
                                        Me.pnlThumbnail.Controls.Remove(thumbnail)
                                        RemoveHandler thumbnail.FocusEvent, AddressOf Me.ImageFocusEvent
                                        RemoveHandler thumbnail.CheckEvent, AddressOf Me.ImageCheckEvent
                                        RemoveHandler thumbnail.UnCheckEvent, AddressOf Me.ImageUnCheckEvent
                                        thumbnail.Dispose()
                                        thumbnail = Nothing
                                        Exit For
                                    End If
                                End If
                            Next i

                            ' A matching pending entry is also marked destroyed, hidden and
                            ' removed from the list, and its duplicate count is lowered the same
                            ' way as in the Changed branch.
                            SyncLock Me.thumbnailGetReadyList
                                If Me.thumbnailGetReadyList.ContainsKey(e.FullPath.ToLower) Then
                                    Dim thumbnail As ZaiFtFintechThumbnailControl = Me.thumbnailGetReadyList(e.FullPath.ToLower)
                                    thumbnail.IsDestroyControl = True
                                    thumbnail.Visible = False
                                    Me.thumbnailGetReadyList.Remove(e.FullPath.ToLower)

                                    If thumbnail.ImageHash IsNot Nothing Then
                                        Dim keyName As String = BitConverter.ToString(thumbnail.ImageHash).Replace("-", "")
                                        If Me.imageDuplicationList.ContainsKey(keyName) Then
                                            Me.imageDuplicationList(keyName) -= 1
                                            If Me.imageDuplicationList(keyName) = 0 Then
                                                Me.imageDuplicationList.Remove(keyName)
                                            End If
                                        End If
                                    End If
                                End If
                            End SyncLock

                            ' Focus moves on only when the active control is a
                            ' ZaiFwCheckBoxEditorNoModify and the deleted file was the active
                            ' thumbnail.
                            If Me.ActiveControl.GetType Is GetType(ZaiFwCheckBoxEditorNoModify) AndAlso focusPosition > -1 Then
                                SetFocusNextThumbnailControl(focusPosition)
                            End If
                            ' ResetImageDuplication runs after every deletion of a handled
                            ' extension, whether or not a thumbnail matched.
                            ResetImageDuplication()

                    End Select
            End Select

        Catch ex As Exception
            ' Errors from file-system events are logged at Error level only, with no message box.
            Logger.Instance.WriteLine(Ixvorio.Framework.Library.LogLevel.Error, "画像イメージ変更イベント時エラー：{0}", ExceptionMessage(ex, String.Empty))
            Return
        End Try

    End Sub

End Class
