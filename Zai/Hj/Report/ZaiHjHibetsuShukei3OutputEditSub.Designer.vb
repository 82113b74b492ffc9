Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ZaiHjHibetsuShukei3OutputEditSub

	'NOTE: メソッドのパラメータを変更する場合は、 InitializeComponent() のメソッド宣言も変更してください。
	'  パラメータが変更されている場合、デザイナでエラーになります。

#Region "ActiveReports デザイナで生成されたコード"
    '''<summary>
    '''ActiveReports デザイナで必要なメソッドです。
    '''コード エディタを使って変更しないでください。
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiHjHibetsuShukei3OutputEditSub))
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
        Me.Detail.ColumnCount = 4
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
        Me.PageFooter.Height = 0!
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
        Me.SubReport.ReportName = "ZaiHjHibetsuShukei3OutputEditSub2"
        Me.SubReport.Top = 0.0!
        Me.SubReport.Width = 3.6!
        '
        'ZaiHjHibetsuShukei3OutputEditSub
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                        "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit;" & _
                        " font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                        "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblVersion_1_0_0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
#End Region

End Class
