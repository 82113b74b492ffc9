' Manages this menu form's exclusion locks, its checks after opening, and a background thread that
' talks to the fintech services. SetExclusion and ReleaseExclusion register and release locks for
' the optional construction and secretary user contexts. AbnormalEndCheck restores users whose
' journal-input session ended abnormally. fintechThread_start runs fintechThread_GetFintech on a
' worker thread; the worker fills shared fields (jalnorexID, isWebConnectFintech,
' isAvailableJalnorexID, fintechAPIData), and SetWebConnectMenu reads them back on the UI thread
' through Invoke or BeginInvoke. The form also tracks related open business forms and closes
' itself when the last one closes, and it merges invoice registration numbers into the customer
' master in batches of 50.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Infragistics.Win.UltraWinEditors

Imports System.Threading
Imports GrapeCity.Win.MultiRow
Imports System.Globalization

Partial Public Class frmZaiFwMenu
    Inherits Framework.UI.MenuBase
    Implements IZaiMenuForm
    Implements IZaiUserMenuSettei

#Region "IZaiUserMenuSettei 実装"

    ''' <summary>
    ''' 排他を行う
    ''' </summary>
    Public Function SetExclusion() As Boolean
        '排他制御用クラスの実体生成
        Dim ctrl As New ExclusionController
        ' One result variable serves both registrations; the secretary registration runs only
        ' after the construction check has passed.
        Dim exResultData As ExclusionResultData

        '工事メニューモードのレベルを設定する
        '財産メニュー選択後に工事メニューを選択した場合同時に別モードにて起動可能に修正。2014.05.07仮変更
        If KojUserContext IsNot Nothing Then
            ' A failed check shows the message and returns False at once, so the secretary context
            ' is not registered by this call.
            exResultData = ctrl.ExclusionRegister(KojUserContext, KojExParam, ExclusionResultData.ExclusionLevel.SubMenuMode, False)
            If exResultData.CheckResult = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_KojExclusion", "", "", "", "", "", "")
                Return False
            End If
        End If

        '秘書メニューモードのレベルを設定する
        '財産メニュー選択後に秘書メニューを選択した場合同時に別モードにて起動可能に修正 2014.05.07仮変更
        If ShzUserContext IsNot Nothing Then
            exResultData = ctrl.ExclusionRegister(ShzUserContext, ShzExParam, ExclusionResultData.ExclusionLevel.SubMenuMode, False)
            If exResultData.CheckResult = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShzExclusion", "", "", "", "", "", "")
                Return False
            End If
        End If

        ' True only when every non-Nothing context registered successfully; if both contexts are
        ' Nothing, nothing is registered and True is still returned.
        Return True

    End Function

    ''' <summary>
    ''' 排他を解除する
    ''' </summary>
    Public Sub ReleaseExclusion(Optional ByVal isSubMode As Boolean = False)

        '排他制御用クラスの実体生成
        Dim ctrl As New ExclusionController

        ' When isSubMode is True the main lock stays held and only the sub-menu locks are
        ' released.
        If isSubMode = False Then
            ctrl.ExclusionRelease(ZaiUserContext, ZaiExParam, True)
        End If

        '工事メニューのモードのレベルを解除する
        If KojUserContext IsNot Nothing Then
            ctrl.ExclusionRelease(KojUserContext, KojExParam, True)
            ' Setting the context to Nothing makes a repeated call skip this release, and makes
            ' SetExclusion skip this registration until a new context is assigned.
            KojUserContext = Nothing
        End If

        '秘書メニューのモードのレベルを解除する
        If ShzUserContext IsNot Nothing Then
            ctrl.ExclusionRelease(ShzUserContext, ShzExParam, True)
            ShzUserContext = Nothing
        End If
    End Sub
#End Region

#Region "MouseDown"
    '一旦残す
    Public Sub MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Implements IZaiUserMenuSettei.MouseDown

    End Sub
#End Region

