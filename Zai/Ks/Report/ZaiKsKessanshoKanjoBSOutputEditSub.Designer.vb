Partial Public Class ZaiKsKessanshoKanjoBSOutputEditSub

#Region " ユーザーコードディメンション "

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter

#End Region

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKanjoBSOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblVersion_1_0_5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Genzaibi = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.LineGroup1Over = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.SubReportL = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.SubReportR = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.SubReportU = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.lblChui = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Genzaibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReportL, Me.SubReportR})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName, Me.lblVersion_1_0_5, Me.Line1, Me.Line4, Me.Genzaibi, Me.Title, Me.LineGroup1Over})
        Me.ReportHeader.Height = 0.6756945!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReportU, Me.lblChui})
        Me.ReportFooter.Height = 0.1875!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.1505!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸ５６７８９０"
        Me.KomonsakiName.Top = 0.42!
        Me.KomonsakiName.Width = 3.125!
        '
        'lblVersion_1_0_5
        '
        Me.lblVersion_1_0_5.Height = 0.2!
        Me.lblVersion_1_0_5.HyperLink = Nothing
        Me.lblVersion_1_0_5.Left = 0.0625!
        Me.lblVersion_1_0_5.Name = "lblVersion_1_0_5"
        Me.lblVersion_1_0_5.Style = ""
        Me.lblVersion_1_0_5.Text = "Label"
        Me.lblVersion_1_0_5.Top = 0.0!
        Me.lblVersion_1_0_5.Visible = False
        Me.lblVersion_1_0_5.Width = 0.2!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 2.0305!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.296!
        Me.Line1.Width = 3.132!
        Me.Line1.X1 = 2.0305!
        Me.Line1.X2 = 5.1625!
        Me.Line1.Y1 = 0.296!
        Me.Line1.Y2 = 0.296!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 2.0305!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.326!
        Me.Line4.Width = 3.132!
        Me.Line4.X1 = 2.0305!
        Me.Line4.X2 = 5.1625!
        Me.Line4.Y1 = 0.326!
        Me.Line4.Y2 = 0.326!
        '
        'Genzaibi
        '
        Me.Genzaibi.CanGrow = False
        Me.Genzaibi.Height = 0.197!
        Me.Genzaibi.Left = 4.9375!
        Me.Genzaibi.Name = "Genzaibi"
        Me.Genzaibi.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Genzaibi.Text = "平成20年 3月31日現在"
        Me.Genzaibi.Top = 0.42!
        Me.Genzaibi.Width = 2.0!
        '
        'Title
        '
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 2.0625!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title.Text = "貸　借　対　照　表"
        Me.Title.Top = 0.0!
        Me.Title.Width = 3.063!
        '
        'LineGroup1Over
        '
        Me.LineGroup1Over.Height = 0.0!
        Me.LineGroup1Over.Left = 0.0625!
        Me.LineGroup1Over.LineWeight = 3.0!
        Me.LineGroup1Over.Name = "LineGroup1Over"
        Me.LineGroup1Over.Top = 0.667!
        Me.LineGroup1Over.Width = 6.98!
        Me.LineGroup1Over.X1 = 0.0625!
        Me.LineGroup1Over.X2 = 7.0425!
        Me.LineGroup1Over.Y1 = 0.667!
        Me.LineGroup1Over.Y2 = 0.667!
        '
        'SubReportL
        '
        Me.SubReportL.CloseBorder = False
        Me.SubReportL.Height = 0.25!
        Me.SubReportL.Left = 0.0625!
        Me.SubReportL.Name = "SubReportL"
        Me.SubReportL.Report = Nothing
        Me.SubReportL.ReportName = "ZaiKsKessanshoKanjoBSOutputEditSub2"
        Me.SubReportL.Top = 0.0!
        Me.SubReportL.Width = 3.5!
        '
        'SubReportR
        '
        Me.SubReportR.CloseBorder = False
        Me.SubReportR.Height = 0.25!
        Me.SubReportR.Left = 3.5425!
        Me.SubReportR.Name = "SubReportR"
        Me.SubReportR.Report = Nothing
        Me.SubReportR.ReportName = "ZaiKsKessanshoKanjoBSOutputEditSub2"
        Me.SubReportR.Top = 0.0!
        Me.SubReportR.Width = 3.5!
        '
        'SubReportU
        '
        Me.SubReportU.CloseBorder = False
        Me.SubReportU.Height = 0.188!
        Me.SubReportU.Left = 0.0625!
        Me.SubReportU.Name = "SubReportU"
        Me.SubReportU.Report = Nothing
        Me.SubReportU.ReportName = "ZaiKsKessanshoKanjoBSOutputEditSub3"
        Me.SubReportU.Top = 0.0!
        Me.SubReportU.Width = 6.9!
        '
        'lblChui
        '
        Me.lblChui.Height = 0.188!
        Me.lblChui.HyperLink = Nothing
        Me.lblChui.Left = 0.0!
        Me.lblChui.Name = "lblChui"
        Me.lblChui.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
        Me.lblChui.Text = "(注)"
        Me.lblChui.Top = 0.0!
        Me.lblChui.Width = 3.813!
        '
        'ZaiKsKessanshoKanjoBSOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.07!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" & _
                "ht: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "He" & _
                "ading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14" & _
                "pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Head" & _
                "ing2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" & _
                "ht: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "He" & _
                "ading3", "Normal"))
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Genzaibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region " ユーザーコードディメンション "

    Private WithEvents KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVersion_1_0_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Genzaibi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LineGroup1Over As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents SubReportL As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubReportR As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubReportU As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents lblChui As GrapeCity.ActiveReports.SectionReportModel.Label

#End Region

End Class
