' This partial menu form swaps menu pages in and out of pnlPage, dispatches menu-button clicks,
' switches into sub input mode and frees its cached pages when disposed. Each category button
' creates its page control once, caches it in an m_MenuPage* field, records the page's buttons in
' menuButtonData and hands it to SetPanel. SetPanel keeps exactly one page at pnlPage.Controls(0)
' and applies enablement, license and per-ID rules to its buttons through SetButtonState.
' ButtonClick opens a form by FormID or calls a public method of this form by name through
' reflection. The sub mode switch and several other steps assume that pnlPage.Controls(0) holds
' the page currently shown.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Framework.Users
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiSharedInputBusinessLogicClass
Imports Jalnorex.Ixvorio.Framework.Data.CommonFunctions
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoBusinessLogicClass
Imports Jalnorex.Ixvorio.Framework.Constant
Imports System.IO

Partial Public Class frmZaiFwMenu
    Inherits MenuBase
    Implements IZaiMenuForm
    Implements IZaiUserMenuSettei

#Region "メンバ変数"

    '※クリア処理で開放しません


#End Region


    ''' <summary>
    ''' The page is built and registered with SetMenuButtonData only on the first click, so later
    ''' clicks reuse the cached instance and do not append its buttons to menuButtonData again.
    ''' </summary>
    Private Sub btnMenu15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu15.Click
        Try
            ColorChange(sender)
            If m_MenuPageProject Is Nothing Then
                ' プロジェクト原価管理
                m_MenuPageProject = New ZaiFwMenuPageProjectKanri
                SetMenuButtonData(m_MenuPageProject)
            End If
            SetPanel(m_MenuPageProject)
        Catch ex As Exception
            ShowErrorMessage("プロジェクト原価管理処理ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same lazy create-register-show sequence as the other category buttons, using the
    ''' shared-import page cache.
    ''' </summary>
    Private Sub btnMenu11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu11.Click
        Try
            ColorChange(sender)

            If m_MenuPageSharedImport Is Nothing Then
                '外部データからの仕訳取込
                m_MenuPageSharedImport = New ZaiFwMenuPageSharedImport
                SetMenuButtonData(m_MenuPageSharedImport)
            End If
            SetPanel(m_MenuPageSharedImport)

        Catch ex As Exception
            ShowErrorMessage("外部データからの仕訳取込処理ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same lazy create-register-show sequence, using the Fintech page cache.
    ''' </summary>
    Private Sub btnMenu12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu12.Click
        Try
            ColorChange(sender)
            If m_MenuPageFintech Is Nothing Then
                'スマート・インプット処理
                m_MenuPageFintech = New ZaiFwMenuPageFintech
                SetMenuButtonData(m_MenuPageFintech)
            End If
            SetPanel(m_MenuPageFintech)

        Catch ex As Exception
            ShowErrorMessage("スマート・インプット処理ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every visibility change, including when the form is shown, so the menu stays
    ''' hidden until either IsMainInputKbn or IsSubInput is True.
    ''' </summary>
    Private Sub frmZaiFwMenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        'ログインパネルを表示させてないか
        If (IsMainInputKbn = False AndAlso IsSubInput = False) Then
            Me.Hide()
        End If

    End Sub

    ''' <summary>
    ''' 改正強化情報押下時イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub picKaiseiInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picKaiseiInfo.Click
        Try
            ' A missing file does nothing and shows no message. Process.Start opens the path with
            ' its associated application, and any failure to launch is reported as a warning.
            If File.Exists(m_PdfPath) = True Then
                'PDFの起動
                System.Diagnostics.Process.Start(m_PdfPath)
            End If
        Catch ex As Exception
            ShowWarningMessage("改正強化情報PDFを開くことができませんでした。" & vbCrLf & "Adobe Readerがセットアップされているか確認してください。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' [サブモード]切替ボタン押下時イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSubInputMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubInputMode.Click

        Try

            ' Any answer other than Yes leaves the mode unchanged, and only the focus reset in
            ' Finally runs.
            If ShowMessage(UserContext, "Zai_Con_SwitchSubInput") = DialogResult.Yes Then

                Dim frm2 As Form
                ' Any other open FormBase-derived form whose module name begins with one of the
                ' four prefixes blocks the switch if it uses the same JimushoID and Komonsaki
                ' NaibuID. ToUpper makes the prefix test case-insensitive. The early Return still
                ' runs the Finally block.
                For Each frm2 In Application.OpenForms
                    If frm2 IsNot Me Then
                        '財務システム認識
                        If frm2.GetType.IsSubclassOf(GetType(FormBase)) Then
                            Dim strName As String = frm2.GetType.Module.Name.ToUpper
                            If strName.StartsWith("ZAI.") OrElse strName.StartsWith("SHZ.") OrElse strName.StartsWith("KOJ.") OrElse strName.StartsWith("PCKAIKEI.") Then

                                Dim frmBase As FormBase
                                frmBase = CType(frm2, FormBase)
                                If frmBase.UserContext.JimushoID = Me.UserContext.JimushoID AndAlso frmBase.UserContext.Komonsaki.NaibuID = Me.UserContext.Komonsaki.NaibuID Then
                                    '現在の事務所、顧問先と同じであれば
                                    ShowMessage(UserContext, "Zai_Err_UseOtherScreen")
                                    Return
                                End If

                            End If
                        End If
                    End If
                Next

                ' An empty result means the switch was accepted. Any other value is passed as the
                ' UserID parameter of the limit message, and no local state is changed.
                Dim SubInputKbn As String = menuGW.SetSubInputKbn(UserContext)

                If SubInputKbn = String.Empty Then
                    IsMainInputKbn = False
                    IsSubInput = True
                    ' A new CommonControlData carries the new mode flags and copies only
                    ' isPastNoEdit from the current one. It is then stored back under the same
                    ' UserContext.
                    Dim common As CommonControlData = CommonControl(UserContext)
                    Dim newCommonControl As New CommonControlData
                    With newCommonControl
                        .isMainInput = IsMainInputKbn
                        .isSubInput = IsSubInput
                        .isPastNoEdit = common.isPastNoEdit
                    End With
                    CommonControl(UserContext) = newCommonControl

                    ReleaseExclusion(True)
                    lblSubInputMode.Visible = True
                    btnSubInputMode.Visible = False

                    Dim isUserMenu As Boolean
                    ' The type check must run before Dispose, because disposing a WinForms control
                    ' removes it from its parent's Controls collection. The new user page is added
                    ' back only when it was the page being shown, so Controls(0) afterwards is
                    ' either the new user page or the unchanged other page.
                    isUserMenu = TypeOf pnlPage.Controls(0) Is ZaiFwMenuPageUser
                    m_MenuPageUser.Dispose()
                    m_MenuPageUser = New ZaiFwMenuPageUser
                    If isUserMenu Then
                        pnlPage.Controls.Add(m_MenuPageUser)
                    End If
                    ' Re-running SetPanel on the page now at index 0 reapplies button states under
                    ' the new sub input flags.
                    SetMenuListButtonEnable()

                    '1.ユーザーメニュー
                    SetPanel(pnlPage.Controls(0))

                    'パッケージ名を取得する
                    GetPckaikeiPackageName()

                    '顧問先情報非表示
                    Me.uclBaseHeader.IsDisplayBtnKomonInfo = False
                Else
                    '「(User_ID)」さんは他の顧問先でサブモードになっているため、選択できません。
                    ShowMessage(UserContext, "Zai_Err_SubInputLimit", "UserID", SubInputKbn)

                End If

            End If

        Catch ex As Exception
            ShowErrorMessage("[サブモード]切替ボタンクリック時の処理で例外が発生しました。", ex)
        Finally
            'フォーカスの設定
            MyBase.SetMenuOrderFocus()
        End Try
    End Sub

    ''' <summary>
    ''' Each cached page and data set is disposed only when it is non-null, and its field is then
    ''' set to Nothing. The three gateways at the end are disposed without a null check.
    ''' </summary>
    Private Sub frmZaiFwMenu_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        '排他ロックの解除
        If IsSetBunsanControl = True Then
            'メニューのコントロールを削除します。
            ZaiFwUIUtil.ReleaseCommonControlData(Me.UserContext)
        End If

        If Not m_MenuPageUser Is Nothing Then
            m_MenuPageUser.Dispose()
        End If
        m_MenuPageUser = Nothing
        If Not m_MenuPageJizenToroku Is Nothing Then
            m_MenuPageJizenToroku.Dispose()
        End If
        m_MenuPageJizenToroku = Nothing
        If Not m_MenuPageShiwakeInputGetsuji Is Nothing Then
            m_MenuPageShiwakeInputGetsuji.Dispose()
        End If
        m_MenuPageShiwakeInputGetsuji = Nothing
        If Not m_MenuPageShohizeiKanri Is Nothing Then
            m_MenuPageShohizeiKanri.Dispose()
        End If
        m_MenuPageShohizeiKanri = Nothing
        If Not m_MenuPageHojoKanri Is Nothing Then
            m_MenuPageHojoKanri.Dispose()
        End If
        m_MenuPageHojoKanri = Nothing
        If Not m_MenuPageBumonKanri Is Nothing Then
            m_MenuPageBumonKanri.Dispose()
        End If
        m_MenuPageBumonKanri = Nothing
        If Not m_MenuPageKeieiBunseki Is Nothing Then
            m_MenuPageKeieiBunseki.Dispose()
        End If
        m_MenuPageKeieiBunseki = Nothing
        If Not m_MenuPageKanriShiryo Is Nothing Then
            m_MenuPageKanriShiryo.Dispose()
        End If
        m_MenuPageKanriShiryo = Nothing
        If Not m_MenuPageKessan_Hojin Is Nothing Then
            m_MenuPageKessan_Hojin.Dispose()
        End If
        m_MenuPageKessan_Hojin = Nothing
        If Not m_MenuPageKessan_Kojin Is Nothing Then
            m_MenuPageKessan_Kojin.Dispose()
        End If
        m_MenuPageKessan_Kojin = Nothing
        If Not m_MenuPageKaikei1 Is Nothing Then
            m_MenuPageKaikei1.Dispose()
        End If
        m_MenuPageKaikei1 = Nothing
        If Not m_MenuPageTokubetsu Is Nothing Then
            m_MenuPageTokubetsu.Dispose()
        End If
        m_MenuPageTokubetsu = Nothing
        If Not m_MenuPageCF Is Nothing Then
            m_MenuPageCF.Dispose()
        End If
        m_MenuPageCF = Nothing
        If Not m_MenuPagePckaikei Is Nothing Then
            m_MenuPagePckaikei.Dispose()
        End If
        m_MenuPagePckaikei = Nothing
        If Not m_MenuPageProject Is Nothing Then
            m_MenuPageProject.Dispose()
        End If
        m_MenuPageProject = Nothing
        If Not m_MenuPageFintech Is Nothing Then
            m_MenuPageFintech.Dispose()
        End If
        m_MenuPageFintech = Nothing
        If Not m_MenuData Is Nothing Then
            m_MenuData.Dispose()
        End If
        m_MenuData = Nothing
        If Not m_SystemInfoData Is Nothing Then
            m_SystemInfoData.Dispose()
        End If
        m_SystemInfoData = Nothing
        If Not m_KomonsakiInfo Is Nothing Then
            m_KomonsakiInfo.Dispose()
        End If
        m_KomonsakiInfo = Nothing
        If Not m_ZaiBasicInfoData Is Nothing Then
            m_ZaiBasicInfoData.Dispose()
        End If
        m_ZaiBasicInfoData = Nothing
        If Not UserMenuData Is Nothing Then
            UserMenuData.Dispose()
        End If
        UserMenuData = Nothing
        If Not m_CmmBumonData Is Nothing Then
            m_CmmBumonData.Dispose()
        End If
        m_CmmBumonData = Nothing
        If Not m_FintechInfoData Is Nothing Then
            m_FintechInfoData.Dispose()
        End If
        m_FintechInfoData = Nothing

        ' UserContext is cleared only after every dispose above that might still need it.
        Me.UserContext = Nothing

        menuGW.Dispose()
        zaiBasicInfoGW.Dispose()
        fintechUILogic.Dispose()
    End Sub

    ''' <summary>ボタンをクリックしたときのイベントです</summary> 
    Public Sub ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Implements IZaiMenuForm.ButtonClick

        ' menuName is declared outside the Try so that the error message can name the menu. It
        ' stays empty if the failure happens before it is assigned.
        Dim menuName As String = ""
        Try
            ' The flag is set before dispatching and is not reset in this method, including when
            ' an error occurs.
            isChildFrmOpen = True

            ' If sender is not a ZaiFwMenuButton, the cast throws and the exception goes to the
            ' handler below.
            Dim mbtn As ZaiFwMenuButton = CType(sender, ZaiFwMenuButton)

            menuName = mbtn.MenuName

            ' Dispatch order is: a non-empty FormID opens a form; otherwise a non-empty MethodName
            ' is invoked; otherwise the MenuID is looked up in MenuData.M_ZaiMenuControl.
            If mbtn.FormID = String.Empty Then
                '画面が存在しない場合、メソッドを呼び出す
                Dim args() As Object = {sender, e}
                If mbtn.MethodName = String.Empty Then
                    '呼び出すメソッドの定義がない場合、メニューIDでメニューを検索する

                    Dim m_rowDS() As Data.ZaiMenuControlData.M_ZaiMenuControlRow = _
                        CType(MenuData.M_ZaiMenuControl.Select("MenuID = '" + mbtn.MenuID + "'"), Data.ZaiMenuControlData.M_ZaiMenuControlRow())

                    ' Only exactly one matching row proceeds. Zero or several rows end the click
                    ' silently, and the menu name then comes from the table row.
                    If m_rowDS.Length = 1 Then
                        menuName = m_rowDS(0).MenuName
                        If m_rowDS(0).FormID = String.Empty Then
                            'メソッドを呼び出す
                            Dim method As MethodInfo = Me.GetType.GetMethod(m_rowDS(0).MethodName)
                            method.Invoke(Me, args)
                        Else
                            'Formを空の状態で開く
                            FormController.Instance.Open(m_rowDS(0).FormID, Me, Nothing)
                        End If
                    End If

                Else
                    'メソッドを呼び出す
                    Dim method As MethodInfo = Me.GetType.GetMethod(mbtn.MethodName)
                    method.Invoke(Me, args)
                End If

                ' The Return keeps the FormID path below from running after a method or lookup
                ' dispatch.
                Return
            End If

            '画面が存在する場合、Formを開く
            FormController.Instance.Open(mbtn.FormID, Me, Nothing)

        Catch ex As Exception
            ShowErrorMessage(menuName & "ボタン押下時の処理でエラーが発生しました。", ex)
        End Try


    End Sub

    '''<summary>
    '''セットパネル
    '''</summary>
    ''' <param name="Value">(IN)　設定するコントロール</param>
    ''' <param name="isClearNumber"></param>
    ''' <remarks></remarks>
    Private Sub SetPanel(ByVal Value As Control, Optional ByVal isClearNumber As Boolean = True)

        ' At most one page lives in pnlPage. A different page is only removed, not disposed,
        ' because it stays cached in its field and can be shown again. When Value is already at
        ' index 0, nothing is removed or re-added.
        If pnlPage.Controls.Count <> 0 Then
            If pnlPage.Controls(0) IsNot Value Then
                'メニュー画面の状態でなければ、画面を削除する
                pnlPage.Controls.RemoveAt(0)
            End If
        End If

        If pnlPage.Controls.Count = 0 Then
            '新規にコントロールをセットする
            Value.Location = New Point(0, 0)
            pnlPage.Controls.Add(Value)
            ' The page is pinned at index 0 because later code, such as the sub mode switch, reads
            ' pnlPage.Controls(0) as the current page.
            pnlPage.Controls.SetChildIndex(Value, 0)
            Value.Visible = True
        End If

        'メニューボタンの制御
        SetButtonState(Value, Value.GetType() Is GetType(ZaiFwMenuPageUser))

        '番号のクリア
        If isClearNumber Then ClearText()

        ' Both options count only when licensed WithOption, and both are forced False for the
        ' listed ZaiSystemKbn values. For example, Ver27 licensed with Ver29 unlicensed and
        ' IsZaimu outside the list shows the group, but IsZaimu = ZaimuKanri hides it. When
        ' HojinKojinKbn is True the Kojin page field is set; otherwise the Hojin page field is
        ' set.
        If Value.GetType() Is GetType(ZaiFwMenuPageKessan_Hojin) OrElse Value.GetType() Is GetType(ZaiFwMenuPageKessan_Kojin) Then
            '会計連携・財務連携向けのバージョンアップ　財務庁仕様の場合、会計連携関連の機能は表示不可とする

            Dim MsKaikeiRengakuOp As Boolean = (GetCmmOptionLicense(Me.UserContext, "Ver27") = OptionLicenceKbn.WithOption)
            Dim MsZaimuRengakuOp As Boolean = (GetCmmOptionLicense(Me.UserContext, "Ver29") = OptionLicenceKbn.WithOption)

            Select Case IsZaimu
                Case Jalnorex.Ixvorio.Framework.Data.FwkConst.ZaiSystemKbn.ZaimuZaiken, Jalnorex.Ixvorio.Framework.Data.FwkConst.ZaiSystemKbn.ZaimuKeisan, _
                    Jalnorex.Ixvorio.Framework.Data.FwkConst.ZaiSystemKbn.ZaimuTokubetsu, Jalnorex.Ixvorio.Framework.Data.FwkConst.ZaiSystemKbn.ZaimuKanri, _
                    Jalnorex.Ixvorio.Framework.Data.FwkConst.ZaiSystemKbn.ZaimuPckaikei
                    MsKaikeiRengakuOp = False
                    MsZaimuRengakuOp = False
            End Select

            '事業計画書(まだあったの？)
            If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn Then
                '法人
                m_MenuPageKessan_Kojin.gpbKeieiKeikakuShien.Visible = If(MsZaimuRengakuOp = False AndAlso MsKaikeiRengakuOp = False, False, True)
            Else
                '個人
                m_MenuPageKessan_Hojin.gpbKeieiKeikakuShien.Visible = If(MsZaimuRengakuOp = False AndAlso MsKaikeiRengakuOp = False, False, True)
            End If
        End If

        ' A failure here is only logged, so the page switch is still complete.
        Try
            '機能強化アピールアイコン対応　質ネットのKBから改正機能強化情報の確認実行確認アイコンを追加する
            Jalnorex.Ixvorio.Framework.UI.HelpController.Instance.SetKinokyokaButton(Me, Value, UserContext)

        Catch ex As Exception
            Logger.Instance.WriteLine(LogLevel.Error, "機能強化アピールアイコンの表示に失敗しました。" & vbCrLf & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' メニューボタンに設定すべき値の取得
    ''' </summary>
    ''' <param name="Value">取得元のコントロール</param>
    ''' <remarks></remarks>
    Private Sub SetMenuListButtonData(ByVal Value As Control)

        ' The array grows by one slot and the new last slot receives the control's Name and
        ' Enabled. For example, length 3 becomes upper bound 3, so the length is 4 and index 3 is
        ' filled. Unlike SetMenuButtonData, this line reads Length directly.
        ReDim Preserve menuButtonData(menuButtonData.Length)
        Dim CurData As New Data.ZaiFwMenuButtonData

        CurData.Name = Value.Name
        CurData.Enabled = Value.Enabled
        menuButtonData(menuButtonData.Length - 1) = CurData

    End Sub

    ''' <summary>
    ''' メニューボタンに設定すべき値の取得
    ''' </summary>
    ''' <param name="Value">取得元のコントロール</param>
    ''' <remarks></remarks>
    Private Sub SetMenuButtonData(ByVal Value As Control)
        ' SetAccessController runs on Value and, through the recursion below, on every nested
        ' non-button control. Buttons are recorded by MenuID, not by Name.
        SetAccessController(Value)

        For Each cont As Control In Value.Controls
            If TypeOf cont Is ZaiFwMenuButton Then
                Dim BtnWk As ZaiFwMenuButton = CType(cont, ZaiFwMenuButton)

                ' When the array is Nothing, the upper bound 0 creates one slot. Otherwise the
                ' upper bound equals the old length, which appends exactly one slot.
                ReDim Preserve menuButtonData(If(menuButtonData Is Nothing, 0, menuButtonData.Length))
                Dim CurData As New Data.ZaiFwMenuButtonData

                CurData.Name = BtnWk.MenuID
                CurData.Enabled = BtnWk.Enabled
                menuButtonData(menuButtonData.Length - 1) = CurData

            Else
                ' Only non-button controls are walked further, so children of a ZaiFwMenuButton
                ' are never visited.
                SetMenuButtonData(CType(cont, Control))
            End If
        Next
    End Sub

    ''' <summary>
    ''' メニューボタン制御メソッド
    ''' </summary>
    ''' <param name="Value">対象のコントロール</param>
    ''' <param name="isUserMenu">ユーザーメニュー呼び出しの時のみTrue。</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState(ByVal Value As Control, ByVal isUserMenu As Boolean)
        ' Recursive calls suspend and resume layout on this same form, and every Suspend has a
        ' matching Resume.
        Me.SuspendLayout()

        Dim BtnWk As ZaiFwMenuButton
        For Each cont As Control In Value.Controls
            If TypeOf cont Is ZaiFwMenuButton Then
                BtnWk = CType(cont, ZaiFwMenuButton)

                '制御テーブルのデータ内容により制御
                BtnWk.Enabled = GetMenuButtonEnabled(BtnWk.MenuID)

                If BtnWk.Enabled Then
                    'ライセンス制御
                    CheckLicense(BtnWk, isUserMenu)
                    If BtnWk.Enabled Then
                        'ライセンス使用可の場合のみ特殊制御
                        SetButtonIDBetsuState(CType(BtnWk, Control))
                    End If
                End If

                '画面ごとのライセンキー制御を追加
                Select Case BtnWk.MenuID
                    Case "mnuShZeigakuOutput" '財務　消費税処理 99.消費税マスタの保守
                        Call SetButtonIDBetsuState(CType(BtnWk, Control))

                    Case "mnuShKikanShitei" '財務　消費税処理　税区分マスタ（90.新税制に対応するため）
                        Call SetButtonIDBetsuState(CType(BtnWk, Control))

                    Case "mnuKsChushoKaikeiOutput"
                        If UserContext.User.IsKomonsakiUser Then
                            '顧問先ユーザはマスタを利用できない
                            BtnWk.Visible = False
                        End If

                    Case "mnuKsKojShinkokushoInput"
                        Call SetButtonIDBetsuState(CType(BtnWk, Control))

                    Case "mnuFtFreeFormat" '自由伝送
                        Call SetButtonIDBetsuState(CType(BtnWk, Control))

                End Select
            End If
            ' The recursion enters every child control, buttons included, so nested buttons at any
            ' depth are handled.
            SetButtonState(cont, isUserMenu)
        Next
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' ボタンの色分け
    ''' </summary>
    ''' <param name="Value">クリックしたコントロール</param>
    ''' <remarks></remarks>
    Private Sub ColorChange(ByVal Value As Object)
        ' Reset every menu button in the list, then highlight the clicked one. The sender must be
        ' a JalnorexButton or the cast fails.
        SetDefaultColor(gpbMenuList)
        ' The highlight is applied after the reset, so the clicked button is not cleared by it.
        SetSelectColor(Value)
    End Sub

    ''' <summary>
    ''' 選択ボタン用色設定
    ''' </summary>
    ''' <param name="Value">色設定するコントロール</param>
    ''' <remarks></remarks>
    Private Sub SetSelectColor(ByVal Value As Object)
        With CType(Value, JalnorexButton)
            .SupportThemes = False 'コントロールのテーマ
            .ButtonStyle = CType(5, Infragistics.Win.UIElementButtonStyle)
            .Appearance.BackColor = Color.FromArgb(153, 204, 255)
            .Font = New Font("MS UI Gothic", 10, FontStyle.Bold)
        End With
    End Sub

    ''' <summary>
    ''' デフォルト用色設定
    ''' </summary>
    ''' <param name="Value">色設定するコントロール</param>
    ''' <remarks></remarks>
    Private Sub SetDefaultColor(ByVal Value As Control)
        For Each btn As Control In Value.Controls
            ' Only JalnorexMenuButton instances are reset. The recursion still walks every other
            ' control to reach nested buttons.
            If TypeOf btn Is JalnorexMenuButton Then

                With CType(btn, JalnorexMenuButton)
                    .SupportThemes = True 'ボタンのテーマ
                    .ButtonStyle = Infragistics.Win.UIElementButtonStyle.Default
                    .Appearance.BackColor = SystemColors.ControlLight
                    .Appearance.ForeColor = SystemColors.ControlText
                    .Font = New Font("MS UI Gothic", 10)
                End With
            End If
            SetDefaultColor(btn)
        Next
    End Sub

    '''<summary>
    '''ユーザーメニュー登録有無判定
    '''</summary>
    '''<returns >True:  ユーザーメニューあり False: ユーザーメニュー無し</returns>
    ''' <remarks></remarks>
    Private Function GetUserMenuSettingUmu() As Boolean

        ' The result is True only when UserMenuData is loaded and at least one row has a MenuID
        ' other than the empty string. Nothing yields False.
        Dim ret As Boolean = False

        If Not UserMenuData Is Nothing AndAlso
            UserMenuData.M_ZaiUserSetteiMenu.Select("MenuID <> ''").Length > 0 Then
            ret = True
        End If

        Return ret
    End Function

    ''' <summary>
    ''' ユーザーメニューの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetUserMenuData()
        Dim mgGw As New Framework.UI.ServiceGateway.FwkUserInfoLogicGW
        Dim smgw As New Zai.Fw.UI.ServiceGateway.ZaiFwUserSetteiMenuLogicGW

        ' Only the value "1" selects the user-specific menu data. Any other value loads the data
        ' from GetUserSetteiMenuData.
        If mgGw.GetZaiUserSetteiMenuKbn(UserContext) = "1" Then
            UserMenuData = smgw.GetUserSetteiMenuDataUser(UserContext)
        Else
            UserMenuData = smgw.GetUserSetteiMenuData(UserContext)
        End If

    End Sub

#Region "分散管理制御テーブルの削除"
    ''' <summary>分散管理制御テーブルの削除</summary>
    Private Sub DeleteBunsanControl()
        ' The control row is deleted only when IsSetBunsanControl is True, and it is keyed by the
        ' current user's UserID.
        If Not IsSetBunsanControl Then Return
        menuGW.DeleteBunsanControl(UserContext, UserContext.User.UserID)
    End Sub

#End Region

End Class
