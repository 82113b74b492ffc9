' Menu-form click handlers either open a child form through FormController or launch a web page
' after a connectivity or return-code check. Forms that need a mode get it from the values added
' to a GeneralDataHolder. Every click handler wraps its work in Try/Catch and reports failures
' through UIUtil with a handler-specific message, so no exception escapes the click.
' ChildFormClosed runs after a child form closes: it reloads customer and basic settings, passes
' department changes on, restarts the fintech thread when needed and rebuilds the menu page.
' SetExclusionParam fills the parameters that SetZaiExclusion registers, and on a conflict focus
' moves to an already open menu for the same office and customer.
Option Strict On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.Menu
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Infragistics.Win.UltraWinTree

Partial Public Class frmZaiFwMenu
    Inherits MenuBase
    Implements IZaiMenuForm, IZaiUserMenuSettei

    Public Sub mnuFtMappingReceiptInput5_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As New GeneralDataHolder()
            ' The holder carries the passbook-receipt service type first and the accounting-book
            ' data class second, so the order of these two Add calls is what the opened mapping
            ' form receives.
            dataHolder.GeneralData.Add(ZaiFwConst.SharedImport.ServiceType.PassBookReceipt.Value)
            dataHolder.GeneralData.Add(ZaiFwConst.SharedImport.DataClass.AccountingBook.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, dataHolder)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マッピング設定(出納帳用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目マッピング設定(銀行取引明細ファイル用)押下イベント
    ''' </summary>
    ''' <param name="sender">イベント表示元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>20230524 科目マッピング設定(銀行取引明細ファイル用)選択時の各処理を実行します</remarks>
    Public Sub mnuFtMappingBankFileInput_Click(sender As Object, e As EventArgs)

        Try
            Dim dh As New GeneralDataHolder

            ' "0" is the only value passed here, and mnuFtMappingBankFileInput2_Click opens the
            ' same form with "1", so this single value is what tells the two menu entries apart.
            dh.GeneralData.Add("0")

            FormController.Instance.Open("frmZaiFtMappingBankFileInput", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目マッピング設定(ﾌｧｲﾙ・銀行用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    Public Sub mnuFtMappingBankFileInput2_Click(sender As Object, e As EventArgs)

        Try
            Dim dh As New GeneralDataHolder

            ' Same form as mnuFtMappingBankFileInput_Click, distinguished only by this "1".
            dh.GeneralData.Add("1")
            FormController.Instance.Open("frmZaiFtMappingBankFileInput", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目マッピング設定(ﾌｧｲﾙ・銀行用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Public Sub mnuFtRiyoJisseki_Click(sender As Object, e As EventArgs)
        Try
            Dim yurikago As New YurikagoUtil

            'ユーザー情報を取得する。
            Dim menuContext As WebMenuContextData = yurikago.GetWebMenuContext(UserContext, YurikagoUtil.siteShuruiEnum.Hiroba, "HirobaSideMenu", "FintechRiyoJisseki")
            ' When there is no connection no browser is opened; the user only gets the
            ' connection-failure message.
            If menuContext.IsInternetConnect Then
                yurikago.ShowWeb(menuContext, YurikagoUtil.siteShuruiEnum.Hiroba)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("利用実績確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuFtZaimRenkei_Click(sender As Object, e As EventArgs)
        Try
            Dim kigyouID As String = fintechUILogic.GetKigyoID(UserContext)
            ' Without a company ID there is nothing to build the token from, so the handler shows
            ' the registered message and stops before any encryption or browser launch.
            If kigyouID = String.Empty Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_BankNotGetDataRenkeiSettei", "", "", "", "", "", "")
                Return
            End If

            ' The token is the company ID and the stored ID and password fields joined by tabs,
            ' encrypted as one string, so the receiving side must split on tabs in this order.
            Dim enc_id As String = Jalnorex.Ixvorio.Framework.Library.Strings.EncryptString(kigyouID & vbTab & jalnorexID & vbTab & jalnorexIDPass, "ENCRYPTION_KEY_PLACEHOLDER")
            enc_id = Uri.EscapeDataString(enc_id)  ' スラッシュ等を一律エスケープする
            ' The base address comes from the FinTechApiUrl registry setting under SystemInfo, and
            ' the path is appended directly, so that setting must end with a separator.
            Dim url As String = String.Format(RegUtil.GetSettingString("FinTechApiUrl", "SystemInfo") & "zaim/setting/epap?token={0}",
                                              enc_id)
            ' The URL is handed to the shell, which opens it in the default browser.
            Process.Start(url)
        Catch ex As System.Net.WebException
            UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Zaim連携設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuFtZaimPortal_Click(sender As Object, e As EventArgs)
        Try
            Dim yurikago As New YurikagoUtil

            ' Same pattern as mnuFtRiyoJisseki_Click, but it uses the Fintech site kind and the
            ' portal menu key.
            Dim menuContext As WebMenuContextData = yurikago.GetWebMenuContext(UserContext, YurikagoUtil.siteShuruiEnum.Fintech, "FintechWebMenu", "ZaimPortal")
            If menuContext.IsInternetConnect Then
                yurikago.ShowWeb(menuContext, YurikagoUtil.siteShuruiEnum.Fintech)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Zaimポータルサイト表示ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuFtFreeFormat_Click(sender As Object, e As EventArgs)
        Try
            Dim fintechLogic As New ZaiFwFintechUILogic
            Dim freeFormat As ZaiFwFreeFormatApiModel = fintechLogic.GetFreeFormat(UserContext)
            ' Only return code "00" counts as success; for any other code the server's own
            ' ReturnMessage is shown as information and no URL is opened.
            If freeFormat.ReturnCode <> "00" Then
                UIUtil.ShowInfomationMessage(freeFormat.ReturnMessage, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, False)
                Return
            End If
            ' The URL used is the one the service returned, not one built locally.
            Process.Start(freeFormat.Url)
        Catch ex As System.Net.WebException
            UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリーフォーマットAI-OCRボタン押下時の処理で" & vbCrLf & "エラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuSpIjyoRestoreShori_Click(sender As Object, e As EventArgs)
        Try
            ' The stored last check time is cleared before the recovery form opens, which makes
            ' the next check start from no prior time.
            BunsanShiwakeLastCehckTime = Nothing

            FormController.Instance.Open("frmZaiSpIjyoRestoreShori", Me, Nothing)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票異常終了復旧処理ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiShiwakeHenkanBatch_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            FormController.Instance.Open("frmPckaikeiShiwakeHenkanBatch", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ変換・取込処理ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiMasterParamMapping0_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            ' The value selects which master the mapping form edits; going by the handlers' error
            ' messages, "0" is account items, "1" sub-accounts, "2" tax classes and "9" other
            ' classes.
            dh.GeneralData.Add("0")
            FormController.Instance.Open("frmPckaikeiMasterParamMapping", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目取込情報設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiMasterParamMapping1_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            dh.GeneralData.Add("1")
            FormController.Instance.Open("frmPckaikeiMasterParamMapping", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目取込情報設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiMasterParamMapping2_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            dh.GeneralData.Add("2")
            FormController.Instance.Open("frmPckaikeiMasterParamMapping", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分取込情報設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiMasterParamMapping9_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            dh.GeneralData.Add("9")
            FormController.Instance.Open("frmPckaikeiMasterParamMapping", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("その他区分取込情報設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiOtherMasterList_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            FormController.Instance.Open("frmPckaikeiOtherMasterList", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("その他区分登録ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiSetting_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            FormController.Instance.Open("frmPckaikeiSetting", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("会計パッケージ選択ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiEditPackage_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            FormController.Instance.Open("frmPckaikeiShiwakeMapping", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳情報設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Sub mnuPckaikeiShiwakeMapping_Click(sender As Object, e As EventArgs)
        Try
            Dim dh As New GeneralDataHolder
            FormController.Instance.Open("frmPckaikeiEditPackage", Me, dh)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("会計パッケージ仕訳情報確認・訂正ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 子画面閉じられた
    ''' </summary>
    Public Overrides Sub ChildFormClosed(ChildFormName As String)
        ' This copy is the before-state of basic settings, taken before the reload below, so
        ' the flag comparison and UpdateBumonData can see the old values. It is disposed
        ' before the method returns.
        Dim zaiBasicInfoDataTemp = CType(m_ZaiBasicInfoData.Copy(), ZaiBasicInfoData)
        ' Set only when a department-related form closed, so the dispose at the end runs only in
        ' that case.
        Dim bumonDataOld As CmmZaiKomonsakiBumonInfoData = Nothing

        ' The flag and context are reset first, so they happen even when the method exits early
        ' below.
        Me.isChildFrmOpen = False
        Me.UserContext = ZaiUserContext

        ' When neither input mode is active, nothing is reloaded and the menu is not rebuilt; only
        ' the snapshot is disposed.
        If Not IsMainInputKbn AndAlso Not IsSubInput Then
            zaiBasicInfoDataTemp.Dispose()
            Exit Sub
        End If

        ' Customer info and basic settings are reloaded before any comparison, so
        ' m_ZaiBasicInfoData holds the new state and the snapshot holds the old.
        m_KomonsakiInfo = menuGW.GetCmmKomonsakiInfoData(UserContext)
        Me.m_ZaiBasicInfoData = zaiBasicInfoGW.GetBasicInfoData(UserContext)

        ' Only the customer, basic-info, department and project forms in this list can change
        ' department data, so only they trigger a reload and copy of it.
        Dim checkFormNames() As String = New String() {"frmCmmKomonsakiInfo", "frmCmmKomonsakiInfoKojin",
            "frmZaiMsBasicInfoInput", "frmZaiBmInput", "frmZaiBmHaifusakiInput",
            "frmZaiPjInput", "frmZaiPjHaifusakiInput"}

        If checkFormNames.Contains(ChildFormName) Then
            '部門データを更新
            bumonDataOld = CType(m_CmmBumonData.Copy(), CmmZaiKomonsakiBumonInfoData)

            Dim bumonLogic As New ZaiFwBumonLogicGW
            m_CmmBumonData = bumonLogic.GetKomonsakiBumonInfo(UserContext)

            Dim basicInfoDataOld As ZaiBasicInfoData.M_ZaiBasicInfoRow = zaiBasicInfoDataTemp.M_ZaiBasicInfo(0)
            Dim basicInfoDataNew As ZaiBasicInfoData.M_ZaiBasicInfoRow = m_ZaiBasicInfoData.M_ZaiBasicInfo(0)
            ' For listed forms other than basic info input, the update runs whenever department or
            ' project management is on in the new settings. For basic info input it runs only when
            ' either flag changed; for example old department True and new False triggers it,
            ' while both unchanged skips it.
            If (ChildFormName <> "frmZaiMsBasicInfoInput" AndAlso ((basicInfoDataNew.BumonKanriShiyoKbn OrElse basicInfoDataNew.ProjectKanriShiyoKbn))) OrElse
                (ChildFormName = "frmZaiMsBasicInfoInput" AndAlso
                (basicInfoDataOld.BumonKanriShiyoKbn <> basicInfoDataNew.BumonKanriShiyoKbn OrElse basicInfoDataOld.ProjectKanriShiyoKbn <> basicInfoDataNew.ProjectKanriShiyoKbn)) Then

                ZaiFwUIUtil.ShiwakeStaker.UpdateBumonData(UserContext, bumonDataOld, m_CmmBumonData, zaiBasicInfoDataTemp, m_ZaiBasicInfoData)
            End If
        End If

        If ChildFormName = "frmZaiMsBasicInfoInput" Then
            ' Cached fintech info is dropped so the next thread run fetches it again.
            m_FintechInfoData = Nothing
            ' The thread restarts only when a button's enabled state no longer matches the
            ' settings: btnMenu12 against FintechShiyoKbn, or, when no ID is available, btnMenu11
            ' against isEnableR06.
            If btnMenu12.Enabled <> m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn OrElse
              (Not isAvailableJalnorexID AndAlso btnMenu11.Enabled <> isEnableR06) Then
                fintechThread_start()
            End If
        End If
        'Fintechセッティング画面のベクトルデータ取得判定
        If ChildFormName = "frmZaiMsFintechSetting" Then
            m_FintechInfoData = Nothing

            If IsCreateVector() Then
                ' The thread starts only when vector creation applies and IsVectorData returns a
                ' non-empty result.
                If IsVectorData() <> String.Empty Then
                    fintechThread_start()
                End If
            End If
        End If

        If ChildFormName = "frmZaiFwUserMenuSettei" Then
            GetUserMenuData()
        End If

        ' The user page, button states and first panel are rebuilt after all reloads above, so
        ' they reflect the new data.
        m_MenuPageUser = New ZaiFwMenuPageUser
        SetMenuListButtonEnable()
        SetPanel(pnlPage.Controls(0), True)
        If (ChildFormName = "frmPckaikeiSetting") Then
            ' Only the package selection form can change the package name shown in the title.
            GetPckaikeiPackageName()
        End If
        ' A fintech error recorded earlier is shown now that the menu is redrawn.
        If isShowFinErr Then
            fintechThread_ShowMessage(finErrMessage, String.Empty, Nothing)
        End If

        If zaiBasicInfoDataTemp IsNot Nothing Then
            zaiBasicInfoDataTemp.Dispose()
        End If

        If bumonDataOld IsNot Nothing Then
            bumonDataOld.Dispose()
        End If
    End Sub

    Private Sub GetPckaikeiPackageName()
        Dim pckaikeiLogic As New ZaiFwPckaikeiInfoLogicGW
        ' The package ID is read first and then used to look up its name.
        Dim packaageID As Integer = pckaikeiLogic.GetPckaikeiPackageID(UserContext)
        Dim packageName As String = pckaikeiLogic.GetPckaikeiPackageName(UserContext, packaageID)
        Dim SB As String = "PC会計データ取込処理 %PackageName%"

        ' A non-empty name is shown in brackets; for a package named "A" the title becomes
        ' "PC会計データ取込処理 [A]". Otherwise the placeholder is removed and the title ends with the
        ' trailing space.
        If packageName > "" Then
            m_MenuPagePckaikei.lblTitle.Text = SB.Replace("%PackageName%", "[" & packageName & "]")
        Else
            m_MenuPagePckaikei.lblTitle.Text = SB.Replace("%PackageName%", "")
        End If

    End Sub

    ''' <summary>
    ''' 排他パラメータの設定
    ''' </summary>
    Public Sub SetExclusionParam()
        '固有情報設定処理
        ZaiExParam.ExclusionGuid = Guid.NewGuid.ToString
        ' Each call takes a new GUID, and all other fields are copied from the current context, so
        ' calling this again replaces the previous parameter set.
        ZaiExParam.JimushoID = ZaiUserContext.JimushoID
        ZaiExParam.UserID = ZaiUserContext.User.UserID
        ZaiExParam.NaibuID = ZaiUserContext.Komonsaki.NaibuID
        ' FromNendo/ToNendo take the basic fiscal-year range, while the System pair below takes
        ' the customer's full fiscal-year range.
        ZaiExParam.FromNendo = ZaiUserContext.Komonsaki.FromBasicJigyoNendo
        ZaiExParam.ToNendo = ZaiUserContext.Komonsaki.ToBasicJigyoNendo
        ZaiExParam.SystemFromNendo = ZaiUserContext.Komonsaki.FromJigyoNendo
        ZaiExParam.SystemToNendo = ZaiUserContext.Komonsaki.ToJigyoNendo
        ZaiExParam.SubSystemID = ZaiUserContext.SubSystemID
        ' Only this function ID includes the user ID; the other two parameter sets use fixed IDs.
        ZaiExParam.DetailesFuncID = "ZaiM" & ZaiUserContext.User.UserID

        ' The second and third parameter sets are filled only when their contexts exist; otherwise
        ' they keep whatever values they already had.
        If KojUserContext Is Nothing = False Then
            '固有情報設定処理
            KojExParam.ExclusionGuid = Guid.NewGuid.ToString
            KojExParam.JimushoID = KojUserContext.JimushoID
            KojExParam.UserID = KojUserContext.User.UserID
            KojExParam.NaibuID = KojUserContext.Komonsaki.NaibuID
            KojExParam.FromNendo = KojUserContext.Komonsaki.FromBasicJigyoNendo
            KojExParam.ToNendo = KojUserContext.Komonsaki.ToBasicJigyoNendo
            KojExParam.SystemFromNendo = KojUserContext.Komonsaki.FromJigyoNendo
            KojExParam.SystemToNendo = KojUserContext.Komonsaki.ToJigyoNendo
            KojExParam.SubSystemID = KojUserContext.SubSystemID
            KojExParam.DetailesFuncID = "KojM"
        End If

        If ShzUserContext Is Nothing = False Then
            '固有情報設定処理
            ShzExParam.ExclusionGuid = Guid.NewGuid.ToString
            ShzExParam.JimushoID = ShzUserContext.JimushoID
            ShzExParam.UserID = ShzUserContext.User.UserID
            ShzExParam.NaibuID = ShzUserContext.Komonsaki.NaibuID
            ShzExParam.FromNendo = ShzUserContext.Komonsaki.FromBasicJigyoNendo
            ShzExParam.ToNendo = ShzUserContext.Komonsaki.ToBasicJigyoNendo
            ShzExParam.SystemFromNendo = ShzUserContext.Komonsaki.FromJigyoNendo
            ShzExParam.SystemToNendo = ShzUserContext.Komonsaki.ToJigyoNendo
            ShzExParam.SubSystemID = ShzUserContext.SubSystemID
            ShzExParam.DetailesFuncID = "ShzM"
        End If

    End Sub

    ''' <summary>
    ''' 排他制御処理
    ''' </summary>
    ''' <returns>登録結果</returns>
    Public Function SetZaiExclusion() As Boolean
        Dim exclusionController As New ExclusionController
        ' Registration uses ZaiExParam as last filled by SetExclusionParam, at file level; a
        ' failed CheckResult means another holder already has the lock.
        Dim rslt As ExclusionResultData = exclusionController.ExclusionRegister(ZaiUserContext, ZaiExParam, ExclusionResultData.ExclusionLevel.file, False)
        If rslt.CheckResult = False Then

            ' On conflict the open forms are searched for another menu with the same form name, to
            ' hand over to it instead of running two menus for one customer.
            For Each frm As Form In System.Windows.Forms.Application.OpenForms
                If frm Is Me = False AndAlso frm.GetType().IsSubclassOf(GetType(FormBase)) AndAlso frm.Name = Me.Name Then
                    Dim targetMenu As frmZaiFwMenu = DirectCast(frm, frmZaiFwMenu)
                    ' A menu counts as the same only when both office ID and NaibuID match; a
                    ' matching name alone is skipped by Continue For.
                    If targetMenu.UserContext.JimushoID = Me.UserContext.JimushoID AndAlso targetMenu.UserContext.Komonsaki.NaibuID = Me.UserContext.Komonsaki.NaibuID Then
                        menuCloseDisplayList = Nothing  'Me.Cloise()するとリストの破棄がされてしまうので
                        ' This menu is minimized and hidden rather than closed.
                        Me.WindowState = FormWindowState.Minimized
                        Me.Hide()

                        '既に起動しているメニューがあればそこをアクティブにする
                        If targetMenu.WindowState = FormWindowState.Minimized Then
                            ' &H112 is WM_SYSCOMMAND; with SC_RESTORE it restores the other window
                            ' from minimized.
                            SendMessage(targetMenu.Handle, &H112, New IntPtr(SC_RESTORE), IntPtr.Zero)
                        End If
                        '保持する表示中リストをクリア
                        targetMenu.ClearMenuCloseDisplayList()

                        targetMenu.Visible = True
                        ' TopMost brings the existing menu in front of other windows.
                        targetMenu.TopMost = True

                        ' False tells the caller this menu should not go on, because the other
                        ' menu has taken over.
                        Return False
                    Else
                        Continue For
                        '会計単位というか仮想システムが違う場合は同一画面を複数起ち上げる
                    End If
                End If
            Next

            ' No matching menu is open, so the lock belongs to someone else and the user only sees
            ' the exclusion error.
            UIUtil.ShowMessage(UserContext, "Zai_Err_ZaiExclusion", "", "", "", "", "", "")
            Return False
        End If
        Return True
    End Function

End Class
