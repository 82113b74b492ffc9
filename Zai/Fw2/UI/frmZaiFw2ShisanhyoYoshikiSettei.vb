' Declares the fields and constants of a settings page class derived from TreePageBase2. The
' fields are group boxes, radio buttons, panels, ZaiFwEqualLayoutWithColon layouts and a single
' combo editor, all event-bound, plus private references to output-style, basic-info, code-name
' and user-context data models. Four panels, pnlHakushi, pnlForm, pnlHakushiA4 and pnlEigyoForm,
' are declared alongside four integer indices PanelHakushi to PanelEigyoForm (0 to 3) and four
' codes HakushiKbn to EigyoShushihyoKbn ("1" to "4"), all in the same order. Every code constant
' except the panel indices is a one-character String, so these values are held and compared as
' text.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiFw2ShisanhyoYoshikiSettei
  Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

  ''' <summary>
  ''' Has no initializer, so it is Nothing until something assigns it; any code that disposes it has
  ''' to test for Nothing first or the call will throw.
  ''' </summary>
  Private components As System.ComponentModel.IContainer

  ''' <summary>
  ''' Every control field is declared WithEvents, so a Handles clause in this class binds to
  ''' whatever instance the field holds at the time; assigning a different control to the field
  ''' detaches the handlers from the old instance and attaches them to the new one.
  ''' </summary>
  Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
  Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
  Friend WithEvents gpbShisanhyoPaperKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents gpbShisanhyoZandakaNashiKamokuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents gpbShisanhyoPrintYoyakuTaniKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents gpbShisanhyoGensonSonshituKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents gpbShisanhyoSonekiKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  ''' <summary>
  ''' The buttons of one setting differ only by the trailing digit of their names; declaration order
  ''' does not follow that digit (here 1 comes before 0), so nothing should depend on the order of
  ''' these fields.
  ''' </summary>
  Friend WithEvents optShisanhyoSonekiKariKashiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optShisanhyoSonekiKariKashiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents uclShisanhyoSonekiKariKashiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  ''' <summary>
  ''' The only combo editor declared; every other choice on the page is declared as radio buttons or
  ''' ZaiFwEqualLayoutWithColon layouts.
  ''' </summary>
  Friend WithEvents cboShisanhyoPaperKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
  Friend WithEvents optShisanhyoZandakaNashiKamokuKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optShisanhyoZandakaNashiKamokuKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optShisanhyoPrintYoyakuTaniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optShisanhyoPrintYoyakuTaniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents uclShisanhyoGensonSonshituKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents pnlHakushi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents uclHakushiShisanhyoRedKouseihiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents pnlHakushiShisanhyoRedKouseihiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents gpbHakushiShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents uclHakushiShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents gpbHakushiShisanhyoHojoMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents pnlHakushiShisanhyoZandakaNashiHojoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents pnlHakushiShisanhyoHojoMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents optHakushiShisanhyoHojoMeisaiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoHojoMeisaiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents uclHakushiShisanhyoZandakaNashiHojoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents gpbHakushiShisanhyoGyokanKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents optHakushiShisanhyoGyokanKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoGyokanKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  ''' <summary>
  ''' With optHakushiShisanhyoGyokanKbn0, 1 and 3 this makes four buttons numbered 0 to 3, the only
  ''' setting declared here with more than two buttons; they are declared in the order 1, 0, 2, 3.
  ''' </summary>
  Friend WithEvents optHakushiShisanhyoGyokanKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoGyokanKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiGenkinOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents gpbFormShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents pnlForm As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents uclFormShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents pnlHakushiA4 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents gpbHakushiA4ShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents uclHakushiA4ShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents gpbHakushiA4ShisanhyoHojoMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents pnlHakushiA4ShisanhyoZandakaNashiHojoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents pnlHakushiA4ShisanhyoHojoMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents optHakushiA4ShisanhyoHojoMeisaiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiA4ShisanhyoHojoMeisaiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents uclHakushiA4ShisanhyoZandakaNashiHojoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents pnlEigyoForm As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
  Friend WithEvents gpbEigyoFormShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
  Friend WithEvents uclEigyoFormShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
  Friend WithEvents lblTypeStyle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
  Friend WithEvents optShisanhyoGensonSonshituKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optShisanhyoGensonSonshituKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoZandakaNashiHojoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoZandakaNashiHojoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoFukugokanjoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoFukugokanjoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoRedKouseihiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiShisanhyoRedKouseihiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiA4ShisanhyoZandakaNashiHojoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiA4ShisanhyoZandakaNashiHojoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiA4ShisanhyoFukugokanjoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optHakushiA4ShisanhyoFukugokanjoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optEigyoFormShisanhyoFukugokanjoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optEigyoFormShisanhyoFukugokanjoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  Friend WithEvents optFormShisanhyoFukugokanjoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
  '#2554 2021.07.21 Add Start
  '#2554 2021.07.21 Add End

