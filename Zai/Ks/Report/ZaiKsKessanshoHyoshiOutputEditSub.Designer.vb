Partial Public Class ZaiKsKessanshoHyoshiOutputEditSub
    Inherits Zai.Fw.Report.ZaiFwAREditBase

#Region " Designer 生成のコード "
    'Note: The following procedure is required by the Designer
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Me.BoldOutputPermit = False
    End Sub
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoHyoshiOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Picture = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.KomonsakiName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AddressD2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKi1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKi2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendo1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendo1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblWaku2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblWaku1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AddressD1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AddressU1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.JimushoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kisu1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblWaku4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblWaku3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUchiwaku1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUchiwaku4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUchiwaku2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUchiwaku3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Kisu2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendo2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AddressU2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kisu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUchiwaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUchiwaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUchiwaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUchiwaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kisu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressU2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Picture, Me.KomonsakiName2, Me.KomonsakiName1, Me.ToJigyoNendo2, Me.AddressD2, Me.lblKi1, Me.lblKi2, Me.ToJigyoNendo1, Me.FromJigyoNendo1, Me.lblWaku2, Me.lblWaku1, Me.lblVersion_1_0_8, Me.AddressD1, Me.AddressU1, Me.Kisu1, Me.lblWaku4, Me.Title, Me.lblWaku3, Me.lblUchiwaku1, Me.lblUchiwaku4, Me.lblUchiwaku2, Me.lblUchiwaku3, Me.Kisu2, Me.FromJigyoNendo2, Me.AddressU2, Me.JimushoName})
        Me.Detail.Height = 10.05069!
        Me.Detail.Name = "Detail"
        '
        'Picture
        '
        Me.Picture.Height = 9.75!
        Me.Picture.ImageData = Nothing
        Me.Picture.Left = 0.1805!
        Me.Picture.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Picture.Name = "Picture"
        Me.Picture.Top = 0.125!
        Me.Picture.Width = 6.622001!
        '
        'KomonsakiName2
        '
        Me.KomonsakiName2.CanGrow = False
        Me.KomonsakiName2.Height = 0.25!
        Me.KomonsakiName2.Left = 1.52325!
        Me.KomonsakiName2.Name = "KomonsakiName2"
        Me.KomonsakiName2.Style = "font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiName2.Text = "１２３４５株式会社サンプル４５６７８９０"
        Me.KomonsakiName2.Top = 7.890625!
        Me.KomonsakiName2.Width = 3.9375!
        '
        'KomonsakiName1
        '
        Me.KomonsakiName1.CanGrow = False
        Me.KomonsakiName1.Height = 0.25!
        Me.KomonsakiName1.Left = 1.52325!
        Me.KomonsakiName1.Name = "KomonsakiName1"
        Me.KomonsakiName1.Style = "font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiName1.Text = "１２３４５株式会社サンプル４５６７８９０"
        Me.KomonsakiName1.Top = 7.733389!
        Me.KomonsakiName1.Width = 3.9375!
        '
        'ToJigyoNendo2
        '
        Me.ToJigyoNendo2.CanGrow = False
        Me.ToJigyoNendo2.Height = 0.25!
        Me.ToJigyoNendo2.Left = 2.4295!
        Me.ToJigyoNendo2.Name = "ToJigyoNendo2"
        Me.ToJigyoNendo2.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.ToJigyoNendo2.Text = "至 平成 20 年  3 月 31 日"
        Me.ToJigyoNendo2.Top = 5.024!
        Me.ToJigyoNendo2.Width = 2.125!
        '
        'AddressD2
        '
        Me.AddressD2.CanGrow = False
        Me.AddressD2.Height = 0.25!
        Me.AddressD2.Left = 1.834646!
        Me.AddressD2.Name = "AddressD2"
        Me.AddressD2.Style = "font-size: 12pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.AddressD2.Text = "１２３４５６７８９０１２３４５６７８９０"
        Me.AddressD2.Top = 8.584646!
        Me.AddressD2.Width = 3.53125!
        '
        'lblKi1
        '
        Me.lblKi1.Height = 0.4375!
        Me.lblKi1.HyperLink = Nothing
        Me.lblKi1.Left = 2.5545!
        Me.lblKi1.Name = "lblKi1"
        Me.lblKi1.Style = "font-size: 14pt; ddo-char-set: 1"
        Me.lblKi1.Text = "（ 第　 　期 ）"
        Me.lblKi1.Top = 3.413386!
        Me.lblKi1.Width = 1.875!
        '
        'lblKi2
        '
        Me.lblKi2.Height = 0.4375!
        Me.lblKi2.HyperLink = Nothing
        Me.lblKi2.Left = 2.5545!
        Me.lblKi2.Name = "lblKi2"
        Me.lblKi2.Style = "font-size: 14pt; ddo-char-set: 1"
        Me.lblKi2.Text = "（ 第　 　期 ）"
        Me.lblKi2.Top = 3.568374!
        Me.lblKi2.Width = 1.875!
        '
        'ToJigyoNendo1
        '
        Me.ToJigyoNendo1.CanGrow = False
        Me.ToJigyoNendo1.Height = 0.25!
        Me.ToJigyoNendo1.Left = 2.4295!
        Me.ToJigyoNendo1.Name = "ToJigyoNendo1"
        Me.ToJigyoNendo1.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.ToJigyoNendo1.Text = "至 平成 20 年  3 月 31 日"
        Me.ToJigyoNendo1.Top = 4.872!
        Me.ToJigyoNendo1.Width = 2.125!
        '
        'FromJigyoNendo1
        '
        Me.FromJigyoNendo1.CanGrow = False
        Me.FromJigyoNendo1.Height = 0.25!
        Me.FromJigyoNendo1.Left = 2.4295!
        Me.FromJigyoNendo1.Name = "FromJigyoNendo1"
        Me.FromJigyoNendo1.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.FromJigyoNendo1.Text = "自 平成 19 年  4 月  1 日"
        Me.FromJigyoNendo1.Top = 4.625984!
        Me.FromJigyoNendo1.Width = 2.125!
        '
        'lblWaku2
        '
        Me.lblWaku2.Height = 9.639999!
        Me.lblWaku2.HyperLink = Nothing
        Me.lblWaku2.Left = 0.2655!
        Me.lblWaku2.Name = "lblWaku2"
        Me.lblWaku2.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; ddo-char-set: 1"
        Me.lblWaku2.Text = "※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※"
        Me.lblWaku2.Top = 0.18!
        Me.lblWaku2.Width = 0.188!
        '
        'lblWaku1
        '
        Me.lblWaku1.Height = 0.188!
        Me.lblWaku1.HyperLink = Nothing
        Me.lblWaku1.Left = 0.2655!
        Me.lblWaku1.Name = "lblWaku1"
        Me.lblWaku1.Style = "font-size: 11pt; text-align: left; ddo-char-set: 1"
        Me.lblWaku1.Text = "※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※"
        Me.lblWaku1.Top = 0.11!
        Me.lblWaku1.Width = 6.494!
        '
        'lblVersion_1_0_8
        '
        Me.lblVersion_1_0_8.Height = 0.2!
        Me.lblVersion_1_0_8.HyperLink = Nothing
        Me.lblVersion_1_0_8.Left = 0.0625!
        Me.lblVersion_1_0_8.Name = "lblVersion_1_0_8"
        Me.lblVersion_1_0_8.Style = ""
        Me.lblVersion_1_0_8.Text = "Label1"
        Me.lblVersion_1_0_8.Top = 0.0625!
        Me.lblVersion_1_0_8.Visible = False
        Me.lblVersion_1_0_8.Width = 0.2!
        '
        'AddressD1
        '
        Me.AddressD1.CanGrow = False
        Me.AddressD1.Height = 0.25!
        Me.AddressD1.Left = 1.834646!
        Me.AddressD1.Name = "AddressD1"
        Me.AddressD1.Style = "font-size: 12pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.AddressD1.Text = "１２３４５６７８９０１２３４５６７８９０"
        Me.AddressD1.Top = 8.428347!
        Me.AddressD1.Width = 3.53125!
        '
        'AddressU1
        '
        Me.AddressU1.CanGrow = False
        Me.AddressU1.Height = 0.25!
        Me.AddressU1.Left = 1.834646!
        Me.AddressU1.Name = "AddressU1"
        Me.AddressU1.Style = "font-size: 12pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.AddressU1.Text = "１２３４５６７８９０１２３４５６７８９０"
        Me.AddressU1.Top = 8.17766!
        Me.AddressU1.Width = 3.53125!
        '
        'JimushoName
        '
        Me.JimushoName.CanGrow = False
        Me.JimushoName.Height = 0.2114173!
        Me.JimushoName.Left = 1.656299!
        Me.JimushoName.Name = "JimushoName"
        Me.JimushoName.Style = "font-size: 12pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.JimushoName.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.JimushoName.Top = 9.843701!
        Me.JimushoName.Width = 5.062992!
        '
        'Kisu1
        '
        Me.Kisu1.Height = 0.3125!
        Me.Kisu1.Left = 3.27325!
        Me.Kisu1.Name = "Kisu1"
        Me.Kisu1.OutputFormat = resources.GetString("Kisu1.OutputFormat")
        Me.Kisu1.Style = "font-size: 14pt; ddo-char-set: 1"
        Me.Kisu1.Text = "１２"
        Me.Kisu1.Top = 3.475125!
        Me.Kisu1.Width = 0.4375!
        '
        'lblWaku4
        '
        Me.lblWaku4.Height = 0.188!
        Me.lblWaku4.HyperLink = Nothing
        Me.lblWaku4.Left = 0.2625!
        Me.lblWaku4.Name = "lblWaku4"
        Me.lblWaku4.Style = "font-size: 11pt; text-align: left; ddo-char-set: 1"
        Me.lblWaku4.Text = "※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※"
        Me.lblWaku4.Top = 9.694!
        Me.lblWaku4.Width = 6.4875!
        '
        'Title
        '
        Me.Title.Height = 0.3125!
        Me.Title.Left = 1.818283!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 20pt; ddo-char-set: 1"
        Me.Title.Text = "決　 算　 報　 告　 書"
        Me.Title.Top = 1.924463!
        Me.Title.Width = 3.375!
        '
        'lblWaku3
        '
        Me.lblWaku3.Height = 9.639999!
        Me.lblWaku3.HyperLink = Nothing
        Me.lblWaku3.Left = 6.5305!
        Me.lblWaku3.Name = "lblWaku3"
        Me.lblWaku3.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; ddo-char-set: 1"
        Me.lblWaku3.Text = "※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※※"
        Me.lblWaku3.Top = 0.18!
        Me.lblWaku3.Width = 0.188!
        '
        'lblUchiwaku1
        '
        Me.lblUchiwaku1.Height = 0.188!
        Me.lblUchiwaku1.HyperLink = Nothing
        Me.lblUchiwaku1.Left = 1.28691!
        Me.lblUchiwaku1.Name = "lblUchiwaku1"
        Me.lblUchiwaku1.Style = "font-size: 11pt; text-align: left; ddo-char-set: 1"
        Me.lblUchiwaku1.Text = "※※※※※※※※※※※※※※※※※※※※※※※※※※※※※"
        Me.lblUchiwaku1.Top = 1.512303!
        Me.lblUchiwaku1.Width = 4.4845!
        '
        'lblUchiwaku4
        '
        Me.lblUchiwaku4.Height = 0.188!
        Me.lblUchiwaku4.HyperLink = Nothing
        Me.lblUchiwaku4.Left = 1.28691!
        Me.lblUchiwaku4.Name = "lblUchiwaku4"
        Me.lblUchiwaku4.Style = "font-size: 11pt; text-align: left; ddo-char-set: 1"
        Me.lblUchiwaku4.Text = "※※※※※※※※※※※※※※※※※※※※※※※※※※※※※"
        Me.lblUchiwaku4.Top = 2.461122!
        Me.lblUchiwaku4.Width = 4.4845!
        '
        'lblUchiwaku2
        '
        Me.lblUchiwaku2.Height = 0.8125!
        Me.lblUchiwaku2.HyperLink = Nothing
        Me.lblUchiwaku2.Left = 1.282972!
        Me.lblUchiwaku2.Name = "lblUchiwaku2"
        Me.lblUchiwaku2.Style = "font-size: 11pt; text-align: left; ddo-char-set: 1"
        Me.lblUchiwaku2.Text = "※※※※※"
        Me.lblUchiwaku2.Top = 1.67372!
        Me.lblUchiwaku2.Width = 0.1719999!
        '
        'lblUchiwaku3
        '
        Me.lblUchiwaku3.Height = 0.8125!
        Me.lblUchiwaku3.HyperLink = Nothing
        Me.lblUchiwaku3.Left = 5.5625!
        Me.lblUchiwaku3.Name = "lblUchiwaku3"
        Me.lblUchiwaku3.Style = "font-size: 11pt; text-align: left; ddo-char-set: 1"
        Me.lblUchiwaku3.Text = "※※※※※"
        Me.lblUchiwaku3.Top = 1.67372!
        Me.lblUchiwaku3.Width = 0.1719999!
        '
        'Kisu2
        '
        Me.Kisu2.Height = 0.3125!
        Me.Kisu2.Left = 3.27325!
        Me.Kisu2.Name = "Kisu2"
        Me.Kisu2.OutputFormat = resources.GetString("Kisu2.OutputFormat")
        Me.Kisu2.Style = "font-size: 14pt; ddo-char-set: 1"
        Me.Kisu2.Text = "１２"
        Me.Kisu2.Top = 3.631375!
        Me.Kisu2.Width = 0.4375!
        '
        'FromJigyoNendo2
        '
        Me.FromJigyoNendo2.CanGrow = False
        Me.FromJigyoNendo2.Height = 0.25!
        Me.FromJigyoNendo2.Left = 2.4295!
        Me.FromJigyoNendo2.Name = "FromJigyoNendo2"
        Me.FromJigyoNendo2.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.FromJigyoNendo2.Text = "自 平成 19 年  4 月  1 日"
        Me.FromJigyoNendo2.Top = 4.782!
        Me.FromJigyoNendo2.Width = 2.125!
        '
        'AddressU2
        '
        Me.AddressU2.CanGrow = False
        Me.AddressU2.Height = 0.25!
        Me.AddressU2.Left = 1.834646!
        Me.AddressU2.Name = "AddressU2"
        Me.AddressU2.Style = "font-size: 12pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.AddressU2.Text = "１２３４５６７８９０１２３４５６７８９０"
        Me.AddressU2.Top = 8.33475!
        Me.AddressU2.Width = 3.53125!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ZaiKsKessanshoHyoshiOutputEditSub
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
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-" & _
                    "adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUchiwaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUchiwaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUchiwaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUchiwaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kisu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressU2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private Picture As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private KomonsakiName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private AddressD2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKi1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKi2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendo1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendo1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblWaku2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblWaku1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private AddressD1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private AddressU1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private JimushoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kisu1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblWaku4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblWaku3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblUchiwaku1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblUchiwaku4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblUchiwaku2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblUchiwaku3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Kisu2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendo2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private AddressU2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

End Class