#Region "表示"
    ''' <summary>
    ''' Runs only in journal-input mode with basic info loaded. It checks whether the configured
    ''' journal-input start month is a valid first-term month. If not, the user either opens
    ''' basic-info input or the menu closes. A pending distribution reflect is then run once.
    ''' </summary>
    Public Overrides Sub FormOpend()
        '仕訳伝票入力以外
        If Not IsMainInputKbn Then
            Exit Sub
        End If

        '基本情報データチェック
        If m_ZaiBasicInfoData Is Nothing Then
            Exit Sub
        End If

        Dim tsukiSvc As ZaiFwTsukisuCalcLogicGW
        Dim tsukiInfo As CZaiTsukisuData
        Dim movedata As Boolean

        tsukiSvc = New ZaiFwTsukisuCalcLogicGW
        movedata = True
        With m_ZaiBasicInfoData.M_ZaiBasicInfo(0)
            tsukiInfo = tsukiSvc.GetTsukiInfoDBLess(Me.UserContext, 1, .ShiwakeInputKaishiTsuki)

            For Each Row As CZaiTsukisuData.C_ZaiTsukisuRow In tsukiInfo.C_ZaiTsukisu.Rows
                ' Uses And, not AndAlso, so all three conditions are evaluated; a row with KiKbn
                ' 1, the same month and YukoKbn True counts as a match and suppresses the prompt.
                If Row.KiKbn = 1 And Row.Tsuki = .ShiwakeInputKaishiTsuki And Row.YukoKbn = True Then
                    movedata = False
                    Exit For
                End If
            Next
        End With

        ' Still True when no row matched, including when the month table is empty.
        If movedata Then
            Me.Visible = True
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeInputKaishiTsuki", "", "", "", "", "", "") = DialogResult.Yes Then
                ' Yes replaces this menu with the basic-info input screen.
                FormController.Instance.OpenReplace("frmZaiMsBasicInfoInput", Me, Nothing)
            Else
                ' Otherwise the menu is minimised and hidden before CloseMe, so it is not left on
                ' screen while closing.
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe
            End If
        End If

        ' The flag is consumed once: the handler is called with Nothing arguments and the flag is
        ' reset so a later FormOpend does not repeat it.
        If IsBunsanGamenFlg Then
            mnuSwBunsanHanneiShori_Click(Nothing, Nothing)
            IsBunsanGamenFlg = False
        End If
    End Sub
#End Region

    ''' <summary>
    ''' オプションライセンスチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChkOptionLicense()
        ' An empty message means no warning; only -1 and 0 select one, and any other license value
        ' leaves it empty.
        Dim msg As String = String.Empty

        '工事管理の場合
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
            Select Case licenseInfo(1)
                Case -1
                    msg = "Zai_Wrn_ProjectLicenseExpiration"   '利用できるライセンスがない場合（期限切れの場合）
                Case 0
                    msg = "Zai_Wrn_ProjectNoLicense"           '利用できるライセンスがない場合（登録されていない場合）
            End Select
            If Not msg.Equals(String.Empty) Then
                ' The project-management flag is switched off and saved before the warning is
                ' shown, so the stored basic info already reflects it.
                m_ZaiBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False

                '基本情報テーブルの更新
                Dim bsv As New ZaiFwBasicInfoLogicGW
                bsv.UpdateBasicInfoData(Me.UserContext, m_ZaiBasicInfoData)
                UIUtil.ShowMessage(UserContext, msg, "", "", "", "", "", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' 異常終了チェック
    ''' </summary>
    Private Sub AbnormalEndCheck()

        '異常終了
        Dim dsAbnormalEnd As DataSet
        Dim otherUsers As List(Of String)
        Dim abnormalEndTsukisuAll As DataSet

        '月数返還対象
        Dim tsukisuData As New List(Of Integer)

        ' The Finally block resets the month selection whenever months were set during the loop,
        ' even if the recovery throws.
        Try
            '異常終了はすべてユーザー
            dsAbnormalEnd = menuGW.GetAbnormalEndUserList(Me.UserContext, If(IsMainInputKbn OrElse IsSubInput, 1, 0) = 1)
            ' The Boolean argument is True in main or sub journal-input mode; recovery runs only
            ' when the first table has rows.
            If dsAbnormalEnd IsNot Nothing AndAlso dsAbnormalEnd.Tables(0).Rows.Count > 0 Then

                '仕訳伝票入力が占有している月数を解放できなかったユーザーリスト
                otherUsers = New List(Of String)

                Using dlg = New JalnorexProgressDialog()
                    dlg.Title = "異常終了復旧"
                    dlg.Message = String.Format("前回起動時、仕訳伝票入力画面が{0}正常に終了していませんので、異常{0}終了復旧処理をおこなっています。{0}しばらくお待ちください。", vbCrLf)
                    dlg.TextVisible = True
                    dlg.UseWaitMessage = True
                    dlg.Maximum = 100
                    dlg.Value = 100
                    dlg.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
                    ' Shown modeless with a fixed value of 100 as a wait indicator while the
                    ' recovery runs synchronously below.
                    dlg.Show(Me)

                    '同時起動可の場合
                    If isMultiUserEnable = True Then
                        '仕訳伝票入力は複数起動可能だが、他のプログラムは不可
                        If IsMainInputKbn = True OrElse IsSubInput = True Then
                            ' Filled under the same two conditions that guard its only use inside
                            ' the loop.
                            abnormalEndTsukisuAll = menuGW.GetAbnormalEndUserByTsukisu(Me.UserContext)
                        End If
                    End If

                    Dim defaultUserList As New ArrayList()

                    '異常終了ユーザーがいれば
                    For Each dsRow As DataRow In dsAbnormalEnd.Tables(0).Rows

                        Dim isOtherUser As Boolean = False
                        Dim targetUserID As String = NullReplace.NStr(dsRow.Item("UserID"))

                        '同時起動可の場合
                        If isMultiUserEnable = True Then
                            '仕訳伝票入力は複数起動可能だが、他のプログラムは不可
                            If IsMainInputKbn = True OrElse IsSubInput = True Then
                                Dim tmpTsukiSu As Integer
                                ' Starts from the months already set for earlier users, then adds
                                ' this user's non-zero months without duplicates; for example,
                                ' {4,5} plus rows 5, 6 and 0 gives {4,5,6}.
                                Dim copyTsukiSu = New List(Of Integer)(tsukisuData)
                                ' Apostrophes are doubled so an ID that contains one still forms a
                                ' valid DataTable.Select filter.
                                For Each drUser As DataRow In abnormalEndTsukisuAll.Tables(0).Select(String.Format("UserID='{0}'", targetUserID.Replace("'", "''")))
                                    tmpTsukiSu = NullReplace.NInt(drUser.Item("Tsukisu"))
                                    If tmpTsukiSu <> 0 AndAlso copyTsukiSu.Contains(tmpTsukiSu) = False Then
                                        copyTsukiSu.Add(tmpTsukiSu)
                                    End If
                                Next

                                ' The update is called only when this user added months; {4,5,6}
                                ' against {4,5} calls it, {4,5} against {4,5} does not. A return
                                ' of 1 moves the user to otherUsers and keeps the user out of the
                                ' restore; any other return makes the accumulated list the new
                                ' set.
                                If copyTsukiSu.Count <> 0 AndAlso copyTsukiSu.Count <> tsukisuData.Count Then
                                    Dim commonSv As New ZaiFwCommonLogicGW
                                    Dim ret As Integer = commonSv.UpdateGetsujiSelecterData(Me.UserContext, copyTsukiSu)
                                    If ret = 1 Then
                                        isOtherUser = True
                                        otherUsers.Add(targetUserID)
                                    Else
                                        tsukisuData.Clear()
                                        tsukisuData.AddRange(copyTsukiSu)
                                    End If
                                End If
                            End If
                        End If

                        ' Users with no extra months, in single-user mode, or whose months were
                        ' set successfully all go to the restore list.
                        If isOtherUser = False Then
                            defaultUserList.Add(targetUserID)
                        End If
                    Next

                    If defaultUserList.Count <> 0 Then
                        ' Restores all such users in one call, passing their IDs joined with
                        ' commas; the ArrayList is converted to a String array for String.Join.
                        menuGW.AbnormalEndRestore(Me.UserContext, isMultiUserEnable, String.Join(",", CType(defaultUserList.ToArray(GetType(String)), String())))
                    End If

                    If otherUsers.Count <> 0 Then
                        ' One message lists every user who could not be restored, one per line.
                        UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyTsukiRestore", "UserID", String.Join(vbCrLf, otherUsers.ToArray()), "", "", "", "")
                    End If

                    dlg.Close()
                    dlg.Dispose()
                End Using

            End If

        Finally
            ' Resets the month selection with an empty list, but only when the loop had set
            ' months.
            If tsukisuData.Count <> 0 Then
                Dim commonSv As New ZaiFwCommonLogicGW
                commonSv.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Throttles the server query to at most once a minute. Within a minute of the last check it
    ''' returns False and leaves the panel as it was.
    ''' </summary>
    Private Function CheckReflectWaitingBunsanShiwake() As Boolean
        If BunsanShiwakeLastCehckTime IsNot Nothing Then
            ' Elapsed time since the last query, compared against one minute below.
            Dim span As TimeSpan = Now() - BunsanShiwakeLastCehckTime
            If span.TotalMinutes < 1 Then
                Return False
            End If
        End If

        Dim cnt As Integer = menuGW.GetReflectWaitingBunsanShiwakeCount(Me.UserContext)
        ' The timestamp is set only after a query, so a call within a minute of it returns early.
        BunsanShiwakeLastCehckTime = Now()
        If cnt = 0 Then
            pnlBunsanShiwakeInfo.Visible = False
            Return False
        End If

        pnlBunsanShiwakeInfo.Visible = True
        ' "#,0" adds thousands separators, e.g. 1234 becomes "1,234".
        lblBunsanShiwakeCount.Text = cnt.ToString("#,0")
        ' True only when entries are waiting; the panel is shown with their count.
        Return True
    End Function

    ''' <summary>改正情報画像の設定（画像・画像が押せるかを設定する）</summary>
    Private Sub SetKaiseiInfo()

        'PDFファイル格納フォルダからファイルのパスを取得する
        m_PdfPath = PathInfo.GetHelpChmPath(False) & String.Format("spr{0}{1}.pdf", Me.UserContext.SubSystemID, Me.UserContext.SubSystemVersion)

        ' In the cloud, the path is replaced by the downloaded file's path when the PDF exists in
        ' cloud storage; otherwise the original path is checked below.
        If AccessController.Instance.isCloud() Then
            Dim util As New CloudUtil
            If util.CloudFileExists(m_PdfPath) = True Then
                m_PdfPath = util.FileDownload(m_PdfPath)
            End If
        End If

        'PDFファイルが存在するかチェック
        If Not System.IO.File.Exists(m_PdfPath) Then
            'ファイルが存在しない場合、グレーにする＆クリックを禁止にする
            Me.picKaiseiInfo.Cursor = System.Windows.Forms.Cursors.Arrow
            Me.picKaiseiInfo.Enabled = False
            ' A missing PDF leaves a grayscale image on a disabled control with an arrow cursor,
            ' so it cannot be clicked.
            Me.picKaiseiInfo.Image = ZaiFwUIUtil.CreateGrayscaleImage(CType(Me.picKaiseiInfo.Image, System.Drawing.Bitmap))
        End If
    End Sub

    ''' <summary>スマートインプット入力基本データの作成</summary>
    ''' <returns>スマートインプット入力基本データクラス</returns>
    ''' <remarks> </remarks>
    Private Function CreateShiwakeInputBaseDataHolder() As ZaiFwShiwakeInputBaseDataHolder
        Dim holder As ZaiFwShiwakeInputBaseDataHolder
        ' Built by the utility, then given the office-common credentials and connection state that
        ' the fintech worker thread stored in fields.
        holder = ZaiFwUIUtil.CreateZaiFwShiwakeInputBaseDataHolder(UserContext)

        'スマートインプット入力基本データクラスに事務所共通項目を設定
        holder.IsInvalidJalnorexID = isInvalidJalnorexID
        holder.JalnorexID = jalnorexID
        holder.Password = jalnorexIDPass
        holder.IsWebConnectFintech = isWebConnectFintech
        Return holder
    End Function

    ''' <summary>
    ''' 秘書契約済みかどうか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function isFintechContract() As Boolean
        ' True only when API data exists with a non-empty group ID; fintechThread_GetFintech and
        ' fintechThread_ShowMessage set fintechAPIData to Nothing on several paths.
        If fintechAPIData Is Nothing = False AndAlso fintechAPIData.FintechGroupID <> "" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' fintech 処理開始
    ''' </summary>
    Private Sub fintechThread_start()
        ' At most one worker runs at a time: a new thread starts only when none exists or the
        ' previous one has stopped.
        If thread Is Nothing OrElse thread.ThreadState = System.Threading.ThreadState.Stopped Then
            ' The two buttons' Enabled states are read here on the UI thread and passed as values,
            ' so the worker compares against this snapshot instead of touching controls.
            thread = New System.Threading.Thread(Sub() fintechThread_GetFintech(btnMenu11.Enabled, btnMenu12.Enabled))
            ' A background thread does not keep the process alive after the UI exits.
            thread.IsBackground = True ' バックグラウンド スレッドを指定
            thread.Start() ' スレッドを開始
        End If
    End Sub

    ''' <summary>
    ''' Fintech処理
    ''' </summary>
    ''' <param name="isMenu11Enabled"></param>
    ''' <param name="isMenu12Enabled"></param>
    ''' <remarks></remarks>
    Private Sub fintechThread_GetFintech(isMenu11Enabled As Boolean, isMenu12Enabled As Boolean)
        ' This flag decides whether the menu is refreshed; the Finally posts SetWebConnectMenu if
        ' it is still True, for example after an exception, and the normal path clears it after
        ' posting.
        Dim isFintechConnectedProcess As Boolean = False
        Try
            '2018.5.30 Thread側はカレントスレッドのカルチャがUSAになるための措置
            'CultureInfoクラスのコンストラクタ
            'New CultureInfo(name, useUserOverride)
            'name:なんとか-どこかの文字列
            'useUsuerOverride:システムが持っているカルチャーより優先して設定情報を取得する場合はTrue。されない場合はFalse
            System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP", False)
            ' Culture and UI culture are both set with useUserOverride False, so formatting on
            ' this thread does not depend on the user's regional overrides.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("ja-JP", False)

            '初期表示時に接続を行う設定にしている場合
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = True Then

                'ローカルサーバーと接続
                If ZaiFwUIUtil.LocalServerUse = False Then
                    ' Connects to the local server only when fintech use is on in basic info and
                    ' the local server is not already in use.
                    ZaiFwUIUtil.LocalServerConnect()
                End If
            End If
            isWebConnectFintech = fintechUILogic.GetWebConnectFintech(Me.UserContext)

            'Web接続OFFであれば終了
            If isWebConnectFintech = False Then
                ' The value "8" is recorded and the thread ends; SetWebConnectMenu later disables
                ' both buttons because isWebConnectFintech is False.
                isInvalidJalnorexID = "8"
                Exit Sub
            End If

            'JalnorexID取得
            If CheckJalnorexID() = True Then

                'エッサムIDエラー未表示なら表示
                If isShowJalnorexIDError = False Then
                    isShowJalnorexIDError = True
                    ' The flag limits this error to one display for the form's lifetime; it is
                    ' shown through the marshalling helper because this is the worker thread.
                    fintechThread_ShowMessage(String.Empty, "Zai_Err_JalnorexIDPasswordSetting", Nothing)
                End If
                ' CheckJalnorexID returns True for any non-empty return code other than "00".
                Exit Sub
            End If

            'JalnorexID取得済みかどうか
            If jalnorexID = String.Empty Then
                ' An empty return code leaves CheckJalnorexID False but clears jalnorexID, so the
                ' thread ends here without a message.
                Exit Sub
            End If

            '仕訳入力のみData.APIData作成
            If IsMainInputKbn OrElse IsSubInput = True Then
                ' Fintech info is fetched only when the snapshot of btnMenu12 differs from the
                ' fintech flag in basic info.
                If isMenu12Enabled <> m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn Then

                    'Fintech情報を取得する
                    fintechAPIData = fintechUILogic.GetFintechInfo(Me.UserContext)
                    ' A return code of "99" shows the server message; the message helper also
                    ' refreshes the menu and clears fintechAPIData.
                    If fintechAPIData.ReturnCode = "99" Then
                        'Fintechサーバーエラー
                        fintechThread_ShowMessage(fintechAPIData.ReturnMessage, String.Empty, Nothing)
                    Else
                        'メニューにEnableの再設定
                        isFintechConnectedProcess = True
                    End If
                End If
            End If

            'スマートインポート、スマートインポートJ18アドオン
            If isEnableR06 AndAlso isMenu11Enabled <> isEnableR06 Then
                'メニュー制御
                If IsMainInputKbn OrElse IsSubInput = True Then
                    ' isDoneSharedImportLicense keeps the license check to a single successful
                    ' run.
                    If Not isDoneSharedImportLicense Then
                        'スマート・インポートライセンスチェック
                        GetSmartThread()

                        isFintechConnectedProcess = True
                    End If
                End If
            End If

            '秘書レス---------------------------------------------
            If Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn _
                AndAlso Not useSmartStorageImport AndAlso Not useSmartSeikyuKanri Then
                'スマートインポートを使っていない場合
                fintechAPIData = Nothing

            End If
            '秘書レス---------------------------------------------

            'メニュー設定
            If isFintechConnectedProcess AndAlso IsHandleCreated Then
                isFintechConnectedProcess = False
                ' BeginInvoke needs a window handle, hence the IsHandleCreated check; it posts the
                ' refresh without waiting, and clearing the flag first stops the Finally from
                ' posting it a second time.
                smartAsyncResult = BeginInvoke(New MethodInvoker(AddressOf SetWebConnectMenu))
            End If

            'Vector用Dictionaryの作成
            If IsCreateVector() = True Then
                CreateJournalVectorData()
            End If

            'インボイス制度対応（取引先マスタ登録番号）
            If IsMainInputKbn AndAlso isEnableR06 AndAlso Not isTorihikisakiInvoiceDone Then
                GetTorihikisakiInvoice()
                ' Set only after the fetch returns normally, so an exception leaves it False and
                ' the next thread run tries again.
                isTorihikisakiInvoiceDone = True
            End If

        Catch ex As ThreadAbortException
            'アプリケーションの終了時に発生する場合がある

        Catch ex As Exception
            ' Any other exception goes to the message helper, which marshals to the UI thread;
            ' ThreadAbortException is caught above without a message.
            fintechThread_ShowMessage(String.Empty, String.Empty, ex)

        Finally
            If isFintechConnectedProcess AndAlso IsHandleCreated Then
                smartAsyncResult = BeginInvoke(New MethodInvoker(AddressOf SetWebConnectMenu))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' FintechThreadのメッセージ出力を行う
    ''' </summary>
    ''' <param name="message"></param>
    ''' <param name="messageID"></param>
    ''' <param name="exp"></param>
    ''' <remarks></remarks>
    Private Sub fintechThread_ShowMessage(message As String, messageID As String, exp As Exception)
        ' Once the form is closing, nothing is marshalled or shown.
        If isClose = True Then
            Return
        End If

        '非同期処理
        If InvokeRequired = True Then
            Try
                ' Invoke re-enters this method synchronously on the UI thread with the same
                ' arguments; any exception from that call is discarded, so the worker carries on
                ' to its Finally.
                Invoke(fintechThread_ShowMessageDelegate, message, messageID, exp)
            Catch ex As Exception

            End Try

            Return
        End If

        'メニューボタンを制御
        SetWebConnectMenu()

        'データクリア
        fintechAPIData = Nothing

        '子フォームオープン中でなければメッセージを表示する
        If isChildFrmOpen = False Then
            '子フォームが開いていない
            If messageID <> String.Empty Then
                ' A message ID takes precedence; otherwise an exception's message replaces the
                ' given text and the full exception is written to the debug log.
                UIUtil.ShowMessage(Me.UserContext, messageID, "", "", "", "", "", "")
            Else
                If exp IsNot Nothing Then
                    message = exp.Message
                    Logger.Instance.WriteLine(LogLevel.Debug, "スマート・インプット処理用サーバに接続できませんでした。" & vbCrLf & exp.ToString())
                End If
                'メッセージ表示
                UIUtil.ShowErrorMessage(String.Format("スマート・インプット処理用サーバに接続できませんでした。{0}", If(message.Trim = "", "", vbCrLf & message)), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End If

            ' After display isShowFinErr is False; with a child form open, the text is kept in
            ' finErrMessage and isShowFinErr is set instead of showing it.
            isShowFinErr = False
            Return
        End If

        isShowFinErr = True
        finErrMessage = message
    End Sub

    ''' <summary>JalnorexIDの確認を行う</summary>
    ''' <returns>JalnorexIDがない場合Ture</returns>
    Private Function CheckJalnorexID() As Boolean
        'HIROBAログインID取得(JalnorexID取得)
        Dim results As ZaiFwFintechResultModel = fintechUILogic.GetLogin(Me.UserContext)
        ' "00" is success. An empty code sets "9" and returns False; any other code sets "1" and
        ' returns True. Both failure paths clear the ID and password.
        If results.ReturnCode <> "00" Then
            If results.ReturnCode = String.Empty Then
                isInvalidJalnorexID = "9"
            Else
                isInvalidJalnorexID = "1"
            End If

            jalnorexID = String.Empty
            jalnorexIDPass = String.Empty
            isAvailableJalnorexID = False
            Return results.ReturnCode <> String.Empty

        Else
            isInvalidJalnorexID = "0"
            ' The credentials are read from the logic object's properties after GetLogin has
            ' returned "00".
            jalnorexID = fintechUILogic.HirobaUserID
            jalnorexIDPass = fintechUILogic.HirobaPassword
            isAvailableJalnorexID = True
            Return False
        End If

    End Function

    ''' <summary>
    ''' マルチスレッド用メニュー制御処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetWebConnectMenu()
        ' When called from the worker, it runs itself synchronously on the UI thread and returns.
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf SetWebConnectMenu))
            Return
        End If

        'オンライン制御
        'メニュー制御
        'スマートインプット(仕訳入力・再分類仕訳伝票入力)
        If isAvailableJalnorexID = False OrElse isWebConnectFintech = False OrElse m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = False Then
            ' btnMenu12 needs an available ID, a web connection and fintech use enabled in basic
            ' info.
            btnMenu12.Enabled = False
        Else
            btnMenu12.Enabled = True
        End If

        'スマート・インプット
        If isAvailableJalnorexID = False OrElse isWebConnectFintech = False OrElse Not isEnableR06 Then
            ' btnMenu11 needs an available ID, a web connection and isEnableR06.
            btnMenu11.Enabled = False
        Else
            btnMenu11.Enabled = True
        End If

        'パネルボタン更新
        If pnlPage.Controls.Count <> 0 Then
            ' Redraws the first panel control so its buttons pick up the new Enabled states.
            SetPanel(pnlPage.Controls(0), False)
        End If
    End Sub

