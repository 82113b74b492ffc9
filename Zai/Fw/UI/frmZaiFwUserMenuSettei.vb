' Runs a settings screen where each numbered user-menu slot in a two-half grid is assigned one
' menu button, picked from category pages that the combo box swaps into a panel. Load reads the
' saved assignments for the office or the user ID, builds the control master and licence state,
' and creates every category page. It then selects each combo item once so that every page is
' configured, and walks all pages into a lookup table of select number, MenuID and caption.
' Clicks, F6 and typed numbers fill the grid through that table. ErrorCheck gates every save, and
' a save happens on close, on preview, or when the unit changes; each save deletes the stored rows
' for the unit and inserts the grid rows again.
Imports GrapeCity.Win.Input
Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' 財務ユーザー設定メニュー設定画面クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiFwUserMenuSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase
    Implements Jalnorex.Ixvorio.Zai.Fw.UI.IZaiMenuForm
    Implements Jalnorex.Ixvorio.Zai.Fw.UI.IZaiUserMenuSettei

    ''' <summary>
    ''' Message ID that ErrorCheck shows when the same select number appears twice anywhere in the
    ''' grid.
    ''' </summary>
    Private Const m_MessageID As String = "Zai_Err_duplicateMenuNumber"

    ''' <summary>
    ''' Grid column of the left half's editable select number. The right half's is column 4. Columns
    ''' 0 and 3 hold the slot numbers, and columns 2 and 5 hold the resolved MenuIDs.
    ''' </summary>
    Private Const LeftSelectMenuNumber As Integer = 1
    Private Const RightSelectMenuNumber As Integer = 4

    ' ドロップダウンリスト値の定数定義
    Private Const NUMBER_JIZENTOROKU As String = "01"
    ''' <summary>
    ''' Each NUMBER constant is a combo item's Value and each NAME constant is its Content.
    ''' cmbHyojiMenu_SelectedIndexChanged branches on the NAME strings, so editing one changes both
    ''' what is shown and which branch matches it.
    ''' </summary>
    Private Const NAME_JIZENTOROKU As String = "01：事前登録処理"
    Private Const NUMBER_SHIWAKEINPUTGETSUJI As String = "02"
    Private Const NAME_SHIWAKEINPUTGETSUJI As String = "02：仕訳入力・月次処理"
    Private Const NUMBER_SHOHIZEIKANRI As String = "03"
    Private Const NAME_SHOHIZEIKANRI As String = "03：消費税管理処理"
    Private Const NUMBER_HOJOKANRI As String = "04"
    Private Const NAME_HOJOKANRI As String = "04：補助管理処理"
    Private Const NUMBER_BUMONKANRI As String = "05"
    Private Const NAME_BUMONKANRI As String = "05：部門管理処理"
    Private Const NUMBER_KEIEIBUNSEKI As String = "06"
    Private Const NAME_KEIEIBUNSEKI As String = "06：経営分析資料出力処理"
    Private Const NUMBER_KANRISHIRYO As String = "07"
    Private Const NAME_KANRISHIRYO As String = "07：管理資料出力処理"
    Private Const NUMBER_CF As String = "08"
    Private Const NAME_CF As String = "08：キャッシュ・フロー計算処理"
    Private Const NUMBER_KESSAN As String = "09"
    Private Const NAME_KESSAN As String = "09：決算関連処理"
    Private Const NUMBER_KAIKEI1 As String = "10"
    Private Const NAME_KAIKEI1 As String = "10：会計チェック処理"
    Private Const NUMBER_SHAREDIMPORT As String = "11"
    Private Const NAME_SHAREDIMPORT As String = "11：外部データからの仕訳取込処理"
    Private Const NUMBER_FINTECH As String = "12"
    Private Const NAME_FINTECH As String = "12：スマート・インプット処理"
    Private Const NUMBER_TOKUBETSU As String = "13"
    Private Const NAME_TOKUBETSU As String = "13：特別処理"
    Private Const NUMBER_PCKAIKEI As String = "14"
    Private Const NAME_PCKAIKEI As String = "14：PC会計データ取込処理"
    Private Const NUMBER_PROJECTKANRI As String = "15"
    Private Const NAME_PROJECTKANRI As String = "15：プロジェクト原価管理処理"

    ''' <summary>
    ''' Set to m_MessageID by ErrorCheck on a duplicate, and cleared at the start of every check.
    ''' </summary>
    Private ErrorMessage As String = ""

    ''' <summary>
    ''' Menu display-control master read in Load. CheckLicense looks up each button's MenuID in it
    ''' through the MenuData property.
    ''' </summary>
    Private m_MenuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiMenuControlData
    ''' <summary>
    ''' While False, LeaveCell skips its MenuID refresh and validation. Code that commits an edit
    ''' itself turns it off first, so the commit cannot be cancelled.
    ''' </summary>
    Private LeaveCellCheck As Boolean = True
    ''' <summary>
    ''' Saved user-menu rows for the current unit. They are read in Load and after a unit change,
    ''' and are rebuilt from the grid by MakeUserMenuDBData before each save.
    ''' </summary>
    Private m_UserMenuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiUserSetteiMenuData

    ''' <summary>
    ''' Created and disposed here but never placed in pnlPage.
    ''' </summary>
    Private m_MenuPageUser As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageUser
    Private m_MenuPageJizenToroku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageJizenToroku
    Private m_MenuPageShiwakeInputGetsuji As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageShiwakeInputGetsuji
    Private m_MenuPageShohizeiKanri As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageShohizeiKanri
    Private m_MenuPageHojoKanri As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageHojoKanri
    Private m_MenuPageBumonKanri As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageBumonKanri
    Private m_MenuPageKeieiBunseki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageKeieiBunseki
    Private m_MenuPageKanriShiryo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageKanriShiryo
    Private m_MenuPageKessan_Hojin As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageKessan_Hojin
    Private m_MenuPageKessan_Kojin As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageKessan_Kojin
    Private m_MenuPageKaikei1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageKaikei1
    Private m_MenuPageSharedImport As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageSharedImport
    Private m_MenuPageFintech As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageFintech
    Private m_MenuPageTokubetsu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageTokubetsu
    Private m_MenuPageCF As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageCF
    Private m_MenuPagePckaikei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPagePckaikei
    Private m_MenuPageProjectKanri As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageProjectKanri

    ''' <summary>
    ''' Lookup table with three rows and one column per menu button. Row 0 holds the select number,
    ''' row 1 the MenuID and row 2 the button caption. ReDim Preserve in MakeMenuIDListData grows
    ''' only the last dimension.
    ''' </summary>
    Private m_MenuIDList As String(,) = New String(2, 0) {}
    ''' <summary>
    ''' Row 1 holds MenuIDs to hide. Row 0 receives the select number that ButtonVisibul returns. It
    ''' is rebuilt on every combo change.
    ''' </summary>
    Private m_InvisibleMenuList As String(,) = New String(1, 0) {}
    ''' <summary>
    ''' Number of used columns in m_InvisibleMenuList. The array itself is allocated with one spare
    ''' column.
    ''' </summary>
    Private m_InvisibleMenuCount As Integer
    Private m_KomonsakiInfo As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData

    Private m_MenuIDListCount As Integer = 0 ''メニュー一覧数

    ''' <summary>
    ''' Set by the confirm button and F12 before Close. It lets Closing cancel an invalid close and
    ''' makes ErrorCheck(True) still show its message. Closing resets it after a cancel.
    ''' </summary>
    Private IsF12Flag As Boolean = False
    ''' <summary>
    ''' Cell the current tooltip belongs to, used so the tooltip is rebuilt only when the mouse
    ''' enters a different cell. A value of -1 means no cell.
    ''' </summary>
    Private m_TempRow As Integer = -1
    Private m_TempCol As Integer = -1

    Private m_Tooltip As New System.Windows.Forms.ToolTip

    ''' <summary>システム区分</summary>
    Private IsZaimu As Framework.Data.FwkConst.ZaiSystemKbn

    ''' <summary>
    ''' Option licence flags from ZaiFwUIUtil.GetOptionLicense. Index 1 gates the project cost combo
    ''' item and index 4 gates the MAP group on the management analysis page.
    ''' </summary>
    Private licenseInfo As Integer() 'ライセンス情報

    ''' <summary>
    ''' Guard for optJimusho_CheckedChanged. It stays False while code sets the radio buttons
    ''' itself, so SetteiTaniChange does not run in the middle of Load, of F3, or of its own
    ''' rollback.
    ''' </summary>
    Private IsStteiTaniChange As Boolean = False ''画面表示時,設定単位変更時にされる処理を除外するためのフラグ

    Public Property MenuData As Data.ZaiMenuControlData Implements IZaiMenuForm.MenuData
        Get
            Return m_MenuData
        End Get
        Set(value As Data.ZaiMenuControlData)
            m_MenuData = value
        End Set
    End Property

    ''' <summary>
    ''' The order of the steps matters. SetComboItem sets IsZaimu, which the combo handler and
    ''' CheckLicense read. The combo loop builds m_InvisibleMenuList before the menu table is
    ''' filtered. The table must exist before the grid is checked or edited.
    ''' </summary>
    Private Sub frmZaiFwUserMenuSettei_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        IsStteiTaniChange = False
        ' The control master value "1" means user-ID unit; SetUserSetteiMenuKbn writes "1" or "0"
        ' accordingly.
        Dim cmbHTGW As New Framework.UI.ServiceGateway.FwkUserInfoLogicGW
        ''制御マスタキーの値でラジオボタンの設定
        If cmbHTGW.GetZaiUserSetteiMenuKbn(MyBase.UserContext) = "1" Then
            Me.optUserID.Checked = True                 ''ユーザID単位
            Dim st = New ServiceGateway.ZaiFwUserSetteiMenuLogicGW()
            Me.m_UserMenuData = st.GetUserSetteiMenuDataUser(MyBase.UserContext)    '' 財務ユーザー設定メニューをDBから取得
        Else
            Me.optJimusho.Checked = True                ''事務所単位
            Dim st = New ServiceGateway.ZaiFwUserSetteiMenuLogicGW()
            Me.m_UserMenuData = st.GetUserSetteiMenuData(MyBase.UserContext)    '' 財務ユーザー設定メニューをDBから取得
        End If

        ''顧問先ユーザーの場合事務所単位を不可にする
        If MyBase.UserContext.User.IsKomonsakiUser Then
            ' A client user is held on the user-ID unit. F3, the only keyboard route to
            ' SetteiTaniChange here, is blanked and disabled.
            Me.optJimusho.Enabled = False               ''顧問先ユーザー時に使用不可
            Me.optUserID.Checked = True                 ''ユーザID単位
            Me.optUserID.Enabled = False
            Me.lblJimushoChuki1.Enabled = False
            Me.lblJimushoChuki2.Enabled = False
            Me.uclBaseFunction.F3KeyText = ""
            Me.uclBaseFunction.F3Enabled = False
        End If

        Dim menuControlGW As New ServiceGateway.ZaiFwMenuControlLogicGW
        Me.m_MenuData = menuControlGW.GetMenuControlData(MyBase.UserContext)                        '' 財務共通の（メニュー表示制御）マスタをDBから取得
        Dim menuGW As New ServiceGateway.ZaiFwMenuLogicGW
        m_KomonsakiInfo = menuGW.GetCmmKomonsakiInfoData(MyBase.UserContext)                        '' 財務共通の（顧問先情報）マスタをDBから取得
        ' Must be assigned before SetComboItem, which indexes licenseInfo(1).
        licenseInfo = ZaiFwUIUtil.GetOptionLicense(MyBase.UserContext, Nothing)

        '' メニューコントロールオブジェクトのインスタンス化
        Me.m_MenuPageUser = New ZaiFwMenuPageUser()
        Me.m_MenuPageJizenToroku = New ZaiFwMenuPageJizenToroku()
        Me.m_MenuPageShiwakeInputGetsuji = New ZaiFwMenuPageShiwakeInputGetsuji()
        Me.m_MenuPageShohizeiKanri = New ZaiFwMenuPageShohizeiKanri()
        Me.m_MenuPageHojoKanri = New ZaiFwMenuPageHojoKanri()
        Me.m_MenuPageBumonKanri = New ZaiFwMenuPageBumonKanri()
        Me.m_MenuPageKeieiBunseki = New ZaiFwMenuPageKeieiBunseki()
        Me.m_MenuPageKanriShiryo = New ZaiFwMenuPageKanriShiryo()
        Me.m_MenuPageKessan_Hojin = New ZaiFwMenuPageKessan_Hojin()
        Me.m_MenuPageKessan_Kojin = New ZaiFwMenuPageKessan_Kojin()
        Me.m_MenuPageKaikei1 = New ZaiFwMenuPageKaikei1()
        Me.m_MenuPageSharedImport = New ZaiFwMenuPageSharedImport()
        Me.m_MenuPageFintech = New ZaiFwMenuPageFintech()
        Me.m_MenuPageTokubetsu = New ZaiFwMenuPageTokubetsu()
        Me.m_MenuPageCF = New ZaiFwMenuPageCF()
        Me.m_MenuPagePckaikei = New ZaiFwMenuPagePckaikei()
        Me.m_MenuPageProjectKanri = New ZaiFwMenuPageProjectKanri()

        ' Fills the combo and, as a side effect, assigns IsZaimu, which the next loop needs.
        Me.SetComboItem()

        ' コンボボックスの表示メニューのデフォルトインデックスを設定する
        For i As Integer = cmbHyojiMenu.Items.Count - 1 To 0 Step -1
            ' Each index change raises SelectedIndexChanged, so every category page is put through
            ' SetPanel and its licence-based visibility once. Counting down leaves the first item,
            ' 01, selected and displayed.
            Me.cmbHyojiMenu.SelectedIndex = i
        Next

        '' メニュー一覧の作成
        Me.MakeMenuIDListData(Me.NUMBER_JIZENTOROKU, Me.m_MenuPageJizenToroku)
        Me.MakeMenuIDListData(Me.NUMBER_SHIWAKEINPUTGETSUJI, Me.m_MenuPageShiwakeInputGetsuji)
        Me.MakeMenuIDListData(Me.NUMBER_SHOHIZEIKANRI, Me.m_MenuPageShohizeiKanri)
        Me.MakeMenuIDListData(Me.NUMBER_HOJOKANRI, Me.m_MenuPageHojoKanri)
        Me.MakeMenuIDListData(Me.NUMBER_BUMONKANRI, Me.m_MenuPageBumonKanri)
        Me.MakeMenuIDListData(Me.NUMBER_KEIEIBUNSEKI, Me.m_MenuPageKeieiBunseki)
        Me.MakeMenuIDListData(Me.NUMBER_KANRISHIRYO, Me.m_MenuPageKanriShiryo)
        Me.MakeMenuIDListData(Me.NUMBER_CF, Me.m_MenuPageCF)
        ' The settlement category uses the corporate page for Kubun 0 and the individual page for
        ' Kubun 1. For any other Kubun no settlement buttons enter the table, so no 09 select
        ' number passes ErrorCheck.
        If MyBase.UserContext.Komonsaki.Kubun = 0 Then
            Me.MakeMenuIDListData(Me.NUMBER_KESSAN, Me.m_MenuPageKessan_Hojin)
        ElseIf MyBase.UserContext.Komonsaki.Kubun = 1 Then
            Me.MakeMenuIDListData(Me.NUMBER_KESSAN, Me.m_MenuPageKessan_Kojin)
        End If
        Me.MakeMenuIDListData(Me.NUMBER_KAIKEI1, Me.m_MenuPageKaikei1)
        Me.MakeMenuIDListData(Me.NUMBER_SHAREDIMPORT, Me.m_MenuPageSharedImport)
        Me.MakeMenuIDListData(Me.NUMBER_FINTECH, Me.m_MenuPageFintech)
        Me.MakeMenuIDListData(Me.NUMBER_TOKUBETSU, Me.m_MenuPageTokubetsu)
        Me.MakeMenuIDListData(Me.NUMBER_PCKAIKEI, Me.m_MenuPagePckaikei)
        Me.MakeMenuIDListData(Me.NUMBER_PROJECTKANRI, Me.m_MenuPageProjectKanri)


        ' MenuIDs listed as invisible have their select number replaced with "NULL" and their
        ' caption cleared. Typed numbers and tooltips then no longer reach them, while the table
        ' keeps its size.
        For MenuIDListIndex As Integer = 0 To m_MenuIDListCount - 1
            For InvisibleMenuIndex As Integer = 0 To Me.m_InvisibleMenuCount - 1
                If Me.m_MenuIDList(1, MenuIDListIndex).Equals(Me.m_InvisibleMenuList(1, InvisibleMenuIndex)) Then
                    Me.m_MenuIDList(0, MenuIDListIndex) = "NULL"
                    Me.m_MenuIDList(2, MenuIDListIndex) = ""
                End If
            Next
        Next

        ' The grid is initialised before SetMenuListData reads the slot numbers from columns 0 and
        ' 3.
        shtUserSetteiMenu.Controller.InitCell()

        '' DBデータをシートに設定
        SetMenuListData()

        ' Only columns 1 and 4 remain activatable, so the cursor and Tab move between the two
        ' select number inputs.
        For i As Integer = 0 To shtUserSetteiMenu.MaxRows - 1
            shtUserSetteiMenu(0, i).CanActivate = False
            shtUserSetteiMenu(2, i).CanActivate = False
            shtUserSetteiMenu(3, i).CanActivate = False
            shtUserSetteiMenu(5, i).CanActivate = False
        Next
        shtUserSetteiMenu.Controller.IsCellMoveOnTab = True
        ' From here on a user-driven radio change runs SetteiTaniChange.
        IsStteiTaniChange = True
    End Sub


    ''' <summary>
    ''' The invisible list is rebuilt on every change, but only the 01 branch fills its row 0 via
    ''' ButtonVisibul. During Load that branch runs before the menu table is built, so the lookup
    ''' returns Nothing then and only the hiding takes effect. The other branches show their page
    ''' and then enable or hide parts of it according to option licences and IsZaimu.
    ''' </summary>
    Private Sub cmbHyojiMenu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHyojiMenu.SelectedIndexChanged

        ' アプリケーション情報による不可視メニュー一覧の内容を設定
        Dim arrayList As New ArrayList()
        arrayList.Add("mnuFwUserMenuSettei")
        Me.m_InvisibleMenuCount = arrayList.Count
        ' Allocated with Count + 1 columns; loops use m_InvisibleMenuCount as the bound.
        Me.m_InvisibleMenuList = New String(1, Me.m_InvisibleMenuCount) {}
        For ii As Integer = 0 To arrayList.Count - 1 Step 1
            Me.m_InvisibleMenuList(1, ii) = CType(arrayList(ii), String)
        Next

        Select Case Me.cmbHyojiMenu.Value
            Case NAME_JIZENTOROKU
                For InvisibleMenuIndex As Integer = 0 To Me.m_InvisibleMenuCount - 1
                    ' Hides every button on the page with this MenuID and records its select
                    ' number in row 0.
                    Me.m_InvisibleMenuList(0, InvisibleMenuIndex) = Me.ButtonVisibul(Me.m_MenuPageJizenToroku, Me.m_InvisibleMenuList(1, InvisibleMenuIndex))
                Next
                Me.SetPanel(Me.m_MenuPageJizenToroku)
            Case NAME_SHIWAKEINPUTGETSUJI
                Me.SetPanel(Me.m_MenuPageShiwakeInputGetsuji)
            Case NAME_SHOHIZEIKANRI
                Me.SetPanel(Me.m_MenuPageShohizeiKanri)
            Case NAME_HOJOKANRI
                Me.SetPanel(Me.m_MenuPageHojoKanri)
            Case NAME_BUMONKANRI
                Me.SetPanel(Me.m_MenuPageBumonKanri)
                ' The comparison group shows only with the Ver27 licence and an IsZaimu outside 5
                ' to 7. For example, a licence value of 1 with IsZaimu 7 gives False.
                Dim flg As Boolean = True
                If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver27") = 1 Then
                    Select Case IsZaimu
                        Case 5, 6, 7                            '''5,6,7:連結の場合,ライセンスがついていても
                            flg = False                         ''改正対応項目を表示しないように
                    End Select
                Else
                    flg = False
                End If
                Me.m_MenuPageBumonKanri.gpbBumonKanriHikaku.Enabled = flg
                Me.m_MenuPageBumonKanri.gpbBumonKanriHikaku.Visible = flg

            Case NAME_KEIEIBUNSEKI

                Me.SetPanel(Me.m_MenuPageKeieiBunseki)

                Dim flg As Boolean = True
                If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver27") = 1 Then
                    Select Case IsZaimu
                        Case 4, 5, 6, 7                            '''4,5,6,7:個人,公会,学法,連結の場合,ライセンスがついていても
                            flg = False                             ''改正対応項目を表示しないように
                        Case Else

                    End Select
                Else
                    flg = False
                End If
                Me.m_MenuPageKeieiBunseki.btnmnuKbKeieiJikoShindan.Visible = flg

                ' This is set from the licence first. The Select below can only turn it off again,
                ' so IsZaimu 4 to 7 hides the MAP group even when licenseInfo(4) is 1.
                If licenseInfo(4) = 1 Then
                    'MAP経営オプションが導入されている場合
                    Me.m_MenuPageKeieiBunseki.gpbMapKeiei.Visible = True
                    Me.m_MenuPageKeieiBunseki.btnmnuKbMapKeiei3DataChushutsu.Enabled = True
                Else
                    'MAP経営オプションが導入されていない場合
                    Me.m_MenuPageKeieiBunseki.gpbMapKeiei.Visible = False
                    Me.m_MenuPageKeieiBunseki.btnmnuKbMapKeiei3DataChushutsu.Enabled = False
                End If
                ' Applied after the licence check, so it overrides it.
                Select Case IsZaimu
                    Case 4, 5, 6, 7
                        Me.m_MenuPageKeieiBunseki.gpbMapKeiei.Visible = False
                        Me.m_MenuPageKeieiBunseki.btnmnuKbMapKeiei3DataChushutsu.Enabled = False
                    Case Else

                End Select


            Case NAME_KANRISHIRYO
                Me.SetPanel(Me.m_MenuPageKanriShiryo)
            Case NAME_CF
                Me.SetPanel(Me.m_MenuPageCF)
            Case NAME_KESSAN
                ' Three flags come from three option licences, and IsZaimu 3 to 7 then clears all
                ' of them. For example, Ver27 = 1, Ver29 ≠ 1 and IsZaimu 2 give kap True and t
                ' False, so the planning support group is visible with only the KAP buttons
                ' enabled.
                Dim flg_kap As Boolean = False  ''決算資料電子出力(KAP)
                If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver27") = 1 Then
                    flg_kap = True
                Else
                    flg_kap = False
                End If

                Dim flg_t As Boolean = False   ''申告調整計算書作成
                If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver29") = 1 Then
                    flg_t = True
                Else
                    flg_t = False
                End If

                Dim flg_kp As Boolean = False   ''決算資料電子出力(KP)
                If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "VerR04") = 1 Then
                    flg_kp = True
                Else
                    flg_kp = False
                End If
                Select Case IsZaimu
                    Case 3, 4, 5, 6, 7
                        flg_kap = False
                        flg_t = False
                        flg_kp = False
                End Select

                If MyBase.UserContext.Komonsaki.Kubun = 0 Then
                    Me.SetPanel(Me.m_MenuPageKessan_Hojin)
                    ' The group is hidden only when both kap and t are False. flg_kp does not
                    ' affect it.
                    Me.m_MenuPageKessan_Hojin.gpbKeieiKeikakuShien.Visible = If(flg_kap = False AndAlso flg_t = False, False, True)

                    Me.m_MenuPageKessan_Hojin.btnmnuKsKeieiJotaiBunsekiOutput.Enabled = flg_kap  ''経営状態分析資料出力 / 決算資料電子出力(KAP)
                    Me.m_MenuPageKessan_Hojin.btnmnuKsKinyuKakudukeOutput.Enabled = flg_kap      ''金融機関格付要素出力 / 決算資料電子出力(KAP)

                    Me.m_MenuPageKessan_Hojin.btnmnuKsTaishakuSonekiSuiihyoOutput.Enabled = flg_t    ''貸借・損益推移表出力 / 申告調整計算書作成

                    Me.m_MenuPageKessan_Hojin.btnmnuKsXBRLOutput.Enabled = flg_kap                ''XBRL作成 / 決算資料電子出力(KAP)
                    Me.m_MenuPageKessan_Hojin.btnmnuKsXBRLPreview.Enabled = flg_kap               ''XBRL作成プレビュー / 決算資料電子出力(KAP)
                    Me.m_MenuPageKessan_Hojin.btnmnuKsXBRLInyoSettei.Enabled = flg_kap            ''XBRL作成引用設定 / 決算資料電子出力(KAP)

                    Me.m_MenuPageKessan_Hojin.btnmnuKsCSVKessanshoOutput.Enabled = flg_kp         ''CSV形式決算書72項目出力 / 決算資料電子出力(KP)
                    Me.m_MenuPageKessan_Hojin.btnmnuKsCSVKessanshoPreview.Enabled = flg_kp        ''CSV形式決算書72項目プレビュー / 決算資料電子出力(KP)
                    Me.m_MenuPageKessan_Hojin.btnmnuKsCSVKessanshoMappingInput.Enabled = flg_kp   ''CSV形式の決算書72項目設定マッピング入力 / 決算資料電子出力(KP)

                ElseIf MyBase.UserContext.Komonsaki.Kubun = 1 Then
                    Me.SetPanel(Me.m_MenuPageKessan_Kojin)
                    Me.m_MenuPageKessan_Kojin.gpbKeieiKeikakuShien.Visible = If(flg_kap = False AndAlso flg_t = False, False, True)

                    Me.m_MenuPageKessan_Kojin.btnmnuKsKeieiJotaiBunsekiOutput.Enabled = flg_kap ''経営状態分析資料出力 / 決算資料電子出力(KAP)
                    Me.m_MenuPageKessan_Kojin.btnmnuKsKinyuKakudukeOutput.Enabled = flg_kap     ''金融機関格付要素出力 / 決算資料電子出力(KAP)

                    Me.m_MenuPageKessan_Kojin.btnmnuKsTaishakuSonekiSuiihyoOutput.Enabled = flg_t ''貸借・損益推移表出力 / 申告調整計算書作成
                End If
            Case NAME_KAIKEI1
                Me.SetPanel(Me.m_MenuPageKaikei1)
            Case NAME_SHAREDIMPORT
                Me.SetPanel(Me.m_MenuPageSharedImport)
            Case NAME_FINTECH
                Me.SetPanel(Me.m_MenuPageFintech)
            Case NAME_TOKUBETSU
                Me.SetPanel(Me.m_MenuPageTokubetsu)
                ' This only hides the group and never sets it visible. Neither the licence nor
                ' IsZaimu changes while the form is open.
                If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "VerR04") <> 1 OrElse IsZaimu = 6 Then
                    Me.m_MenuPageTokubetsu.gpbShiwakeHistory.Visible = False
                End If
            Case NAME_PCKAIKEI
                Me.SetPanel(Me.m_MenuPagePckaikei)
            Case NAME_PROJECTKANRI
                Me.SetPanel(Me.m_MenuPageProjectKanri)
        End Select

    End Sub

    ''' <summary>
    ''' F3キーイベント 設定単位切替
    ''' </summary>
    Private Sub uclFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        ' The pending edit is committed and the MenuID beside the active cell is refreshed, so the
        ' unit switch saves what is on screen.
        Me.shtUserSetteiMenu.EditState = False
        Dim ap As GrapeCity.Win.ElTabelle.Position = shtUserSetteiMenu.ActivePosition

        Me.shtUserSetteiMenu(ap.Column + 1, ap.Row).Value = GetMenuID(Me.shtUserSetteiMenu(ap.Column, ap.Row).Text)

        ' With the guard off, the two radio assignments do not each trigger SetteiTaniChange; it
        ' is called once, explicitly, below. If that call fails validation it flips the radios
        ' back.
        IsStteiTaniChange = False
        If optJimusho.Checked Then
            optJimusho.Checked = False
            optUserID.Checked = True
        Else
            optJimusho.Checked = True
            optUserID.Checked = False
        End If
        SetteiTaniChange()
        IsStteiTaniChange = True

        btnBaseAffirmation.Focus()
        shtUserSetteiMenu.Focus()

    End Sub


    ''' <summary>
    ''' F9キーイベント プレビュー表示
    ''' </summary>
    Private Sub uclFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        ' This commits the edit and refreshes the MenuID the same way as F3, so the preview
        ' reflects the current grid.
        Me.shtUserSetteiMenu.EditState = False
        Dim ap As GrapeCity.Win.ElTabelle.Position = shtUserSetteiMenu.ActivePosition
        Me.shtUserSetteiMenu(ap.Column + 1, ap.Row).Value = GetMenuID(Me.shtUserSetteiMenu(ap.Column, ap.Row).Text)

        ' The grid is saved to the database and the unit is written to the control master before
        ' the modal preview opens. An invalid grid opens nothing.
        If ErrorCheck(False) Then
            Using frm As New frmZaiFwUserMenuPreview()
                'ユーザメニューデータを作成
                MakeUserMenuDBData()
                ''DBに書き込む
                DeleteInsert(optUserID.Checked)
                ''制御マスタに書き込む
                SetUserSetteiMenuKbn()
                Framework.UI.FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Each time the user leaves a cell, the MenuID for the active select number is re-resolved and
    ''' the whole grid is validated. Returning False from ErrorCheck cancels the move, which keeps
    ''' the cursor on the bad cell.
    ''' </summary>
    Private Sub shtUserSetteiMenu_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtUserSetteiMenu.LeaveCell
        If Me.LeaveCellCheck Then
            Dim ColumnIndex As Integer = Me.shtUserSetteiMenu.ActivePosition.Column
            Dim RowIndex As Integer = Me.shtUserSetteiMenu.ActivePosition.Row
            ' GetMenuID returns an empty string for an unknown number, so the MenuID column is
            ' blanked rather than left stale.
            Me.shtUserSetteiMenu(ColumnIndex + 1, Me.shtUserSetteiMenu.ActivePosition.Row).Value = GetMenuID(Me.shtUserSetteiMenu(ColumnIndex, RowIndex).Text)
            If Not Me.ErrorCheck(False) Then 'エラーチェック
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        ' Maps any column to its half's input column. Column 4 gives (4 \ 3) * 3 + 1 = 4 and
        ' column 2 gives 0 * 3 + 1 = 1.
        Dim ColumnIndex As Integer = (Me.shtUserSetteiMenu.ActivePosition.Column \ 3) * 3 + LeftSelectMenuNumber
        Dim RowIndex As Integer = Me.shtUserSetteiMenu.ActivePosition.Row
        Me.shtUserSetteiMenu.Redraw = False
        ' Validation is off while the cleared value is committed, so clearing cannot be cancelled
        ' by another row's error.
        Me.LeaveCellCheck = False
        Me.shtUserSetteiMenu.EditState = False
        Me.shtUserSetteiMenu(ColumnIndex, RowIndex).Value = Nothing
        Me.shtUserSetteiMenu.EditState = False
        Me.LeaveCellCheck = True
        Me.shtUserSetteiMenu.Redraw = True

    End Sub

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Me.btnBaseAffirmation.Focus()
    End Sub

    ''' <summary>
    ''' GetFocusButtonMenuNumber searches only pnlPage, so nothing happens unless the focus is
    ''' inside the page.
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        If Me.pnlPage.ContainsFocus Then
            Me.SetSelectMenuNumberByAddButton()
        End If
    End Sub

    ' ------------------------------------------------------------------------------------------------------------------
    ' 確認ボタン押下時に画面を閉じる
    ' ------------------------------------------------------------------------------------------------------------------
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' Marks a user-requested close so that Closing cancels it when the grid is invalid.
        IsF12Flag = True
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If Me.pnlPage.ContainsFocus Then
            Me.SetSelectMenuNumberByAddButton()
        End If
    End Sub

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        ' The edit is committed before the flag is set, so Closing sees the final cell value.
        Me.shtUserSetteiMenu.EditState = False
        IsF12Flag = True
        Me.Close()

    End Sub


    ''' <summary>
    ''' The edit is committed, then every form is closed through the framework. IsF12Flag stays
    ''' False, so if this form is invalid at Closing it closes without saving and without a message.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Me.shtUserSetteiMenu.EditState = False
        Framework.UI.FormController.Instance.AllClose()

    End Sub

    ''' <summary>
    ''' On a valid grid this saves the rows and the unit. On an invalid grid, a close requested by
    ''' F12 or the confirm button is cancelled and the flag is reset for the next attempt. Any other
    ''' invalid close proceeds without saving.
    ''' </summary>
    Private Sub frmZaiFwUserMenuSettei_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        '' 編集中のセルを確定する
        Me.LeaveCellCheck = False
        ' With the guard off, this commit cannot raise LeaveCell validation and cancel before the
        ' checks below run.
        Me.shtUserSetteiMenu.EditState = False
        Me.LeaveCellCheck = True
        Dim ColumnIndex As Integer = Me.shtUserSetteiMenu.ActivePosition.Column
        Dim RowIndex As Integer = Me.shtUserSetteiMenu.ActivePosition.Row
        Me.shtUserSetteiMenu(ColumnIndex + 1, Me.shtUserSetteiMenu.ActivePosition.Row).Value = GetMenuID(Me.shtUserSetteiMenu(ColumnIndex, RowIndex).Text)
        ' msOff True suppresses the duplicate message unless IsF12Flag is set.
        If Me.ErrorCheck(True) Then
            MakeUserMenuDBData()
            DeleteInsert(optUserID.Checked)
            SetUserSetteiMenuKbn()
        ElseIf IsF12Flag Then
            ' The flag is reset so that a later close not started by F12 or confirm is not
            ' cancelled.
            e.Cancel = True
            IsF12Flag = False
        End If
    End Sub

    ''' <summary>
    ''' Category pages swapped out of pnlPage have no parent, so the form's own disposal does not
    ''' reach them. Each page is disposed here and its field cleared.
    ''' </summary>
    Private Sub frmZaiFwMenu_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed

        If Not m_MenuPageUser Is Nothing Then
            m_MenuPageUser.Dispose()
            m_MenuPageUser = Nothing
        End If

        If Not Me.m_MenuPageJizenToroku Is Nothing Then
            Me.m_MenuPageJizenToroku.Dispose()
            Me.m_MenuPageJizenToroku = Nothing
        End If

        If Not Me.m_MenuPageShiwakeInputGetsuji Is Nothing Then
            Me.m_MenuPageShiwakeInputGetsuji.Dispose()
            Me.m_MenuPageShiwakeInputGetsuji = Nothing
        End If

        If Not Me.m_MenuPageShohizeiKanri Is Nothing Then
            Me.m_MenuPageShohizeiKanri.Dispose()
            Me.m_MenuPageShohizeiKanri = Nothing
        End If

        If Not Me.m_MenuPageHojoKanri Is Nothing Then
            Me.m_MenuPageHojoKanri.Dispose()
            Me.m_MenuPageHojoKanri = Nothing
        End If

        If Not Me.m_MenuPageBumonKanri Is Nothing Then
            Me.m_MenuPageBumonKanri.Dispose()
            Me.m_MenuPageBumonKanri = Nothing
        End If

        If Not Me.m_MenuPageKeieiBunseki Is Nothing Then
            Me.m_MenuPageKeieiBunseki.Dispose()
            Me.m_MenuPageKeieiBunseki = Nothing
        End If

        If Not Me.m_MenuPageKanriShiryo Is Nothing Then
            Me.m_MenuPageKanriShiryo.Dispose()
            Me.m_MenuPageKanriShiryo = Nothing
        End If

        If Not Me.m_MenuPageKessan_Hojin Is Nothing Then
            Me.m_MenuPageKessan_Hojin.Dispose()
            Me.m_MenuPageKessan_Hojin = Nothing
        End If

        If Not Me.m_MenuPageKessan_Kojin Is Nothing Then
            Me.m_MenuPageKessan_Kojin.Dispose()
            Me.m_MenuPageKessan_Kojin = Nothing
        End If

        If Not Me.m_MenuPageKaikei1 Is Nothing Then
            Me.m_MenuPageKaikei1.Dispose()
            Me.m_MenuPageKaikei1 = Nothing
        End If

        If Not Me.m_MenuPageSharedImport Is Nothing Then
            Me.m_MenuPageSharedImport.Dispose()
            Me.m_MenuPageSharedImport = Nothing
        End If

        If Not Me.m_MenuPageFintech Is Nothing Then
            Me.m_MenuPageFintech.Dispose()
            Me.m_MenuPageFintech = Nothing
        End If

        If Not Me.m_MenuPageTokubetsu Is Nothing Then
            Me.m_MenuPageTokubetsu.Dispose()
            Me.m_MenuPageTokubetsu = Nothing
        End If

        If Not Me.m_MenuPageCF Is Nothing Then
            Me.m_MenuPageCF.Dispose()
            Me.m_MenuPageCF = Nothing
        End If

        If Not Me.m_MenuPagePckaikei Is Nothing Then
            Me.m_MenuPagePckaikei.Dispose()
            Me.m_MenuPagePckaikei = Nothing
        End If

        If Not Me.m_MenuPageProjectKanri Is Nothing Then
            Me.m_MenuPageProjectKanri.Dispose()
            Me.m_MenuPageProjectKanri = Nothing
        End If
    End Sub

    ''' <summary>
    ''' マウス上にある値に対応するコメントをツールチップに表示
    ''' </summary>
    Private Sub shtUserSetteiMenu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtUserSetteiMenu.MouseMove


        ' Only grid-area hits are handled. A merged cell reports its top-left cell, so it counts
        ' as a single position.
        Dim hitRange As New GrapeCity.Win.ElTabelle.Range
        Dim p As Point
        p.X = e.X
        p.Y = e.Y
        If Me.shtUserSetteiMenu.HitTest(p, hitRange) = GrapeCity.Win.ElTabelle.SheetArea.GridArea Then
            'セルの変更時のみ
            If m_TempRow <> hitRange.TopRow OrElse m_TempCol <> hitRange.LeftColumn Then
                '同じ場所ならなにもしない(hitRangeの仕様上、結合セルは行・列とも先頭で判定)
                If hitRange.LeftColumn = 0 OrElse hitRange.LeftColumn = 3 Then
                    'メニュー名(および入力欄)ならなにもしない
                    m_Tooltip.Dispose()
                    ' Resetting to -1 makes the next move onto any other cell rebuild the tooltip.
                    m_TempRow = -1
                    m_TempCol = -1
                Else
                    'メニューIDなら
                    m_TempRow = hitRange.TopRow
                    ' The cell is remembered, and a fresh ToolTip with a 300 ms delay replaces the
                    ' old one.
                    m_TempCol = hitRange.LeftColumn
                    m_Tooltip.Dispose()
                    m_Tooltip = New System.Windows.Forms.ToolTip
                    m_Tooltip.InitialDelay = 300
                    Dim menuID As String = ""
                    Dim toolTip As String = ""

                    ' The cell text is matched against row 0, the select numbers. On a match the
                    ' button caption from row 2 is shown; with no match the tooltip is empty.
                    menuID = Me.shtUserSetteiMenu(m_TempCol, m_TempRow).Text
                    For menuIDListIndex As Integer = 0 To m_MenuIDListCount - 1
                        If menuID.Equals(m_MenuIDList(0, menuIDListIndex)) Then
                            toolTip = m_MenuIDList(2, menuIDListIndex)
                            Exit For
                        End If
                    Next
                    m_Tooltip.SetToolTip(Me.shtUserSetteiMenu, toolTip)
                End If
            End If
        End If

    End Sub ' shtUserSetteiMenu_MouseMove


    ''' <summary>
    ''' 単位切替選択時処理
    ''' </summary>
    Private Sub optJimusho_CheckedChanged(sender As Object, e As EventArgs) Handles optJimusho.CheckedChanged
        ' Runs only for user changes; code that sets the radios itself drops IsStteiTaniChange
        ' first.
        If IsStteiTaniChange Then SetteiTaniChange()
    End Sub

#Region " メニューのクリックイベント "
    ''' <summary>
    ''' クリック
    ''' </summary>
    Public Sub ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Implements IZaiMenuForm.ButtonClick
        ' Called for a menu button click on a category page. Focusing the clicked button makes it
        ' the one GetFocusButtonMenuNumber finds. The edit is committed with validation off, then
        ' the number is written and the cursor advances.
        Dim btn As ZaiFwMenuButton = DirectCast(sender, ZaiFwMenuButton)
        Me.LeaveCellCheck = False
        Me.shtUserSetteiMenu.EditState = False
        btn.Focus()
        Me.LeaveCellCheck = True
        Me.SetSelectMenuNumberByAddButton()
        Me.MoveNextCell()
    End Sub
    ''' <summary>
    ''' マウスダウン
    ''' </summary>
    Public Sub MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Implements IZaiUserMenuSettei.MouseDown
        ' Writes the focused button's number into the grid, returns focus to the grid and advances
        ' the cursor.
        Me.SetSelectMenuNumberByAddButton()
        Me.shtUserSetteiMenu.Focus()
        Me.MoveNextCell()
    End Sub
    ''' <summary>
    ''' 次のセルへ遷移する共通処理
    ''' </summary>
    Private Sub MoveNextCell()

        ' Redraw is suspended so the key actions repaint once. On the last row the pair of key
        ' actions depends on whether the active column is 4. On other rows a single key action is
        ' used.
        Me.shtUserSetteiMenu.Redraw = False
        If Me.shtUserSetteiMenu.ActivePosition.Row = Me.shtUserSetteiMenu.Rows.Count - 1 Then
            If shtUserSetteiMenu.ActivePosition.Column - 1 = 3 Then
                Me.shtUserSetteiMenu.KeyAction(CType(2, GrapeCity.Win.ElTabelle.KeyAction))
                Me.shtUserSetteiMenu.KeyAction(CType(4, GrapeCity.Win.ElTabelle.KeyAction))
            Else
                Me.shtUserSetteiMenu.KeyAction(CType(3, GrapeCity.Win.ElTabelle.KeyAction))
                Me.shtUserSetteiMenu.KeyAction(CType(4, GrapeCity.Win.ElTabelle.KeyAction))
            End If
        Else
            Me.shtUserSetteiMenu.KeyAction(CType(7, GrapeCity.Win.ElTabelle.KeyAction))
        End If
        Me.shtUserSetteiMenu.Redraw = True

    End Sub

