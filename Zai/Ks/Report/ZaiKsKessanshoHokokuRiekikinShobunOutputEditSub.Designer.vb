Partial Public Class ZaiKsKessanshoHokokuRiekikinShobunOutputEditSub
#Region "ActiveReports デザイナー生成コード "

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です
    'ActiveReports デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoHokokuRiekikinShobunOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Kingaku2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineUnderCenter = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineUnderRight = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineItemNameLeft = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemNameKinto = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineUnderCenter2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineUnderRight2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Tani = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemNameLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemNameKinto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Kingaku2, Me.Kingaku1, Me.LineUnderCenter, Me.LineUnderRight, Me.LineItemNameLeft, Me.LineItemName, Me.LineItemNameKinto, Me.LineUnderCenter2, Me.LineUnderRight2})
        Me.Detail.Height = 0.2166667!
        Me.Detail.Name = "Detail"
        '
        'Kingaku2
        '
        Me.Kingaku2.CanGrow = False
        Me.Kingaku2.Height = 0.185!
        Me.Kingaku2.Left = 5.313!
        Me.Kingaku2.MultiLine = False
        Me.Kingaku2.Name = "Kingaku2"
        Me.Kingaku2.OutputFormat = resources.GetString("Kingaku2.OutputFormat")
        Me.Kingaku2.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bot" & _
    "tom; white-space: nowrap; ddo-char-set: 1"
        Me.Kingaku2.Text = "9,999,999,999,999"
        Me.Kingaku2.Top = 0!
        Me.Kingaku2.Width = 1.625!
        '
        'Kingaku1
        '
        Me.Kingaku1.CanGrow = False
        Me.Kingaku1.Height = 0.185!
        Me.Kingaku1.Left = 3.5625!
        Me.Kingaku1.MultiLine = False
        Me.Kingaku1.Name = "Kingaku1"
        Me.Kingaku1.OutputFormat = resources.GetString("Kingaku1.OutputFormat")
        Me.Kingaku1.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bot" & _
    "tom; white-space: nowrap; ddo-char-set: 1"
        Me.Kingaku1.Text = "9,999,999,999,999"
        Me.Kingaku1.Top = 0!
        Me.Kingaku1.Width = 1.625!
        '
        'LineUnderCenter
        '
        Me.LineUnderCenter.Height = 0!
        Me.LineUnderCenter.Left = 3.625!
        Me.LineUnderCenter.LineWeight = 1.0!
        Me.LineUnderCenter.Name = "LineUnderCenter"
        Me.LineUnderCenter.Top = 0.171!
        Me.LineUnderCenter.Width = 1.5545!
        Me.LineUnderCenter.X1 = 3.625!
        Me.LineUnderCenter.X2 = 5.1795!
        Me.LineUnderCenter.Y1 = 0.171!
        Me.LineUnderCenter.Y2 = 0.171!
        '
        'LineUnderRight
        '
        Me.LineUnderRight.Height = 0!
        Me.LineUnderRight.Left = 5.382!
        Me.LineUnderRight.LineWeight = 1.0!
        Me.LineUnderRight.Name = "LineUnderRight"
        Me.LineUnderRight.Top = 0.171!
        Me.LineUnderRight.Width = 1.554501!
        Me.LineUnderRight.X1 = 5.382!
        Me.LineUnderRight.X2 = 6.936501!
        Me.LineUnderRight.Y1 = 0.171!
        Me.LineUnderRight.Y2 = 0.171!
        '
        'LineItemNameLeft
        '
        Me.LineItemNameLeft.CanGrow = False
        Me.LineItemNameLeft.Height = 0.185!
        Me.LineItemNameLeft.Left = 0.141!
        Me.LineItemNameLeft.MultiLine = False
        Me.LineItemNameLeft.Name = "LineItemNameLeft"
        Me.LineItemNameLeft.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; vertical-align: middle; white-space: nowr" & _
    "ap; ddo-char-set: 1"
        Me.LineItemNameLeft.Text = "当34567890"
        Me.LineItemNameLeft.Top = 0!
        Me.LineItemNameLeft.Width = 3.078125!
        '
        'LineItemName
        '
        Me.LineItemName.CanGrow = False
        Me.LineItemName.Height = 0.185!
        Me.LineItemName.Left = 0.281!
        Me.LineItemName.MultiLine = False
        Me.LineItemName.Name = "LineItemName"
        Me.LineItemName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; vertical-align: middle; white-space: nowr" & _
    "ap; ddo-char-set: 1"
        Me.LineItemName.Text = "12345678901234567890"
        Me.LineItemName.Top = 0!
        Me.LineItemName.Width = 3.078125!
        '
        'LineItemNameKinto
        '
        Me.LineItemNameKinto.CanGrow = False
        Me.LineItemNameKinto.Height = 0.185!
        Me.LineItemNameKinto.Left = 0.281!
        Me.LineItemNameKinto.MultiLine = False
        Me.LineItemNameKinto.Name = "LineItemNameKinto"
        Me.LineItemNameKinto.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; vertical-align: middle; white-space: nowr" & _
    "ap; ddo-char-set: 1"
        Me.LineItemNameKinto.Text = "xxxxxxxxxx"
        Me.LineItemNameKinto.Top = 0!
        Me.LineItemNameKinto.Width = 1.250125!
        '
        'LineUnderCenter2
        '
        Me.LineUnderCenter2.Height = 0!
        Me.LineUnderCenter2.Left = 3.625!
        Me.LineUnderCenter2.LineWeight = 1.0!
        Me.LineUnderCenter2.Name = "LineUnderCenter2"
        Me.LineUnderCenter2.Top = 0.188!
        Me.LineUnderCenter2.Width = 1.5545!
        Me.LineUnderCenter2.X1 = 3.625!
        Me.LineUnderCenter2.X2 = 5.1795!
        Me.LineUnderCenter2.Y1 = 0.188!
        Me.LineUnderCenter2.Y2 = 0.188!
        '
        'LineUnderRight2
        '
        Me.LineUnderRight2.Height = 0!
        Me.LineUnderRight2.Left = 5.382!
        Me.LineUnderRight2.LineWeight = 1.0!
        Me.LineUnderRight2.Name = "LineUnderRight2"
        Me.LineUnderRight2.Top = 0.188!
        Me.LineUnderRight2.Width = 1.554501!
        Me.LineUnderRight2.X1 = 5.382!
        Me.LineUnderRight2.X2 = 6.936501!
        Me.LineUnderRight2.Y1 = 0.188!
        Me.LineUnderRight2.Y2 = 0.188!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title, Me.lblVersion_1_0_4, Me.KomonsakiName, Me.Line1, Me.Line4, Me.Tani})
        Me.ReportHeader.Height = 0.85!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.197!
        Me.FromJigyoNendo.Left = 2.90748!
        Me.FromJigyoNendo.MultiLine = False
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日"
        Me.FromJigyoNendo.Top = 0.37525!
        Me.FromJigyoNendo.Width = 1.609375!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.197!
        Me.ToJigyoNendo.Left = 2.90748!
        Me.ToJigyoNendo.MultiLine = False
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.54525!
        Me.ToJigyoNendo.Width = 1.609375!
        '
        'Title
        '
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 1.981496!
        Me.Title.MultiLine = False
        Me.Title.Name = "Title"
        Me.Title.Style = "font-family: ＭＳ 明朝; font-size: 16pt; text-align: center; vertical-align: middle;" & _
    " white-space: nowrap; ddo-char-set: 1"
        Me.Title.Text = "利益金処分計算書"
        Me.Title.Top = 0!
        Me.Title.Width = 3.439764!
        '
        'lblVersion_1_0_4
        '
        Me.lblVersion_1_0_4.Height = 0.2!
        Me.lblVersion_1_0_4.HyperLink = Nothing
        Me.lblVersion_1_0_4.Left = 0!
        Me.lblVersion_1_0_4.Name = "lblVersion_1_0_4"
        Me.lblVersion_1_0_4.Style = "text-align: center"
        Me.lblVersion_1_0_4.Text = "Label1"
        Me.lblVersion_1_0_4.Top = 0!
        Me.lblVersion_1_0_4.Visible = False
        Me.lblVersion_1_0_4.Width = 0.2!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.07874016!
        Me.KomonsakiName.MultiLine = False
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.ShrinkToFit = True
        Me.KomonsakiName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: middl" & _
    "e; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true"
        Me.KomonsakiName.Text = "株式会社　サンプルＸ１２３４＠６７８"
        Me.KomonsakiName.Top = 0.4602363!
        Me.KomonsakiName.Width = 2.775591!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 1.920246!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 3.562497!
        Me.Line1.X1 = 1.920246!
        Me.Line1.X2 = 5.482743!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.25!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 1.920496!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.273!
        Me.Line4.Width = 3.562497!
        Me.Line4.X1 = 1.920496!
        Me.Line4.X2 = 5.482993!
        Me.Line4.Y1 = 0.273!
        Me.Line4.Y2 = 0.273!
        '
        'Tani
        '
        Me.Tani.CanGrow = False
        Me.Tani.Height = 0.197!
        Me.Tani.Left = 5.938001!
        Me.Tani.MultiLine = False
        Me.Tani.Name = "Tani"
        Me.Tani.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: middle" & _
    "; white-space: nowrap; ddo-char-set: 1"
        Me.Tani.Text = "XXXXXXXXXXXX"
        Me.Tani.Top = 0.54525!
        Me.Tani.Width = 1.0005!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ZaiKsKessanshoHokokuRiekikinShobunOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 6.989583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" & _
            "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inher" & _
            "it; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" & _
            "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemNameLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemNameKinto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Tani As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineUnderCenter As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineUnderRight As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineItemNameLeft As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemNameKinto As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineUnderCenter2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineUnderRight2 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
