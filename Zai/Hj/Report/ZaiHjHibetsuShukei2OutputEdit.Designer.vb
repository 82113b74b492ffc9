Partial Public Class ZaiHjHibetsuShukei2OutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiHjHibetsuShukei2OutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblKagetsu_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsukisu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTanni1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKessan_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKonki_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TeishutsuTsuki = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTsuki31_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TeishutsuNen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TeishutsuGengo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoNen31_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNendo11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoHi11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTsuki11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoNen11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNendo21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoHi21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTsuki21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoNen21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPage1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TitleLine1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TitleLine2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Title_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShoTitle_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kakko2_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kakko1_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TitleLine3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TitleLine4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        CType(Me.lblKagetsu_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTanni1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKonki_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTsuki31_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen31_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNendo11_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoHi11_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTsuki11_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen11_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNendo21_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoHi21_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTsuki21_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen21_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoTitle_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kakko2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kakko1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport1})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblKagetsu_c1, Me.Tsukisu, Me.FromJigyoNendoDD, Me.ToJigyoNendoDD, Me.Page, Me.Tanni, Me.lblTanni1_c1, Me.lblKessan_c1, Me.lblKonki_c1, Me.TeishutsuTsuki, Me.lblJigyoTsuki31_c1, Me.TeishutsuNen, Me.TeishutsuGengo, Me.lblJigyoNen31_c1, Me.lblJigyoNendo11_c1, Me.lblJigyoHi11_c1, Me.FromJigyoNendoMM, Me.lblJigyoTsuki11_c1, Me.FromJigyoNendoYY, Me.FromJigyoNendoGGG, Me.lblJigyoNen11_c1, Me.lblJigyoNendo21_c1, Me.lblJigyoHi21_c1, Me.ToJigyoNendoMM, Me.lblJigyoTsuki21_c1, Me.ToJigyoNendoYY, Me.ToJigyoNendoGGG, Me.lblJigyoNen21_c1, Me.lblPage1_c1, Me.lblVersion_1_0_17, Me.KomonsakiName, Me.KomonsakiID, Me.TitleLine1_c1, Me.TitleLine2_c1, Me.Title_c1, Me.ShoTitle_c1, Me.Kakko2_c1, Me.Kakko1_c1, Me.TitleLine3_c1, Me.TitleLine4_c1})
        Me.PageHeader.Height = 0.76875!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.1979167!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport})
        Me.GroupHeader1.Height = 0.2597222!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        Me.GroupHeader1.UnderlayNext = True
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblKagetsu_c1
        '
        Me.lblKagetsu_c1.Height = 0.1968504!
        Me.lblKagetsu_c1.HyperLink = Nothing
        Me.lblKagetsu_c1.Left = 12.94874!
        Me.lblKagetsu_c1.Name = "lblKagetsu_c1"
        Me.lblKagetsu_c1.Style = "font-size: 9.75pt"
        Me.lblKagetsu_c1.Text = "ヶ月目"
        Me.lblKagetsu_c1.Top = 0.5511804!
        Me.lblKagetsu_c1.Width = 0.4575072!
        '
        'Tsukisu
        '
        Me.Tsukisu.CanGrow = False
        Me.Tsukisu.Height = 0.197!
        Me.Tsukisu.Left = 12.76407!
        Me.Tsukisu.Name = "Tsukisu"
        Me.Tsukisu.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsukisu.Text = "XX"
        Me.Tsukisu.Top = 0.5511804!
        Me.Tsukisu.Width = 0.197!
        '
        'FromJigyoNendoDD
        '
        Me.FromJigyoNendoDD.CanGrow = False
        Me.FromJigyoNendoDD.Height = 0.1968504!
        Me.FromJigyoNendoDD.Left = 12.0209!
        Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
        Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoDD.Text = "XX"
        Me.FromJigyoNendoDD.Top = 0.3936999!
        Me.FromJigyoNendoDD.Width = 0.1968504!
        '
        'ToJigyoNendoDD
        '
        Me.ToJigyoNendoDD.CanGrow = False
        Me.ToJigyoNendoDD.Height = 0.1968504!
        Me.ToJigyoNendoDD.Left = 12.0209!
        Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
        Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoDD.Text = "XX"
        Me.ToJigyoNendoDD.Top = 0.5511804!
        Me.ToJigyoNendoDD.Width = 0.1968504!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1968504!
        Me.Page.Left = 14.61244!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.5511804!
        Me.Page.Width = 0.2358348!
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.1968504!
        Me.Tanni.Left = 14.10488!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 9.75pt"
        Me.Tanni.Text = "XX円"
        Me.Tanni.Top = 0.5511804!
        Me.Tanni.Width = 0.3149606!
        '
        'lblTanni1_c1
        '
        Me.lblTanni1_c1.Height = 0.1968504!
        Me.lblTanni1_c1.HyperLink = Nothing
        Me.lblTanni1_c1.Left = 13.77555!
        Me.lblTanni1_c1.Name = "lblTanni1_c1"
        Me.lblTanni1_c1.Style = "font-size: 9.75pt; text-align: center"
        Me.lblTanni1_c1.Text = "単位"
        Me.lblTanni1_c1.Top = 0.5511804!
        Me.lblTanni1_c1.Width = 0.3149606!
        '
        'lblKessan_c1
        '
        Me.lblKessan_c1.Height = 0.1968504!
        Me.lblKessan_c1.HyperLink = Nothing
        Me.lblKessan_c1.Left = 12.8408!
        Me.lblKessan_c1.Name = "lblKessan_c1"
        Me.lblKessan_c1.Style = "font-size: 9.75pt; text-align: center"
        Me.lblKessan_c1.Text = "決算月"
        Me.lblKessan_c1.Top = 0.5511804!
        Me.lblKessan_c1.Width = 0.472441!
        '
        'lblKonki_c1
        '
        Me.lblKonki_c1.Height = 0.1968504!
        Me.lblKonki_c1.HyperLink = Nothing
        Me.lblKonki_c1.Left = 12.46917!
        Me.lblKonki_c1.Name = "lblKonki_c1"
        Me.lblKonki_c1.Style = "font-size: 9.75pt"
        Me.lblKonki_c1.Text = "今期"
        Me.lblKonki_c1.Top = 0.5511804!
        Me.lblKonki_c1.Width = 0.3149606!
        '
        'TeishutsuTsuki
        '
        Me.TeishutsuTsuki.CanGrow = False
        Me.TeishutsuTsuki.Height = 0.1968504!
        Me.TeishutsuTsuki.Left = 13.11084!
        Me.TeishutsuTsuki.Name = "TeishutsuTsuki"
        Me.TeishutsuTsuki.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TeishutsuTsuki.Text = "XX"
        Me.TeishutsuTsuki.Top = 0.3936999!
        Me.TeishutsuTsuki.Width = 0.1968504!
        '
        'lblJigyoTsuki31_c1
        '
        Me.lblJigyoTsuki31_c1.Height = 0.1968504!
        Me.lblJigyoTsuki31_c1.HyperLink = Nothing
        Me.lblJigyoTsuki31_c1.Left = 13.28536!
        Me.lblJigyoTsuki31_c1.Name = "lblJigyoTsuki31_c1"
        Me.lblJigyoTsuki31_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTsuki31_c1.Text = "月分"
        Me.lblJigyoTsuki31_c1.Top = 0.3936999!
        Me.lblJigyoTsuki31_c1.Width = 0.3149606!
        '
        'TeishutsuNen
        '
        Me.TeishutsuNen.CanGrow = False
        Me.TeishutsuNen.Height = 0.1968504!
        Me.TeishutsuNen.Left = 12.76181!
        Me.TeishutsuNen.Name = "TeishutsuNen"
        Me.TeishutsuNen.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TeishutsuNen.Text = "XX"
        Me.TeishutsuNen.Top = 0.3936999!
        Me.TeishutsuNen.Width = 0.1968504!
        '
        'TeishutsuGengo
        '
        Me.TeishutsuGengo.CanGrow = False
        Me.TeishutsuGengo.Height = 0.1968504!
        Me.TeishutsuGengo.Left = 12.46917!
        Me.TeishutsuGengo.Name = "TeishutsuGengo"
        Me.TeishutsuGengo.Style = "font-size: 9.75pt; text-align: center"
        Me.TeishutsuGengo.Text = "平成"
        Me.TeishutsuGengo.Top = 0.3936999!
        Me.TeishutsuGengo.Width = 0.3149738!
        '
        'lblJigyoNen31_c1
        '
        Me.lblJigyoNen31_c1.Height = 0.1968504!
        Me.lblJigyoNen31_c1.HyperLink = Nothing
        Me.lblJigyoNen31_c1.Left = 12.93633!
        Me.lblJigyoNen31_c1.Name = "lblJigyoNen31_c1"
        Me.lblJigyoNen31_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen31_c1.Text = "年"
        Me.lblJigyoNen31_c1.Top = 0.3936999!
        Me.lblJigyoNen31_c1.Width = 0.1968504!
        '
        'lblJigyoNendo11_c1
        '
        Me.lblJigyoNendo11_c1.Height = 0.1968504!
        Me.lblJigyoNendo11_c1.HyperLink = Nothing
        Me.lblJigyoNendo11_c1.Left = 10.87229!
        Me.lblJigyoNendo11_c1.Name = "lblJigyoNendo11_c1"
        Me.lblJigyoNendo11_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNendo11_c1.Text = "自"
        Me.lblJigyoNendo11_c1.Top = 0.3936999!
        Me.lblJigyoNendo11_c1.Width = 0.1968504!
        '
        'lblJigyoHi11_c1
        '
        Me.lblJigyoHi11_c1.Height = 0.1968504!
        Me.lblJigyoHi11_c1.HyperLink = Nothing
        Me.lblJigyoHi11_c1.Left = 12.18761!
        Me.lblJigyoHi11_c1.Name = "lblJigyoHi11_c1"
        Me.lblJigyoHi11_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoHi11_c1.Text = "日"
        Me.lblJigyoHi11_c1.Top = 0.3936999!
        Me.lblJigyoHi11_c1.Width = 0.1968504!
        '
        'FromJigyoNendoMM
        '
        Me.FromJigyoNendoMM.CanGrow = False
        Me.FromJigyoNendoMM.Height = 0.1968504!
        Me.FromJigyoNendoMM.Left = 11.68744!
        Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
        Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoMM.Text = "XX"
        Me.FromJigyoNendoMM.Top = 0.3936999!
        Me.FromJigyoNendoMM.Width = 0.1968504!
        '
        'lblJigyoTsuki11_c1
        '
        Me.lblJigyoTsuki11_c1.Height = 0.1968504!
        Me.lblJigyoTsuki11_c1.HyperLink = Nothing
        Me.lblJigyoTsuki11_c1.Left = 11.85416!
        Me.lblJigyoTsuki11_c1.Name = "lblJigyoTsuki11_c1"
        Me.lblJigyoTsuki11_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTsuki11_c1.Text = "月"
        Me.lblJigyoTsuki11_c1.Top = 0.3936999!
        Me.lblJigyoTsuki11_c1.Width = 0.1968504!
        '
        'FromJigyoNendoYY
        '
        Me.FromJigyoNendoYY.CanGrow = False
        Me.FromJigyoNendoYY.Height = 0.1968504!
        Me.FromJigyoNendoYY.Left = 11.35399!
        Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
        Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoYY.Text = "XX"
        Me.FromJigyoNendoYY.Top = 0.3936999!
        Me.FromJigyoNendoYY.Width = 0.1968504!
        '
        'FromJigyoNendoGGG
        '
        Me.FromJigyoNendoGGG.CanGrow = False
        Me.FromJigyoNendoGGG.Height = 0.1968504!
        Me.FromJigyoNendoGGG.Left = 11.06913!
        Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
        Me.FromJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.FromJigyoNendoGGG.Text = "平成"
        Me.FromJigyoNendoGGG.Top = 0.3936999!
        Me.FromJigyoNendoGGG.Width = 0.3149606!
        '
        'lblJigyoNen11_c1
        '
        Me.lblJigyoNen11_c1.Height = 0.1968504!
        Me.lblJigyoNen11_c1.HyperLink = Nothing
        Me.lblJigyoNen11_c1.Left = 11.52071!
        Me.lblJigyoNen11_c1.Name = "lblJigyoNen11_c1"
        Me.lblJigyoNen11_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen11_c1.Text = "年"
        Me.lblJigyoNen11_c1.Top = 0.3936999!
        Me.lblJigyoNen11_c1.Width = 0.1968504!
        '
        'lblJigyoNendo21_c1
        '
        Me.lblJigyoNendo21_c1.Height = 0.1968504!
        Me.lblJigyoNendo21_c1.HyperLink = Nothing
        Me.lblJigyoNendo21_c1.Left = 10.87229!
        Me.lblJigyoNendo21_c1.Name = "lblJigyoNendo21_c1"
        Me.lblJigyoNendo21_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNendo21_c1.Text = "至"
        Me.lblJigyoNendo21_c1.Top = 0.5511804!
        Me.lblJigyoNendo21_c1.Width = 0.1968504!
        '
        'lblJigyoHi21_c1
        '
        Me.lblJigyoHi21_c1.Height = 0.1968504!
        Me.lblJigyoHi21_c1.HyperLink = Nothing
        Me.lblJigyoHi21_c1.Left = 12.18761!
        Me.lblJigyoHi21_c1.Name = "lblJigyoHi21_c1"
        Me.lblJigyoHi21_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoHi21_c1.Text = "日"
        Me.lblJigyoHi21_c1.Top = 0.5511804!
        Me.lblJigyoHi21_c1.Width = 0.1968504!
        '
        'ToJigyoNendoMM
        '
        Me.ToJigyoNendoMM.CanGrow = False
        Me.ToJigyoNendoMM.Height = 0.1968504!
        Me.ToJigyoNendoMM.Left = 11.68744!
        Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
        Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoMM.Text = "XX"
        Me.ToJigyoNendoMM.Top = 0.5511804!
        Me.ToJigyoNendoMM.Width = 0.1968504!
        '
        'lblJigyoTsuki21_c1
        '
        Me.lblJigyoTsuki21_c1.Height = 0.1968504!
        Me.lblJigyoTsuki21_c1.HyperLink = Nothing
        Me.lblJigyoTsuki21_c1.Left = 11.85416!
        Me.lblJigyoTsuki21_c1.Name = "lblJigyoTsuki21_c1"
        Me.lblJigyoTsuki21_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTsuki21_c1.Text = "月"
        Me.lblJigyoTsuki21_c1.Top = 0.5511804!
        Me.lblJigyoTsuki21_c1.Width = 0.1968504!
        '
        'ToJigyoNendoYY
        '
        Me.ToJigyoNendoYY.CanGrow = False
        Me.ToJigyoNendoYY.Height = 0.1968504!
        Me.ToJigyoNendoYY.Left = 11.35399!
        Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
        Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoYY.Text = "XX"
        Me.ToJigyoNendoYY.Top = 0.5511804!
        Me.ToJigyoNendoYY.Width = 0.1968504!
        '
        'ToJigyoNendoGGG
        '
        Me.ToJigyoNendoGGG.CanGrow = False
        Me.ToJigyoNendoGGG.Height = 0.1968504!
        Me.ToJigyoNendoGGG.Left = 11.06913!
        Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
        Me.ToJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.ToJigyoNendoGGG.Text = "平成"
        Me.ToJigyoNendoGGG.Top = 0.5511804!
        Me.ToJigyoNendoGGG.Width = 0.3149738!
        '
        'lblJigyoNen21_c1
        '
        Me.lblJigyoNen21_c1.Height = 0.1968504!
        Me.lblJigyoNen21_c1.HyperLink = Nothing
        Me.lblJigyoNen21_c1.Left = 11.52071!
        Me.lblJigyoNen21_c1.Name = "lblJigyoNen21_c1"
        Me.lblJigyoNen21_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen21_c1.Text = "年"
        Me.lblJigyoNen21_c1.Top = 0.5511804!
        Me.lblJigyoNen21_c1.Width = 0.1968504!
        '
        'lblPage1_c1
        '
        Me.lblPage1_c1.Height = 0.1968504!
        Me.lblPage1_c1.HyperLink = Nothing
        Me.lblPage1_c1.Left = 14.82899!
        Me.lblPage1_c1.Name = "lblPage1_c1"
        Me.lblPage1_c1.Style = "font-size: 9.75pt"
        Me.lblPage1_c1.Text = "頁"
        Me.lblPage1_c1.Top = 0.5511804!
        Me.lblPage1_c1.Width = 0.1968504!
        '
        'lblVersion_1_0_17
        '
        Me.lblVersion_1_0_17.Height = 0.2!
        Me.lblVersion_1_0_17.HyperLink = Nothing
        Me.lblVersion_1_0_17.Left = 0.0!
        Me.lblVersion_1_0_17.Name = "lblVersion_1_0_17"
        Me.lblVersion_1_0_17.Style = ""
        Me.lblVersion_1_0_17.Text = "Label1"
        Me.lblVersion_1_0_17.Top = 0.0!
        Me.lblVersion_1_0_17.Visible = False
        Me.lblVersion_1_0_17.Width = 0.2!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
        Me.KomonsakiName.Text = "サンプル株式会社９９９９９９９９９９９９"
        Me.KomonsakiName.Top = 0.5511813!
        Me.KomonsakiName.Width = 3.541689!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.KomonsakiID.Text = "777XX"
        Me.KomonsakiID.Top = 0.5511813!
        Me.KomonsakiID.Width = 0.4720472!
        '
        'TitleLine1_c1
        '
        Me.TitleLine1_c1.Height = 0.0!
        Me.TitleLine1_c1.Left = 6.390476!
        Me.TitleLine1_c1.LineWeight = 1.0!
        Me.TitleLine1_c1.Name = "TitleLine1_c1"
        Me.TitleLine1_c1.Top = 0.492126!
        Me.TitleLine1_c1.Width = 2.559101!
        Me.TitleLine1_c1.X1 = 6.390476!
        Me.TitleLine1_c1.X2 = 8.949576!
        Me.TitleLine1_c1.Y1 = 0.492126!
        Me.TitleLine1_c1.Y2 = 0.492126!
        '
        'TitleLine2_c1
        '
        Me.TitleLine2_c1.Height = 0.0!
        Me.TitleLine2_c1.Left = 6.39!
        Me.TitleLine2_c1.LineWeight = 1.0!
        Me.TitleLine2_c1.Name = "TitleLine2_c1"
        Me.TitleLine2_c1.Top = 0.52!
        Me.TitleLine2_c1.Width = 2.559104!
        Me.TitleLine2_c1.X1 = 6.39!
        Me.TitleLine2_c1.X2 = 8.949104!
        Me.TitleLine2_c1.Y1 = 0.52!
        Me.TitleLine2_c1.Y2 = 0.52!
        '
        'Title_c1
        '
        Me.Title_c1.Height = 0.3457185!
        Me.Title_c1.Left = 6.50985!
        Me.Title_c1.Name = "Title_c1"
        Me.Title_c1.Style = "font-size: 18pt"
        Me.Title_c1.Text = "ＸＸＸＸＸＸＸＸＸ"
        Me.Title_c1.Top = 0.1499754!
        Me.Title_c1.Width = 2.322835!
        '
        'ShoTitle_c1
        '
        Me.ShoTitle_c1.Height = 0.1968504!
        Me.ShoTitle_c1.Left = 4.783464!
        Me.ShoTitle_c1.Name = "ShoTitle_c1"
        Me.ShoTitle_c1.Style = "font-size: 12pt"
        Me.ShoTitle_c1.Text = "ＸＸＸＸＸＸＸＸ"
        Me.ShoTitle_c1.Top = 0.2519685!
        Me.ShoTitle_c1.Width = 1.464567!
        '
        'Kakko2_c1
        '
        Me.Kakko2_c1.Height = 0.1968504!
        Me.Kakko2_c1.Left = 6.220471!
        Me.Kakko2_c1.Name = "Kakko2_c1"
        Me.Kakko2_c1.Style = "font-size: 12pt"
        Me.Kakko2_c1.Text = "】"
        Me.Kakko2_c1.Top = 0.2519685!
        Me.Kakko2_c1.Width = 0.1968504!
        '
        'Kakko1_c1
        '
        Me.Kakko1_c1.Height = 0.1968504!
        Me.Kakko1_c1.Left = 4.614174!
        Me.Kakko1_c1.Name = "Kakko1_c1"
        Me.Kakko1_c1.Style = "font-size: 12pt"
        Me.Kakko1_c1.Text = "【"
        Me.Kakko1_c1.Top = 0.2519685!
        Me.Kakko1_c1.Width = 0.1968504!
        '
        'TitleLine3_c1
        '
        Me.TitleLine3_c1.Height = 0.0!
        Me.TitleLine3_c1.Left = 4.614174!
        Me.TitleLine3_c1.LineWeight = 1.0!
        Me.TitleLine3_c1.Name = "TitleLine3_c1"
        Me.TitleLine3_c1.Top = 0.492126!
        Me.TitleLine3_c1.Width = 4.338659!
        Me.TitleLine3_c1.X1 = 4.614174!
        Me.TitleLine3_c1.X2 = 8.952833!
        Me.TitleLine3_c1.Y1 = 0.492126!
        Me.TitleLine3_c1.Y2 = 0.492126!
        '
        'TitleLine4_c1
        '
        Me.TitleLine4_c1.Height = 0.0!
        Me.TitleLine4_c1.Left = 4.614001!
        Me.TitleLine4_c1.LineWeight = 1.0!
        Me.TitleLine4_c1.Name = "TitleLine4_c1"
        Me.TitleLine4_c1.Top = 0.52!
        Me.TitleLine4_c1.Width = 4.338659!
        Me.TitleLine4_c1.X1 = 4.614001!
        Me.TitleLine4_c1.X2 = 8.95266!
        Me.TitleLine4_c1.Y1 = 0.52!
        Me.TitleLine4_c1.Y2 = 0.52!
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.25!
        Me.SubReport.Left = 0.0!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiHjHibetsuShukeiOutputEditHeaderSub"
        Me.SubReport.Top = 0.0!
        Me.SubReport.Width = 0.592!
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.1875!
        Me.SubReport1.Left = 0.592!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "ZaiHjHibetsuShukei2OutputEditSub"
        Me.SubReport1.Top = 0.0!
        Me.SubReport1.Width = 14.67708!
        '
        'ZaiHjHibetsuShukei2OutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.59375!
        Me.PageSettings.Margins.Left = 0.7215278!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 15.292!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fon" &
            "t-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-siz" &
            "e-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fon" &
            "t-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblKagetsu_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTanni1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKonki_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTsuki31_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen31_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNendo11_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoHi11_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTsuki11_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen11_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNendo21_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoHi21_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTsuki21_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen21_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoTitle_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kakko2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kakko1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblKagetsu_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsukisu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTanni1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKessan_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKonki_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TeishutsuTsuki As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTsuki31_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TeishutsuNen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TeishutsuGengo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoNen31_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNendo11_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoHi11_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTsuki11_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoNen11_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNendo21_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoHi21_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTsuki21_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoNen21_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblPage1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TitleLine1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private TitleLine2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Title_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ShoTitle_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kakko2_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kakko1_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TitleLine3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private TitleLine4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private SubReport1 As GrapeCity.ActiveReports.SectionReportModel.SubReport

End Class