#End Region

    ''' <summary>
    ''' Linear search of row 0. The first match returns its MenuID, and no match returns an empty
    ''' string, never Nothing.
    ''' </summary>
    Private Function GetMenuID(ByVal SelectMenuNumber As String) As String
        Dim MenuID As String = ""
        For ii As Integer = 0 To m_MenuIDListCount - 1
            If SelectMenuNumber.Equals(Me.m_MenuIDList(0, ii)) Then
                MenuID = Me.m_MenuIDList(1, ii)
                Exit For
            End If
        Next
        Return MenuID
    End Function

    ''' <summary>
    ''' Walks the control tree depth first and appends one table column per ZaiFwMenuButton found.
    ''' The category number is passed down unchanged, so nested buttons share it.
    ''' </summary>
    Private Sub MakeMenuIDListData(ByVal SelectMenuNumber As String, ByVal Value As System.Windows.Forms.Control)

        Dim ZaiMenuButtonArray As ZaiFwMenuButton
        For ii As Integer = 0 To Value.Controls.Count - 1
            If TypeOf Value.Controls.Item(ii) Is ZaiFwMenuButton Then
                ZaiMenuButtonArray = DirectCast(Value.Controls.Item(ii), ZaiFwMenuButton)
                ' Grows the last dimension by one, keeping the earlier entries.
                ReDim Preserve Me.m_MenuIDList(2, Me.m_MenuIDListCount)
                ' CInt drops the leading zero of the category. For example, category "02" with a
                ' button MenuNumber "05" gives "205". SetSelectMenuNumberByAddButton builds its
                ' numbers the same way, so the two always agree.
                Me.m_MenuIDList(0, Me.m_MenuIDListCount) = CInt(SelectMenuNumber) & ZaiMenuButtonArray.MenuNumber
                Me.m_MenuIDList(1, Me.m_MenuIDListCount) = ZaiMenuButtonArray.MenuID
                Me.m_MenuIDList(2, Me.m_MenuIDListCount) = ZaiMenuButtonArray.Text
                ' CheckLicense runs after the combo loop in Load, so where both set Enabled, its
                ' value stands until the category is selected again.
                CheckLicense(ZaiMenuButtonArray)
                Me.m_MenuIDListCount = Me.m_MenuIDListCount + 1
            End If
            ' The recursion also visits the button's own children and containers that are not
            ' buttons.
            MakeMenuIDListData(SelectMenuNumber, Value.Controls.Item(ii))
        Next

    End Sub

    ''' <summary>
    ''' A button is touched only when exactly one master row has its MenuID; zero or duplicate rows
    ''' leave it as designed.
    ''' </summary>
    Private Sub CheckLicense(btn As ZaiFwMenuButton)
        Dim rows() As Data.ZaiMenuControlData.M_ZaiMenuControlRow = MenuData.M_ZaiMenuControl.Select("MenuID = '" & btn.MenuID & "'")
        If rows.Length = 1 Then
            ' Enabled comes from the MenuFlg column matching the system kind. A kind not listed
            ' here leaves Enabled unchanged.
            Select Case IsZaimu
                Case Framework.Data.FwkConst.ZaiSystemKbn.Kojin
                    btn.Enabled = rows(0).MenuFlg1
                Case Framework.Data.FwkConst.ZaiSystemKbn.Kokai
                    btn.Enabled = rows(0).MenuFlg2
                Case Framework.Data.FwkConst.ZaiSystemKbn.Isetsu
                    btn.Enabled = rows(0).MenuFlg3
                Case Framework.Data.FwkConst.ZaiSystemKbn.Hojin
                    btn.Enabled = rows(0).MenuFlg4
                Case Framework.Data.FwkConst.ZaiSystemKbn.Gogoukaikei
                    btn.Enabled = rows(0).MenuFlg5
                Case Framework.Data.FwkConst.ZaiSystemKbn.Ginkou
                    btn.Enabled = rows(0).MenuFlg6
                Case Framework.Data.FwkConst.ZaiSystemKbn.Renketsu
                    btn.Enabled = rows(0).MenuFlg7
                Case Framework.Data.FwkConst.ZaiSystemKbn.Rinji
                    btn.Enabled = rows(0).MenuFlg8
            End Select

            'オプションライセンスコントロール
            If rows(0).LicenceControl <> String.Empty AndAlso
                ZaiFwUIUtil.GetCmmOptionLicense(UserContext, rows(0).LicenceControl) <> 1 Then
                ' Applies only when the row names a licence the user lacks. Mode "1" disables the
                ' button, "2" hides it, and any other mode leaves the earlier result.
                Select Case rows(0).NoLicenceMode
                    Case "1"
                        btn.Enabled = False
                    Case "2"
                        btn.Visible = False
                End Select
            End If
        End If
    End Sub


    ''' <summary>
    ''' Builds the fifteen category items in order, so combo index 0 is category 01. Items 11 and 12
    ''' need a non-blank HirobaUserID. Item 14 needs one of four system kinds. Item 15 needs
    ''' licenseInfo(1) = 1.
    ''' </summary>
    Private Sub SetComboItem()

        ' 各種設定単位変換一覧の定義
        Dim comboItem02 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem03 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem04 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem05 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem06 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem07 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem08 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem09 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem10 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem11 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem12 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem13 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem14 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem15 As New GrapeCity.Win.Input.ComboItem
        Dim comboItem16 As New GrapeCity.Win.Input.ComboItem


        ''01：事前登録処理
        comboItem02.Value = Me.NUMBER_JIZENTOROKU
        comboItem02.Content = Me.NAME_JIZENTOROKU
        comboItem02.Visible = True


        ' 02：仕訳入力・月次処理
        comboItem03.Value = Me.NUMBER_SHIWAKEINPUTGETSUJI
        comboItem03.Content = Me.NAME_SHIWAKEINPUTGETSUJI
        comboItem03.Visible = True

        ' 03：消費税管理処理
        comboItem04.Value = Me.NUMBER_SHOHIZEIKANRI
        comboItem04.Content = Me.NAME_SHOHIZEIKANRI
        comboItem04.Visible = True

        ' 04：補助管理処理
        comboItem05.Value = Me.NUMBER_HOJOKANRI
        comboItem05.Content = Me.NAME_HOJOKANRI
        comboItem05.Visible = True

        ' 05：部門管理処理
        comboItem06.Value = Me.NUMBER_BUMONKANRI
        comboItem06.Content = Me.NAME_BUMONKANRI
        comboItem06.Visible = True

        ' 06：経営分析資料出力処理
        comboItem07.Value = Me.NUMBER_KEIEIBUNSEKI
        comboItem07.Content = Me.NAME_KEIEIBUNSEKI
        comboItem07.Visible = True

        ' 07：管理資料出力処理
        comboItem08.Value = Me.NUMBER_KANRISHIRYO
        comboItem08.Content = Me.NAME_KANRISHIRYO
        comboItem08.Visible = True

        ' 08：キャッシュ・フロー計算処理
        comboItem09.Value = Me.NUMBER_CF
        comboItem09.Content = Me.NAME_CF
        comboItem09.Visible = True

        ' 09：決算関連処理
        comboItem10.Value = Me.NUMBER_KESSAN
        comboItem10.Content = Me.NAME_KESSAN
        comboItem10.Visible = True

        ' 10：会計チェック処理
        comboItem11.Value = Me.NUMBER_KAIKEI1
        comboItem11.Content = Me.NAME_KAIKEI1
        comboItem11.Visible = True

        ' 11：外部データからの仕訳取込処理
        comboItem12.Value = Me.NUMBER_SHAREDIMPORT
        comboItem12.Content = Me.NAME_SHAREDIMPORT

        ' 12：スマート・インプット処理
        comboItem13.Value = Me.NUMBER_FINTECH
        comboItem13.Content = Me.NAME_FINTECH
        'ID保有者のみ表示
        Dim gw As New Framework.UI.ServiceGateway.FwkHirobaLogicGW
        Dim data As Framework.Data.HirobaLoginData = gw.GetLoginSetting(MyBase.UserContext, MyBase.UserContext.User.UserID)
        ' RemoveSpace makes an ID made only of spaces count as blank, which hides both import
        ' categories.
        If Framework.Library.Strings.RemoveSpace(data.HirobaUserID) = "" Then
            comboItem12.Visible = False
            comboItem13.Visible = False
        Else
            comboItem12.Visible = True
            comboItem13.Visible = True
        End If

        ' 13：特別処理
        comboItem14.Value = Me.NUMBER_TOKUBETSU
        comboItem14.Content = Me.NAME_TOKUBETSU
        comboItem14.Visible = True

        ' 14：PC会計データ取込処理
        comboItem15.Value = Me.NUMBER_PCKAIKEI
        comboItem15.Content = Me.NAME_PCKAIKEI
        'システム区分が 連結，一般公益法人 の場合使用不可とし，
        'FAP以外は制御マスタの情報に従うとします．
        Me.IsZaimu = Framework.UI.AccessController.Instance.isZaimu(MyBase.UserContext)
        ' IsZaimu is assigned here and nowhere else in this file, so SetComboItem must run before
        ' anything that reads it.
        Select Case IsZaimu
            Case Framework.Data.FwkConst.ZaiSystemKbn.Kojin
                comboItem15.Visible = True
            Case Framework.Data.FwkConst.ZaiSystemKbn.Ginkou
                comboItem15.Visible = True
            Case Framework.Data.FwkConst.ZaiSystemKbn.Renketsu
                comboItem15.Visible = True
            Case Framework.Data.FwkConst.ZaiSystemKbn.Rinji
                comboItem15.Visible = True
            Case Else
                comboItem15.Visible = False
        End Select

        ' プロジェクト原価管理処理
        comboItem16.Value = Me.NUMBER_PROJECTKANRI
        comboItem16.Content = Me.NAME_PROJECTKANRI
        'プロジェクト原価管理処理オプションライセンス制御
        comboItem16.Visible = (licenseInfo(1) = 1)

        ' Items are added in category order, which Load's index loop depends on to end on 01.
        Me.cmbHyojiMenu.Items.Add(comboItem02)
        Me.cmbHyojiMenu.Items.Add(comboItem03)
        Me.cmbHyojiMenu.Items.Add(comboItem04)
        Me.cmbHyojiMenu.Items.Add(comboItem05)
        Me.cmbHyojiMenu.Items.Add(comboItem06)
        Me.cmbHyojiMenu.Items.Add(comboItem07)
        Me.cmbHyojiMenu.Items.Add(comboItem08)
        Me.cmbHyojiMenu.Items.Add(comboItem09)
        Me.cmbHyojiMenu.Items.Add(comboItem10)
        Me.cmbHyojiMenu.Items.Add(comboItem11)
        Me.cmbHyojiMenu.Items.Add(comboItem12)
        Me.cmbHyojiMenu.Items.Add(comboItem13)
        Me.cmbHyojiMenu.Items.Add(comboItem14)
        Me.cmbHyojiMenu.Items.Add(comboItem15)
        Me.cmbHyojiMenu.Items.Add(comboItem16)

    End Sub

    ''' <summary>
    ''' Each row has two slots. The slot numbers in columns 0 and 3 select the saved rows, and the
    ''' results go into the two columns to the right of each.
    ''' </summary>
    Private Sub SetMenuListData()
        For row As Integer = 0 To shtUserSetteiMenu.MaxRows - 1
            SetDBData(row, 0)
            SetDBData(row, 3)
        Next
    End Sub

    ' メニュー一覧のシートにDBの設定値をセット
    Private Sub SetDBData(row As Integer, col As Integer)
        ' Filters the saved rows by the slot number in the given column, and only the first match
        ' is used.
        Dim dbDatas As Data.ZaiUserSetteiMenuData.M_ZaiUserSetteiMenuRow() = m_UserMenuData.M_ZaiUserSetteiMenu.Select("MenuNumber = " & shtUserSetteiMenu(col, row).Value)
        If dbDatas.Length > 0 Then
            Me.shtUserSetteiMenu(col + 1, row).Value = dbDatas(0).SelectMenuNumber
            Me.shtUserSetteiMenu(col + 2, row).Value = dbDatas(0).MenuID
        Else
            ' With no saved row, both cells are cleared so that a previous unit's values do not
            ' remain.
            Me.shtUserSetteiMenu(col + 1, row).Value = DBNull.Value
            Me.shtUserSetteiMenu(col + 2, row).Value = DBNull.Value
        End If
    End Sub

    ''' <summary>
    ''' Depth-first search for the focused ZaiFwMenuButton; the result is empty when none is
    ''' focused.
    ''' </summary>
    Private Function GetFocusButtonMenuNumber(ByVal value As System.Windows.Forms.Control) As String

        Dim MenuNumber As String = ""
        Dim ZaiMenuButtonArray As ZaiFwMenuButton

        For ii As Integer = 0 To value.Controls.Count - 1

            If TypeOf value.Controls(ii) Is ZaiFwMenuButton Then
                ZaiMenuButtonArray = DirectCast(value.Controls(ii), ZaiFwMenuButton)
                If ZaiMenuButtonArray.Focused Then
                    MenuNumber = ZaiMenuButtonArray.MenuNumber
                End If
            End If
            ' This check runs before the next recursive assignment, so a number found in a child's
            ' subtree is kept and returned.
            If MenuNumber.Length > 0 Then Exit For
            MenuNumber = Me.GetFocusButtonMenuNumber(value.Controls.Item(ii))
        Next
        Return MenuNumber
    End Function

    Private Sub SetPanel(ByVal value As System.Windows.Forms.Control)
        ' The panel holds only the displayed page, so removing index 0 detaches the previous one
        ' without disposing it.
        If Me.pnlPage.Controls.Count > 0 Then
            Me.pnlPage.Controls.RemoveAt(0)
        End If
        value.Location = New Point(0, 0)
        Me.pnlPage.Controls.Add(value)
        ' Fills placeholders in captions. Once a placeholder is replaced it no longer matches, so
        ' repeated SetPanel calls leave the text as it is.
        BtnNameReplace(value)

        value.Visible = True

    End Sub

    ''' <summary>
    ''' 画面項目からDBに書き込むデータを作成
    ''' </summary>
    Private Sub MakeUserMenuDBData()

        '' 一覧データの消去
        Me.m_UserMenuData.M_ZaiUserSetteiMenu.Clear()

        ' Empties the table first, so the saved data mirrors the grid exactly. Both halves of each
        ' row go through MakeUserData, and CInt expects numeric slot numbers in columns 0 and 3.
        For row As Integer = 0 To shtUserSetteiMenu.MaxRows - 1
            MakeUserData(CInt(shtUserSetteiMenu.Item(0, row).Value), shtUserSetteiMenu.Item(1, row).Text, shtUserSetteiMenu.Item(2, row).Text)
            MakeUserData(CInt(shtUserSetteiMenu.Item(3, row).Value), shtUserSetteiMenu.Item(4, row).Text, shtUserSetteiMenu.Item(5, row).Text)
        Next

    End Sub

    Private Sub MakeUserData(MenuNumber As Integer, SelectMenuNumber As String, MenuID As String)
        ' Slots with an empty select number produce no row, so clearing a cell removes that slot
        ' from the saved data.
        If SelectMenuNumber.Length > 0 Then
            Dim UserMenuDataRow As Data.ZaiUserSetteiMenuData.M_ZaiUserSetteiMenuRow
            UserMenuDataRow = DirectCast(m_UserMenuData.M_ZaiUserSetteiMenu.NewRow, Data.ZaiUserSetteiMenuData.M_ZaiUserSetteiMenuRow)
            UserMenuDataRow.JimushoID = UserContext.JimushoID
            UserMenuDataRow.MenuNumber = MenuNumber
            UserMenuDataRow.SelectMenuNumber = SelectMenuNumber
            UserMenuDataRow.MenuID = MenuID
            m_UserMenuData.M_ZaiUserSetteiMenu.AddM_ZaiUserSetteiMenuRow(UserMenuDataRow)
        End If

    End Sub


    Private Sub SetSelectMenuNumberByAddButton()
        ' The same half-normalisation as F8, so the value always lands in column 1 or 4.
        Dim ColumnIndex As Integer = (Me.shtUserSetteiMenu.ActivePosition.Column \ 3) * 3 + LeftSelectMenuNumber
        Dim MenuNumber As String = Me.GetFocusButtonMenuNumber(Me.pnlPage)
        If MenuNumber.Length > 0 Then
            ' Uses the selected combo item's category and the same CInt concatenation as
            ' MakeMenuIDListData, so GetMenuID finds the matching MenuID.
            Dim SelectMenuNumber As String = CInt(CType(Me.cmbHyojiMenu.SelectedItem, GrapeCity.Win.Input.ComboItem).Value) & MenuNumber
            Me.shtUserSetteiMenu.Item(ColumnIndex, Me.shtUserSetteiMenu.ActivePosition.Row).Value = SelectMenuNumber
            Me.shtUserSetteiMenu.Item(ColumnIndex + 1, Me.shtUserSetteiMenu.ActivePosition.Row).Value = GetMenuID(SelectMenuNumber)
        End If
    End Sub

    ''' <summary>
    ''' DBに書き込む
    ''' </summary>
    ''' <param name="isUserID">True:ユーザID単位　Flase:事務所単位</param>
    ''' <remarks></remarks>
    Private Sub DeleteInsert(ByVal isUserID As Boolean)
        ' Delete-then-insert for one unit. The delete and insert are separate gateway calls, and
        ' the other unit's rows are not touched.
        Dim st = New ServiceGateway.ZaiFwUserSetteiMenuLogicGW()
        If isUserID Then 'ユーザID単位
            st.DeleteUserSetteiMenuDataUser(MyBase.UserContext)    '' 財務ユーザー設定メニューをDBから削除
            st.InsertUserSetteiMenuDataUser(MyBase.UserContext, Me.m_UserMenuData)    '' 財務ユーザー設定メニューをDBへ登録
        Else            '事務所単位
            st.DeleteUserSetteiMenuData(MyBase.UserContext)    '' 財務ユーザー設定メニューをDBから削除
            st.InsertUserSetteiMenuData(MyBase.UserContext, Me.m_UserMenuData)    '' 財務ユーザー設定メニューをDBへ登録
        End If
    End Sub

    ''' <summary>
    ''' 画面項目のエラーチェック
    ''' </summary>
    ''' <param name="msOff">F12クリック時以外における警告を表示しないか</param>
    ''' <returns></returns>
    Private Function ErrorCheck(Optional ByVal msOff As Boolean = False) As Boolean
        '' エラーメッセージの初期化
        Me.ErrorMessage = ""
        ' Scans rows from the bottom up and compares each row only with the rows above it, so each
        ' duplicate pair is found once and the lower occurrence gets the cursor. An unknown number
        ' fails silently, while a duplicate shows m_MessageID when msOff is False or IsF12Flag is
        ' set.
        Dim Menu1 As String

        Dim Menu2 As String

        For RowIndex As Integer = Me.shtUserSetteiMenu.MaxRows - 1 To 0 Step -1
            Menu1 = Me.shtUserSetteiMenu.Item(1, RowIndex).Text
            Menu2 = Me.shtUserSetteiMenu.Item(4, RowIndex).Text
            Dim flg As Boolean = False
            '選択メニュー1の存在チェック

            If Menu1.Length > 0 Then

                ' "NULL" entries from hidden menus are in row 0 too, so this loop is where a
                ' select number's validity is decided.
                For ii As Integer = 0 To m_MenuIDListCount - 1
                    If Menu1.Equals(Me.m_MenuIDList(0, ii)) Then
                        flg = True
                        Exit For
                    End If
                Next
            Else
                flg = True
            End If
            ' An unknown left number moves the cursor to column 1 of that row without a message.
            If Not flg Then
                Me.shtUserSetteiMenu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(LeftSelectMenuNumber, RowIndex)
                Me.shtUserSetteiMenu.Focus()
                Return False
            End If
            '選択メニュー2の存在チェック
            flg = False
            If Menu2.Length > 0 Then
                For ii As Integer = 0 To m_MenuIDListCount - 1
                    If Menu2.Equals(Me.m_MenuIDList(0, ii)) Then
                        flg = True
                        Exit For
                    End If
                Next
            Else
                flg = True
            End If
            ' An unknown right number only moves the active position to column 4.
            If Not flg Then
                Me.shtUserSetteiMenu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(RightSelectMenuNumber, RowIndex)
                Return False
            End If

            ' For example, if row 3 column 1 and row 0 column 4 both hold "205", the pass at
            ' RowIndex 3 finds Menu1 = Menu4 at i 0 and puts the cursor on (1, 3).
            For i As Integer = RowIndex - 1 To 0 Step -1


                Dim Menu3 As String = Me.shtUserSetteiMenu.Item(1, i).Text
                Dim Menu4 As String = Me.shtUserSetteiMenu.Item(4, i).Text
                If Menu1.Length > 0 AndAlso (Menu1.Equals(Menu3) Or Menu1.Equals(Menu4)) Then
                    Me.ErrorMessage = m_MessageID
                    ' Or is evaluated in full here, which has no effect because both operands are
                    ' plain values.
                    If Me.IsF12Flag Or Not msOff Then
                        Framework.UI.UIUtil.ShowMessage(UserContext, Me.ErrorMessage, "", "", "", "", "", "")
                    End If
                    Me.shtUserSetteiMenu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(LeftSelectMenuNumber, RowIndex)
                    Me.shtUserSetteiMenu.Focus()
                    Return False
                End If
                If Menu2.Length > 0 AndAlso (Menu2.Equals(Menu3) Or Menu2.Equals(Menu4)) Then
                    Me.ErrorMessage = m_MessageID
                    If Me.IsF12Flag Or Not msOff Then
                        Framework.UI.UIUtil.ShowMessage(UserContext, Me.ErrorMessage, "", "", "", "", "", "")
                    End If
                    Me.shtUserSetteiMenu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(RightSelectMenuNumber, RowIndex)
                    Me.shtUserSetteiMenu.Focus()
                    Return False
                End If
            Next
            ' Checks the two halves of the same row, and only when the right half is filled.
            If Menu2.Length > 0 Then
                If Menu1 = Menu2 Then  ' 同じメニューを選択していた場合
                    Me.ErrorMessage = m_MessageID
                    If Me.IsF12Flag Or Not msOff Then
                        Framework.UI.UIUtil.ShowMessage(UserContext, Me.ErrorMessage, "", "", "", "", "", "")
                    End If
                    Me.shtUserSetteiMenu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(RightSelectMenuNumber, RowIndex)
                    Me.shtUserSetteiMenu.Focus()
                    Return False
                End If
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Hides matching buttons only in the page's grandchildren, two levels down, then returns the
    ''' first select number for the MenuID from row 0. When there is no match it returns Nothing.
    ''' </summary>
    Private Function ButtonVisibul(ByVal controlName As Windows.Forms.Control, ByVal menuID As String) As String

        For ii As Integer = 0 To controlName.Controls.Count - 1
            For Each cons As Windows.Forms.Control In controlName.Controls(ii).Controls
                If TypeOf cons Is ZaiFwMenuButton AndAlso DirectCast(cons, ZaiFwMenuButton).MenuID = menuID Then
                    DirectCast(cons, ZaiFwMenuButton).Visible = False
                End If
            Next
        Next
        For ii As Integer = 0 To Me.m_MenuIDListCount - 1
            If Me.m_MenuIDList(1, ii).Equals(menuID) Then
                Return Me.m_MenuIDList(0, ii)
            End If
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' Examines grandchildren only, like ButtonVisibul. Buttons nested deeper keep their
    ''' placeholders.
    ''' </summary>
    Private Sub BtnNameReplace(controlName As Windows.Forms.Control)
        'メニューボタンのテキストのパラメータ置換
        For i As Integer = 0 To controlName.Controls.Count - 1
            For j As Integer = 0 To controlName.Controls(i).Controls.Count - 1
                If TypeOf controlName.Controls(i).Controls(j) Is ZaiFwMenuButton Then
                    Dim btn As ZaiFwMenuButton = DirectCast(controlName.Controls(i).Controls(j), ZaiFwMenuButton)
                    Select Case btn.MenuID
                        Case "mnuShZeigakuOutput"
                            '消費税区分により置換
                            controlName.Controls(i).Controls(j).Text = btn.Text.Replace("%kazeiShurui%", GetDispKazeiString)
                        Case "mnuShKikanShitei"
                            '消費税区分により置換
                            controlName.Controls(i).Controls(j).Text = btn.Text.Replace("%kazeiShurui%", GetDispKazeiString)
                        Case "mnuKsKojShinkokushoInput"
                            '申告書種類により置換
                            controlName.Controls(i).Controls(j).Text = btn.Text.Replace("%ShinkokuShurui%", GetDispShinkokuString)
                            ' btn is the same control, so this reads the text already
                            ' substituted above. It removes the empty （） pair left when the
                            ' substituted text is empty.
                            controlName.Controls(i).Controls(j).Text = btn.Text.Replace("（）", "")
                    End Select
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Takes the tax kind from the first client info row, so at least one row must exist. KazeiKbn
    ''' "0" and "2" give the same text, "1" gives the other, and any other value gives an empty
    ''' string.
    ''' </summary>
    Private Function GetDispKazeiString() As String
        Dim kazeiShurui As String = ""
        Select Case m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            Case "0"
                kazeiShurui = "本則課税"
            Case "1"
                kazeiShurui = "簡易課税"
            Case "2"
                kazeiShurui = "本則課税"
        End Select
        Return kazeiShurui
    End Function

    ''' <summary>
    ''' Uses the first client info row. Codes other than "0" and "2" give an empty string, which
    ''' BtnNameReplace then removes together with its brackets.
    ''' </summary>
    Private Function GetDispShinkokuString() As String
        Dim kazeiShurui As String = ""
        Select Case m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn
            Case "0"
                kazeiShurui = "一般用"
            Case "2"
                kazeiShurui = "医業用"
        End Select
        Return kazeiShurui
    End Function

    ''' <summary>
    ''' 設定単位変更時処理
    ''' </summary>
    Private Sub SetteiTaniChange()
        ' Runs after the radios have already flipped. The grid is saved under the previous unit,
        ' the rows for the new unit are loaded, and the grid is refilled. If the grid is invalid,
        ' the radios are flipped back instead.
        If ErrorCheck(False) Then
            '制御マスタに書き込む前に、変更前のデータを保存
            MakeUserMenuDBData()
            'DBに書き込む
            DeleteInsert(Not optUserID.Checked)
            'ユーザ用データを取得しなおす
            Dim st = New ServiceGateway.ZaiFwUserSetteiMenuLogicGW()
            ' The radios now show the new unit, so DeleteInsert(Not optUserID.Checked) above wrote
            ' the old unit. For example, switching to user ID passes False and saves the office
            ' rows.
            If Not optJimusho.Checked Then
                Me.m_UserMenuData = st.GetUserSetteiMenuDataUser(MyBase.UserContext)    '' 財務ユーザー設定メニューをDBから取得
            Else
                Me.m_UserMenuData = st.GetUserSetteiMenuData(MyBase.UserContext)    '' 財務ユーザー設定メニューをDBから取得
            End If
            '設定テーブルを更新
            SetMenuListData()
        Else
            ' エラー時は設定単位を戻す
            IsStteiTaniChange = False
            ' The guard stays off during the rollback, so CheckedChanged cannot re-enter this
            ' method.
            If optJimusho.Checked Then
                optJimusho.Checked = False
                optUserID.Checked = True
            Else
                optJimusho.Checked = True
                optUserID.Checked = False
            End If
            IsStteiTaniChange = True
        End If
    End Sub

    ''' <summary>
    ''' 制御マスタに書き込む
    ''' </summary>
    Private Sub SetUserSetteiMenuKbn()
        ' Mirrors the read in Load: "1" means user-ID unit and "0" means office unit.
        Dim c As String
        If optJimusho.Checked Then
            c = "0"
        Else
            c = "1"
        End If
        Dim zaiFwUserGW As New Framework.UI.ServiceGateway.FwkUserInfoLogicGW
        zaiFwUserGW.SetZaiUserSetteiMenuKbn(Me.UserContext, c)
    End Sub

End Class
