' Prints a list of departments and their business categories as an A4 portrait section report. The
' constructor builds the fixed layout. ReportStart takes the result data from OutputInfo.Customize
' and binds its C_ZaiBumonJigyoKbnOutput table as the data source, and DataInitialize ties the
' five detail text boxes to that table's columns. The Detail section then prints one line per row.
' PageHeader_Format stamps the client ID and name from UserContext on each page, while the Page
' box counts pages.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ms.Data

<ClassVersion("1.8.60")> _
Public Class ZaiMsBumonJigyoKbnOutputEdit
    Inherits ZaiFwAREditBase

    ' テンプレートレポートエディタ部の初期化。変更不可。

#Region "テンプレートレポートエディタ部の初期化"

    ''' <summary>
    ''' Layout totals: 7.0 in print width plus 0.703 in and 0.5 in margins is 8.203 in, within
    ''' the 8.268 in A4 width.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiMsBumonJigyoKbnOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblVersion_1_0_15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblBumonCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBumonMeisho = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBumonKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoShurui = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.BumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KyotsuhiBumon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.JigyoShurui = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblVersion_1_0_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBumonMeisho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBumonKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoShurui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyotsuhiBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JigyoShurui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BumonCode, Me.BumonName, Me.KyotsuhiBumon, Me.Furigana, Me.JigyoShurui})
        Me.Detail.Height = 0.2076389!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVersion_1_0_15, Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.Line, Me.lblBumonCode, Me.lblBumonMeisho, Me.lblBumonKubun, Me.lblJigyoShurui, Me.Line2, Me.Line3, Me.lblFurigana})
        Me.PageHeader.Height = 1.377778!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblVersion_1_0_15
        '
        Me.lblVersion_1_0_15.Height = 0.2!
        Me.lblVersion_1_0_15.HyperLink = Nothing
        Me.lblVersion_1_0_15.Left = 0!
        Me.lblVersion_1_0_15.Name = "lblVersion_1_0_15"
        Me.lblVersion_1_0_15.Style = ""
        Me.lblVersion_1_0_15.Text = "Label"
        Me.lblVersion_1_0_15.Top = 0!
        Me.lblVersion_1_0_15.Visible = False
        Me.lblVersion_1_0_15.Width = 0.2!
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.65!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "部 門 別 事 業 区 分 一 覧 表"
        Me.lblTitle1.Top = 0.1745817!
        Me.lblTitle1.Width = 3.7!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" & 
            "; ddo-char-set: 1"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 0.7726375!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.7726375!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.535429!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.8120077!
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
        Me.lblPage.Top = 0.8120077!
        Me.lblPage.Width = 0.1574803!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.9694882!
        Me.Line1.Width = 7.0!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.0!
        Me.Line1.Y1 = 0.9694882!
        Me.Line1.Y2 = 0.9694882!
        '
        'Line
        '
        Me.Line.Height = 0!
        Me.Line.Left = 0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.323818!
        Me.Line.Width = 7.0!
        Me.Line.X1 = 0!
        Me.Line.X2 = 7.0!
        Me.Line.Y1 = 1.323818!
        Me.Line.Y2 = 1.323818!
        '
        'lblBumonCode
        '
        Me.lblBumonCode.Height = 0.1968504!
        Me.lblBumonCode.HyperLink = Nothing
        Me.lblBumonCode.Left = 0.6848425!
        Me.lblBumonCode.Name = "lblBumonCode"
        Me.lblBumonCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblBumonCode.Text = "部門ｺｰﾄﾞ"
        Me.lblBumonCode.Top = 1.046654!
        Me.lblBumonCode.Width = 0.5905513!
        '
        'lblBumonMeisho
        '
        Me.lblBumonMeisho.Height = 0.1968504!
        Me.lblBumonMeisho.HyperLink = Nothing
        Me.lblBumonMeisho.Left = 1.728051!
        Me.lblBumonMeisho.Name = "lblBumonMeisho"
        Me.lblBumonMeisho.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblBumonMeisho.Text = "部 門 名 称"
        Me.lblBumonMeisho.Top = 1.048229!
        Me.lblBumonMeisho.Width = 0.8267722!
        '
        'lblBumonKubun
        '
        Me.lblBumonKubun.Height = 0.1968504!
        Me.lblBumonKubun.HyperLink = Nothing
        Me.lblBumonKubun.Left = 4.449807!
        Me.lblBumonKubun.Name = "lblBumonKubun"
        Me.lblBumonKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblBumonKubun.Text = "部門区分"
        Me.lblBumonKubun.Top = 1.046654!
        Me.lblBumonKubun.Width = 0.586614!
        '
        'lblJigyoShurui
        '
        Me.lblJigyoShurui.Height = 0.1968504!
        Me.lblJigyoShurui.HyperLink = Nothing
        Me.lblJigyoShurui.Left = 5.6875!
        Me.lblJigyoShurui.Name = "lblJigyoShurui"
        Me.lblJigyoShurui.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblJigyoShurui.Text = "事業種類"
        Me.lblJigyoShurui.Top = 1.046654!
        Me.lblJigyoShurui.Width = 0.5998096!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 1.588188!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5167323!
        Me.Line2.Width = 3.823623!
        Me.Line2.X1 = 1.588188!
        Me.Line2.X2 = 5.411811!
        Me.Line2.Y1 = 0.5167323!
        Me.Line2.Y2 = 0.5167323!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 1.587!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.555!
        Me.Line3.Width = 3.823622!
        Me.Line3.X1 = 1.587!
        Me.Line3.X2 = 5.410622!
        Me.Line3.Y1 = 0.555!
        Me.Line3.Y2 = 0.555!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.1968504!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 3.419883!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.048229!
        Me.lblFurigana.Width = 0.393701!
        '
        'BumonCode
        '
        Me.BumonCode.CanGrow = False
        Me.BumonCode.Height = 0.2047244!
        Me.BumonCode.Left = 0.7872048!
        Me.BumonCode.Name = "BumonCode"
        Me.BumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middl" & 
            "e; ddo-char-set: 1"
        Me.BumonCode.Text = "XXXX"
        Me.BumonCode.Top = 0!
        Me.BumonCode.Width = 0.3070866!
        '
        'BumonName
        '
        Me.BumonName.CanGrow = False
        Me.BumonName.Height = 0.2047244!
        Me.BumonName.Left = 1.44065!
        Me.BumonName.Name = "BumonName"
        Me.BumonName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName.Text = "ＸＸＸＸＸＸＸＸＸＸ"
        Me.BumonName.Top = 0!
        Me.BumonName.Width = 1.495325!
        '
        'KyotsuhiBumon
        '
        Me.KyotsuhiBumon.CanGrow = False
        Me.KyotsuhiBumon.Height = 0.2047244!
        Me.KyotsuhiBumon.Left = 4.375!
        Me.KyotsuhiBumon.Name = "KyotsuhiBumon"
        Me.KyotsuhiBumon.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KyotsuhiBumon.Text = "ＸＸＸＸＸ"
        Me.KyotsuhiBumon.Top = 0!
        Me.KyotsuhiBumon.Width = 0.75!
        '
        'Furigana
        '
        Me.Furigana.CanGrow = False
        Me.Furigana.Height = 0.2047244!
        Me.Furigana.Left = 3.260434!
        Me.Furigana.Name = "Furigana"
        Me.Furigana.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Furigana.Text = "XXXXXXXXXX"
        Me.Furigana.Top = -2.05331E-08!
        Me.Furigana.Width = 0.7125986!
        '
        'JigyoShurui
        '
        Me.JigyoShurui.CanGrow = False
        Me.JigyoShurui.Height = 0.2047244!
        Me.JigyoShurui.Left = 5.509999!
        Me.JigyoShurui.Name = "JigyoShurui"
        Me.JigyoShurui.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.JigyoShurui.Text = "XXXXXXXXXXXXXXX"
        Me.JigyoShurui.Top = 0!
        Me.JigyoShurui.Width = 1.052066!
        '
        'ZaiMsBumonJigyoKbnOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = CType(0.6!, Single)
        Me.PageSettings.Margins.Left = CType(0.7034722!, Single)
        Me.PageSettings.Margins.Right = CType(0.5!, Single)
        Me.PageSettings.Margins.Top = CType(0.6!, Single)
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = CType(11.69306!, Single)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = CType(8.268056!, Single)
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold" &
            "; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-si" &
                    "ze-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold" &
                    "; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBumonMeisho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBumonKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyotsuhiBumon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JigyoShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' These names must match the columns of the table bound in ReportStart.
    ''' </summary>
    Private Sub ZaiMsBumonJigyoKbnOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Only the detail boxes are data-bound; the header boxes get their values in code or keep
        ' fixed text.
        BumonCode.DataField = "BumonCode"
        BumonName.DataField = "BumonName"
        Furigana.DataField = "Furigana"
        KyotsuhiBumon.DataField = "KyotsuhiBumon"
        JigyoShurui.DataField = "JigyoShurui"
    End Sub

    ''' <summary>
    ''' Runs once before any rows are read. CType throws InvalidCastException if
    ''' OutputInfo.Customize is of another type; if it is Nothing, the next line fails on
    ''' customInfo.
    ''' </summary>
    Private Sub ZaiMsBumonJigyoKbnOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.customInfo = CType(Me.OutputInfo.Customize, ZaiMsBumonJigyoKbnOutputResultData)
        ' customInfo is assigned here and read nowhere else in the class, so the data source is
        ' the only thing taken from it.
        Me.DataSource = Me.customInfo.BumonJigyoKbnOutputDs.C_ZaiBumonJigyoKbnOutput

        ' A running page count over the whole report makes this box show the current page
        ' number next to 頁.
        Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
    End Sub

    ' テンプレート部の変数定義。ユーザーによる直接の変更は不可。
    Private customInfo As ZaiMsBumonJigyoKbnOutputResultData


    ' テンプレート部のコントロール定義。
    ' ユーザーによる直接の変更は不可。

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

#Region "テンプレートPageHeader部の初期化"
    ''' <summary>
    ''' Runs on every page, so the client ID and name come from the user context rather than the
    ''' dataset rows.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' These values replace the design-time placeholders, and with CanGrow off, a long name
        ' cannot make the 0.197 in box taller.
        Me.KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
        Me.KomonsakiName.Value = Me.UserContext.Komonsaki.Name
    End Sub

#End Region

    ''' <summary>
    ''' Detail is 0.208 in high, just above the 0.205 in row boxes, none of which can grow, so each
    ''' row keeps that height.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' This label is hidden and never assigned in code, so it never prints.
    ''' </summary>
    Private lblVersion_1_0_15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Placed at 6.535 in with a width of 0.236 in, the number ends at 6.772 in, where lblPage
    ''' begins, so it sits right against 頁.
    ''' </summary>
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line1 at 0.969 in and Line at 1.324 in frame the column headings at about 1.047 in, and both
    ''' run the full 7.0 in print width.
    ''' </summary>
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblBumonCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblBumonMeisho As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblBumonKubun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoShurui As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line2 at 0.517 in and Line3 at 0.555 in form a double rule under the title, whose bottom is
    ''' at 0.175 + 0.344 = 0.518 in.
    ''' </summary>
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
    Private BumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KyotsuhiBumon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Furigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private JigyoShurui As GrapeCity.ActiveReports.SectionReportModel.TextBox

End Class
