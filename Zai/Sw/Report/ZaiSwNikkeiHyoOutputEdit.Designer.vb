Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document
Imports System.Data

Partial Public Class ZaiSwNikkeiHyoOutputEdit

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private lblKamokuName As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblCode As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblZenZandaka As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblVersion_1_0_10 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private lblNen As GrapeCity.ActiveReports.SectionReportModel.Label
	Private TeishutsuGengo As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private TeishutsuTsuki As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private TeishutsuNen As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private lblTsuki As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblHi As GrapeCity.ActiveReports.SectionReportModel.Label
	Private TeishutsuHi As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private lblKarikataKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblKasikataKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblToZandaka As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private ZenZandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KariKingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KashiKingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private ToZandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSwNikkeiHyoOutputEdit))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.lblKamokuName = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblZenZandaka = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblVersion_1_0_10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.lblNen = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TeishutsuGengo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TeishutsuTsuki = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TeishutsuNen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.lblTsuki = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblHi = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TeishutsuHi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.lblKarikataKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblKasikataKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblToZandaka = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ZenZandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.KariKingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.KashiKingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ToZandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZenZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TeishutsuTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblHi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TeishutsuHi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKarikataKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKasikataKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblToZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ZenZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ToZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuName, Me.KamokuCode, Me.ZenZandaka, Me.KariKingaku, Me.KashiKingaku, Me.ToZandaka})
		Me.Detail.Height = 0.1979167!
		Me.Detail.Name = "Detail"
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line, Me.lblKamokuName, Me.lblCode, Me.lblZenZandaka, Me.lblVersion_1_0_10, Me.Line2, Me.Line3, Me.lblNen, Me.TeishutsuGengo, Me.TeishutsuTsuki, Me.TeishutsuNen, Me.lblTsuki, Me.lblHi, Me.TeishutsuHi, Me.lblKarikataKingaku, Me.lblKasikataKingaku, Me.lblToZandaka, Me.Line1})
		Me.PageHeader.Height = 1.399306!
		Me.PageHeader.Name = "PageHeader"
		'
		'PageFooter
		'
		Me.PageFooter.Height = 0.2!
		Me.PageFooter.Name = "PageFooter"
		'
		'lblTitle1
		'
		Me.lblTitle1.Height = 0.31125!
		Me.lblTitle1.HyperLink = Nothing
		Me.lblTitle1.Left = 2.38275!
		Me.lblTitle1.Name = "lblTitle1"
		Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: midd" &
    "le"
		Me.lblTitle1.Text = "日　 　計 　　表"
		Me.lblTitle1.Top = 0.2124754!
		Me.lblTitle1.Width = 2.20325!
		'
		'KomonsakiID
		'
		Me.KomonsakiID.CanGrow = False
		Me.KomonsakiID.Height = 0.1968504!
		Me.KomonsakiID.Left = 0!
		Me.KomonsakiID.Name = "KomonsakiID"
		Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middl" &
    "e; ddo-char-set: 1"
		Me.KomonsakiID.Text = "XXXXX"
		Me.KomonsakiID.Top = 0.773!
		Me.KomonsakiID.Width = 0.472441!
		'
		'KomonsakiName
		'
		Me.KomonsakiName.CanGrow = False
		Me.KomonsakiName.Height = 0.1968504!
		Me.KomonsakiName.Left = 0.591!
		Me.KomonsakiName.Name = "KomonsakiName"
		Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
		Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
		Me.KomonsakiName.Top = 0.773!
		Me.KomonsakiName.Width = 3.542077!
		'
		'Page
		'
		Me.Page.CanGrow = False
		Me.Page.Height = 0.1574803!
		Me.Page.Left = 6.535429!
		Me.Page.Name = "Page"
		Me.Page.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set: " &
    "1"
		Me.Page.Text = "XXX"
		Me.Page.Top = 0.812!
		Me.Page.Width = 0.2362205!
		'
		'lblPage
		'
		Me.lblPage.Height = 0.1574803!
		Me.lblPage.HyperLink = Nothing
		Me.lblPage.Left = 6.771654!
		Me.lblPage.Name = "lblPage"
		Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.lblPage.Text = "頁"
		Me.lblPage.Top = 0.812!
		Me.lblPage.Width = 0.1574803!
		'
		'Line
		'
		Me.Line.Height = 0!
		Me.Line.Left = 0!
		Me.Line.LineWeight = 2.0!
		Me.Line.Name = "Line"
		Me.Line.Top = 1.324!
		Me.Line.Width = 7.0!
		Me.Line.X1 = 0!
		Me.Line.X2 = 7.0!
		Me.Line.Y1 = 1.324!
		Me.Line.Y2 = 1.324!
		'
		'lblKamokuName
		'
		Me.lblKamokuName.Height = 0.197!
		Me.lblKamokuName.HyperLink = Nothing
		Me.lblKamokuName.Left = 0.3018426!
		Me.lblKamokuName.Name = "lblKamokuName"
		Me.lblKamokuName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
		Me.lblKamokuName.Text = "勘 定 科 目"
		Me.lblKamokuName.Top = 1.048075!
		Me.lblKamokuName.Width = 0.807!
		'
		'lblCode
		'
		Me.lblCode.Height = 0.1968504!
		Me.lblCode.HyperLink = Nothing
		Me.lblCode.Left = 1.380172!
		Me.lblCode.Name = "lblCode"
		Me.lblCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
		Me.lblCode.Text = "ｺｰﾄﾞ"
		Me.lblCode.Top = 1.048075!
		Me.lblCode.Width = 0.3346457!
		'
		'lblZenZandaka
		'
		Me.lblZenZandaka.Height = 0.1968504!
		Me.lblZenZandaka.HyperLink = Nothing
		Me.lblZenZandaka.Left = 2.076218!
		Me.lblZenZandaka.Name = "lblZenZandaka"
		Me.lblZenZandaka.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
		Me.lblZenZandaka.Text = "前 日 残 高"
		Me.lblZenZandaka.Top = 1.048075!
		Me.lblZenZandaka.Width = 0.8070868!
		'
		'lblVersion_1_0_10
		'
		Me.lblVersion_1_0_10.Height = 0.2!
		Me.lblVersion_1_0_10.HyperLink = Nothing
		Me.lblVersion_1_0_10.Left = 0!
		Me.lblVersion_1_0_10.Name = "lblVersion_1_0_10"
		Me.lblVersion_1_0_10.Style = ""
		Me.lblVersion_1_0_10.Text = "Label"
		Me.lblVersion_1_0_10.Top = 0!
		Me.lblVersion_1_0_10.Visible = False
		Me.lblVersion_1_0_10.Width = 0.2!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 2.417323!
		Me.Line2.LineWeight = 1.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.517!
		Me.Line2.Width = 2.165354!
		Me.Line2.X1 = 2.417323!
		Me.Line2.X2 = 4.582677!
		Me.Line2.Y1 = 0.517!
		Me.Line2.Y2 = 0.517!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 2.417!
		Me.Line3.LineWeight = 1.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0.557!
		Me.Line3.Width = 2.165354!
		Me.Line3.X1 = 2.417!
		Me.Line3.X2 = 4.582354!
		Me.Line3.Y1 = 0.557!
		Me.Line3.Y2 = 0.557!
		'
		'lblNen
		'
		Me.lblNen.Height = 0.1574803!
		Me.lblNen.HyperLink = Nothing
		Me.lblNen.Left = 5.653003!
		Me.lblNen.Name = "lblNen"
		Me.lblNen.Style = "font-size: 9pt"
		Me.lblNen.Text = "年"
		Me.lblNen.Top = 0.812!
		Me.lblNen.Width = 0.1574803!
		'
		'TeishutsuGengo
		'
		Me.TeishutsuGengo.CanGrow = False
		Me.TeishutsuGengo.Height = 0.1574803!
		Me.TeishutsuGengo.Left = 5.187!
		Me.TeishutsuGengo.Name = "TeishutsuGengo"
		Me.TeishutsuGengo.Style = "font-size: 9pt; text-align: center"
		Me.TeishutsuGengo.Text = "平成"
		Me.TeishutsuGengo.Top = 0.812!
		Me.TeishutsuGengo.Width = 0.2948819!
		'
		'TeishutsuTsuki
		'
		Me.TeishutsuTsuki.CanGrow = False
		Me.TeishutsuTsuki.Height = 0.1574803!
		Me.TeishutsuTsuki.Left = 5.817301!
		Me.TeishutsuTsuki.Name = "TeishutsuTsuki"
		Me.TeishutsuTsuki.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; ddo-char-set: 1"
		Me.TeishutsuTsuki.Text = "XX"
		Me.TeishutsuTsuki.Top = 0.812!
		Me.TeishutsuTsuki.Width = 0.1574803!
		'
		'TeishutsuNen
		'
		Me.TeishutsuNen.CanGrow = False
		Me.TeishutsuNen.Height = 0.1574803!
		Me.TeishutsuNen.Left = 5.488706!
		Me.TeishutsuNen.Name = "TeishutsuNen"
		Me.TeishutsuNen.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; ddo-char-set: 1"
		Me.TeishutsuNen.Text = "XX"
		Me.TeishutsuNen.Top = 0.812!
		Me.TeishutsuNen.Width = 0.1574803!
		'
		'lblTsuki
		'
		Me.lblTsuki.Height = 0.1574803!
		Me.lblTsuki.HyperLink = Nothing
		Me.lblTsuki.Left = 5.981598!
		Me.lblTsuki.Name = "lblTsuki"
		Me.lblTsuki.Style = "font-size: 9pt"
		Me.lblTsuki.Text = "月"
		Me.lblTsuki.Top = 0.812!
		Me.lblTsuki.Width = 0.1574803!
		'
		'lblHi
		'
		Me.lblHi.Height = 0.1574803!
		Me.lblHi.HyperLink = Nothing
		Me.lblHi.Left = 6.310193!
		Me.lblHi.Name = "lblHi"
		Me.lblHi.Style = "font-size: 9pt"
		Me.lblHi.Text = "日"
		Me.lblHi.Top = 0.812!
		Me.lblHi.Width = 0.1574803!
		'
		'TeishutsuHi
		'
		Me.TeishutsuHi.CanGrow = False
		Me.TeishutsuHi.Height = 0.1574803!
		Me.TeishutsuHi.Left = 6.145896!
		Me.TeishutsuHi.Name = "TeishutsuHi"
		Me.TeishutsuHi.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; ddo-char-set: 1"
		Me.TeishutsuHi.Text = "XX"
		Me.TeishutsuHi.Top = 0.812!
		Me.TeishutsuHi.Width = 0.1574803!
		'
		'lblKarikataKingaku
		'
		Me.lblKarikataKingaku.Height = 0.1968504!
		Me.lblKarikataKingaku.HyperLink = Nothing
		Me.lblKarikataKingaku.Left = 3.365252!
		Me.lblKarikataKingaku.Name = "lblKarikataKingaku"
		Me.lblKarikataKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
		Me.lblKarikataKingaku.Text = "借 方 金 額"
		Me.lblKarikataKingaku.Top = 1.048075!
		Me.lblKarikataKingaku.Width = 0.8070868!
		'
		'lblKasikataKingaku
		'
		Me.lblKasikataKingaku.Height = 0.1968504!
		Me.lblKasikataKingaku.HyperLink = Nothing
		Me.lblKasikataKingaku.Left = 4.557361!
		Me.lblKasikataKingaku.Name = "lblKasikataKingaku"
		Me.lblKasikataKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
		Me.lblKasikataKingaku.Text = "貸 方 金 額"
		Me.lblKasikataKingaku.Top = 1.048075!
		Me.lblKasikataKingaku.Width = 0.8070868!
		'
		'lblToZandaka
		'
		Me.lblToZandaka.Height = 0.1968504!
		Me.lblToZandaka.HyperLink = Nothing
		Me.lblToZandaka.Left = 5.846395!
		Me.lblToZandaka.Name = "lblToZandaka"
		Me.lblToZandaka.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
		Me.lblToZandaka.Text = "当 日 残 高"
		Me.lblToZandaka.Top = 1.048075!
		Me.lblToZandaka.Width = 0.8070868!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 2.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.969!
		Me.Line1.Width = 7.0!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 7.0!
		Me.Line1.Y1 = 0.969!
		Me.Line1.Y2 = 0.969!
		'
		'KamokuName
		'
		Me.KamokuName.CanGrow = False
		Me.KamokuName.Height = 0.1968504!
		Me.KamokuName.Left = 0.13853!
		Me.KamokuName.Name = "KamokuName"
		Me.KamokuName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
		Me.KamokuName.Text = "ＸＸＸＸＸＸＸＸ"
		Me.KamokuName.Top = 0!
		Me.KamokuName.Width = 1.133625!
		'
		'KamokuCode
		'
		Me.KamokuCode.CanGrow = False
		Me.KamokuCode.Height = 0.1968504!
		Me.KamokuCode.Left = 1.382202!
		Me.KamokuCode.Name = "KamokuCode"
		Me.KamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
		Me.KamokuCode.Text = "XXXX"
		Me.KamokuCode.Top = 0!
		Me.KamokuCode.Width = 0.3305856!
		'
		'ZenZandaka
		'
		Me.ZenZandaka.CanGrow = False
		Me.ZenZandaka.Height = 0.1968504!
		Me.ZenZandaka.Left = 1.822835!
		Me.ZenZandaka.Name = "ZenZandaka"
		Me.ZenZandaka.OutputFormat = resources.GetString("ZenZandaka.OutputFormat")
		Me.ZenZandaka.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
		Me.ZenZandaka.Text = "" & Global.Microsoft.VisualBasic.ChrW(9651) & "1,234,567,890,123"
		Me.ZenZandaka.Top = 0!
		Me.ZenZandaka.Width = 1.313854!
		'
		'KariKingaku
		'
		Me.KariKingaku.CanGrow = False
		Me.KariKingaku.Height = 0.1968504!
		Me.KariKingaku.Left = 3.208797!
		Me.KariKingaku.Name = "KariKingaku"
		Me.KariKingaku.OutputFormat = resources.GetString("KariKingaku.OutputFormat")
		Me.KariKingaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
		Me.KariKingaku.Text = "" & Global.Microsoft.VisualBasic.ChrW(9651) & "12,345,678,901"
		Me.KariKingaku.Top = 0!
		Me.KariKingaku.Width = 1.12!
		'
		'KashiKingaku
		'
		Me.KashiKingaku.CanGrow = False
		Me.KashiKingaku.Height = 0.1968504!
		Me.KashiKingaku.Left = 4.400903!
		Me.KashiKingaku.Name = "KashiKingaku"
		Me.KashiKingaku.OutputFormat = resources.GetString("KashiKingaku.OutputFormat")
		Me.KashiKingaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
		Me.KashiKingaku.Text = "" & Global.Microsoft.VisualBasic.ChrW(9651) & "12,345,678,901"
		Me.KashiKingaku.Top = 0!
		Me.KashiKingaku.Width = 1.12!
		'
		'ToZandaka
		'
		Me.ToZandaka.CanGrow = False
		Me.ToZandaka.Height = 0.1968504!
		Me.ToZandaka.Left = 5.593012!
		Me.ToZandaka.Name = "ToZandaka"
		Me.ToZandaka.OutputFormat = resources.GetString("ToZandaka.OutputFormat")
		Me.ToZandaka.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
		Me.ToZandaka.Text = "" & Global.Microsoft.VisualBasic.ChrW(9651) & "1,234,567,890,123"
		Me.ToZandaka.Top = 0!
		Me.ToZandaka.Width = 1.313854!
		'
		'ZaiSwNikkeiHyoOutputEdit
		'
		Me.MasterReport = False
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.6!
		Me.PageSettings.Margins.Left = 0.7083333!
		Me.PageSettings.Margins.Right = 0.5!
		Me.PageSettings.Margins.Top = 0.6!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69306!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.268056!
		Me.PrintWidth = 7.0!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" &
            "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-s" &
            "ize-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" &
            "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
		CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZenZandaka, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TeishutsuTsuki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTsuki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblHi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TeishutsuHi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKarikataKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKasikataKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblToZandaka, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ZenZandaka, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ToZandaka, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

End Class
