' Declares the designer-managed controls and the private state fields of a transfer-slip input
' form that derives from the journal input base form. It is one part of a partial class; no method
' bodies appear in this part. Option Strict On and Option Infer Off apply to the whole file, so
' every conversion must be written out and every local needs an explicit type. The private filter
' constants use DataView expression syntax. For example, formatting FilterFurikaeKey with 15, a
' date and "0" yields "DenpyoNumber = 15 AND DenpyoDate = '…' AND KessanKbn = '0'", with only the
' number left unquoted.
#Region "Option/Import"

Option Explicit On
Option Strict On
Option Infer Off
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Report.Core
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sk.UI
Imports System.Threading
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.JalnorexAttributeReader
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

#End Region

''' <summary>
''' 残高を持たないため取得系は全てマスターテーブルからの取得でOK
''' 取得方針は伝票不一致の原因を究明できるように
''' ・伝票テーブルに登録されているデータをそのまま表示する
''' ・日付をキーとした取得処理は一切しない
''' ・伝票情報であるTekiyoを画面で使っている場合、かならず伝票テーブルから取得する
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region "コントロール"

    ''' <summary>
    ''' Container the Windows Forms designer pattern uses for components that are not controls; here
    ''' it is only declared, so it is Nothing until some code creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these controls are declared WithEvents, Handles clauses can bind to them. Assigning
    ''' a new instance to one of these fields moves those handlers to the new object and detaches
    ''' them from the old one.
    ''' </summary>
    Friend WithEvents pnlInputArea As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKashiBumon As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linKashi As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKari As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkRight As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuLeft As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuBottom As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtShohizeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is one of four controls here typed from Zai.Fw.UI rather than the framework UI
    ''' namespace; the others are txtShohizeigaku, uclKashiKamokuCode and uclKashiBumonCode. Their
    ''' members and events must be checked on those types, not assumed from the Jalnorex editors.
    ''' </summary>
    Friend WithEvents uclKashiSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
    Friend WithEvents lblShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linKakuninMarkLeft As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuTop As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuRight As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblDenpyoDateDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Uses a different editor type from txtKingaku. Code written against JalnorexNumericEditor
    ''' members must be checked against ZaiFwFreezableResultNumericEditor before the two are
    ''' handled alike.
    ''' </summary>
    Friend WithEvents txtShohizeigaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
    Friend WithEvents lblNaibuTorihikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuchoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents linLockIcon As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents uclKashiKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
    Friend WithEvents uclKashiBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor

#End Region

