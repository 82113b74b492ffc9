Imports GrapeCity.ActiveReports
Partial Public Class ZaiGtKanjoshikiShisanhyoOutputEditSubL
    Inherits Global.Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private lblVersion_1_0_6 As GrapeCity.ActiveReports.SectionReportModel.Label


    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtKanjoshikiShisanhyoOutputEditSubL))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblVersion_1_0_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport, Me.lblVersion_1_0_6})
        Me.Detail.Height = 0.5!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.5!
        Me.SubReport.Left = 0.0!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiGtKanjoshikiShisanhyoOutputEditSub"
        Me.SubReport.Top = 0.0!
        Me.SubReport.Width = 7.547!
        '
        'lblVersion_1_0_6
        '
        Me.lblVersion_1_0_6.Height = 0.15!
        Me.lblVersion_1_0_6.HyperLink = Nothing
        Me.lblVersion_1_0_6.Left = 0.0!
        Me.lblVersion_1_0_6.Name = "lblVersion_1_0_6"
        Me.lblVersion_1_0_6.Style = ""
        Me.lblVersion_1_0_6.Text = "Label"
        Me.lblVersion_1_0_6.Top = 0.0!
        Me.lblVersion_1_0_6.Visible = False
        Me.lblVersion_1_0_6.Width = 0.2!
        '
        'ZaiGtKanjoshikiShisanhyoOutputEditSubL
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.552!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inheri" & _
                    "t; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
