' Declares part of a form class derived from frmZaiFwFormBase. It holds string code constants,
' fields for loaded data and settings, and WithEvents references to group boxes, panels and radio
' buttons. No logic runs in these declarations. Reference fields start as Nothing and Booleans as
' False until they are assigned, so any code that reads them must assign them first.
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Language.Response
Imports Jalnorex.Ixvorio.Framework.Library

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmZaiSwKinoSelect
    Inherits frmZaiFwFormBase

#Region "定数"
    ''' <summary>
    ''' Option codes are strings, not numbers, so checks against them are text comparisons; a value
    ''' such as "00" or " 0" matches none of them.
    ''' </summary>
    Private Const HyojiGyosuShiwakeNigyo As String = "0"
    Private Const HyojiGyosuShiwakeSangyo As String = "1"
    ''' <summary>
    ''' This group has three codes, "0" to "2", so a value outside that range matches no constant in
    ''' it.
    ''' </summary>
    Private Const DenpyoNumberSaibanPreDenpyo As String = "0"
    Private Const DenpyoNumberSaibanTsukibetsu As String = "1"
    Private Const DenpyoNumberSaibanKi As String = "2"

    ''' <summary>
    ''' Each group reuses "0", "1" and "2", so a code has meaning only against the constants of its
    ''' own group; for example, HyojiJunHiduke and HyojiSuitoutyoKeisiki are both "1".
    ''' </summary>
    Private Const HyojiJunNyuryoku As String = "0"
    Private Const HyojiJunHiduke As String = "1"
    Private Const HyojiJunDenpyo As String = "2"

    Private Const HyojiSubete As String = "0"
    Private Const HyojiSuitoutyoKeisiki As String = "1"

    Private Const SiyokamokuYusen As String = "0"
    Private Const Kamokujun As String = "1"

    Private Const TorokuJun As String = "0"
    Private Const GojuOnJun As String = "1"
    Private Const SiyohindoJun As String = "2"
    ''' <summary>
    ''' Unlike every other constant in this region, these two hold display text rather than option
    ''' codes.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"
#End Region

    ''' <summary>
    ''' 部品IDに番号を除く文字列定数
    ''' </summary>
    Private Const ControlName As String = "uclZandakaKamokuNaibuID"

    ''' <summary>
    ''' 内部IDを初期化する時の値
    ''' </summary>
    Private Const InvalidNaibuId As Integer = -1


    ''' <summary>
    ''' Dim at class level declares a Private field, the same as its neighbours; with no initializer
    ''' it reads False until it is assigned.
    ''' </summary>
    Dim hasUpdateData As Boolean
    ''' <summary>
    ''' These three start as Nothing, so any member that dereferences them before they are assigned
    ''' throws a NullReferenceException.
    ''' </summary>
    Private basicInfo As ZaiBasicInfoData
    Private ZandakaPopupData As ZaiZandakaPopupData
    Private komonsakiInfo As CmmKomonsakiInfoData

#Region "項目の制御用定数"
    ''' <summary>
    ''' Starts as Nothing, like the data fields above, until it is assigned.
    ''' </summary>
    Private kinoSelectHolder As ZaiSwKinoSelectHolder
    '起動時の文字サイズ設定値をクラスレベルで保持（初回DB取得時に設定）
    '毎回DBから取得しないこと。外部連携が行われた場合でも起動中は初回値を使用する
    Private initialFontSizeSettingValue As SizeChangeController.ExpansionType

#End Region

#Region " basicInfo update cancel use "
#End Region

#Region " 処理に用いる変数"
#End Region

    '副Inputクラス専用の区分情報を保持する
    Private mainSubInputKbn As ZaiFwUIUtil.CommonControlData

    '残高一覧の最大表示行数
    Private zandakaMaxRow As Integer

    ''' <summary>
    ''' Typed as IContainer so that any container implementation can be held; it stays Nothing until
    ''' it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach handlers through Handles clauses, and assigning a new control
    ''' to one of these fields moves those handlers from the old control to the new one
    ''' automatically.
    ''' </summary>
    Friend WithEvents gpbShiwakeFontSize As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbShiwakeRowKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbShiwakeSortNumber As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbTekiyoFuriganaSearchKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKanjoGuideSortNumber As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' Radio buttons share a base name with a digit suffix (0, 1 or 2) that tells apart the choices
    ''' under one matching group box or panel.
    ''' </summary>
    Friend WithEvents optShiwakeFontSize0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbTekiyoGuideSortNumber As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKanjoGuideSortNumber0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanjoGuideDispKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanjoGuideSortNumber1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoGuideSortNumber1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoGuideSortNumber0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanjoGuideDispKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoGuideSortNumber2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKanjoGuideDispKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optShiwakeSortNumber0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShiwakeFontSize1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShiwakeFontSize2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoFuriganaSearchKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoFuriganaSearchKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShiwakeRowKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShiwakeRowKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojoGuideDispKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojoGuideDispKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlHojoGuideDispKbn As Framework.UI.JalnorexPanel
    Friend WithEvents pnlBumonGuideDispKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optBumonGuideDispKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonGuideDispKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTekiyoGuideDispKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optTekiyoGuideDispKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoGuideDispKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlShohizeiGuideDispKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optShohizeiGuideDispKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShohizeiGuideDispKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlZandakaDispKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optZandakaDispKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optZandakaDispKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbZandakaDispKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optShiwakeSortNumber1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShiwakeSortNumber2 As Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' Unlike the other group boxes here, this one has no radio button among these fields that
    ''' shares its base name.
    ''' </summary>
    Friend WithEvents gpbSuitouchoIchiranDispKbn As Framework.UI.JalnorexGroupBox

End Class