#Region "定数"

    ''' <summary>消費税率区分の免税設定値</summary>
    ''' <remarks></remarks>
    Private Const KazeiMikakutei As Integer = 99

    ''' <summary>貸借区分（借方）</summary>
    ''' <remarks></remarks>
    Private Const TekiyoKari As String = "0"

    ''' <summary>貸借区分（貸方）</summary>
    ''' <remarks></remarks>
    Private Const TekiyoKashi As String = "1"

    ''' <summary>摘要入力可能文字数</summary>
    ''' <remarks></remarks>
    Private Const TekiyoTextMaxLength As Integer = 72

    ''' <summary>挿入位置：追加</summary>
    ''' <remarks></remarks>
    Private Const InsertPositionAdd As Integer = 0

    ''' <summary>入力区分：主</summary>
    ''' <remarks></remarks>
    Private Const InputKbnMain As Integer = 0

    ''' <summary>内部取引区分：なし</summary>
    ''' <remarks></remarks>
    Private Const ModeKbnTsujo As String = "0"

    ''' <summary>分離仕訳区分：仕訳</summary>
    ''' <remarks></remarks>
    Private Const BunriShiwake As Integer = 0

    ''' <summary>分離仕訳区分：通常</summary>
    ''' <remarks></remarks>
    Private Const BunriTsujo As Integer = 1

    ''' <summary>行追加</summary>
    ''' <remarks></remarks>
    Private Const AddRowIndex As Integer = -1

    ''' <summary>単一区分：単一</summary>
    ''' <remarks></remarks>
    Private Const TanitsuKbn As Integer = 0

    ''' <summary>単一区分：複合</summary>
    ''' <remarks></remarks>
    Private Const FukugoKbn As Integer = 1

    ''' <summary>単一仕訳抽出用のFilter</summary>
    ''' <remarks></remarks>
    Private Const FilterTanitsu As String = "TanitsuFukugoKbn = 0"

    ''' <summary>借方複複合仕訳抽出用のFilter</summary>
    ''' <remarks></remarks>
    Private Const FilterFukugoKari As String = "TanitsuFukugoKbn = 1 AND KariTanitsuUIKanriID IS NOT NULL"

    ''' <summary>貸方複複合仕訳抽出用のFilter</summary>
    ''' <remarks></remarks>
    Private Const FilterFukugoKashi As String = "TanitsuFukugoKbn = 1 AND KashiTanitsuUIKanriID IS NOT NULL"

    ''' <summary>振替伝票キーで抽出するFilter</summary>
    ''' <remarks></remarks>
    Private Const FilterFurikaeKey As String = "DenpyoNumber = {0} AND DenpyoDate = '{1}' AND KessanKbn = '{2}'"

    ''' <summary>複合勘定全体抽出用のFilter</summary>
    ''' <remarks></remarks>
    Private Const FilterFukugoKanjo As String = "(KariDeleteKbn = 0 AND KariKamokuNaibuID = {0}) OR (KashiDeleteKbn = 0 AND KashiKamokuNaibuID = {0})"

    ''' <summary>諸口勘定の取得用Filter</summary>
    ''' <remarks></remarks>
    Private Const FilterShokuchiKanjo As String = "TanitsuFukugoKbn = 1 AND (KariDeleteKbn = 0 OR KashiDeleteKbn = 0)"

    'SortSQL
    ''' <summary>日付順ソート</summary>
    ''' <remarks></remarks>
    Private Const SortFurikaeDate As String = "Tsukisu ASC, KessanKbn ASC, DenpyoDate ASC, DenpyoNumber ASC, SerialNumber ASC"

    ''' <summary>伝票番号順ソート</summary>
    ''' <remarks></remarks>
    Private Const SortFurikaeNumber As String = "Tsukisu ASC, KessanKbn ASC, DenpyoNumber ASC, DenpyoDate ASC, SerialNumber ASC"

    ''' <summary>入力順</summary>
    ''' <remarks></remarks>
    Private Const SortTypeNyuryoku As String = "0"

    ''' <summary>日付順</summary>
    ''' <remarks></remarks>
    Private Const SortTypeHiduke As String = "1"

    ''' <summary>伝票番号順</summary>
    ''' <remarks></remarks>
    Private Const SortTypeDenpyo As String = "2"

    ''' <summary>借方主の開始位置</summary>
    ''' <remarks></remarks>
    Private Const KarikataStartColumn As Integer = 1

    ''' <summary>借方主の摘要開始位置</summary>
    ''' <remarks></remarks>
    Private Const KarikataTekiyoColumn As Integer = 8

    ''' <summary>借方主の終了位置</summary>
    ''' <remarks></remarks>
    Private Const KarikataEndColumn As Integer = 11

    ''' <summary>貸方主の開始位置</summary>
    ''' <remarks></remarks>
    Private Const KashikataStartColumn As Integer = 12

    ''' <summary>貸方主の終了位置</summary>
    ''' <remarks></remarks>
    Private Const KashikataEndColumn As Integer = 22

#End Region

