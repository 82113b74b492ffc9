' Restores the receipt-import screen from five per-client XML temp files, re-checks each image
' file, and reports deleted or locked images. On failure or refusal it clears the work folder. It
' also sends account and sub-account names to the Fintech local server for name matching, and
' shows or closes a progress dialog during restore. It shows and hides a tray balloon, and drives
' the taskbar progress bar during bulk analysis. The balloon click and close handlers use the flag
' stored in the icon's Tag by ShowNotifyBalloon.
Imports System.Collections.Concurrent
Imports System.Text
Imports System.IO
Imports System.Threading
Imports System.Globalization
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase
    Implements IMessageFilter

    ''' <summary>一時保存データを復元する</summary>
    ''' <returns>復元できた場合True</returns>
    Private Function RecoveryTempData() As Boolean

        ' Stays False when the first temp file is absent, the user declines the prompt, or any
        ' read throws. Every one of those cases ends in the work folder being emptied below.
        Dim isRecovery As Boolean = False

        '証憑ファイルパスマッピング一時保存ファイル
        Dim one As String = String.Format("{0}\ReceiptImportTempData1_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID)
        ' All five names share the same workPath, KomonsakiID and NaibuID suffix, so temp data is
        ' kept apart per client and internal ID.
        Dim two As String = String.Format("{0}\ReceiptImportTempData2_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID)
        Dim three As String = String.Format("{0}\ReceiptImportTempData3_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID)
        Dim four As String = String.Format("{0}\ReceiptImportTempData4_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID)
        Dim five As String = String.Format("{0}\ReceiptImportTempData5_{1}_{2}.xml", workPath, UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.NaibuID) '一時保存の解析番号

        ' Only the first file's existence is checked; AndAlso means the restart prompt is not
        ' shown at all when it is missing.
        If System.IO.File.Exists(one) AndAlso UIUtil.ShowMessage(UserContext, "Zai_Con_ImportTempRestart", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
            ShowLoadProgress("復元中...", "一時保存データを復元中です。" & vbCrLf & "しばらくお待ちください。")

            ' The exclusion lock is taken at most once and only for main input; hasExclusion stops
            ' a second SetExclusion call.
            If Not hasExclusion AndAlso isMainInput AndAlso MyBase.SetExclusion(True) Then
                hasExclusion = True
            End If

            Try
                ' A fresh list object is created before reading, so rows from a previous session
                ' are not mixed with restored ones.
                analysisListData = New CZaiSharedImportDataListData()
                ' The five files are read in a fixed order into journal data, analysis list,
                ' feedback dictionary, instruction dictionary and analysis numbers. Any failure
                ' jumps to the Catch, which clears what was loaded.
                uclShiwakeInput.ShiwakeData.ReadXml(one)
                analysisListData.C_ZaiSharedImportDataList.ReadXml(two)

                uclShiwakeInput.AnalysisFeedBackData = ZaiFwUIUtil.DictionaryLoadFromFile(Of String, ZaiFwFintechAnalysisResultModel)(three)
                imageAnalysisInstructData = ZaiFwUIUtil.DictionaryLoadFromFile(Of String, ZaiFw2FintechAnalysisInstructData)(four)

                imageAnalysisNumber = ZaiFwUIUtil.ListLoadFromFile(Of String)(five)

                Dim isUse, isWrite As Boolean
                'ファイルの存在チェック

                For Each item In analysisListData.C_ZaiSharedImportDataList

                    '復元できない事を想定してステータスにセットしてから判定
                    item.Status = String.Empty

                    ' A missing image does not stop the restore; the row is marked and isUse makes
                    ' the warning mention it.
                    If Not System.IO.File.Exists(item.ImageFilePath) Then
                        item.Status = "削除済"
                        isUse = True
                    Else

                        ' A failed LockFile is treated as the file being held elsewhere. Only when
                        ' lockManager exists is this check made, so without it existing files keep
                        ' an empty status.
                        If lockManager IsNot Nothing AndAlso lockManager.LockFile(item.ImageFilePath) = False Then
                            item.Status = "他占有"
                            isWrite = True

                            '復元時に取込ダイアログに切り替えたタイミングでimportFlgオフ
                            For Each uclItem In uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(
                            Function(row) row.UniqueKeySubNumber = item.UniqueKeySubNumber _
                                 AndAlso row.UniqueKeyNumber = item.UniqueKeyNumber)

                                ' Rows are matched on both UniqueKeyNumber and UniqueKeySubNumber,
                                ' so only the journal lines of this receipt lose their import
                                ' flag.
                                uclItem.ImportFlg = False
                            Next
                        End If

                    End If


                Next

                SF11Enabled()

                ' The warning text is built from whichever flags were raised; both messages can
                ' appear together.
                Dim sb As New StringBuilder

                If isUse Then
                    sb.AppendLine("証憑ファイルが削除されたものがありますが、削除されても取込は可能です。(復元状態：削除済)")
                End If
                If isWrite Then
                    ' The blank line is added only when both messages are present, to separate
                    ' them.
                    If isUse Then sb.AppendLine("")
                    sb.AppendLine("他のユーザーが占有している証憑ファイルがあり、取込むと二重仕訳になる可能性がありますので確認してください。(復元状態：他占有)")
                End If

                'メッセージ表示
                If isUse OrElse isWrite Then

                    ' Set only when at least one row got a status, together with the column width
                    ' change below.
                    isRecoveryColumn = True

                    Me.dgdDataList.SetColumnWidth(0, 65)
                    UIUtil.ShowWarningMessage(sb.ToString(), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)

                End If

                ' Reached only after all reads and checks succeed; warnings about deleted or
                ' locked files still count as a successful restore.
                isRecovery = True

            Catch ex As Exception
                ' The progress dialog is closed before the error box so it does not stay over the
                ' message.
                CloseLoadProgress()
                UIUtil.ShowErrorMessage("一時保存データが破損しているため復元できませんでした。" & vbCrLf & "通常起動します。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

                '通常起動するため、データクリア
                uclShiwakeInput.ShiwakeData.Clear()
                ' analysisListData was already replaced at the start of the Try, so this clears
                ' the new, partly filled list.
                analysisListData.C_ZaiSharedImportDataList.Clear()
                uclShiwakeInput.AnalysisFeedBackData.Clear()
                imageAnalysisInstructData.Clear()

                imageAnalysisNumber.Clear()
            End Try
        End If

        ' Besides the No button, this branch also runs when no temp data exists or the restore
        ' threw. In each case every file in workPath is removed, each delete failure being
        ' ignored.
        If isRecovery = False Then
            '復元ダイアログでNOボタンを押した時にファイルを全部消す。
            For Each file As String In System.IO.Directory.GetFiles(workPath)
                Try
                    System.IO.File.Delete(file)
                Catch ex As Exception
                End Try
            Next
        Else
            '一時保存ファイルの削除（復元できた場合は削除）
            Try
                ' After a successful restore only the five temp files are removed; other files in
                ' workPath are left.
                System.IO.File.Delete(one)
                System.IO.File.Delete(two)
                System.IO.File.Delete(three)
                System.IO.File.Delete(four)
                System.IO.File.Delete(five)
            Catch ex As Exception
            End Try
        End If

        Return isRecovery

    End Function


#Region "科目と補助科目をFintechkでマッチングする為に事前に科目名をセットする" '-------------------------------------'
    ''' <summary> 科目と補助科目をFintechkでマッチングする為に事前に科目名をセットする </summary>
    Private Sub SetSuitochoData()
        Try
            'カルチャ情報をFintech連携の為にセット
            Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP", False)
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("ja-JP", False)

            'Fintech未接続（ローカルサーバー未使用）の場合は処理せず
            If ZaiFwUIUtil.LocalServerUse = False Then Exit Sub

            Dim matchData As New ZaiFwFintechDaemonNameMatchDataModel
            Dim hojomatchData As New ZaiFwFintechDaemonNameMatchDataModel

            matchData.KomonsakiID = UserContext.Komonsaki.KomonsakiID
            matchData.KamokuList = New List(Of ZaiFwFintechDaemonNameMatchKamokuDetail)

            Dim hasHojoKamoku As New List(Of Integer)

            ' Only accounts whose YosoKbn is the debit or credit constant are sent.
            For Each row In KanjoKamokuData.M_ZaiKanjoKamoku.Where(Function(x As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) _
                                                                               x.YosoKbn = ZaiFwConst.Suitocho.YosoKbn.Debit Or _
                                                                               x.YosoKbn = ZaiFwConst.Suitocho.YosoKbn.Credit)
                ' Type is chosen by prefix in order: a YosoKbn starting with "4" gives 1, one
                ' starting with "31112" gives 0, anything else gives 99.
                matchData.KamokuList.Add(New ZaiFwFintechDaemonNameMatchKamokuDetail With {
                                         .KamokuID = row.KamokuNaibuID,
                                         .HyojiName = row.KamokuName,
                                         .Type = If(row.YosoKbn.StartsWith("4"), 1, If(row.YosoKbn.StartsWith("31112"), 0, 99)),
                                         .UseHojo = row.HojoShiyoKbn
                                         })

                ' Accounts that use sub-accounts are remembered so the second list can be limited
                ' to them.
                If row.HojoShiyoKbn Then hasHojoKamoku.Add(row.KamokuNaibuID)

            Next
            ' The account list must be built first, because hasHojoKamoku filled in that loop
            ' decides which sub-accounts are sent next.
            Dim result = fintechUILogic.SetFintechNameMatch(matchData, "kamoku_setup")

            hojomatchData.KomonsakiID = UserContext.Komonsaki.KomonsakiID
            hojomatchData.KamokuList = New List(Of ZaiFwFintechDaemonNameMatchKamokuDetail)

            ' Sub-accounts are sent only for accounts that were in the first list and have
            ' HojoShiyoKbn set.
            For Each row In HojoKamoku.M_ZaiHojoKamoku.Where(Function(x As ZaiHojoKamokuData.M_ZaiHojoKamokuRow) hasHojoKamoku.Contains(x.KamokuNaibuID))
                hojomatchData.KamokuList.Add(New ZaiFwFintechDaemonNameMatchKamokuDetail With {
                                             .KamokuID = row.KamokuNaibuID,
                                             .HojoID = row.HojoNaibuID,
                                             .HyojiName = row.HojoName
                                             })

            Next

            Dim resultHojo = fintechUILogic.SetFintechNameMatch(hojomatchData, "hojo_setup")

        Catch ex As Exception
            ' Any failure here is logged and swallowed, so the form keeps working without name
            ' matching.
            Logger.Instance.WriteLine(LogLevel.ERROR, "出納帳用科目名称FintechDaemon登録時エラー:" & ex.ToString)
        End Try
    End Sub
#End Region


    ''' <summary>15II 復元関連処理 </summary>
    Public Sub ShowLoadProgress(ByVal Title As String, ByVal Message As String)

        ' A new dialog is created on every call and assigned to myProgress, which
        ' CloseLoadProgress later closes.
        myProgress = New JalnorexProgressDialog
        myProgress.Title = Title
        myProgress.Message = Message
        myProgress.TextVisible = True
        myProgress.UseWaitMessage = True
        ' The range is 0 to 100, starting at 0.
        myProgress.Maximum = 100
        myProgress.Value = 0
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default

        ' Shown modeless with this form as owner, so the restore work continues while it is
        ' visible.
        myProgress.Show(Me)

    End Sub

    Public Sub CloseLoadProgress()
        ' The null check and reset make repeated calls harmless, for example from the Catch after
        ' an earlier close.
        If myProgress IsNot Nothing Then
            myProgress.Close()
            myProgress = Nothing
        End If
    End Sub

#Region "マウスドラッグ対応（Showメソッドを使用して最小化状態のウィンドウがドラッグ出来ない問題に対応）"

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            Return cp
        End Get
    End Property
#End Region

#Region "NotifyBalloonIcon関連"

    Private Sub NotifyBalloonIconClicked(ByVal sender As Object, ByVal e As EventArgs) Handles notifyBalloonIcon.BalloonTipClicked
        Try
            '通知領域かクリックやシステムコマンドでウィンドウ制御を行った際は
            'すぐアクティブになるとアイコンも消えてしまい意味がない
            HiddenNotifyBalloonIcon(True)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NotifyBalloonIconClosed(ByVal sender As Object, ByVal e As EventArgs) Handles notifyBalloonIcon.BalloonTipClosed
        Try
            ' Passing False hides the icon without changing the window state when the balloon
            ' closes or times out.
            HiddenNotifyBalloonIcon(False)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>balloonIconを表示する</summary>
    ''' <param name="title">表示するタイトル</param>
    ''' <param name="message">表示するメッセージ</param>
    ''' <param name="isSetWindowStatus">クリック時にウィンドウ状態を変更するか</param>
    Private Sub ShowNotifyBalloon(ByVal title As String, _
                                  ByVal message As String, _
                                  ByVal isSetWindowStatus As Boolean, _
                                  ByVal isShown As Boolean)
        ' The icon is set to the root form's icon on each call, before the balloon is shown.
        Me.isNotifyBalloonShownEvent = isShown
        Me.notifyBalloonIcon.Visible = False
        Me.notifyBalloonIcon.Icon = DirectCast(FormController.Instance.RootNode.Form, Form).Icon
        Me.notifyBalloonIcon.Visible = True
        Me.notifyBalloonIcon.BalloonTipTitle = title
        Me.notifyBalloonIcon.BalloonTipText = message
        Me.notifyBalloonIcon.BalloonTipIcon = ToolTipIcon.Info
        ' Tag carries the window-restore choice to HiddenNotifyBalloonIcon, which reads it back
        ' with CBool.
        Me.notifyBalloonIcon.Tag = isSetWindowStatus
        ' The timeout is given in milliseconds, here 10 seconds.
        Me.notifyBalloonIcon.ShowBalloonTip(10000) '一応最大10秒
    End Sub

    ''' <summary>balloonIconを隠す</summary>
    ''' <param name="isSetWindowStatus">ウィンドウ状態を遷移するか</param>
    Private Sub HiddenNotifyBalloonIcon(ByVal isSetWindowStatus As Boolean)
        ' CBool of an unset Tag (Nothing) gives False, so the window is never restored unless
        ' ShowNotifyBalloon asked for it.
        Dim frmState As Boolean = CBool(Me.notifyBalloonIcon.Tag)
        Me.notifyBalloonIcon.Visible = False
        If Not frmState Then Return
        If Not isSetWindowStatus Then Return
        ' Restoring happens only when both the stored flag and the caller's flag are True, as for
        ' a balloon click.
        Me.WindowState = FormWindowState.Normal
    End Sub
#End Region

#Region "AP_POPOUT_05_101-01 タスクバーにバーを重ねて表示(一括解析の進捗を表示)"

    ''' <summary>
    ''' AP_POPOUT_05_101-01の対応：インスタンス作成
    ''' </summary>
    Private Sub InitTaskBer()
        Try
            ' Created once per form; the Nothing check prevents re-initialising while MenuHandle
            ' stays valid.
            If MenuHandle <> IntPtr.Zero AndAlso taskbar Is Nothing Then
                taskbar = New TaskbarInstance
                taskbar.HrInit()
                taskbar.SetProgressState(MenuHandle, TBPFLAG.NORMAL)
            End If
        Catch ex As Exception
            '一括解析時以外はIntPtr.Zero となるため無視
        End Try
    End Sub

    ''' <summary>
    ''' AP_POPOUT_05_101-01の対応：タスクバーに表示する解析の進捗値をセットする
    ''' </summary>
    ''' <param name="value">解析の進捗％</param>
    Private Sub SetTaskbarProgressValue(ByVal value As Integer)
        ' BeginInvoke posts the update to the form's UI thread and returns at once; a value such
        ' as 40 is passed unchanged to SetTaskbarProgressValueFunc.
        If isAllAnalys AndAlso MenuHandle <> IntPtr.Zero Then
            Try
                'プログレスバーのコントロールはタスクバー表示された時
                '画面を再描画するため別スレッドで実行しないと描画に遅れが出る
                'だたしコンテキストメニューのコントロールは元の画面と同じスレッドを
                'も実行しないと描画されない為コンテキストメニュー用のコントロールは
                'リフレッシュしためんに再描画をかける
                Me.BeginInvoke(New SetTaskbarProgressValueCallBack(AddressOf SetTaskbarProgressValueFunc), value)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' AP_POPOUT_05_101-01の対応：タスクバーのプログレスバーを停止
    ''' </summary>
    Private Sub CloseTaskbarProgress()
        ' Uses the same guard as SetTaskbarProgressValue, so the bar is reset to no progress only
        ' during bulk analysis with a valid handle.
        If isAllAnalys AndAlso MenuHandle <> IntPtr.Zero Then
            Try
                If taskbar IsNot Nothing Then
                    taskbar.SetProgressState(MenuHandle, TBPFLAG.NOPROGRESS)
                End If
            Catch ex As Exception
                '一括解析時以外はIntPtr.Zero となるため無視
            End Try
        End If
    End Sub

#End Region

End Class
