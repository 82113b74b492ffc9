' Holds the controls and running state of an ActiveReports section report that prints a check list
' of provisional slips, built on ZaiFwAREditBase. Its five bands (page header, group header,
' detail, group footer and page footer) are WithEvents fields, as are four detail text boxes, so
' Handles clauses in the class can attach to their events. The public customInfo field brings in
' the header and detail result data, and each report object creates its own
' ZaiSwCheckListStandardOutputEditSub instance. Integer counters, a Hashtable array and an integer
' table sized from KessanTsuki keep paging and monthly-subtotal state as instance fields, so that
' state lasts across band events within one report object.
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports

Imports GrapeCity.ActiveReports.Document.Section

Imports GrapeCity.ActiveReports.Data

Imports GrapeCity.ActiveReports.SectionReportModel

Imports System.Drawing.Printing

Imports Jalnorex.Ixvorio.Zai.Sw.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Report


''' <summary>
''' 仮伝票任意チェックリスト
''' </summary>
Partial Public Class ZaiSwCheckListStandardOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    ''' <summary>
    ''' WithEvents lets a method subscribe to a band with a Handles clause. If one of these fields
    ''' is given a new object, VB detaches the handlers from the old section and attaches them to
    ''' the new one.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' The caption labels get no text or position in these declarations. Like every control field
    ''' here, each is Nothing until something assigns it.
    ''' </summary>
    Private lblKakuninMark As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFusenNaiyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKessan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSousaNaiyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblSeiriBangou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHiduke As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDenpyouBangou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKarikata As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariBumonn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariNyuuryoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariZeiritu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariKazeiKubun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariSeikyuu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasikata As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiBumonn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiNyuuryoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiZeiritu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiKazeiKubun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiSeikyuu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTekiyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNaibu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFusen As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_33 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line_k0 through Line_k25 are declared together, but Line_k26 appears further down beside the
    ''' page-number controls. Declaration order has no effect on where a line is drawn.
    ''' </summary>
    Private Line_k0 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblSakujyo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblNyuryokuBi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNyuryokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TantoshaName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The time-stamp date is split across four text boxes (GGG, YY, MM, DD) with separate labels
    ''' lblNen3, lblTuki3 and lblHi3 between them. Each part is therefore a control in its own right
    ''' and can be filled and placed separately.
    ''' </summary>
    Private lblNen3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TimeStampDateGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTuki3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHi3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TimeStampDateDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line_k26 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Page holds the page number, and lblPage is its caption label.
    ''' </summary>
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNen As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The KessanDate controls follow the same split as the time-stamp date, but with only GGG, YY
    ''' and MM parts. The year and month labels are lblNen and lblTuki, and lblKessanTuki is a
    ''' separate label.
    ''' </summary>
    Private KessanDateGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KessanDateYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTuki As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KessanDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKessanTuki As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitleKakko2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ShoTitle As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HLine1_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblTitleKakko1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDenpyoDateKessan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDateNen As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' DenpyoDate is split the same way into GGG, YY and MM text boxes. A separate single
    ''' DenpyoDate text box is declared among the detail fields.
    ''' </summary>
    Private DenpyoDateGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoDateYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblDenpyoDateTsuki As GrapeCity.ActiveReports.SectionReportModel.Label
    Private DenpyoDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Code and name text boxes come in Kari and Kashi pairs with suffixes 1 and 2. The suffix-2
    ''' set also has Hojo fields, and the suffix-1 set has only Kamoku fields.
    ''' </summary>
    Private KashiHojoName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariHojoCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiHojoCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariHojoName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SerialNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These are the detail-row value boxes. KariKazeiKbn and KashiZeiritsuKbn are declared at the
    ''' end of the group, but position in the list does not change behaviour.
    ''' </summary>
    Private KariBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KessanKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private NaibuTorihikiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KakuninMark As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FusenColorKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ActionKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FusenText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DeleteKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' lblGoukei, lblDenpyouMaisu, DenpyoMaisu and lblMai form the total and slip-count controls.
    ''' maisuCnt is the counter field whose name matches them.
    ''' </summary>
    Private lblGoukei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDenpyouMaisu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private DenpyoMaisu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' SubReport is the subreport control. The ZaiSwCheckListStandardOutputEditSub object is held
    ''' separately in subRptClass, which its field initializer creates once for each report object.
    ''' </summary>
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    ''' <summary>
    ''' Of the detail text boxes, only KingakuU, Shohizeigaku, InvoceAddName and Tekiyo are
    ''' WithEvents. Only these four can be named in a Handles clause.
    ''' </summary>
    Private WithEvents KingakuU As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shohizeigaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents InvoceAddName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblMai As GrapeCity.ActiveReports.SectionReportModel.Label

    'カスタムデータ(ヘッダー・明細)
    Public customInfo As Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwCheckListOutputResultData

    'サブレポートクラス
    Private subRptClass As New ZaiSwCheckListStandardOutputEditSub

    ''' <summary>
    ''' dataRowCount and outTsukiSu start at zero for each new report object.
    ''' </summary>
    Private dataRowCount As Integer = 0
    Private outTsukiSu As Integer = 0

    '1ページに月おきはいるかいらないか。月おきあり
    Private Const MonthKaiPageAri As String = "1"

    '1ページに月おきはいるかいらないか。月おきなし
    Private Const MonthKaiPageNashi As String = "0"

    '決算月
    Private Const KessanTsuki As Integer = 13

    '仮伝票種類区分
    Private Const CheckListKbnShiwake As String = "0"
    ''' <summary>
    ''' The check-list kinds are strings "0", "1" and "2", so any test against them is a text
    ''' comparison. A numeric 1 or a padded "01" would not equal CheckListKbnFusen.
    ''' </summary>
    Private Const CheckListKbnFusen As String = "1"
    Private Const CheckListKbnInput As String = "2"

    ''' <summary>
    ''' This is the single-character ditto sign. It is declared next to outDenpyoDate, which its
    ''' comment says holds the previous detail row's slip date.
    ''' </summary>
    Private Const DenpyoDateMark As String = "〃"

    ''' <summary>
    ''' This is declared with no bounds, so it stays Nothing until an array is assigned. Indexing it
    ''' or reading its Length before then throws NullReferenceException.
    ''' </summary>
    Private tsukiBetsuShukeiRow() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiTsukiKamokuSummaryData.C_ZaiTsukiKamokuSummaryRow
    ''' <summary>
    ''' VB array bounds are inclusive, so KessanTsuki - 1 = 12 gives indices 0 to 12, which is 13
    ''' slots. Each slot is Nothing until a Hashtable is stored in it. The same bound on
    ''' tsukibetsunashiTable, with 3 as the second bound, gives 13 × 4 = 52 integer cells.
    ''' </summary>
    Private table(KessanTsuki - 1) As Hashtable
    ''' <summary>
    ''' koumokucCnt, tsukiCnt and maisuCnt are instance counters that start at zero. They keep their
    ''' values for as long as the report object lives.
    ''' </summary>
    Private koumokucCnt As Integer = 0
    Private tsukiCnt As Integer = 0
    Private maisuCnt As Integer = 0

    '標準の元帳ではないとき月おき小計ｶｳﾝﾄ
    Private tsukibetsunashiCnt As Integer = 0
    'Table(月,金額)
    Private tsukibetsunashiTable(KessanTsuki - 1, 3) As Integer
    'ページごとの定型月おき小計数
    Private tsukibetsunashiPageCnt As Integer = 0

    ''' <summary>
    ''' pageRowCnt2 and pageRowCnt3 have no initializer, so as Integer fields they start at zero.
    ''' </summary>
    Private pageRowCnt2 As Integer
    Private pageRowCnt3 As Integer
    ''' <summary>
    ''' Per the comments, outDenpyoDate and outPreTsukisu are used during summing. They hold the
    ''' previous detail row's slip date and the number of months for the monthly subtotal.
    ''' outPreTsukisu starts at zero.
    ''' </summary>
    Private outDenpyoDate As String = ""    '集計時一つ前明細の伝票日付
    Private outPreTsukisu As Integer    '集計時月おき小計する月数

    ''' <summary>
    ''' curentPageRowCnt starts at zero and kaipageKbn starts False for each new report object.
    ''' </summary>
    Private curentPageRowCnt As Integer = 0
    Private kaipageKbn As Boolean = False

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so subRptClass and the zeroed counters
    ''' already exist when it is called. The control fields stay Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