#Region "密接業務終了処理用"
    ''' <summary>密接業務終了処理チェック</summary>
    ''' <returns>該当データあり(Ture)</returns>
    Private Function CheckMenuCloseDisplay() As Boolean
        ' Gathers other open forms from the listed modules that share this context, adding each
        ' one once and subscribing to its FormClosed.
        For Each frm As Form In Application.OpenForms
            ' Mono keeps a screen closed in its own Load (13-33 cancelled) in OpenForms, disposed: it is no open screen.
            If frm Is Me OrElse frm.IsDisposed OrElse Not frm.GetType().IsSubclassOf(GetType(FormBase)) OrElse frm Is Me Then
                Continue For
            End If

            ' Upper-casing makes the prefix test case-insensitive, e.g. "zai.fw.ui.dll" becomes
            ' "ZAI.FW.UI.DLL" and matches "ZAI.".
            Dim moduleName As String = frm.GetType().Module.Name.ToUpper
            If Not (moduleName.StartsWith("ZAI.") OrElse moduleName.StartsWith("SHZ.") OrElse moduleName.StartsWith("KOJ.") OrElse moduleName.StartsWith("PCKAIKEI.")) Then
                Continue For
            End If

            Dim targetForm As FormBase = CType(frm, FormBase)

            'ビジネスDLLとユーザーコンテキストが等しい
            If targetForm.UserContext.JimushoID = UserContext.JimushoID AndAlso targetForm.UserContext.Komonsaki.NaibuID = UserContext.Komonsaki.NaibuID _
                AndAlso targetForm.UserContext.SubSystemID = UserContext.SubSystemID AndAlso targetForm.UserContext.SubSystemVersion = UserContext.SubSystemVersion _
                AndAlso Not menuCloseDisplayList.Contains(targetForm) Then
                ' The Contains test before Add keeps repeated scans from OtherFormClosed from
                ' attaching a second handler to the same form.
                menuCloseDisplayList.Add(targetForm)
                AddHandler targetForm.FormClosed, AddressOf OtherFormClosed
            End If
        Next

        ' True whenever the list has entries, including forms added by earlier scans.
        Return (menuCloseDisplayList.Count <> 0)
    End Function

    Public Sub ClearMenuCloseDisplayList()
        ' The list can be Nothing because OtherFormClosed sets it to Nothing when the last tracked
        ' form closes.
        If menuCloseDisplayList Is Nothing = False Then
            Dim tmpfrmbase As FormBase
            For Each tmpfrmbase In menuCloseDisplayList
                ' Detaches every handler before clearing, so the forms no longer call back into
                ' this menu.
                RemoveHandler tmpfrmbase.FormClosed, AddressOf OtherFormClosed
            Next
            menuCloseDisplayList.Clear()
        End If
    End Sub

    ''' <summary>密接した他の業務が終了した場合のイベント</summary>
    Private Sub OtherFormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            '2018.5.29 メニューはいなにももっていないメニュー部分が非表示状態で残ってしまうため
            Me.Visible = False
            ' The menu is hidden on every tracked close. The handler is detached from the sender,
            ' and the list is then rescanned.
            If sender.GetType.IsSubclassOf(GetType(FormBase)) Then
                Dim senderForm As FormBase = CType(sender, FormBase)
                RemoveHandler senderForm.FormClosed, AddressOf OtherFormClosed
                If menuCloseDisplayList.Contains(senderForm) Then
                    menuCloseDisplayList.Remove(senderForm)
                    ' The rescan may re-add forms that are still open; only when none remain is
                    ' the list set to Nothing and the menu closed. Exceptions here are swallowed.
                    If Not CheckMenuCloseDisplay() Then
                        '他の密接業務が存在しなくなった場合
                        menuCloseDisplayList = Nothing
                        Me.WindowState = FormWindowState.Minimized
                        Me.Hide()
                        Me.CloseMe()
                    End If
                End If
            End If
        Catch ex As Exception
            'NO OP
        End Try
    End Sub
#End Region

#Region "過去日付・編集不可時のバルーンヘルプ"

    ''' <summary>過去日付・編集不可時のバルーンヘルプClosed　クリック時のイベント</summary>
    Private Sub PastNoEditNotifyIconClose(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Both balloon events share this handler; detaching both before Dispose means it runs
            ' once, and Nothing marks the icon as gone.
            RemoveHandler pastNoEditNotifyIcon.BalloonTipClosed, AddressOf PastNoEditNotifyIconClose
            RemoveHandler pastNoEditNotifyIcon.BalloonTipClicked, AddressOf PastNoEditNotifyIconClose
            pastNoEditNotifyIcon.Dispose()
            pastNoEditNotifyIcon = Nothing
        Catch ex As Exception
            'NO OP
        End Try
    End Sub
#End Region

    ''' <summary>インボイス制度対応（取引先マスタ登録番号）</summary>
    Private Sub GetTorihikisakiInvoice()
        Dim svc As New ZaiFwTorihikisakiLogicGW
        Dim tData = svc.SelectTorihikisakiUpdateTargetData(UserContext)

        ' A Nothing or empty result returns without running the final update check.
        If tData Is Nothing Then
            Exit Sub
        End If

        'データが無い場合処理を終了
        If tData.M_CmmTorihikisaki.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim pram As New ZaiFwGetRegistratedNumberModel
        ' The same parameter object is reused for every batch; only RegistratedNumbers changes.
        pram.UserID = jalnorexID
        pram.GetHistory = True

        Dim regnum As List(Of String) = New List(Of String)
        Dim regstr As String

        For index As Integer = 0 To tData.M_CmmTorihikisaki.Rows.Count - 1
            '登録番号取得数は最大50件まで
            regstr = tData.M_CmmTorihikisaki(index).InvoiceNumber.ToUpper
            ' Upper-cased and prefixed with "T" when missing, e.g. "1234" and "t1234" both become
            ' "T1234".
            regnum.Add(If(regstr.StartsWith("T"), regstr, "T" + regstr))

            ' Full batches of 50 are sent inside the loop; 120 rows gives batches of 50, 50 and
            ' then 20 after the loop.
            If regnum.Count = 50 Then
                ' The list is assigned by reference and cleared after the call returns, so each
                ' batch must be used within GetTodayInvoiceMarge.
                pram.RegistratedNumbers = regnum
                GetTodayInvoiceMarge(pram)
                regnum.Clear()
            End If
        Next

        '50件未満のデータが有る場合
        If regnum.Count <> 0 Then
            pram.RegistratedNumbers = regnum
            GetTodayInvoiceMarge(pram)
            regnum.Clear()
        End If

        ' Runs once, after all batches have been merged.
        CheckTorihikisakiInvoiceDataUpdate()
    End Sub

    ''' <summary>インボイス制度対応（取引先マスタ登録番号）取引先マスタにINVOICEデータをマージする</summary>
    ''' <param name="pram">請求書対応データ</param>
    ''' <remarks></remarks>
    Private Sub GetTodayInvoiceMarge(pram As ZaiFwGetRegistratedNumberModel)
        ' The Using block disposes the fetched data after the merge or the early exit.
        Using tdata As New ZaiTodayInvoiceInfoData

            '請求書取得
            fintechUILogic.GetTodayInvoiceInfoData(pram, tdata)

            ' No invoice rows for this batch means there is nothing to merge.
            If tdata.T_ZaiTodayInvoiceInfo.Rows.Count = 0 Then
                Exit Sub
            End If

            'マージ処理
            Dim svc As New ZaiFwTorihikisakiLogicGW
            svc.MargeTodayInvoiceInfoData(UserContext, tdata)
            tdata.T_ZaiTodayInvoiceInfo.Clear()
        End Using
    End Sub

End Class