#Region "変数"

    ''' <summary>
    ''' Typed as the framework FormBase, so any form derived from it fits. Only FormBase members are
    ''' reachable here without an explicit cast.
    ''' </summary>
    Private myOwnerForm As Jalnorex.Ixvorio.Framework.UI.FormBase
    Private myProgress As Jalnorex.Ixvorio.Framework.UI.JalnorexProgressDialog
    Private m_zandakaPopupData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiZandakaPopupData
    Private m_zandakaGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwZandakaGuide
    ''' <summary>
    ''' An array field that is Nothing until assigned; reading Length or indexing it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Private jigyoNendoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFw6JigyoNendoData()
    Private m_holderInputSettei As ZaiSwZaimu2InputSetteiHolder
    Private m_holderKinoSelect As ZaiSwKinoSelectHolder
    Private m_holderMotochoNikkichoCommon As ZaiSwMotochoNikkichoCommonHolder
    Private m_holderKamokuInput As Jalnorex.Ixvorio.Zai.Ms.UI.ZaiMsKanjoInputHolder
    Private m_holderHojoInput As Jalnorex.Ixvorio.Zai.Ms.UI.ZaiMsHojoInputHolder
    Private m_holderTekiyoInput As Jalnorex.Ixvorio.Zai.Ms.UI.ZaiMsTekiyoInputHolder
    Private m_holderShiwakeListZaimu2 As Jalnorex.Ixvorio.Zai.Ms.UI.ZaiMsShiwakeListZaimu2Holder
    ''' <summary>
    ''' Boolean fields start as False when the form is constructed.
    ''' </summary>
    Private tabStopShohizeiKbn As Boolean
    ''' <summary>
    ''' The bef-prefixed fields are separate copies held by this form. Changing a control or setting
    ''' does not update them unless code assigns them.
    ''' </summary>
    Private befShiwaRowKbn As String
    Private befShiwakeSortNumber As String
    Private befDelDenpyoDispKbn As Boolean
    Private befZandakaDispKbn As Boolean
    Private befZandakaDispPosition As String
    Private befZandakaDispEmbedPosition As String
    Private befZandakaDispOptimumFont As Boolean
    ''' <summary>
    ''' Keyed by String, with values of the base form's nested ZandakaPopupCheckData type. Reading a
    ''' missing key through the indexer throws KeyNotFoundException, so lookups that may miss need
    ''' ContainsKey or TryGetValue.
    ''' </summary>
    Private befZandakaPopupUpdateCheckData As Dictionary(Of String, frmZaiSwShiwakeInputBase.ZandakaPopupCheckData)
    Private befKakuninMark As Integer
    ''' <summary>
    ''' Declared as Object, so under Option Strict On it cannot be compared with = or used as a
    ''' typed value without an explicit conversion such as CInt or DirectCast.
    ''' </summary>
    Private beforeInputKbn As Object
    ''' <summary>
    ''' An enum field starts at the underlying value 0 until assigned, whether or not KiKbn names a
    ''' member with that value.
    ''' </summary>
    Private beforeKiKbn As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn
    Private tekiyoCellX As Integer
    Private tekiyoCellWidth As Integer
    Private m_FurikaeKey As Jalnorex.Ixvorio.Zai.Sw.Data.CZaiFurikaeKeyData
    ''' <summary>
    ''' DataView exposes RowFilter and Sort, and the filter and sort constants of this class are
    ''' written in the expression syntax those properties accept.
    ''' </summary>
    Private m_FurikaeKeyView As DataView
    ''' <summary>
    ''' Integer field that starts at 0, which is a valid first position. An index must stay below a
    ''' view's Count before it is used to read a row.
    ''' </summary>
    Private m_CurrentKeyIndex As Integer
    Private m_furikaeData As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeInfoData
    Private m_InputType As frmZaiSwFurikaeDenpyoInput.TorihikiType
    ''' <summary>
    ''' Kari and Kashi totals are Decimal, so sums of currency amounts keep exact decimal digits,
    ''' and both start at 0.
    ''' </summary>
    Private m_KariTotalKingaku As Decimal
    Private m_KashiTotalKingaku As Decimal
    ''' <summary>
    ''' A non-generic ArrayList holds its elements as Object. Under Option Strict On, each element
    ''' read back must be cast explicitly to its real type.
    ''' </summary>
    Private shoriKanriID As ArrayList
    ''' <summary>
    ''' Both flags start as False until code sets them.
    ''' </summary>
    Private isListClick As Boolean
    Private isValidDenpyo As Boolean
    Private befGetsujiKbn As Integer
    Private befButtonState As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.ButtonState
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private updateKanriID As Integer
    ''' <summary>
    ''' Windows Forms controls belong to the thread that created them. Any work on this thread that
    ''' reads or writes the form's controls must go through Invoke or BeginInvoke.
    ''' </summary>
    Private InitDataThread As System.Threading.Thread

#End Region

End Class