#Region "定数定義"

    ''' <summary>
    ''' All codes in this region are single-character Strings, and many share the same text:
    ''' Fukumanai, Yen, Genzai, Sousatsu, Jidou, UchiwakeJidou and FusenColorTypeALL are all "0", so
    ''' a stored value cannot show which group of constants it came from, and comparisons must use
    ''' the constant of the right group.
    ''' </summary>
    Private Const Fukumanai As String = "0"
    Private Const Fukumu As String = "1"

    ''' <summary>
    ''' 0:円
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Yen As String = "0"

    ''' <summary>
    ''' 1:千円
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SenYen As String = "1"

    ''' <summary>
    ''' 0:現在
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Genzai As String = "0"

    ''' <summary>
    ''' 1:期間
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Kikan As String = "1"
    ''' <summary>
    ''' 0:相殺
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Sousatsu As String = "0"

    ''' <summary>
    ''' 1:両方
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Ryouhou As String = "1"

    ''' <summary>
    ''' 0:自動
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Jidou As String = "0"

    ''' <summary>
    ''' 1:大
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Dai As String = "1"

    ''' <summary>
    ''' 2:中
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Chu As String = "2"

    ''' <summary>
    ''' 3:小
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Shou As String = "3"
    ''' <summary>
    ''' 0:内訳自動
    ''' </summary>
    ''' <remarks></remarks>
    Private Const UchiwakeJidou As String = "0"

    ''' <summary>
    ''' 1:賃借対照表
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ChinshakuTaishouHyo As String = "1"

    ''' <summary>
    ''' 2:内訳
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Uchiwake As String = "2"

    ''' <summary>
    ''' 3：出力無し
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShutsuryokuNashi As String = "3"

    ''' <summary>
    ''' 1:白紙
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HakushiKbn As String = "1"
    ''' <summary>
    ''' 2:様式
    ''' </summary>
    ''' <remarks></remarks>
    Private Const FormKbn As String = "2"

    ''' <summary>
    ''' 3:白紙A4縦
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HakushiA4Kbn As String = "3"

    ''' <summary>
    ''' 4:営業所収支表
    ''' </summary>
    ''' <remarks></remarks>
    Private Const EigyoShushihyoKbn As String = "4"

    ''' <summary>
    ''' 1:報告式
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Hokokushiki As String = "1"

    ''' <summary>
    ''' 2:勘定式
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Kanjoshiki As String = "2"

    ''' <summary>
    ''' 3:個人用
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Kojinyou As String = "3"

    ''' <summary>
    ''' Integer indices 0 to 3 that run in the same order as the String codes HakushiKbn "1",
    ''' FormKbn "2", HakushiA4Kbn "3" and EigyoShushihyoKbn "4". Where one is derived from the
    ''' other, the index is the code's number minus one, so code "3" gives index 2 (PanelHakushiA4).
    ''' Changing either list breaks that one-to-one order.
    ''' </summary>
    Private Const PanelHakushi As Integer = 0
    Private Const PanelForm As Integer = 1
    Private Const PanelHakushiA4 As Integer = 2
    Private Const PanelEigyoForm As Integer = 3

    ''' <summary>
    ''' Five String codes "0" to "4". FusenColorTypeALL, "0", stands apart from the four
    ''' single-letter types "1" to "4", so a check for a single type has to treat "0" separately.
    ''' </summary>
    Private Const FusenColorTypeALL As String = "0"
    Private Const FusenColorTypeW As String = "1"
    Private Const FusenColorTypeR As String = "2"
    Private Const FusenColorTypeY As String = "3"
    Private Const FusenColorTypeB As String = "4"

#End Region

#Region "プライベート変数"

    '財務書類敬称文字列設定データモデル
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow
    '財表出力基本情報データモデル
    Private basicInfoData As ZaiBasicInfoData
    '試算票用区分ネーム情報データモデル
    Private kbnNameInfoData As ZaiKbnNameInfoData
    '書式ＰＷ区分名称行
    Private rowYoshiKbn() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

    ''' <summary>
    ''' データ取込フラグ
    ''' </summary>
    ''' <remarks>設定する場合True</remarks>
    Private isNoSet As Boolean

    'ユーザーコンテキストデータ
    Private userContext As UserContextData

    ''' <summary>
    ''' Declared without a size, so the array is Nothing until it is assigned. Reading its Length or
    ''' indexing it before that assignment raises an exception, and any index used on it must fall
    ''' within the bounds it is given when assigned.
    ''' </summary>
    Private shisanhyoPaperKbnId() As String

#End Region

End Class
