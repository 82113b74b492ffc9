' Prints the balance sheet, income statement and manufacturing cost report as a section report
' whose Detail band holds a single sub-report, running one Detail pass for each table. ReportStart
' reads the header row and four detail-row arrays from the customize result data, and it marks the
' empty tables. It also decides whether each pair of tables fits on one page and sets the column
' layout from the output style row. The FetchData, Detail_Format and Detail_AfterPrint handlers
' form a loop over the shared reportIndex and isFineshed fields. FetchData chooses the page break
' or ends the data, Detail_Format binds the current table, and Detail_AfterPrint advances to the
' next table that has rows. PageHeader_Format fills each page header from the header row, and it
' uses reportIndex to choose the title and the ratio caption.
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports grapecity.activereports

''' <summary>
''' Prints the balance sheet in two parts, the income statement and the manufacturing cost report
''' through one sub-report, one Detail pass per table. Empty tables are skipped, and pages are
''' shared when the rows fit.
''' </summary>
Public Class ZaiGtHokokushikiShisanhyoA4OutputEdit
    Inherits ZaiFwAREditBase

#Region "コンポーネントデザイナーで生成されたコード"

    ''' <summary>
    ''' InitializeComponent creates every control field declared below, so it must run before
    ''' anything else reads them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、 コンポーネント デザイナで必要です。
        InitializeComponent()

        'このセクション レポートを縦に設定します。
        Me.Category = ZaiFwConst.Category.Y
    End Sub

    ''' <summary>
    ''' These sections are declared WithEvents because PageHeader_Format, Detail_Format and
    ''' Detail_AfterPrint attach to them through Handles clauses. PageFooter has no handler in this
    ''' class.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter


    ''' <summary>
    ''' A grey band from 0.890875 to 1.250875 inches, behind the column captions, spanning the table
    ''' width.
    ''' </summary>
    Private Shape_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private Title_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' It is hidden at design time, and no handler in this class reads or changes it.
    ''' </summary>
    Private lblVersion_1_0_33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private SeisanKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These are the two title underlines, at 0.319 and 0.359 inches. ReportStart saves their
    ''' designed geometry, and PageHeader_Format widens or restores it.
    ''' </summary>
    Private Line4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblCode_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKamokuMeisyou_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblZenzan_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKari_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasi_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTouzan_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These are the vertical dividers of the column caption band, at 0.009, 1.329, 1.684, 2.987,
    ''' 4.085, 5.183, 6.486 and 7.05 inches. They are anchored to the bottom of the header, and the
    ''' outer edges and the line after the code column are drawn heavier.
    ''' </summary>
    Private Line10_c1_k0 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line14_c1_k4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line15_c1_k5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line16_c1_k6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13_c1_k3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11_c1_k1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12_c1_k2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17_c1_k7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblRuikei_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNen1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTuki1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoHi1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNendoKara_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNen2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTuki2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoHi17_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTanni_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TeishutsuGengo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromTeishutsuTsuki As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TeishutsuNen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTuki1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHi1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromTeishutsuHi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKessan_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyouNendo_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KouseihiTitle_c3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line2_c1_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1_c1_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblGenzai_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private RuikeiKikan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This is the only control in Detail. ReportStart assigns its Report, and Detail_Format swaps
    ''' its DataSource on every pass.
    ''' </summary>
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' JimushoName and Fusen sit in the page footer but are filled in PageHeader_Format.
    ''' </summary>
    Private JimushoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Fusen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Values 1 to 4 select the table being printed. 5 means every table is done.
    ''' </summary>
    Public reportIndex As Integer
    ''' <summary>
    ''' Set once in ReportStart and read by FetchData. When it is True, no page break follows the
    ''' income statement, so the manufacturing cost report continues on the same page.
    ''' </summary>
    Public isPage5InPage34 As Boolean

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtHokokushikiShisanhyoA4OutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Title_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SeisanKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCode_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKamokuMeisyou_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZenzan_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKari_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasi_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTouzan_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10_c1_k0 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14_c1_k4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15_c1_k5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16_c1_k6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13_c1_k3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11_c1_k1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12_c1_k2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17_c1_k7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblRuikei_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNen1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTuki1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoHi1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNendoKara_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNen2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTuki2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoHi17_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTanni_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TeishutsuGengo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromTeishutsuTsuki = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TeishutsuNen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTuki1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHi1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromTeishutsuHi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKessan_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyouNendo_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KouseihiTitle_c3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2_c1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1_c1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblGenzai_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RuikeiKikan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.JimushoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Fusen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeisanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamokuMeisyou_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZenzan_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKari_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasi_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTouzan_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRuikei_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTuki1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoHi1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNendoKara_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTuki2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoHi17_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTanni_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromTeishutsuTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromTeishutsuHi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyouNendo_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KouseihiTitle_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGenzai_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RuikeiKikan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fusen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport})
        Me.Detail.Height = 0.5!
        Me.Detail.Name = "Detail"
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.5!
        Me.SubReport.Left = 0!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiGtHokokushikiShisanhyoA4OutputEditSub"
        Me.SubReport.Top = 0!
        Me.SubReport.Width = 7.059!
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b3, Me.Title_c1, Me.lblVersion_1_0_33, Me.SeisanKbn, Me.KomonsakiID, Me.KomonsakiName, Me.Line4_c1, Me.Line5_c1, Me.lblCode_c3, Me.lblKamokuMeisyou_c3, Me.lblZenzan_c3, Me.lblKari_c3, Me.lblKasi_c3, Me.lblTouzan_c3, Me.Line10_c1_k0, Me.Line14_c1_k4, Me.Line15_c1_k5, Me.Line16_c1_k6, Me.Line13_c1_k3, Me.Line11_c1_k1, Me.Line12_c1_k2, Me.Line17_c1_k7, Me.lblRuikei_c1, Me.lblJigyoNen1_c1, Me.FromJigyoNendoGGG, Me.lblJigyoTuki1_c1, Me.lblJigyoHi1_c1, Me.lblJigyoNendoKara_c1, Me.lblJigyoNen2_c1, Me.ToJigyoNendoGGG, Me.ToJigyoNendoMM, Me.ToJigyoNendoYY, Me.lblJigyoTuki2_c1, Me.lblJigyoHi17_c1, Me.ToJigyoNendoDD, Me.lblTanni_c1, Me.Tanni, Me.lblNen1_c1, Me.TeishutsuGengo, Me.FromTeishutsuTsuki, Me.TeishutsuNen, Me.lblTuki1_c1, Me.lblHi1_c1, Me.FromTeishutsuHi, Me.lblKessan_c1, Me.lblJigyouNendo_c1, Me.KouseihiTitle_c3, Me.Line2_c1_h, Me.Line1_c1_h, Me.lblGenzai_c1, Me.RuikeiKikan, Me.FromJigyoNendoYY, Me.FromJigyoNendoDD, Me.FromJigyoNendoMM})
        Me.PageHeader.Height = 1.259722!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape_b3
        '
        Me.Shape_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape_b3.Height = 0.36!
        Me.Shape_b3.Left = 0.009!
        Me.Shape_b3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape_b3.LineWeight = 0.0!
        Me.Shape_b3.Name = "Shape_b3"
        Me.Shape_b3.RoundingRadius = 9.999999!
        Me.Shape_b3.Top = 0.890875!
        Me.Shape_b3.Width = 7.051!
        '
        'Title_c1
        '
        Me.Title_c1.CanGrow = False
        Me.Title_c1.Height = 0.3!
        Me.Title_c1.Left = 1.705!
        Me.Title_c1.Name = "Title_c1"
        Me.Title_c1.Style = "font-size: 18pt; text-align: center"
        Me.Title_c1.Text = "4444ＸＸＸＸＸＸＸＸＸＸ4444"
        Me.Title_c1.Top = 0.019!
        Me.Title_c1.Width = 3.658!
        '
        'lblVersion_1_0_33
        '
        Me.lblVersion_1_0_33.Height = 0.2!
        Me.lblVersion_1_0_33.HyperLink = Nothing
        Me.lblVersion_1_0_33.Left = 0.01041667!
        Me.lblVersion_1_0_33.Name = "lblVersion_1_0_33"
        Me.lblVersion_1_0_33.Style = ""
        Me.lblVersion_1_0_33.Text = "Label1"
        Me.lblVersion_1_0_33.Top = -1.173319E-08!
        Me.lblVersion_1_0_33.Visible = False
        Me.lblVersion_1_0_33.Width = 0.2!
        '
        'SeisanKbn
        '
        Me.SeisanKbn.Height = 0.25!
        Me.SeisanKbn.Left = 0!
        Me.SeisanKbn.Name = "SeisanKbn"
        Me.SeisanKbn.Style = "font-family: ＭＳ 明朝; font-size: 12pt; vertical-align: middle"
        Me.SeisanKbn.Text = "※精算表※"
        Me.SeisanKbn.Top = 0.234375!
        Me.SeisanKbn.Width = 0.875!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 0.681875!
        Me.KomonsakiID.Width = 0.4715223!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.591!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.681875!
        Me.KomonsakiName.Width = 3.54169!
        '
        'Line4_c1
        '
        Me.Line4_c1.Height = 0.0!
        Me.Line4_c1.Left = 2.127!
        Me.Line4_c1.LineWeight = 1.0!
        Me.Line4_c1.Name = "Line4_c1"
        Me.Line4_c1.Top = 0.319!
        Me.Line4_c1.Width = 2.814!
        Me.Line4_c1.X1 = 2.127!
        Me.Line4_c1.X2 = 4.941!
        Me.Line4_c1.Y1 = 0.319!
        Me.Line4_c1.Y2 = 0.319!
        '
        'Line5_c1
        '
        Me.Line5_c1.Height = 0.0!
        Me.Line5_c1.Left = 2.127!
        Me.Line5_c1.LineWeight = 1.0!
        Me.Line5_c1.Name = "Line5_c1"
        Me.Line5_c1.Top = 0.359!
        Me.Line5_c1.Width = 2.814!
        Me.Line5_c1.X1 = 2.127!
        Me.Line5_c1.X2 = 4.941!
        Me.Line5_c1.Y1 = 0.359!
        Me.Line5_c1.Y2 = 0.359!
        '
        'lblCode_c3
        '
        Me.lblCode_c3.Height = 0.2!
        Me.lblCode_c3.HyperLink = Nothing
        Me.lblCode_c3.Left = 1.35!
        Me.lblCode_c3.Name = "lblCode_c3"
        Me.lblCode_c3.Style = "font-size: 11.25pt; text-align: left"
        Me.lblCode_c3.Text = "ｺｰﾄﾞ"
        Me.lblCode_c3.Top = 0.9698125!
        Me.lblCode_c3.Width = 0.34625!
        '
        'lblKamokuMeisyou_c3
        '
        Me.lblKamokuMeisyou_c3.Height = 0.2!
        Me.lblKamokuMeisyou_c3.HyperLink = Nothing
        Me.lblKamokuMeisyou_c3.Left = 0.1975!
        Me.lblKamokuMeisyou_c3.Name = "lblKamokuMeisyou_c3"
        Me.lblKamokuMeisyou_c3.Style = "font-size: 11.25pt; text-align: center"
        Me.lblKamokuMeisyou_c3.Text = "勘 定 科 目"
        Me.lblKamokuMeisyou_c3.Top = 0.9698125!
        Me.lblKamokuMeisyou_c3.Width = 0.943!
        '
        'lblZenzan_c3
        '
        Me.lblZenzan_c3.Height = 0.2!
        Me.lblZenzan_c3.HyperLink = Nothing
        Me.lblZenzan_c3.Left = 1.840438!
        Me.lblZenzan_c3.Name = "lblZenzan_c3"
        Me.lblZenzan_c3.Style = "font-size: 11.25pt; text-align: center"
        Me.lblZenzan_c3.Text = "前 月 残 高"
        Me.lblZenzan_c3.Top = 0.9698125!
        Me.lblZenzan_c3.Width = 0.990125!
        '
        'lblKari_c3
        '
        Me.lblKari_c3.Height = 0.2!
        Me.lblKari_c3.HyperLink = Nothing
        Me.lblKari_c3.Left = 3.08!
        Me.lblKari_c3.Name = "lblKari_c3"
        Me.lblKari_c3.Style = "font-size: 11.25pt; text-align: center"
        Me.lblKari_c3.Text = "借 　　方"
        Me.lblKari_c3.Top = 0.9698125!
        Me.lblKari_c3.Width = 0.912!
        '
        'lblKasi_c3
        '
        Me.lblKasi_c3.Height = 0.2!
        Me.lblKasi_c3.HyperLink = Nothing
        Me.lblKasi_c3.Left = 4.178!
        Me.lblKasi_c3.Name = "lblKasi_c3"
        Me.lblKasi_c3.Style = "font-size: 11.25pt; text-align: center"
        Me.lblKasi_c3.Text = "貸 　　方"
        Me.lblKasi_c3.Top = 0.9698125!
        Me.lblKasi_c3.Width = 0.912!
        '
        'lblTouzan_c3
        '
        Me.lblTouzan_c3.Height = 0.2!
        Me.lblTouzan_c3.HyperLink = Nothing
        Me.lblTouzan_c3.Left = 5.339437!
        Me.lblTouzan_c3.Name = "lblTouzan_c3"
        Me.lblTouzan_c3.Style = "font-size: 11.25pt; text-align: center"
        Me.lblTouzan_c3.Text = "当 月 残 高"
        Me.lblTouzan_c3.Top = 0.9698125!
        Me.lblTouzan_c3.Width = 0.990125!
        '
        'Line10_c1_k0
        '
        Me.Line10_c1_k0.AnchorBottom = True
        Me.Line10_c1_k0.Height = 0.355!
        Me.Line10_c1_k0.Left = 0.009!
        Me.Line10_c1_k0.LineWeight = 3.0!
        Me.Line10_c1_k0.Name = "Line10_c1_k0"
        Me.Line10_c1_k0.Top = 0.882875!
        Me.Line10_c1_k0.Width = 0.0!
        Me.Line10_c1_k0.X1 = 0.009!
        Me.Line10_c1_k0.X2 = 0.009!
        Me.Line10_c1_k0.Y1 = 0.882875!
        Me.Line10_c1_k0.Y2 = 1.237875!
        '
        'Line14_c1_k4
        '
        Me.Line14_c1_k4.AnchorBottom = True
        Me.Line14_c1_k4.Height = 0.35!
        Me.Line14_c1_k4.Left = 4.085!
        Me.Line14_c1_k4.LineWeight = 2.0!
        Me.Line14_c1_k4.Name = "Line14_c1_k4"
        Me.Line14_c1_k4.Top = 0.890125!
        Me.Line14_c1_k4.Width = 0.0!
        Me.Line14_c1_k4.X1 = 4.085!
        Me.Line14_c1_k4.X2 = 4.085!
        Me.Line14_c1_k4.Y1 = 0.890125!
        Me.Line14_c1_k4.Y2 = 1.240125!
        '
        'Line15_c1_k5
        '
        Me.Line15_c1_k5.AnchorBottom = True
        Me.Line15_c1_k5.Height = 0.35!
        Me.Line15_c1_k5.Left = 5.183!
        Me.Line15_c1_k5.LineWeight = 2.0!
        Me.Line15_c1_k5.Name = "Line15_c1_k5"
        Me.Line15_c1_k5.Top = 0.890125!
        Me.Line15_c1_k5.Width = 0.0!
        Me.Line15_c1_k5.X1 = 5.183!
        Me.Line15_c1_k5.X2 = 5.183!
        Me.Line15_c1_k5.Y1 = 0.890125!
        Me.Line15_c1_k5.Y2 = 1.240125!
        '
        'Line16_c1_k6
        '
        Me.Line16_c1_k6.AnchorBottom = True
        Me.Line16_c1_k6.Height = 0.35!
        Me.Line16_c1_k6.Left = 6.486!
        Me.Line16_c1_k6.LineWeight = 2.0!
        Me.Line16_c1_k6.Name = "Line16_c1_k6"
        Me.Line16_c1_k6.Top = 0.890125!
        Me.Line16_c1_k6.Width = 0.0!
        Me.Line16_c1_k6.X1 = 6.486!
        Me.Line16_c1_k6.X2 = 6.486!
        Me.Line16_c1_k6.Y1 = 0.890125!
        Me.Line16_c1_k6.Y2 = 1.240125!
        '
        'Line13_c1_k3
        '
        Me.Line13_c1_k3.AnchorBottom = True
        Me.Line13_c1_k3.Height = 0.35!
        Me.Line13_c1_k3.Left = 2.987!
        Me.Line13_c1_k3.LineWeight = 2.0!
        Me.Line13_c1_k3.Name = "Line13_c1_k3"
        Me.Line13_c1_k3.Top = 0.890125!
        Me.Line13_c1_k3.Width = 0.0!
        Me.Line13_c1_k3.X1 = 2.987!
        Me.Line13_c1_k3.X2 = 2.987!
        Me.Line13_c1_k3.Y1 = 0.890125!
        Me.Line13_c1_k3.Y2 = 1.240125!
        '
        'Line11_c1_k1
        '
        Me.Line11_c1_k1.AnchorBottom = True
        Me.Line11_c1_k1.Height = 0.35!
        Me.Line11_c1_k1.Left = 1.329!
        Me.Line11_c1_k1.LineWeight = 2.0!
        Me.Line11_c1_k1.Name = "Line11_c1_k1"
        Me.Line11_c1_k1.Top = 0.890125!
        Me.Line11_c1_k1.Width = 0.0!
        Me.Line11_c1_k1.X1 = 1.329!
        Me.Line11_c1_k1.X2 = 1.329!
        Me.Line11_c1_k1.Y1 = 0.890125!
        Me.Line11_c1_k1.Y2 = 1.240125!
        '
        'Line12_c1_k2
        '
        Me.Line12_c1_k2.AnchorBottom = True
        Me.Line12_c1_k2.Height = 0.35!
        Me.Line12_c1_k2.Left = 1.684!
        Me.Line12_c1_k2.LineWeight = 3.0!
        Me.Line12_c1_k2.Name = "Line12_c1_k2"
        Me.Line12_c1_k2.Top = 0.890125!
        Me.Line12_c1_k2.Width = 0.0!
        Me.Line12_c1_k2.X1 = 1.684!
        Me.Line12_c1_k2.X2 = 1.684!
        Me.Line12_c1_k2.Y1 = 0.890125!
        Me.Line12_c1_k2.Y2 = 1.240125!
        '
        'Line17_c1_k7
        '
        Me.Line17_c1_k7.AnchorBottom = True
        Me.Line17_c1_k7.Height = 0.35!
        Me.Line17_c1_k7.Left = 7.05!
        Me.Line17_c1_k7.LineWeight = 3.0!
        Me.Line17_c1_k7.Name = "Line17_c1_k7"
        Me.Line17_c1_k7.Top = 0.890125!
        Me.Line17_c1_k7.Width = 0.0!
        Me.Line17_c1_k7.X1 = 7.05!
        Me.Line17_c1_k7.X2 = 7.05!
        Me.Line17_c1_k7.Y1 = 0.890125!
        Me.Line17_c1_k7.Y2 = 1.240125!
        '
        'lblRuikei_c1
        '
        Me.lblRuikei_c1.Height = 0.17!
        Me.lblRuikei_c1.HyperLink = Nothing
        Me.lblRuikei_c1.Left = -0.007875!
        Me.lblRuikei_c1.Name = "lblRuikei_c1"
        Me.lblRuikei_c1.Style = "font-size: 9.75pt"
        Me.lblRuikei_c1.Text = "累計："
        Me.lblRuikei_c1.Top = 0.5218751!
        Me.lblRuikei_c1.Width = 0.5285434!
        '
        'lblJigyoNen1_c1
        '
        Me.lblJigyoNen1_c1.Height = 0.17!
        Me.lblJigyoNen1_c1.HyperLink = Nothing
        Me.lblJigyoNen1_c1.Left = 4.680646!
        Me.lblJigyoNen1_c1.Name = "lblJigyoNen1_c1"
        Me.lblJigyoNen1_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen1_c1.Text = "年"
        Me.lblJigyoNen1_c1.Top = 0.5218751!
        Me.lblJigyoNen1_c1.Width = 0.1731053!
        '
        'FromJigyoNendoGGG
        '
        Me.FromJigyoNendoGGG.CanGrow = False
        Me.FromJigyoNendoGGG.Height = 0.17!
        Me.FromJigyoNendoGGG.Left = 4.178603!
        Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
        Me.FromJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.FromJigyoNendoGGG.Text = "平成"
        Me.FromJigyoNendoGGG.Top = 0.5218751!
        Me.FromJigyoNendoGGG.Width = 0.3417569!
        '
        'lblJigyoTuki1_c1
        '
        Me.lblJigyoTuki1_c1.Height = 0.17!
        Me.lblJigyoTuki1_c1.HyperLink = Nothing
        Me.lblJigyoTuki1_c1.Left = 5.014038!
        Me.lblJigyoTuki1_c1.Name = "lblJigyoTuki1_c1"
        Me.lblJigyoTuki1_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTuki1_c1.Text = "月"
        Me.lblJigyoTuki1_c1.Top = 0.5218751!
        Me.lblJigyoTuki1_c1.Width = 0.1731053!
        '
        'lblJigyoHi1_c1
        '
        Me.lblJigyoHi1_c1.Height = 0.17!
        Me.lblJigyoHi1_c1.HyperLink = Nothing
        Me.lblJigyoHi1_c1.Left = 5.347432!
        Me.lblJigyoHi1_c1.Name = "lblJigyoHi1_c1"
        Me.lblJigyoHi1_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoHi1_c1.Text = "日"
        Me.lblJigyoHi1_c1.Top = 0.5218751!
        Me.lblJigyoHi1_c1.Width = 0.1731053!
        '
        'lblJigyoNendoKara_c1
        '
        Me.lblJigyoNendoKara_c1.Height = 0.17!
        Me.lblJigyoNendoKara_c1.HyperLink = Nothing
        Me.lblJigyoNendoKara_c1.Left = 5.527808!
        Me.lblJigyoNendoKara_c1.Name = "lblJigyoNendoKara_c1"
        Me.lblJigyoNendoKara_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNendoKara_c1.Text = "～"
        Me.lblJigyoNendoKara_c1.Top = 0.5218751!
        Me.lblJigyoNendoKara_c1.Width = 0.1574803!
        '
        'lblJigyoNen2_c1
        '
        Me.lblJigyoNen2_c1.Height = 0.17!
        Me.lblJigyoNen2_c1.HyperLink = Nothing
        Me.lblJigyoNen2_c1.Left = 6.19996!
        Me.lblJigyoNen2_c1.Name = "lblJigyoNen2_c1"
        Me.lblJigyoNen2_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen2_c1.Text = "年"
        Me.lblJigyoNen2_c1.Top = 0.5218751!
        Me.lblJigyoNen2_c1.Width = 0.1731053!
        '
        'ToJigyoNendoGGG
        '
        Me.ToJigyoNendoGGG.CanGrow = False
        Me.ToJigyoNendoGGG.Height = 0.17!
        Me.ToJigyoNendoGGG.Left = 5.697917!
        Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
        Me.ToJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.ToJigyoNendoGGG.Text = "平成"
        Me.ToJigyoNendoGGG.Top = 0.5218751!
        Me.ToJigyoNendoGGG.Width = 0.3417569!
        '
        'ToJigyoNendoMM
        '
        Me.ToJigyoNendoMM.CanGrow = False
        Me.ToJigyoNendoMM.Height = 0.17!
        Me.ToJigyoNendoMM.Left = 6.343219!
        Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
        Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoMM.Text = "XX"
        Me.ToJigyoNendoMM.Top = 0.5218751!
        Me.ToJigyoNendoMM.Width = 0.1887303!
        '
        'ToJigyoNendoYY
        '
        Me.ToJigyoNendoYY.CanGrow = False
        Me.ToJigyoNendoYY.Height = 0.17!
        Me.ToJigyoNendoYY.Left = 6.009826!
        Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
        Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoYY.Text = "XX"
        Me.ToJigyoNendoYY.Top = 0.5218751!
        Me.ToJigyoNendoYY.Width = 0.1887303!
        '
        'lblJigyoTuki2_c1
        '
        Me.lblJigyoTuki2_c1.Height = 0.17!
        Me.lblJigyoTuki2_c1.HyperLink = Nothing
        Me.lblJigyoTuki2_c1.Left = 6.533351!
        Me.lblJigyoTuki2_c1.Name = "lblJigyoTuki2_c1"
        Me.lblJigyoTuki2_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTuki2_c1.Text = "月"
        Me.lblJigyoTuki2_c1.Top = 0.5218751!
        Me.lblJigyoTuki2_c1.Width = 0.1731053!
        '
        'lblJigyoHi17_c1
        '
        Me.lblJigyoHi17_c1.Height = 0.17!
        Me.lblJigyoHi17_c1.HyperLink = Nothing
        Me.lblJigyoHi17_c1.Left = 6.866745!
        Me.lblJigyoHi17_c1.Name = "lblJigyoHi17_c1"
        Me.lblJigyoHi17_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoHi17_c1.Text = "日"
        Me.lblJigyoHi17_c1.Top = 0.5218751!
        Me.lblJigyoHi17_c1.Width = 0.1731053!
        '
        'ToJigyoNendoDD
        '
        Me.ToJigyoNendoDD.CanGrow = False
        Me.ToJigyoNendoDD.Height = 0.17!
        Me.ToJigyoNendoDD.Left = 6.67661!
        Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
        Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoDD.Text = "XX"
        Me.ToJigyoNendoDD.Top = 0.5218751!
        Me.ToJigyoNendoDD.Width = 0.1887303!
        '
        'lblTanni_c1
        '
        Me.lblTanni_c1.Height = 0.17!
        Me.lblTanni_c1.HyperLink = Nothing
        Me.lblTanni_c1.Left = 6.43075!
        Me.lblTanni_c1.Name = "lblTanni_c1"
        Me.lblTanni_c1.Style = "font-size: 9.75pt; text-align: left"
        Me.lblTanni_c1.Text = "単位"
        Me.lblTanni_c1.Top = 0.7015!
        Me.lblTanni_c1.Width = 0.3265256!
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.17!
        Me.Tanni.Left = 6.72775!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 9.75pt"
        Me.Tanni.Text = "XX円"
        Me.Tanni.Top = 0.7015!
        Me.Tanni.Width = 0.3271556!
        '
        'lblNen1_c1
        '
        Me.lblNen1_c1.Height = 0.17!
        Me.lblNen1_c1.HyperLink = Nothing
        Me.lblNen1_c1.Left = 4.680646!
        Me.lblNen1_c1.Name = "lblNen1_c1"
        Me.lblNen1_c1.Style = "font-size: 9.75pt"
        Me.lblNen1_c1.Text = "年"
        Me.lblNen1_c1.Top = 0.701875!
        Me.lblNen1_c1.Width = 0.1731053!
        '
        'TeishutsuGengo
        '
        Me.TeishutsuGengo.CanGrow = False
        Me.TeishutsuGengo.Height = 0.17!
        Me.TeishutsuGengo.Left = 4.178603!
        Me.TeishutsuGengo.Name = "TeishutsuGengo"
        Me.TeishutsuGengo.Style = "font-size: 9.75pt; text-align: center"
        Me.TeishutsuGengo.Text = "平成"
        Me.TeishutsuGengo.Top = 0.701875!
        Me.TeishutsuGengo.Width = 0.3417569!
        '
        'FromTeishutsuTsuki
        '
        Me.FromTeishutsuTsuki.CanGrow = False
        Me.FromTeishutsuTsuki.Height = 0.17!
        Me.FromTeishutsuTsuki.Left = 4.823905!
        Me.FromTeishutsuTsuki.Name = "FromTeishutsuTsuki"
        Me.FromTeishutsuTsuki.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromTeishutsuTsuki.Text = "XX"
        Me.FromTeishutsuTsuki.Top = 0.701875!
        Me.FromTeishutsuTsuki.Width = 0.1887303!
        '
        'TeishutsuNen
        '
        Me.TeishutsuNen.CanGrow = False
        Me.TeishutsuNen.Height = 0.17!
        Me.TeishutsuNen.Left = 4.490512!
        Me.TeishutsuNen.Name = "TeishutsuNen"
        Me.TeishutsuNen.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TeishutsuNen.Text = "XX"
        Me.TeishutsuNen.Top = 0.701875!
        Me.TeishutsuNen.Width = 0.1887303!
        '
        'lblTuki1_c1
        '
        Me.lblTuki1_c1.Height = 0.17!
        Me.lblTuki1_c1.HyperLink = Nothing
        Me.lblTuki1_c1.Left = 5.014038!
        Me.lblTuki1_c1.Name = "lblTuki1_c1"
        Me.lblTuki1_c1.Style = "font-size: 9.75pt"
        Me.lblTuki1_c1.Text = "月"
        Me.lblTuki1_c1.Top = 0.701875!
        Me.lblTuki1_c1.Width = 0.1731053!
        '
        'lblHi1_c1
        '
        Me.lblHi1_c1.Height = 0.17!
        Me.lblHi1_c1.HyperLink = Nothing
        Me.lblHi1_c1.Left = 5.347432!
        Me.lblHi1_c1.Name = "lblHi1_c1"
        Me.lblHi1_c1.Style = "font-size: 9.75pt"
        Me.lblHi1_c1.Text = "日"
        Me.lblHi1_c1.Top = 0.701875!
        Me.lblHi1_c1.Width = 0.1731053!
        '
        'FromTeishutsuHi
        '
        Me.FromTeishutsuHi.CanGrow = False
        Me.FromTeishutsuHi.Height = 0.17!
        Me.FromTeishutsuHi.Left = 5.157297!
        Me.FromTeishutsuHi.Name = "FromTeishutsuHi"
        Me.FromTeishutsuHi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromTeishutsuHi.Text = "XX"
        Me.FromTeishutsuHi.Top = 0.701875!
        Me.FromTeishutsuHi.Width = 0.1887303!
        '
        'lblKessan_c1
        '
        Me.lblKessan_c1.Height = 0.17!
        Me.lblKessan_c1.HyperLink = Nothing
        Me.lblKessan_c1.Left = 5.97875!
        Me.lblKessan_c1.Name = "lblKessan_c1"
        Me.lblKessan_c1.Style = "font-size: 9.75pt"
        Me.lblKessan_c1.Text = "決算月"
        Me.lblKessan_c1.Top = 0.7015!
        Me.lblKessan_c1.Width = 0.4602608!
        '
        'lblJigyouNendo_c1
        '
        Me.lblJigyouNendo_c1.Height = 0.17!
        Me.lblJigyouNendo_c1.HyperLink = Nothing
        Me.lblJigyouNendo_c1.Left = 3.475517!
        Me.lblJigyouNendo_c1.Name = "lblJigyouNendo_c1"
        Me.lblJigyouNendo_c1.Style = "font-size: 9.75pt"
        Me.lblJigyouNendo_c1.Text = "事業年度："
        Me.lblJigyouNendo_c1.Top = 0.5218751!
        Me.lblJigyouNendo_c1.Width = 0.79975!
        '
        'KouseihiTitle_c3
        '
        Me.KouseihiTitle_c3.CanGrow = False
        Me.KouseihiTitle_c3.Height = 0.2!
        Me.KouseihiTitle_c3.Left = 6.50425!
        Me.KouseihiTitle_c3.Name = "KouseihiTitle_c3"
        Me.KouseihiTitle_c3.Style = "font-size: 11.25pt; text-align: center"
        Me.KouseihiTitle_c3.Text = "ＸＸＸ"
        Me.KouseihiTitle_c3.Top = 0.9698125!
        Me.KouseihiTitle_c3.Width = 0.5275!
        '
        'Line2_c1_h
        '
        Me.Line2_c1_h.Height = 0.0!
        Me.Line2_c1_h.Left = 0.003!
        Me.Line2_c1_h.LineWeight = 3.0!
        Me.Line2_c1_h.Name = "Line2_c1_h"
        Me.Line2_c1_h.Top = 1.249!
        Me.Line2_c1_h.Width = 7.054!
        Me.Line2_c1_h.X1 = 0.003!
        Me.Line2_c1_h.X2 = 7.057!
        Me.Line2_c1_h.Y1 = 1.249!
        Me.Line2_c1_h.Y2 = 1.249!
        '
        'Line1_c1_h
        '
        Me.Line1_c1_h.Height = 0.0!
        Me.Line1_c1_h.Left = 0.003!
        Me.Line1_c1_h.LineWeight = 3.0!
        Me.Line1_c1_h.Name = "Line1_c1_h"
        Me.Line1_c1_h.Top = 0.8904999!
        Me.Line1_c1_h.Width = 7.054!
        Me.Line1_c1_h.X1 = 0.003!
        Me.Line1_c1_h.X2 = 7.057!
        Me.Line1_c1_h.Y1 = 0.8904999!
        Me.Line1_c1_h.Y2 = 0.8904999!
        '
        'lblGenzai_c1
        '
        Me.lblGenzai_c1.Height = 0.17!
        Me.lblGenzai_c1.HyperLink = Nothing
        Me.lblGenzai_c1.Left = 5.527808!
        Me.lblGenzai_c1.Name = "lblGenzai_c1"
        Me.lblGenzai_c1.Style = "font-size: 9.75pt"
        Me.lblGenzai_c1.Text = "現在"
        Me.lblGenzai_c1.Top = 0.7023556!
        Me.lblGenzai_c1.Width = 0.32625!
        '
        'RuikeiKikan
        '
        Me.RuikeiKikan.Height = 0.1700788!
        Me.RuikeiKikan.Left = 0.48775!
        Me.RuikeiKikan.Name = "RuikeiKikan"
        Me.RuikeiKikan.Style = "font-size: 9.75pt; text-align: left"
        Me.RuikeiKikan.Text = "平成 xx年xx月xx日～平成 xx年xx月xx日"
        Me.RuikeiKikan.Top = 0.5223554!
        Me.RuikeiKikan.Width = 2.496063!
        '
        'FromJigyoNendoYY
        '
        Me.FromJigyoNendoYY.CanGrow = False
        Me.FromJigyoNendoYY.Height = 0.17!
        Me.FromJigyoNendoYY.Left = 4.490512!
        Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
        Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoYY.Text = "XX"
        Me.FromJigyoNendoYY.Top = 0.5218751!
        Me.FromJigyoNendoYY.Width = 0.1887303!
        '
        'FromJigyoNendoDD
        '
        Me.FromJigyoNendoDD.CanGrow = False
        Me.FromJigyoNendoDD.Height = 0.17!
        Me.FromJigyoNendoDD.Left = 5.157297!
        Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
        Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoDD.Text = "XX"
        Me.FromJigyoNendoDD.Top = 0.5218751!
        Me.FromJigyoNendoDD.Width = 0.1887303!
        '
        'FromJigyoNendoMM
        '
        Me.FromJigyoNendoMM.CanGrow = False
        Me.FromJigyoNendoMM.Height = 0.17!
        Me.FromJigyoNendoMM.Left = 4.823905!
        Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
        Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoMM.Text = "XX"
        Me.FromJigyoNendoMM.Top = 0.5218751!
        Me.FromJigyoNendoMM.Width = 0.1887303!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.JimushoName, Me.Fusen})
        Me.PageFooter.Height = 0.3597222!
        Me.PageFooter.Name = "PageFooter"
        '
        'JimushoName
        '
        Me.JimushoName.Height = 0.158!
        Me.JimushoName.Left = 2.865!
        Me.JimushoName.Name = "JimushoName"
        Me.JimushoName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: midd" &
    "le"
        Me.JimushoName.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.JimushoName.Top = 0!
        Me.JimushoName.Width = 4.188!
        '
        'Fusen
        '
        Me.Fusen.Height = 0.158!
        Me.Fusen.Left = 0!
        Me.Fusen.Name = "Fusen"
        Me.Fusen.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.Fusen.Text = "ＸＸＸＸＸ"
        Me.Fusen.Top = 0!
        Me.Fusen.Width = 0.7713333!
        '
        'ZaiGtHokokushikiShisanhyoA4OutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = CType(0.6!, Single)
        Me.PageSettings.Margins.Left = CType(0.9083334!, Single)
        Me.PageSettings.Margins.Right = CType(0.3!, Single)
        Me.PageSettings.Margins.Top = CType(0.6!, Single)
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.06!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-siz" &
            "e: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-st" &
            "retch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-siz" &
            "e: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeisanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamokuMeisyou_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZenzan_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKari_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasi_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTouzan_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRuikei_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTuki1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoHi1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNendoKara_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTuki2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoHi17_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTanni_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromTeishutsuTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromTeishutsuHi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyouNendo_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KouseihiTitle_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGenzai_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RuikeiKikan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fusen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

