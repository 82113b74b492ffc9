' Partial class for the main menu form: it declares the form's controls (menu buttons, panels,
' labels, logo and quick-help), the state the menu keeps across calls (data objects, menu page
' instances, user contexts, feature flags and gateway objects), a user32 SendMessage import, and
' the construction and disposal steps. Field initializers run when the instance is created, before
' the constructor body calls InitializeComponent, so the gateways, the delegate and the display
' list already exist while the controls are built. Dispose releases the component container and
' then hands off to MenuBase.
Imports System.Threading
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.Util
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports Newtonsoft.Json
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Import.SmartStorageUI

Partial Public Class frmZaiFwMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.MenuBase
    Implements IZaiMenuForm, IZaiUserMenuSettei

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls, and assigning
    ''' a new instance to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents pnlPage As JalnorexPanel
    Friend WithEvents btnMenu1 As JalnorexMenuButton
    Friend WithEvents btnMenu2 As JalnorexMenuButton
    Friend WithEvents btnMenu3 As JalnorexMenuButton
    Friend WithEvents btnMenu4 As JalnorexMenuButton
    Friend WithEvents btnMenu5 As JalnorexMenuButton
    Friend WithEvents btnMenu6 As JalnorexMenuButton
    Friend WithEvents btnMenu0 As JalnorexMenuButton
    Friend WithEvents btnMenu7 As JalnorexMenuButton
    Friend WithEvents btnMenu9 As JalnorexMenuButton
    Friend WithEvents btnMenu10 As JalnorexMenuButton
    Friend WithEvents btnMenu13 As JalnorexMenuButton
    Friend WithEvents JalnorexPanel1 As JalnorexPanel
    Friend WithEvents lblSystemVersion As JalnorexTransparentLabel
    Friend WithEvents imgSystemLogo As JalnorexPictureBox
    Friend WithEvents JalnorexQuickHelp1 As JalnorexQuickHelp
    Friend WithEvents gpbMenuList As JalnorexGroupBox
    Friend WithEvents pnlMenuList As JalnorexPanel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents picTitle As JalnorexPictureBox
    Friend WithEvents btnMenu8 As JalnorexMenuButton
    Friend WithEvents btnMenu14 As JalnorexMenuButton
    Friend WithEvents pnlBunsanShiwakeInfo As JalnorexPanel
    Friend WithEvents lblBunsanShiwakeTitle1 As JalnorexTransparentLabel
    Friend WithEvents lblBunsanShiwakeTitle2 As JalnorexPanel
    Friend WithEvents lblBunsanShiwakeCount As JalnorexLabel
    Friend WithEvents lblBunsanShiwakeDetail As JalnorexLabel
    Friend WithEvents picKaiseiInfo As JalnorexPictureBox
    Friend WithEvents btnMenu12 As JalnorexMenuButton
    Friend WithEvents lblSubInputMode As JalnorexLabel
    Friend WithEvents btnSubInputMode As JalnorexButton
    Friend WithEvents btnMenu11 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu15 As Framework.UI.JalnorexMenuButton

#Region "_"

    ''' <summary>
    ''' Data objects and menu page instances start as Nothing unless given a value here, so any code
    ''' that reads them must first check that they were assigned.
    ''' </summary>
    Private m_MenuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiMenuControlData
    Private m_SystemInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiSystemInfoData
    Private m_KomonsakiInfo As Zai.Fw.Data.CmmKomonsakiInfoData
    Private m_ZaiBasicInfoData As Zai.Fw.Data.ZaiBasicInfoData
    Private m_CmmBumonData As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData = Nothing
    Private m_FintechInfoData As Zai.Fw.Data.ZaiFintechInfoData = Nothing
    Private _UserMenuData As Zai.Fw.Data.ZaiUserSetteiMenuData
    Private m_MenuPageUser As ZaiFwMenuPageUser
    Private m_MenuPageJizenToroku As ZaiFwMenuPageJizenToroku
    Private m_MenuPageShiwakeInputGetsuji As ZaiFwMenuPageShiwakeInputGetsuji
    Private m_MenuPageShohizeiKanri As ZaiFwMenuPageShohizeiKanri
    Private m_MenuPageHojoKanri As ZaiFwMenuPageHojoKanri
    Private m_MenuPageBumonKanri As ZaiFwMenuPageBumonKanri
    Private m_MenuPageKeieiBunseki As ZaiFwMenuPageKeieiBunseki
    Private m_MenuPageKanriShiryo As ZaiFwMenuPageKanriShiryo
    Private m_MenuPageCF As ZaiFwMenuPageCF
    Private m_MenuPageKessan_Hojin As ZaiFwMenuPageKessan_Hojin
    Private m_MenuPageKessan_Kojin As ZaiFwMenuPageKessan_Kojin
    Private m_MenuPageKaikei1 As ZaiFwMenuPageKaikei1
    Private m_MenuPageSharedImport As ZaiFwMenuPageSharedImport
    Private m_MenuPageTokubetsu As ZaiFwMenuPageTokubetsu
    Private m_MenuPagePckaikei As ZaiFwMenuPagePckaikei
    Private m_MenuPageProject As ZaiFwMenuPageProjectKanri
    Private m_MenuPageFintech As ZaiFwMenuPageFintech
    ''' <summary>
    ''' These flags all start False, so each feature stays off until code sets its flag.
    ''' </summary>
    Private IsMainInputKbn As Boolean = False
    Private IsSubInput As Boolean = False
    Private IsSetBunsanControl As Boolean = False
    Private ZaiUserContext As UserContextData
    Private UseKojSystem As Boolean
    Private UseShzSystem As Boolean
    Private IsBunsanGamenFlg As Boolean = False
    Private KojUserContext As UserContextData = Nothing
    Private ShzUserContext As UserContextData = Nothing
    Private ZaiExParam As ExclusionResultData.ExclusionParameters
    Private KojExParam As ExclusionResultData.ExclusionParameters
    Private ShzExParam As ExclusionResultData.ExclusionParameters
    Private menuButtonData As Zai.Fw.Data.ZaiFwMenuButtonData() = Nothing
    ''' <summary>
    ''' Friend rather than Private, so other code in the same assembly can read or set the system
    ''' kind.
    ''' </summary>
    Friend IsZaimu As FwkConst.ZaiSystemKbn
    Private licenseInfo As Integer()
    Private isEnableR06 As Boolean = False
    ''' <summary>
    ''' Nullable, so Nothing can be told apart from any real time value.
    ''' </summary>
    Private BunsanShiwakeLastCehckTime As DateTime? = Nothing
    Private m_PdfPath As String = String.Empty
    ''' <summary>
    ''' GetType returns the runtime type, so in a subclass this holds the subclass type and not
    ''' frmZaiFwMenu.
    ''' </summary>
    Private MyType As Type = Me.GetType()
    Private thread As System.Threading.Thread
    Private fintechAPIData As Zai.Fw.Data.ZaiFwFintechInfoResultModel
    Private smartAsyncResult As IAsyncResult
    Private isWebConnectFintech As Boolean = False
    Private jalnorexID As String = ""
    Private jalnorexIDPass As String = ""
    Private isShowJalnorexIDError As Boolean = False
    Private isAvailableJalnorexID As Boolean = False
    ''' <summary>
    ''' A String holding "8", so any comparison against it is a string comparison, not a numeric
    ''' one.
    ''' </summary>
    Private isInvalidJalnorexID As String = "8"
    Private isClose As Boolean = False
    Private isShowFinErr As Boolean = False
    Private finErrMessage As String
    Private isChildFrmOpen As Boolean = False
    Private isInvitationTaxAccountant As Boolean = False
    ''' <summary>
    ''' Built once per form and bound to this instance's fintechThread_ShowMessage, so the same
    ''' delegate object is reused on every call.
    ''' </summary>
    Private fintechThread_ShowMessageDelegate As New delegatefintechThread_ShowMessage(AddressOf fintechThread_ShowMessage)
    ''' <summary>
    ''' Each form instance creates its own gateway and logic objects at construction and does not
    ''' share them with other forms.
    ''' </summary>
    Private menuGW As New ZaiFwMenuLogicGW()
    Private zaiBasicInfoGW As New ZaiFwBasicInfoLogicGW()
    Private fintechUILogic As New ZaiFwFintechUILogic()
    ''' <summary>
    ''' Starts True, unlike the feature flags above.
    ''' </summary>
    Private isMultiUserEnable As Boolean = True
    ''' <summary>
    ''' Created empty here so the list is never Nothing and can be added to straight away.
    ''' </summary>
    Private menuCloseDisplayList As New List(Of FormBase)()
    ''' <summary>
    ''' Win32 standard values: 274 is WM_SYSCOMMAND (0x0112) and 61728 is SC_RESTORE (0xF120). Sent
    ''' together through SendMessage, they ask a window to restore from its minimized or maximized
    ''' state.
    ''' </summary>
    Private Const WM_SYSCOMMAND As UInteger = 274
    Private Const SC_RESTORE As Integer = 61728
    Private isPastNoEdit As Boolean = False
    Private pastNoEditNotifyIcon As NotifyIcon
    Private needsTorihikisakiUpdate As Boolean = False
    Private useSmartStorageImport As Boolean = False
    Private useSmartSeikyuKanri As Boolean = False
    Private isDoneSharedImportLicense As Boolean = False
    Private isTorihikisakiInvoiceDone As Boolean = False

#End Region

    ''' <summary>
    ''' The empty Shared Function has no body of its own; the DllImport attribute binds it to
    ''' user32's SendMessage, and CharSet.Auto lets the runtime choose the ANSI or wide entry point.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' InitializeComponent creates and lays out the controls declared above, so none of those
    ''' control fields can be used before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization and managed components must
        ' not be touched. components can also be Nothing, which the second check covers.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so MenuBase always gets to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
