Partial Public Class ZaiBmHaifuritsuOutputEdit
    Inherits Zai.Fw.Report.ZaiFwAREditBase

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblBumonMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKamokuMei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHaifuKijyun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHaifuritu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblHaifuKijunnoGaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private BumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifuKijunnoGaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifuKijunName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifuKijunCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTen As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiBmHaifuritsuOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblBumonMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblKamokuMei = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblHaifuKijyun = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblHaifuritu = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblVersion_1_0_19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblHaifuKijunnoGaku = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.BumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.BumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.HaifuKijunnoGaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.HaifuKijunName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.HaifuKijunCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblTen = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBumonMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamokuMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifuKijyun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifuritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifuKijunnoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifuKijunnoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifuKijunName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifuKijunCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport, Me.KamokuName, Me.KamokuCode, Me.HaifuKijunName, Me.HaifuKijunCode, Me.lblTen})
        Me.Detail.Height = 0.1798611!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.lblPage, Me.Line, Me.lblBumonMeisyou, Me.lblKamokuMei, Me.lblHaifuKijyun, Me.lblHaifuritu, Me.lblVersion_1_0_19, Me.Line2, Me.Line5, Me.Page, Me.Line1, Me.lblHaifuKijunnoGaku})
        Me.PageHeader.Height = 1.397917!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BumonName, Me.BumonCode, Me.HaifuKijunnoGaku})
        Me.GroupHeader1.Height = 0.1798611!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        Me.GroupHeader1.UnderlayNext = True
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 6.145668!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "配　賦　率　一　覧　表"
        Me.lblTitle1.Top = 0.1499753!
        Me.lblTitle1.Width = 3.058663!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.7480313!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.7480313!
        Me.KomonsakiName.Width = 3.542077!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1968504!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 15.108!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.748!
        Me.lblPage.Width = 0.1968504!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.299212!
        Me.Line.Width = 15.33!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 15.33!
        Me.Line.Y1 = 1.299212!
        Me.Line.Y2 = 1.299212!
        '
        'lblBumonMeisyou
        '
        Me.lblBumonMeisyou.Height = 0.1968504!
        Me.lblBumonMeisyou.HyperLink = Nothing
        Me.lblBumonMeisyou.Left = 0.334375!
        Me.lblBumonMeisyou.Name = "lblBumonMeisyou"
        Me.lblBumonMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.lblBumonMeisyou.Text = "部　門　名　称"
        Me.lblBumonMeisyou.Top = 1.023622!
        Me.lblBumonMeisyou.Width = 1.15!
        '
        'lblKamokuMei
        '
        Me.lblKamokuMei.Height = 0.1968504!
        Me.lblKamokuMei.HyperLink = Nothing
        Me.lblKamokuMei.Left = 3.390304!
        Me.lblKamokuMei.Name = "lblKamokuMei"
        Me.lblKamokuMei.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.lblKamokuMei.Text = "科　　目 　名"
        Me.lblKamokuMei.Top = 1.023622!
        Me.lblKamokuMei.Width = 1.149606!
        '
        'lblHaifuKijyun
        '
        Me.lblHaifuKijyun.Height = 0.1968504!
        Me.lblHaifuKijyun.HyperLink = Nothing
        Me.lblHaifuKijyun.Left = 5.22687!
        Me.lblHaifuKijyun.Name = "lblHaifuKijyun"
        Me.lblHaifuKijyun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.lblHaifuKijyun.Text = "配賦基準"
        Me.lblHaifuKijyun.Top = 1.023622!
        Me.lblHaifuKijyun.Width = 0.7!
        '
        'lblHaifuritu
        '
        Me.lblHaifuritu.Height = 0.1968504!
        Me.lblHaifuritu.HyperLink = Nothing
        Me.lblHaifuritu.Left = 6.939381!
        Me.lblHaifuritu.Name = "lblHaifuritu"
        Me.lblHaifuritu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.lblHaifuritu.Text = "配　賦　率　(％)　又は　指　定　科　目"
        Me.lblHaifuritu.Top = 1.023622!
        Me.lblHaifuritu.Width = 2.749999!
        '
        'lblVersion_1_0_19
        '
        Me.lblVersion_1_0_19.Height = 0.2!
        Me.lblVersion_1_0_19.HyperLink = Nothing
        Me.lblVersion_1_0_19.Left = 0.0!
        Me.lblVersion_1_0_19.Name = "lblVersion_1_0_19"
        Me.lblVersion_1_0_19.Style = ""
        Me.lblVersion_1_0_19.Text = "Label"
        Me.lblVersion_1_0_19.Top = 0.0!
        Me.lblVersion_1_0_19.Visible = False
        Me.lblVersion_1_0_19.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 6.005759!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.4921259!
        Me.Line2.Width = 3.338484!
        Me.Line2.X1 = 6.005759!
        Me.Line2.X2 = 9.344243!
        Me.Line2.Y1 = 0.4921259!
        Me.Line2.Y2 = 0.4921259!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 6.005759!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.5314963!
        Me.Line5.Width = 3.338484!
        Me.Line5.X1 = 6.005759!
        Me.Line5.X2 = 9.344243!
        Me.Line5.Y1 = 0.5314963!
        Me.Line5.Y2 = 0.5314963!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1968504!
        Me.Page.Left = 14.891!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.748!
        Me.Page.Width = 0.2362205!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.944882!
        Me.Line1.Width = 15.33!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 15.33!
        Me.Line1.Y1 = 0.944882!
        Me.Line1.Y2 = 0.944882!
        '
        'lblHaifuKijunnoGaku
        '
        Me.lblHaifuKijunnoGaku.Height = 0.1968504!
        Me.lblHaifuKijunnoGaku.HyperLink = Nothing
        Me.lblHaifuKijunnoGaku.Left = 2.0625!
        Me.lblHaifuKijunnoGaku.Name = "lblHaifuKijunnoGaku"
        Me.lblHaifuKijunnoGaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.lblHaifuKijunnoGaku.Text = "配賦基準の額"
        Me.lblHaifuKijunnoGaku.Top = 1.023622!
        Me.lblHaifuKijunnoGaku.Width = 0.9606299!
        '
        'BumonName
        '
        Me.BumonName.CanGrow = False
        Me.BumonName.Height = 0.1811024!
        Me.BumonName.Left = 0.4474408!
        Me.BumonName.Name = "BumonName"
        Me.BumonName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName.Text = "壱弐参四五六七八九零"
        Me.BumonName.Top = 0.0!
        Me.BumonName.Width = 1.505684!
        '
        'BumonCode
        '
        Me.BumonCode.CanGrow = False
        Me.BumonCode.Height = 0.1811024!
        Me.BumonCode.Left = 0.07874014!
        Me.BumonCode.Name = "BumonCode"
        Me.BumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.BumonCode.Text = "0123"
        Me.BumonCode.Top = 0.0!
        Me.BumonCode.Width = 0.3267717!
        '
        'HaifuKijunnoGaku
        '
        Me.HaifuKijunnoGaku.CanGrow = False
        Me.HaifuKijunnoGaku.Height = 0.1811024!
        Me.HaifuKijunnoGaku.Left = 2.379!
        Me.HaifuKijunnoGaku.Name = "HaifuKijunnoGaku"
        Me.HaifuKijunnoGaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 128"
        Me.HaifuKijunnoGaku.Text = "0123"
        Me.HaifuKijunnoGaku.Top = 0.0!
        Me.HaifuKijunnoGaku.Width = 0.3267717!
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.181!
        Me.SubReport.Left = 6.328125!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiBmHaifuritsuOutputEditSub"
        Me.SubReport.Top = 0.0!
        Me.SubReport.Width = 8.938!
        '
        'KamokuName
        '
        Me.KamokuName.CanGrow = False
        Me.KamokuName.Height = 0.1811024!
        Me.KamokuName.Left = 3.561!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KamokuName.Text = "壱弐参四五六七八"
        Me.KamokuName.Top = 0.0!
        Me.KamokuName.Width = 1.177165!
        '
        'KamokuCode
        '
        Me.KamokuCode.CanGrow = False
        Me.KamokuCode.Height = 0.1811024!
        Me.KamokuCode.Left = 3.212!
        Me.KamokuCode.Name = "KamokuCode"
        Me.KamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.KamokuCode.Text = "0123"
        Me.KamokuCode.Top = 0.0!
        Me.KamokuCode.Width = 0.3267717!
        '
        'HaifuKijunName
        '
        Me.HaifuKijunName.CanGrow = False
        Me.HaifuKijunName.Height = 0.1811024!
        Me.HaifuKijunName.Left = 5.125!
        Me.HaifuKijunName.Name = "HaifuKijunName"
        Me.HaifuKijunName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.HaifuKijunName.Text = "壱弐参四五六七八"
        Me.HaifuKijunName.Top = 0.0!
        Me.HaifuKijunName.Width = 1.177165!
        '
        'HaifuKijunCode
        '
        Me.HaifuKijunCode.CanGrow = False
        Me.HaifuKijunCode.Height = 0.1811024!
        Me.HaifuKijunCode.Left = 4.891!
        Me.HaifuKijunCode.Name = "HaifuKijunCode"
        Me.HaifuKijunCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.HaifuKijunCode.Text = "0"
        Me.HaifuKijunCode.Top = 0.0!
        Me.HaifuKijunCode.Width = 0.1267691!
        '
        'lblTen
        '
        Me.lblTen.Height = 0.1811024!
        Me.lblTen.HyperLink = Nothing
        Me.lblTen.Left = 5.031!
        Me.lblTen.Name = "lblTen"
        Me.lblTen.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle"
        Me.lblTen.Text = "."
        Me.lblTen.Top = 0.0!
        Me.lblTen.Width = 0.07874014!
        '
        'ZaiBmHaifuritsuOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 15.33!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-a" & _
                    "djust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-" & _
                    "size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBumonMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamokuMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifuKijyun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifuritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifuKijunnoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifuKijunnoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifuKijunName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifuKijunCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