#Region "メンバ変数"
    ' 結果データ格納用
    Public customInfo As ZaiGtHokokushikiShisanhyoA4OutputResultData

    'ヘッダーデータ
    Public shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow

    ''' <summary>
    ''' True when the assets and liabilities tables, plus the repeated sub-report header, fit
    ''' together on one page. It is decided once in ReportStart.
    ''' </summary>
    Private isPage2InPage1 As Boolean
    '明細表データ
    Private shisanhyoHakushiA4MeisaiRow As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow()
    ''' <summary>
    ''' Holds the rows for the four printed tables: table kind 1, kind 2, kinds 3 or 4, and kind 5.
    ''' ReportStart fills them once.
    ''' </summary>
    Private shisanhyoHakushiA4MeisaiRow1 As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow()
    Private shisanhyoHakushiA4MeisaiRow2 As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow()
    Private shisanhyoHakushiA4MeisaiRow3 As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow()
    Private shisanhyoHakushiA4MeisaiRow4 As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow()
    ''' <summary>
    ''' It starts True, so the first FetchData uses reportIndex as it stands instead of predicting
    ''' the next table.
    ''' </summary>
    Private isFineshed As Boolean = True
    ''' <summary>
    ''' These flags start True, and ReportStart clears each one whose table has no rows. outputFlg1
    ''' is only read inside ReportStart.
    ''' </summary>
    Private outputFlg1 As Boolean = True
    Private outputFlg2 As Boolean = True
    Private outputFlg3 As Boolean = True
    Private outputFlg4 As Boolean = True
    ''' <summary>
    ''' Measured in sub-report detail rows.
    ''' </summary>
    Public headerRow As Integer
    ''' <summary>
    ''' It turns True after the first page header, so the sticky-note text prints only once for the
    ''' whole report.
    ''' </summary>
    Dim fusenDspKbn As Boolean = False
    Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' ReportStart clears this flag in both branches that hide column 7.
    ''' </summary>
    Dim outputKoseihi As Boolean = True
    ''' <summary>
    ''' Measured in sub-report detail rows and does not include the page header.
    ''' </summary>
    Public maxRow As Integer
    ''' <summary>
    ''' Holds the designed geometry of the title underlines, captured at the end of ReportStart.
    ''' </summary>
    Dim line4_Location As PointF
    Dim line4_Size As SizeF
    Dim line5_Location As PointF
    Dim line5_Size As SizeF

