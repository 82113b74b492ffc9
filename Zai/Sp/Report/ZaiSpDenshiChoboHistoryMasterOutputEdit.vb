' Lays out and fills an ActiveReports section report on A4 portrait paper. The constructor builds
' every section and control. At run time, ReportStart binds the result table taken from
' OutputInfo.Customize and fills the client fields. DataInitialize then maps group keys and text
' boxes to columns, and ReportEnd releases the data. Sections print in this order: page header,
' master-type header, DataNo header, detail, the two group footers, page footer.
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' Master-history print layout: one detail row per change, grouped by master type and then by
''' DataNo.
''' </summary>
Public Class ZaiSpDenshiChoboHistoryMasterOutputEdit
    Inherits ZaiFwAREditBase

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Detail and its text boxes have CanGrow set to False, so every row stays 0.16 inch tall and
    ''' long names or content are cut off rather than wrapped onto more lines.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line2_c1 and Line3_c1 share the title's left edge and its 1.596 width and sit 0.016 inch
    ''' apart, giving a double underline beneath the title.
    ''' </summary>
    Private Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Page has no data field; the report engine fills it through its page-count summary settings.
    ''' </summary>
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineHeaderOver_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineHeaderUnder_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Name As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private UserID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Code As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The detail's vertical rules at x 1.272, 2.233 and 3.989 match header rules Line4_c1 to
    ''' Line6_c1, so column borders run unbroken from heading to rows; moving a column means moving
    ''' both sets.
    ''' </summary>
    Private Line10_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineDetailUnder_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Grey band behind the column headings, spanning 0.713 to 0.949 inch and ending at the
    ''' header's bottom rule.
    ''' </summary>
    Private WithEvents Shape1_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label2_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' OpeGengo sits over the left 0.27 inch of this box, so the era and the formatted date share
    ''' one column under the 操作日時 heading.
    ''' </summary>
    Private WithEvents OpeDateTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents OpeNaiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Both group headers repeat on every page and stay with their first detail row, so a continued
    ''' group keeps its heading.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Both group footers have zero height, so closing a group adds no space to the page.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape2_b1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents OpeMasterShurui As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' GroupHeader2 holds no text: it prints a 0.08-inch shaded strip between rules to mark the
    ''' start of each DataNo group.
    ''' </summary>
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LineGroupHeader1Over_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape2_b2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents LineGroupHeader2Over_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents OpeGengo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' This is only valid from ReportStart to ReportEnd.
    ''' </summary>
    Dim reportData As Data.ZaiSpDenshiChoboResultData

    '初期化
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSpDenshiChoboHistoryMasterOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.OpeDateTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.OpeGengo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Name = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.UserID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Code = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineDetailUnder_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.OpeNaiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape1_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblTitle_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineHeaderUnder_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LineHeaderOver_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape2_b1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.OpeMasterShurui = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineGroupHeader1Over_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape2_b2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line7_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineGroupHeader2Over_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.OpeDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpeGengo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpeNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpeMasterShurui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.OpeDateTime, Me.OpeGengo, Me.Name, Me.UserID, Me.Code, Me.LineDetailUnder_c1, Me.Line11_c1, Me.OpeNaiyo, Me.Line10_c1, Me.Line1_c1})
        Me.Detail.Height = 0.1614173!
        Me.Detail.Name = "Detail"
        '
        'OpeDateTime
        '
        Me.OpeDateTime.CanGrow = False
        Me.OpeDateTime.Height = 0.1570866!
        Me.OpeDateTime.Left = 0.007086615!
        Me.OpeDateTime.Name = "OpeDateTime"
        Me.OpeDateTime.OutputFormat = resources.GetString("OpeDateTime.OutputFormat")
        Me.OpeDateTime.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: center; vertical-align: mi" &
    "ddle; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.OpeDateTime.Text = "　　21.12.31 23:59:59"
        Me.OpeDateTime.Top = 0.0!
        Me.OpeDateTime.Width = 1.265354!
        '
        'OpeGengo
        '
        Me.OpeGengo.CanGrow = False
        Me.OpeGengo.Height = 0.1570866!
        Me.OpeGengo.Left = 0.0!
        Me.OpeGengo.Name = "OpeGengo"
        Me.OpeGengo.OutputFormat = resources.GetString("OpeGengo.OutputFormat")
        Me.OpeGengo.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 128; ddo-wrap-mode: nowrap"
        Me.OpeGengo.Text = "令和"
        Me.OpeGengo.Top = 0.0!
        Me.OpeGengo.Width = 0.272441!
        '
        'Name
        '
        Me.Name.CanGrow = False
        Me.Name.Height = 0.157!
        Me.Name.Left = 2.809449!
        Me.Name.Name = "Name"
        Me.Name.Style = "font-size: 8.25pt; text-align: left"
        Me.Name.Text = "ＸＸＸＸＸＸＸＸｘｘ"
        Me.Name.Top = 0.0!
        Me.Name.Width = 1.179123!
        '
        'UserID
        '
        Me.UserID.CanGrow = False
        Me.UserID.Height = 0.157!
        Me.UserID.Left = 3.988583!
        Me.UserID.Name = "UserID"
        Me.UserID.Style = "font-size: 8.25pt; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.UserID.Text = "XXXXX"
        Me.UserID.Top = 0.0003936999!
        Me.UserID.Width = 2.999607!
        '
        'Code
        '
        Me.Code.CanGrow = False
        Me.Code.Height = 0.1574803!
        Me.Code.Left = 2.247627!
        Me.Code.Name = "Code"
        Me.Code.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.Code.Text = "XXXX-xxxx"
        Me.Code.Top = 0.0!
        Me.Code.Width = 0.5460741!
        '
        'LineDetailUnder_c1
        '
        Me.LineDetailUnder_c1.Height = 0.0!
        Me.LineDetailUnder_c1.Left = 0.0!
        Me.LineDetailUnder_c1.LineWeight = 1.0!
        Me.LineDetailUnder_c1.Name = "LineDetailUnder_c1"
        Me.LineDetailUnder_c1.Top = 0.1574803!
        Me.LineDetailUnder_c1.Width = 6.988189!
        Me.LineDetailUnder_c1.X1 = 0.0!
        Me.LineDetailUnder_c1.X2 = 6.988189!
        Me.LineDetailUnder_c1.Y1 = 0.1574803!
        Me.LineDetailUnder_c1.Y2 = 0.1574803!
        '
        'Line11_c1
        '
        Me.Line11_c1.AnchorBottom = True
        Me.Line11_c1.Height = 0.1574803!
        Me.Line11_c1.Left = 3.988583!
        Me.Line11_c1.LineWeight = 1.0!
        Me.Line11_c1.Name = "Line11_c1"
        Me.Line11_c1.Top = 0.0!
        Me.Line11_c1.Width = 0.0!
        Me.Line11_c1.X1 = 3.988583!
        Me.Line11_c1.X2 = 3.988583!
        Me.Line11_c1.Y1 = 0.0!
        Me.Line11_c1.Y2 = 0.1574803!
        '
        'OpeNaiyo
        '
        Me.OpeNaiyo.CanGrow = False
        Me.OpeNaiyo.Height = 0.157!
        Me.OpeNaiyo.Left = 1.272431!
        Me.OpeNaiyo.Name = "OpeNaiyo"
        Me.OpeNaiyo.Style = "font-size: 8.25pt; text-align: left"
        Me.OpeNaiyo.Text = "ＸＸＸＸＸＸＸＸ"
        Me.OpeNaiyo.Top = 0.0!
        Me.OpeNaiyo.Width = 0.9606251!
        '
        'Line10_c1
        '
        Me.Line10_c1.AnchorBottom = True
        Me.Line10_c1.Height = 0.1574803!
        Me.Line10_c1.Left = 2.233061!
        Me.Line10_c1.LineWeight = 1.0!
        Me.Line10_c1.Name = "Line10_c1"
        Me.Line10_c1.Top = 0.0!
        Me.Line10_c1.Width = 0.0!
        Me.Line10_c1.X1 = 2.233061!
        Me.Line10_c1.X2 = 2.233061!
        Me.Line10_c1.Y1 = 0.0!
        Me.Line10_c1.Y2 = 0.1574803!
        '
        'Line1_c1
        '
        Me.Line1_c1.AnchorBottom = True
        Me.Line1_c1.Height = 0.1574803!
        Me.Line1_c1.Left = 1.272441!
        Me.Line1_c1.LineWeight = 1.0!
        Me.Line1_c1.Name = "Line1_c1"
        Me.Line1_c1.Top = 0.0!
        Me.Line1_c1.Width = 0.0!
        Me.Line1_c1.X1 = 1.272441!
        Me.Line1_c1.X2 = 1.272441!
        Me.Line1_c1.Y1 = 0.0!
        Me.Line1_c1.Y2 = 0.1574803!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1_b3, Me.lblTitle_c1, Me.KomonsakiID, Me.KomonsakiName, Me.lblVersion_1_0_8, Me.Line2_c1, Me.Line3_c1, Me.lblPage, Me.Page, Me.LineHeaderUnder_c1, Me.Label2_c3, Me.Label3_c3, Me.Label4_c3, Me.Label5_c3, Me.Label6_c3, Me.LineHeaderOver_c1, Me.Line4_c1, Me.Line5_c1, Me.Line6_c1})
        Me.PageHeader.Height = 0.9496063!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape1_b3
        '
        Me.Shape1_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1_b3.Height = 0.2354331!
        Me.Shape1_b3.Left = 0.0!
        Me.Shape1_b3.LineColor = System.Drawing.Color.White
        Me.Shape1_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1_b3.LineWeight = 0.0!
        Me.Shape1_b3.Name = "Shape1_b3"
        Me.Shape1_b3.RoundingRadius = 0.0!
        Me.Shape1_b3.Top = 0.7133859!
        Me.Shape1_b3.Width = 6.988!
        '
        'lblTitle_c1
        '
        Me.lblTitle_c1.Height = 0.2889764!
        Me.lblTitle_c1.HyperLink = Nothing
        Me.lblTitle_c1.Left = 2.643307!
        Me.lblTitle_c1.Name = "lblTitle_c1"
        Me.lblTitle_c1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: justify; text-justify: distribute-all-line" &
    "s; vertical-align: top"
        Me.lblTitle_c1.Text = "マスタ履歴"
        Me.lblTitle_c1.Top = 0.03267717!
        Me.lblTitle_c1.Width = 1.596063!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 0.4933071!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5492126!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.4933071!
        Me.KomonsakiName.Width = 3.542077!
        '
        'lblVersion_1_0_8
        '
        Me.lblVersion_1_0_8.Height = 0.2!
        Me.lblVersion_1_0_8.HyperLink = Nothing
        Me.lblVersion_1_0_8.Left = 0.0!
        Me.lblVersion_1_0_8.Name = "lblVersion_1_0_8"
        Me.lblVersion_1_0_8.Style = ""
        Me.lblVersion_1_0_8.Text = "Label"
        Me.lblVersion_1_0_8.Top = 0.0!
        Me.lblVersion_1_0_8.Visible = False
        Me.lblVersion_1_0_8.Width = 0.2!
        '
        'Line2_c1
        '
        Me.Line2_c1.Height = 0.0!
        Me.Line2_c1.Left = 2.643307!
        Me.Line2_c1.LineWeight = 1.0!
        Me.Line2_c1.Name = "Line2_c1"
        Me.Line2_c1.Top = 0.292126!
        Me.Line2_c1.Width = 1.596063!
        Me.Line2_c1.X1 = 2.643307!
        Me.Line2_c1.X2 = 4.23937!
        Me.Line2_c1.Y1 = 0.292126!
        Me.Line2_c1.Y2 = 0.292126!
        '
        'Line3_c1
        '
        Me.Line3_c1.Height = 0.0!
        Me.Line3_c1.Left = 2.643307!
        Me.Line3_c1.LineWeight = 1.0!
        Me.Line3_c1.Name = "Line3_c1"
        Me.Line3_c1.Top = 0.308504!
        Me.Line3_c1.Width = 1.596063!
        Me.Line3_c1.X1 = 2.643307!
        Me.Line3_c1.X2 = 4.23937!
        Me.Line3_c1.Y1 = 0.308504!
        Me.Line3_c1.Y2 = 0.308504!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1771653!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 6.771654!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.5129922!
        Me.lblPage.Width = 0.1771653!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1771653!
        Me.Page.Left = 6.377953!
        Me.Page.Name = "Page"
        Me.Page.OutputFormat = resources.GetString("Page.OutputFormat")
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.5129922!
        Me.Page.Width = 0.4133854!
        '
        'LineHeaderUnder_c1
        '
        Me.LineHeaderUnder_c1.Height = 0.0!
        Me.LineHeaderUnder_c1.Left = 0.0!
        Me.LineHeaderUnder_c1.LineWeight = 1.0!
        Me.LineHeaderUnder_c1.Name = "LineHeaderUnder_c1"
        Me.LineHeaderUnder_c1.Top = 0.9488189!
        Me.LineHeaderUnder_c1.Width = 6.988189!
        Me.LineHeaderUnder_c1.X1 = 0.0!
        Me.LineHeaderUnder_c1.X2 = 6.988189!
        Me.LineHeaderUnder_c1.Y1 = 0.9488189!
        Me.LineHeaderUnder_c1.Y2 = 0.9488189!
        '
        'Label2_c3
        '
        Me.Label2_c3.Height = 0.1968504!
        Me.Label2_c3.HyperLink = Nothing
        Me.Label2_c3.Left = 0.00708662!
        Me.Label2_c3.Name = "Label2_c3"
        Me.Label2_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label2_c3.Text = "操作日時"
        Me.Label2_c3.Top = 0.7322835!
        Me.Label2_c3.Width = 1.265354!
        '
        'Label3_c3
        '
        Me.Label3_c3.Height = 0.1968504!
        Me.Label3_c3.HyperLink = Nothing
        Me.Label3_c3.Left = 1.272441!
        Me.Label3_c3.Name = "Label3_c3"
        Me.Label3_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label3_c3.Text = "操作内容"
        Me.Label3_c3.Top = 0.7322835!
        Me.Label3_c3.Width = 0.9503937!
        '
        'Label4_c3
        '
        Me.Label4_c3.Height = 0.1968504!
        Me.Label4_c3.HyperLink = Nothing
        Me.Label4_c3.Left = 2.720866!
        Me.Label4_c3.Name = "Label4_c3"
        Me.Label4_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label4_c3.Text = "名　称"
        Me.Label4_c3.Top = 0.7322835!
        Me.Label4_c3.Width = 1.132284!
        '
        'Label5_c3
        '
        Me.Label5_c3.Height = 0.1968504!
        Me.Label5_c3.HyperLink = Nothing
        Me.Label5_c3.Left = 2.247638!
        Me.Label5_c3.Name = "Label5_c3"
        Me.Label5_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label5_c3.Text = "ｺｰﾄﾞ"
        Me.Label5_c3.Top = 0.7322835!
        Me.Label5_c3.Width = 0.2889763!
        '
        'Label6_c3
        '
        Me.Label6_c3.Height = 0.1968504!
        Me.Label6_c3.HyperLink = Nothing
        Me.Label6_c3.Left = 4.758268!
        Me.Label6_c3.Name = "Label6_c3"
        Me.Label6_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label6_c3.Text = "操　作　者"
        Me.Label6_c3.Top = 0.7322835!
        Me.Label6_c3.Width = 1.55748!
        '
        'LineHeaderOver_c1
        '
        Me.LineHeaderOver_c1.Height = 0.0!
        Me.LineHeaderOver_c1.Left = 0.0!
        Me.LineHeaderOver_c1.LineWeight = 2.0!
        Me.LineHeaderOver_c1.Name = "LineHeaderOver_c1"
        Me.LineHeaderOver_c1.Top = 0.7125984!
        Me.LineHeaderOver_c1.Width = 6.988189!
        Me.LineHeaderOver_c1.X1 = 0.0!
        Me.LineHeaderOver_c1.X2 = 6.988189!
        Me.LineHeaderOver_c1.Y1 = 0.7125984!
        Me.LineHeaderOver_c1.Y2 = 0.7125984!
        '
        'Line4_c1
        '
        Me.Line4_c1.AnchorBottom = True
        Me.Line4_c1.Height = 0.2354331!
        Me.Line4_c1.Left = 1.272441!
        Me.Line4_c1.LineWeight = 1.0!
        Me.Line4_c1.Name = "Line4_c1"
        Me.Line4_c1.Top = 0.7125984!
        Me.Line4_c1.Width = 0.0!
        Me.Line4_c1.X1 = 1.272441!
        Me.Line4_c1.X2 = 1.272441!
        Me.Line4_c1.Y1 = 0.7125984!
        Me.Line4_c1.Y2 = 0.9480315!
        '
        'Line5_c1
        '
        Me.Line5_c1.AnchorBottom = True
        Me.Line5_c1.Height = 0.2354331!
        Me.Line5_c1.Left = 2.233071!
        Me.Line5_c1.LineWeight = 1.0!
        Me.Line5_c1.Name = "Line5_c1"
        Me.Line5_c1.Top = 0.7125984!
        Me.Line5_c1.Width = 0.0!
        Me.Line5_c1.X1 = 2.233071!
        Me.Line5_c1.X2 = 2.233071!
        Me.Line5_c1.Y1 = 0.7125984!
        Me.Line5_c1.Y2 = 0.9480315!
        '
        'Line6_c1
        '
        Me.Line6_c1.AnchorBottom = True
        Me.Line6_c1.Height = 0.2354334!
        Me.Line6_c1.Left = 3.988583!
        Me.Line6_c1.LineWeight = 1.0!
        Me.Line6_c1.Name = "Line6_c1"
        Me.Line6_c1.Top = 0.7125984!
        Me.Line6_c1.Width = 0.0!
        Me.Line6_c1.X1 = 3.988583!
        Me.Line6_c1.X2 = 3.988583!
        Me.Line6_c1.Y1 = 0.7125984!
        Me.Line6_c1.Y2 = 0.9480318!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2007874!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2_b1, Me.OpeMasterShurui, Me.LineGroupHeader1Over_c1})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.1574803!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.All
        '
        'Shape2_b1
        '
        Me.Shape2_b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Shape2_b1.Height = 0.1574803!
        Me.Shape2_b1.Left = 0.0!
        Me.Shape2_b1.LineColor = System.Drawing.Color.White
        Me.Shape2_b1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape2_b1.LineWeight = 0.0!
        Me.Shape2_b1.Name = "Shape2_b1"
        Me.Shape2_b1.RoundingRadius = 0.0!
        Me.Shape2_b1.Top = 0.0!
        Me.Shape2_b1.Width = 6.988189!
        '
        'OpeMasterShurui
        '
        Me.OpeMasterShurui.CanGrow = False
        Me.OpeMasterShurui.Height = 0.1574803!
        Me.OpeMasterShurui.Left = 0.007086615!
        Me.OpeMasterShurui.Name = "OpeMasterShurui"
        Me.OpeMasterShurui.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.OpeMasterShurui.Text = "勘定科目"
        Me.OpeMasterShurui.Top = 0.007874017!
        Me.OpeMasterShurui.Width = 0.5503938!
        '
        'LineGroupHeader1Over_c1
        '
        Me.LineGroupHeader1Over_c1.Height = 0.0!
        Me.LineGroupHeader1Over_c1.Left = 0.0!
        Me.LineGroupHeader1Over_c1.LineWeight = 1.0!
        Me.LineGroupHeader1Over_c1.Name = "LineGroupHeader1Over_c1"
        Me.LineGroupHeader1Over_c1.Top = 0.0!
        Me.LineGroupHeader1Over_c1.Width = 6.988189!
        Me.LineGroupHeader1Over_c1.X1 = 0.0!
        Me.LineGroupHeader1Over_c1.X2 = 6.988189!
        Me.LineGroupHeader1Over_c1.Y1 = 0.0!
        Me.LineGroupHeader1Over_c1.Y2 = 0.0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2_b2, Me.Line7_c1, Me.LineGroupHeader2Over_c1})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader2.Height = 0.08267716!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.All
        '
        'Shape2_b2
        '
        Me.Shape2_b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Shape2_b2.Height = 0.07874016!
        Me.Shape2_b2.Left = 0.0!
        Me.Shape2_b2.LineColor = System.Drawing.Color.White
        Me.Shape2_b2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape2_b2.LineWeight = 0.0!
        Me.Shape2_b2.Name = "Shape2_b2"
        Me.Shape2_b2.RoundingRadius = 0.0!
        Me.Shape2_b2.Top = 0.0!
        Me.Shape2_b2.Width = 6.988189!
        '
        'Line7_c1
        '
        Me.Line7_c1.Height = 0.0!
        Me.Line7_c1.Left = 0.0!
        Me.Line7_c1.LineWeight = 1.0!
        Me.Line7_c1.Name = "Line7_c1"
        Me.Line7_c1.Top = 0.07874016!
        Me.Line7_c1.Width = 6.988189!
        Me.Line7_c1.X1 = 0.0!
        Me.Line7_c1.X2 = 6.988189!
        Me.Line7_c1.Y1 = 0.07874016!
        Me.Line7_c1.Y2 = 0.07874016!
        '
        'LineGroupHeader2Over_c1
        '
        Me.LineGroupHeader2Over_c1.Height = 0.0!
        Me.LineGroupHeader2Over_c1.Left = 0.0!
        Me.LineGroupHeader2Over_c1.LineWeight = 1.0!
        Me.LineGroupHeader2Over_c1.Name = "LineGroupHeader2Over_c1"
        Me.LineGroupHeader2Over_c1.Top = 0.0!
        Me.LineGroupHeader2Over_c1.Width = 6.988189!
        Me.LineGroupHeader2Over_c1.X1 = 0.0!
        Me.LineGroupHeader2Over_c1.X2 = 6.988189!
        Me.LineGroupHeader2Over_c1.Y1 = 0.0!
        Me.LineGroupHeader2Over_c1.Y2 = 0.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'ZaiSpDenshiChoboHistoryMasterOutputEdit
        '
        Me.MasterReport = False
        Me.Category = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Category.ReportEdit
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt" &
            "; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.OpeDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpeGengo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpeNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpeMasterShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Only builds the layout; data binding waits for the ReportStart and DataInitialize events
    ''' that the Handles clauses hook up.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' OutputInfo.Customize must already hold a ZaiSpDenshiChoboResultData before the report runs.
    ''' </summary>
    Private Sub ZaiSpDenshiChoboHistoryMasterOutputEdit_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        '顧問先情報
        reportData = OutputInfo.Customize
        ' The data source is set here because DataInitialize, which binds the fields, runs after
        ' ReportStart.
        Me.DataSource = reportData.historyMasterOutData.C_ZaiSpHistoryMasterOut
        ' The client fields come from UserContext rather than the data rows, so every page header
        ' shows the same client.
        KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = UserContext.Komonsaki.Name

    End Sub

    ''' <summary>
    ''' Groups break whenever the key changes between consecutive rows, so rows must arrive sorted
    ''' by OpeMasterShurui and then DataNo, or one type prints as several groups.
    ''' </summary>
    Private Sub ZaiSpDenshiChoboHistoryMasterOutputEdit_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
        Me.GroupHeader1.DataField = "OpeMasterShurui"
        Me.GroupHeader2.DataField = "DataNo"
        Me.OpeMasterShurui.DataField = "OpeMasterShurui"
        Me.OpeGengo.DataField = "OpeGengo"
        ' The column is "OpeDate", not "OpeDateTime"; every name here must match a column of
        ' C_ZaiSpHistoryMasterOut.
        Me.OpeDateTime.DataField = "OpeDate"
        Me.OpeNaiyo.DataField = "OpeNaiyo"
        Me.Code.DataField = "Code"
        Me.Name.DataField = "Name"
        Me.UserID.DataField = "UserID"
    End Sub

    Private Sub ZaiSpDenshiChoboHistoryMasterOutputEdit_ReportEnd(sender As Object, e As System.EventArgs) Handles Me.ReportEnd
        ' Dropping the reference lets the result data be freed once the report is done.
        reportData = Nothing
    End Sub

End Class
