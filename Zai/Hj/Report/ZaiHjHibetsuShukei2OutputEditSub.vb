' Lays out one landscape A3 page with no margins, splitting its detail section into six columns
' that each hold one subreport. ReportStart stores the custom result data from OutputInfo, so it
' must run before Detail.Format reads that field. Each detail format then builds a fresh
' ZaiHjHibetsuShukei2OutputEditSub2, gives it this report's user context and the stored data, and
' plugs it into the subreport control.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports
Imports System.ComponentModel
Imports DDCssLib
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Public Class ZaiHjHibetsuShukei2OutputEditSub
    Inherits ZaiFwAREditBase

    ''' <summary>
    ''' Set in ReportStart, which runs before any Detail.Format that passes it on.
    ''' </summary>
    Private m_CustomInfo As ZaiHjHibetsuShukeiOutputResultData

    Public Sub New()
        InitializeComponent()
        ' 今期サブレポートを呼び出すための設定
        Category = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Category.THISTERM
    End Sub

    ''' <summary>
    ''' レポートスタート
    ''' </summary>
    ''' <param name="sender">レポートエンジン</param>
    ''' <param name="e">イベントソース</param>
    Private Sub ZaiHjHibetsuShukei2OutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Try
            ' DirectCast throws InvalidCastException if Customize holds another type, while
            ' Nothing passes through and is handed to the nested report as is.
            m_CustomInfo = DirectCast(OutputInfo.Customize, ZaiHjHibetsuShukeiOutputResultData)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 明細 Format
    ''' </summary>
    ''' <param name="sender">レポートエンジン</param>
    ''' <param name="e">イベントソース</param>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Try
            ' A new nested report is built on every detail format, so no column reuses the
            ' previous instance.
            Dim report As New ZaiHjHibetsuShukei2OutputEditSub2

            ' The nested report gets this report's user context and custom data, so it works from
            ' the same inputs as this report.
            report.UserContext = UserContext
            report.OutputInfo.Customize = m_CustomInfo
            report.Script = ""

            '帳票の排出
            SubReport.Report = report
        Catch ex As Exception
            Throw
        End Try
    End Sub

#Region "ARレポートデザイナで生成された定義"
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblVersion_1_0_0 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Width 2.4 inches times the six detail columns gives 14.4, close to PrintWidth 14.39583
    ''' with zero column spacing, so change both together.
    ''' </summary>
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiHjHibetsuShukei2OutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblVersion_1_0_0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnCount = 6
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport})
        Me.Detail.Height = 0.2291667!
        Me.Detail.Name = "Detail"
        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.Before
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVersion_1_0_0})
        Me.PageHeader.Height = 0.2291667!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblVersion_1_0_0
        '
        Me.lblVersion_1_0_0.Height = 0.2!
        Me.lblVersion_1_0_0.HyperLink = Nothing
        Me.lblVersion_1_0_0.Left = 0.0!
        Me.lblVersion_1_0_0.Name = "lblVersion_1_0_0"
        Me.lblVersion_1_0_0.Style = ""
        Me.lblVersion_1_0_0.Text = "Label1"
        Me.lblVersion_1_0_0.Top = 0.0!
        Me.lblVersion_1_0_0.Visible = False
        Me.lblVersion_1_0_0.Width = 0.2!
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.203!
        Me.SubReport.Left = 0.0!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiHjHibetsuShukei2OutputEditSub2"
        Me.SubReport.Top = 0.0!
        Me.SubReport.Width = 2.4!
        '
        'ZaiHjHibetsuShukei2OutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 14.39583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weigh" &
        "t: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: in" &
        "herit; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weigh" &
        "t: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