#End Region

#Region "イベント処理"
    ''' <summary>
    ''' The steps depend on their order. The row arrays must be filled before the empty flags are
    ''' set, and the flags must be set before the starting index and the page-fit checks. sub1
    ''' serves both as the printed sub-report and as the source of the Detail and ReportHeader
    ''' heights used for counting rows.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoA4OutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'サブレポート　帳票データ位置
        Dim sub1 As New ZaiGtHokokushikiShisanhyoA4OutputEditSub
        '俗字利用フラグ：初期値セット
        Me.IsKougoColorPrint = False


        ' DirectCast throws if Customize holds any other type. HairetsuNumber then selects the
        ' header and detail data sets used throughout.
        customInfo = DirectCast(Me.OutputInfo.Customize, ZaiGtHokokushikiShisanhyoA4OutputResultData)
        ' Only the first header row of the selected data set is used.
        shisanhyoHakushiA4HeaderRow = customInfo.ShisanhyoHakushiA4HeaderDs(customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiA4Header(0)
        ' Each table is sorted by row sequence, then row kind, then account code, which is the
        ' order the rows print in.
        shisanhyoHakushiA4MeisaiRow1 = customInfo.ShisanhyoHakushiA4MeisaiDs(customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 1", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC")
        shisanhyoHakushiA4MeisaiRow2 = customInfo.ShisanhyoHakushiA4MeisaiDs(customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 2", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC")
        ' Table kinds 3 and 4 both print as the income statement.
        shisanhyoHakushiA4MeisaiRow3 = customInfo.ShisanhyoHakushiA4MeisaiDs(customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 3 OR HyoKbn = 4", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC")
        shisanhyoHakushiA4MeisaiRow4 = customInfo.ShisanhyoHakushiA4MeisaiDs(customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 5", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC")
        ' Only the assets rows are bound at first. Detail_Format reassigns this field on every
        ' pass.
        shisanhyoHakushiA4MeisaiRow = shisanhyoHakushiA4MeisaiRow1
        'UserContext設定
        sub1.UserContext = MyBase.UserContext
        sub1.Script = ""
        ' The sub-report is attached here once, before any Detail pass, and later passes only
        ' change its data source.
        Me.SubReport.Report = sub1

        ' Printing starts from the assets table unless the skip below moves it forward.
        reportIndex = 1
        ' A zero-length array marks its table as having no output.
        If shisanhyoHakushiA4MeisaiRow1.Length = 0 Then outputFlg1 = False
        If shisanhyoHakushiA4MeisaiRow2.Length = 0 Then outputFlg2 = False
        If shisanhyoHakushiA4MeisaiRow3.Length = 0 Then outputFlg3 = False
        If shisanhyoHakushiA4MeisaiRow4.Length = 0 Then outputFlg4 = False
        ' Only empty tables at the start are skipped here, each one only if every table before it
        ' is empty too. Later empty tables are skipped in Detail_AfterPrint. If all four tables
        ' are empty, reportIndex reaches 5 and FetchData ends the data at once.
        If Not outputFlg1 Then
            ' For example, if tables 1 and 2 are empty and table 3 has rows, reportIndex ends at 3
            ' and the first Detail pass prints the income statement.
            reportIndex += 1
            If Not outputFlg2 Then
                reportIndex += 1
                If Not outputFlg3 Then
                    reportIndex += 1
                    If Not outputFlg4 Then
                        reportIndex += 1
                    End If
                End If
            End If
        End If

        '一覧表の1ページの表示可能行数取得
        Dim tempNum As Single = Me.PageSettings.PaperHeight - Me.PageSettings.Margins.Top - Me.PageSettings.Margins.Bottom - Me.PageFooter.Height
        ' This is the usable page height counted in sub-report detail rows, rounded down. On A4 it
        ' is 11.69306 - 0.6 - 0.6 - 0.3597222, about 10.133 inches, so a 0.2-inch detail row would
        ' give 50 rows. The page header is not subtracted here. headerRow is added in the
        ' comparisons below instead.
        maxRow = Convert.ToInt32(Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((tempNum / sub1.Sections("Detail").Height), 0))
        'ヘッダー行分
        headerRow = Convert.ToInt32(Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Me.PageHeader.Height / sub1.Sections("Detail").Height), 0))
        ' The sub-report header prints again when a second table starts on the same page. Its rows
        ' therefore count when the two balance sheet tables, or the income statement and the
        ' manufacturing cost report, share a page.
        Dim repotHeaderLineCount As Integer = Convert.ToInt32(Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((sub1.Sections("ReportHeader").Height / sub1.Sections("Detail").Height), 0))
        '改頁判定・貸借対照表
        If maxRow < (shisanhyoHakushiA4MeisaiRow1.Length + headerRow) Then
            ' The assets table alone needs more than one page, so the liabilities table is never
            ' placed on the same page.
            isPage2InPage1 = False
        ElseIf maxRow < (shisanhyoHakushiA4MeisaiRow1.Length + headerRow + shisanhyoHakushiA4MeisaiRow2.Length + repotHeaderLineCount) Then
            ' The two tables together overflow one page. The test is strictly less-than, so an
            ' exact fit still counts as fitting. For example, maxRow 50, headerRow 6, 30 assets
            ' rows, 12 liabilities rows and a 2-row header make 50, so the tables share a page.
            isPage2InPage1 = False
        Else
            ' Both balance sheet tables fit, so PageHeader_Format prints the combined title on
            ' every balance sheet page.
            isPage2InPage1 = True
        End If

        '改頁判定・損益計算書
        If maxRow < (shisanhyoHakushiA4MeisaiRow3.Length + headerRow) Then
            ' The income statement rows alone overflow one page.
            isPage5InPage34 = False
        ElseIf maxRow < (shisanhyoHakushiA4MeisaiRow3.Length + headerRow + shisanhyoHakushiA4MeisaiRow4.Length + repotHeaderLineCount) Then
            ' The income statement, the repeated header and the manufacturing cost report together
            ' overflow one page.
            isPage5InPage34 = False
        ElseIf Not outputFlg3 Then
            ' When there are no income statement rows, the pair is never treated as sharing a
            ' page, even though the row counts fit.
            isPage5InPage34 = False
        Else
            ' Both tables fit on one page, so FetchData adds no break after the income statement.
            isPage5InPage34 = True
        End If

        ' Each branch below sets the visible column widths so they add up to 5.721. That is the
        ' span between the vertical lines at 1.329 and 7.05, so the right edge of the table stays
        ' where it is. For example, 0.355 + 1.473 + 1.21 + 1.21 + 1.473 = 5.721. When both the
        ' code and the ratio columns print, the designed widths are kept.
        outputStyleRow = customInfo.OutputStyleDs.M_ZaiOutputStyle(0)
        '勘定科目コード出力区分がTRUEの場合
        If outputStyleRow.KamokuCodeOutputKbn = True Then
            '構成比・売上比出力区分がFALSEの場合
            If outputStyleRow.KoseihiOutputKbn = False Then
                ' The code column stays and the ratio column is hidden. Its 0.567 width is spread
                ' over columns 2 to 6.
                Me.ColumnVisible(7, False)
                outputKoseihi = False
                Me.ColumnWidth(2, 0.355)
                Me.ColumnWidth(3, 1.473)
                Me.ColumnWidth(4, 1.21)
                Me.ColumnWidth(5, 1.21)
                Me.ColumnWidth(6, 1.473)
            End If
        Else
            ''勘定科目コード出力区分がFALSEの場合

            '構成比・売上比出力区分がTRUEの場合
            If outputStyleRow.KoseihiOutputKbn = True Then
                ' The code column is hidden and the ratio column kept: 1.391 + 1.186 + 1.186 +
                ' 1.391 + 0.567 = 5.721.
                Me.ColumnVisible(2, False)
                Me.ColumnWidth(3, 1.391)
                Me.ColumnWidth(4, 1.186)
                Me.ColumnWidth(5, 1.186)
                Me.ColumnWidth(6, 1.391)
                Me.ColumnWidth(7, 0.567)

            Else
                ' Both optional columns are hidden: 1.534 + 1.327 + 1.327 + 1.533 = 5.721.
                Me.ColumnVisible(2, False)
                Me.ColumnVisible(7, False)
                outputKoseihi = False
                Me.ColumnWidth(3, 1.534)
                Me.ColumnWidth(4, 1.327)
                Me.ColumnWidth(5, 1.327)
                Me.ColumnWidth(6, 1.533)
            End If
        End If

        ' Saves the designed position and length of the title underlines. PageHeader_Format
        ' restores them after widening them for the liabilities title.
        line4_Location = Line4_c1.Location
        ' This is captured after the column changes above, and it holds the underline geometry
        ' from the designer, since none of those changes move the lines.
        line4_Size = Line4_c1.Size
        line5_Location = Line5_c1.Location
        line5_Size = Line5_c1.Size

    End Sub

    ''' <summary>
    ''' Only customInfo is released here. The header row and detail arrays taken from it stay
    ''' referenced by this instance.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoA4OutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        'ストアドプロシージャより取得したレポート情報さえ持っていればよいので、速やかに開放する。
        customInfo = Nothing

    End Sub

    ''' <summary>
    ''' This handler reads customInfo, which ReportEnd clears, so it must run before the report
    ''' ends.
    ''' </summary>
    Private Sub PageHeader_Format(sender As System.Object, e As System.EventArgs) Handles PageHeader.Format

        '帳票タイトル
        If reportIndex = 1 Then
            ' isPage2InPage1 is fixed in ReportStart, so every balance sheet page gets the same
            ' style of title.
            If isPage2InPage1 Then
                ' Both reportIndex 1 and 2 get this combined title when the tables share a page,
                ' so a shared page never shows a part title.
                Title_c1.Value = "貸  借  対  照  表"
            Else
                ' Part titles are used only when the assets and liabilities tables are on separate
                ' pages.
                Title_c1.Value = "貸借対照表(資産の部)"
            End If
        ElseIf reportIndex = 2 Then
            If isPage2InPage1 Then
                Title_c1.Value = "貸  借  対  照  表"
            Else
                ' This exact text is what the underline widening at the end of this handler
                ' compares against.
                Title_c1.Value = "貸借対照表(負債・純資産の部)"
            End If
        ElseIf reportIndex = 3 Then
            ' Used for table kinds 3 and 4 together, because ReportStart merges them into one
            ' array.
            Title_c1.Value = "損  益  計  算  書"
        ElseIf reportIndex = 4 Then
            ' The manufacturing cost report title comes from the output style settings.
            Title_c1.Value = customInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai
        End If


        '累計出力区分
        If shisanhyoHakushiA4HeaderRow.OutputRuiseki = 0 Then
            ' OutputRuiseki values other than 0 or 1 change nothing, so the controls keep whatever
            ' the previous page left, starting from their designed visibility.
            lblRuikei_c1.Visible = False
            RuikeiKikan.Visible = False
        ElseIf shisanhyoHakushiA4HeaderRow.OutputRuiseki = 1 Then
            lblRuikei_c1.Visible = True
            RuikeiKikan.Visible = True
            ' This shows RuisekiKbn2 as the text of the accumulated period.
            RuikeiKikan.Value = shisanhyoHakushiA4HeaderRow.RuisekiKbn2
        End If

        '顧問先ID
        If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).KomonsakiNumberOutputKbn = False Then
            ' When numbers are turned off, the ID box is blanked and the client name below still
            ' prints.
            KomonsakiID.Value = String.Empty
        Else
            KomonsakiID.Value = shisanhyoHakushiA4HeaderRow.KomonsakiCode
        End If

        '顧問先名 
        KomonsakiName.Value = shisanhyoHakushiA4HeaderRow.KomonsakiName

        '事業年度 
        FromJigyoNendoGGG.Value = shisanhyoHakushiA4HeaderRow.FromJigyoNendoGengo
        ' Only the year values pass through ReplaceGannen. The era, month and day values are
        ' assigned as they are.
        FromJigyoNendoYY.Value = ReplaceGannen(shisanhyoHakushiA4HeaderRow.FromJigyoNendoNen)
        FromJigyoNendoMM.Value = shisanhyoHakushiA4HeaderRow.FromJigyoNendoTsuki
        FromJigyoNendoDD.Value = shisanhyoHakushiA4HeaderRow.FromJigyoNendoHi
        ToJigyoNendoGGG.Value = shisanhyoHakushiA4HeaderRow.ToJigyoNendoGengo
        ToJigyoNendoYY.Value = ReplaceGannen(shisanhyoHakushiA4HeaderRow.ToJigyoNendoNen)
        ToJigyoNendoMM.Value = shisanhyoHakushiA4HeaderRow.ToJigyoNendoTsuki
        ToJigyoNendoDD.Value = shisanhyoHakushiA4HeaderRow.ToJigyoNendoHi
        '提出
        TeishutsuGengo.Value = shisanhyoHakushiA4HeaderRow.OutputGengo
        ' The submission year is handled in the same way as the fiscal-year years above.
        TeishutsuNen.Value = ReplaceGannen(shisanhyoHakushiA4HeaderRow.OutputNen)
        FromTeishutsuTsuki.Value = shisanhyoHakushiA4HeaderRow.OutputTsuki
        FromTeishutsuHi.Value = shisanhyoHakushiA4HeaderRow.OutputHi
        '決算月の個別設定に基づきTB,BS印字出力
        If shisanhyoHakushiA4HeaderRow.Kessan = 1 Then
            ' A Kessan value other than 0 or 1 leaves the label as the previous page set it.
            lblKessan_c1.Visible = True
        ElseIf shisanhyoHakushiA4HeaderRow.Kessan = 0 Then
            lblKessan_c1.Visible = False
        End If

        '単位
        Tanni.Value = shisanhyoHakushiA4HeaderRow.Tanni

        '精算表フラグ
        If shisanhyoHakushiA4HeaderRow.ChohyoKbn = 0 Then
            ' A ChohyoKbn value other than 0 or 1 leaves the previous text, which on the first
            ' page is the designer text.
            SeisanKbn.Value = ""
        ElseIf shisanhyoHakushiA4HeaderRow.ChohyoKbn = 1 Then
            SeisanKbn.Value = "※精算表※"
        End If

        '構成比・売上比
        If reportIndex = 1 OrElse reportIndex = 2 Then
            ' Balance sheet pages head the ratio column as composition ratio. The other tables
            ' head it as ratio to sales.
            KouseihiTitle_c3.Value = "構成比"
        Else
            ' This caption covers reportIndex 3 and 4, and any later value.
            KouseihiTitle_c3.Value = "売上比"
        End If

        '事務所名
        If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).JimushoNameOutputKbn = False Then
            ' The office name prints in the page footer, though it is set here in the header
            ' handler.
            JimushoName.Value = String.Empty
        Else
            JimushoName.Value = shisanhyoHakushiA4HeaderRow.ZeirishiName
        End If
        '付箋
        If Not fusenDspKbn Then
            ' Only the first page header prints the sticky-note text. Later pages leave it blank.
            Fusen.Value = shisanhyoHakushiA4HeaderRow.Fusen
            ' Nothing in this class resets the flag, so it stays True for the rest of the report.
            fusenDspKbn = True
        Else
            Fusen.Value = ""
        End If

        '負債・純資産　罫線を伸ばす
        If "貸借対照表(負債・純資産の部)".Equals(Title_c1.Text) Then
            ' The header controls are reused on every page. The underlines are widened from
            ' 2.127–4.941 to 1.627–5.442 to span the longer title, and every other title restores
            ' the values saved in ReportStart.
            Line4_c1.Location = New PointF(1.627, Line4_c1.Location.Y)
            Line4_c1.Size = New SizeF(3.815, Line4_c1.Size.Height)
            Line5_c1.Location = New PointF(1.627, Line5_c1.Location.Y)
            Line5_c1.Size = New SizeF(3.815, Line5_c1.Size.Height)
        Else
            Line4_c1.Location = line4_Location
            Line4_c1.Size = line4_Size
            Line5_c1.Location = line5_Location
            Line5_c1.Size = line5_Size
        End If

    End Sub

    ''' <summary>
    ''' The engine calls this before each Detail record. Setting eArgs.EOF to True ends the data,
    ''' and the NewPage value set here applies to the Detail pass about to print.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoA4OutputEdit_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim index As Integer
        ' Detail_Format clears this flag and Detail_AfterPrint sets it again. False means a table
        ' has been formatted but reportIndex has not yet moved past it. The next index is then
        ' worked out with the same skipping of empty tables that Detail_AfterPrint uses, so the
        ' two blocks must stay in step.
        If isFineshed = False Then
            ' For example, with reportIndex at 1, outputFlg2 False and outputFlg3 True, the index
            ' becomes 2 and is then skipped to 3. This matches what Detail_AfterPrint will make
            ' reportIndex.
            index = reportIndex + 1
            If outputFlg2 = False AndAlso index = 2 Then
                index += 1
            End If
            If outputFlg3 = False AndAlso index = 3 Then
                index += 1
            End If
            If outputFlg4 = False AndAlso index = 4 Then
                index += 1
            End If
        Else
            ' No table is pending, so reportIndex already names the next table to print.
            index = reportIndex
        End If

        If index = 1 Then
            '貸借対照表A
            If isPage2InPage1 Then
                ' With no page break, the liabilities table follows on the same page. Otherwise
                ' the assets table ends its own page.
                Me.Detail.NewPage = NewPage.None
            Else
                ' The assets table ends its page, and the liabilities table starts on a new one.
                Me.Detail.NewPage = NewPage.After
            End If
            eArgs.EOF = False
        ElseIf index = 2 Then
            '貸借対照表B
            Me.Detail.NewPage = NewPage.After
            ' The liabilities table always ends its page, so the income statement never shares a
            ' page with the balance sheet.
            eArgs.EOF = False
        ElseIf index = 3 Then
            '損益計算書
            If (Not outputFlg3) AndAlso (Not outputFlg4) Then
                ' Neither the income statement nor the manufacturing cost report has rows, so the
                ' data ends here.
                Me.Detail.NewPage = NewPage.None
                eArgs.EOF = True

            Else
                If isPage5InPage34 Then
                    Me.Detail.NewPage = NewPage.None
                Else
                    ' The income statement ends its page, so the manufacturing cost report starts
                    ' on a new page.
                    Me.Detail.NewPage = NewPage.After
                End If
                eArgs.EOF = False
            End If
        ElseIf index = 4 Then
            '製造原価報告書
            Me.Detail.NewPage = NewPage.None
            ' The manufacturing cost report is the last table, so no page break is forced after
            ' it.
            If (outputFlg4) Then
                eArgs.EOF = False
            Else
                eArgs.EOF = True
            End If

        Else
            ' An index of 5 or more means every table has been printed.
            Me.Detail.NewPage = NewPage.None
            ' Without EOF here, the engine would keep requesting Detail records.
            eArgs.EOF = True
        End If
    End Sub

    ''' <summary>
    ''' reportIndex already names the table for this pass, because either ReportStart or the
    ''' previous Detail_AfterPrint advanced it past the empty tables.
    ''' </summary>
    Private Sub Detail_Format(sender As System.Object, e As System.EventArgs) Handles Detail.Format
        If reportIndex = 1 Then
            shisanhyoHakushiA4MeisaiRow = shisanhyoHakushiA4MeisaiRow1
        ElseIf reportIndex = 2 Then
            shisanhyoHakushiA4MeisaiRow = shisanhyoHakushiA4MeisaiRow2
        ElseIf reportIndex = 3 Then
            shisanhyoHakushiA4MeisaiRow = shisanhyoHakushiA4MeisaiRow3
        ElseIf reportIndex = 4 Then
            shisanhyoHakushiA4MeisaiRow = shisanhyoHakushiA4MeisaiRow4
        End If
        ' The same sub-report instance serves every table. Only its data source changes on each
        ' Detail pass.
        Me.SubReport.Report.DataSource = shisanhyoHakushiA4MeisaiRow
        isFineshed = False
    End Sub

    Private Sub Detail_AfterPrint(sender As Object, e As System.EventArgs) Handles Detail.AfterPrint
        ' Moves on to the next table and skips any table with no rows. reportIndex ends at the
        ' next table to print, or at 5 when none remain, and FetchData treats 5 as end of data.
        reportIndex += 1
        ' For example, after the assets table with outputFlg2 False and outputFlg3 True,
        ' reportIndex goes from 2 to 3. The checks run in ascending order, so a run of empty
        ' tables is skipped in a single pass.
        If outputFlg2 = False AndAlso reportIndex = 2 Then
            reportIndex += 1
        End If
        If outputFlg3 = False AndAlso reportIndex = 3 Then
            reportIndex += 1
        End If
        If outputFlg4 = False AndAlso reportIndex = 4 Then
            reportIndex += 1
        End If
        ' This tells the next FetchData that reportIndex is already current, so it does not
        ' predict ahead again.
        isFineshed = True
    End Sub

#End Region

End Class
