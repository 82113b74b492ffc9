Partial Public Class ZaiBmHaifusakiOutputEdit

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKyoutuhiBumonMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKyoutuhiBumon As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHaifusakiBumon As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHaifusakiBumonMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KyotsuhiBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KyotsuhiBumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KyotsuhiFurigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifusakiBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifusakiBumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiBmHaifusakiOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKyoutuhiBumonMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKyoutuhiBumon = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHaifusakiBumon = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHaifusakiBumonMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KyotsuhiBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KyotsuhiBumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KyotsuhiFurigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HaifusakiBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HaifusakiBumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKyoutuhiBumonMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKyoutuhiBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifusakiBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifusakiBumonMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyotsuhiBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyotsuhiBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyotsuhiFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifusakiBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifusakiBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.HaifusakiBumonCode, Me.HaifusakiBumonName, Me.Line4})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.lblKyoutuhiBumonMeisyou, Me.lblFurigana, Me.lblVersion_1_0_17, Me.Line2, Me.Line3, Me.lblKyoutuhiBumon, Me.Line, Me.lblCode, Me.lblHaifusakiBumon, Me.Label1, Me.lblHaifusakiBumonMeisyou})
        Me.PageHeader.Height = 1.369444!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KyotsuhiBumonCode, Me.KyotsuhiBumonName, Me.KyotsuhiFurigana})
        Me.GroupHeader1.Height = 0.2!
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
        Me.lblTitle1.Left = 1.825983!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle" &
    ""
        Me.lblTitle1.Text = "部 門 別 配 賦 先 一 覧 表"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 3.348033!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" &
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
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.535432!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.7874014!
        Me.Page.Width = 0.2362205!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1574803!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 6.771654!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle" &
    ""
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.7874014!
        Me.lblPage.Width = 0.1574803!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.944882!
        Me.Line1.Width = 7.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.0!
        Me.Line1.Y1 = 0.944882!
        Me.Line1.Y2 = 0.944882!
        '
        'lblKyoutuhiBumonMeisyou
        '
        Me.lblKyoutuhiBumonMeisyou.Height = 0.1968504!
        Me.lblKyoutuhiBumonMeisyou.HyperLink = Nothing
        Me.lblKyoutuhiBumonMeisyou.Left = 1.190944!
        Me.lblKyoutuhiBumonMeisyou.Name = "lblKyoutuhiBumonMeisyou"
        Me.lblKyoutuhiBumonMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
    "e"
        Me.lblKyoutuhiBumonMeisyou.Text = "部　門　名　称"
        Me.lblKyoutuhiBumonMeisyou.Top = 1.11063!
        Me.lblKyoutuhiBumonMeisyou.Width = 1.043307!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.1968504!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 3.157972!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
    "e"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.11063!
        Me.lblFurigana.Width = 0.3937007!
        '
        'lblVersion_1_0_17
        '
        Me.lblVersion_1_0_17.Height = 0.2!
        Me.lblVersion_1_0_17.HyperLink = Nothing
        Me.lblVersion_1_0_17.Left = 0.0!
        Me.lblVersion_1_0_17.Name = "lblVersion_1_0_17"
        Me.lblVersion_1_0_17.Style = ""
        Me.lblVersion_1_0_17.Text = "Label"
        Me.lblVersion_1_0_17.Top = 0.0!
        Me.lblVersion_1_0_17.Visible = False
        Me.lblVersion_1_0_17.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.728347!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 3.543307!
        Me.Line2.X1 = 1.728347!
        Me.Line2.X2 = 5.271654!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.728347!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314962!
        Me.Line3.Width = 3.543307!
        Me.Line3.X1 = 1.728347!
        Me.Line3.X2 = 5.271654!
        Me.Line3.Y1 = 0.5314962!
        Me.Line3.Y2 = 0.5314962!
        '
        'lblKyoutuhiBumon
        '
        Me.lblKyoutuhiBumon.Height = 0.1771653!
        Me.lblKyoutuhiBumon.HyperLink = Nothing
        Me.lblKyoutuhiBumon.Left = 0.2665355!
        Me.lblKyoutuhiBumon.Name = "lblKyoutuhiBumon"
        Me.lblKyoutuhiBumon.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle" &
    ""
        Me.lblKyoutuhiBumon.Text = "共通費部門"
        Me.lblKyoutuhiBumon.Top = 0.9645674!
        Me.lblKyoutuhiBumon.Width = 0.7086611!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.299212!
        Me.Line.Width = 7.0!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 7.0!
        Me.Line.Y1 = 1.299212!
        Me.Line.Y2 = 1.299212!
        '
        'lblCode
        '
        Me.lblCode.Height = 0.1771653!
        Me.lblCode.HyperLink = Nothing
        Me.lblCode.Left = 0.2665355!
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle" &
    ""
        Me.lblCode.Text = "ｺｰﾄﾞ"
        Me.lblCode.Top = 1.130315!
        Me.lblCode.Width = 0.3346457!
        '
        'lblHaifusakiBumon
        '
        Me.lblHaifusakiBumon.Height = 0.1771653!
        Me.lblHaifusakiBumon.HyperLink = Nothing
        Me.lblHaifusakiBumon.Left = 4.258695!
        Me.lblHaifusakiBumon.Name = "lblHaifusakiBumon"
        Me.lblHaifusakiBumon.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle" &
    ""
        Me.lblHaifusakiBumon.Text = "配賦先部門"
        Me.lblHaifusakiBumon.Top = 0.9645674!
        Me.lblHaifusakiBumon.Width = 0.7086611!
        '
        'Label1
        '
        Me.Label1.Height = 0.1771653!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.258695!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle" &
    ""
        Me.Label1.Text = "ｺｰﾄﾞ"
        Me.Label1.Top = 1.130315!
        Me.Label1.Width = 0.3346457!
        '
        'lblHaifusakiBumonMeisyou
        '
        Me.lblHaifusakiBumonMeisyou.Height = 0.1968504!
        Me.lblHaifusakiBumonMeisyou.HyperLink = Nothing
        Me.lblHaifusakiBumonMeisyou.Left = 5.173261!
        Me.lblHaifusakiBumonMeisyou.Name = "lblHaifusakiBumonMeisyou"
        Me.lblHaifusakiBumonMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblHaifusakiBumonMeisyou.Text = "部　門　名　称"
        Me.lblHaifusakiBumonMeisyou.Top = 1.11063!
        Me.lblHaifusakiBumonMeisyou.Width = 1.043307!
        '
        'KyotsuhiBumonCode
        '
        Me.KyotsuhiBumonCode.CanGrow = False
        Me.KyotsuhiBumonCode.Height = 0.1968504!
        Me.KyotsuhiBumonCode.Left = 0.2324803!
        Me.KyotsuhiBumonCode.Name = "KyotsuhiBumonCode"
        Me.KyotsuhiBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.KyotsuhiBumonCode.Text = "XXXX"
        Me.KyotsuhiBumonCode.Top = 0.0!
        Me.KyotsuhiBumonCode.Width = 0.3346457!
        '
        'KyotsuhiBumonName
        '
        Me.KyotsuhiBumonName.CanGrow = False
        Me.KyotsuhiBumonName.Height = 0.197!
        Me.KyotsuhiBumonName.Left = 1.044291!
        Me.KyotsuhiBumonName.Name = "KyotsuhiBumonName"
        Me.KyotsuhiBumonName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KyotsuhiBumonName.Text = "共通費部門名称ＸＸＸ"
        Me.KyotsuhiBumonName.Top = 0.0!
        Me.KyotsuhiBumonName.Width = 1.471125!
        '
        'KyotsuhiFurigana
        '
        Me.KyotsuhiFurigana.CanGrow = False
        Me.KyotsuhiFurigana.Height = 0.1968504!
        Me.KyotsuhiFurigana.Left = 2.990649!
        Me.KyotsuhiFurigana.Name = "KyotsuhiFurigana"
        Me.KyotsuhiFurigana.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KyotsuhiFurigana.Text = "1234567890"
        Me.KyotsuhiFurigana.Top = 0.0!
        Me.KyotsuhiFurigana.Width = 0.7283465!
        '
        'HaifusakiBumonCode
        '
        Me.HaifusakiBumonCode.CanGrow = False
        Me.HaifusakiBumonCode.Height = 0.1968504!
        Me.HaifusakiBumonCode.Left = 4.214796!
        Me.HaifusakiBumonCode.Name = "HaifusakiBumonCode"
        Me.HaifusakiBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.HaifusakiBumonCode.Text = "XXXX"
        Me.HaifusakiBumonCode.Top = 0.0!
        Me.HaifusakiBumonCode.Width = 0.3346457!
        '
        'HaifusakiBumonName
        '
        Me.HaifusakiBumonName.CanGrow = False
        Me.HaifusakiBumonName.Height = 0.197!
        Me.HaifusakiBumonName.Left = 5.026608!
        Me.HaifusakiBumonName.Name = "HaifusakiBumonName"
        Me.HaifusakiBumonName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.HaifusakiBumonName.Text = "配賦先部門名称ＸＸＸ"
        Me.HaifusakiBumonName.Top = 0.0!
        Me.HaifusakiBumonName.Width = 1.471125!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.195!
        Me.Line4.Visible = False
        Me.Line4.Width = 7.0!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 7.0!
        Me.Line4.Y1 = 0.195!
        Me.Line4.Y2 = 0.195!
        '
        'ZaiBmHaifusakiOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: b" &
            "old; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; fo" &
            "nt-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: b" &
            "old; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKyoutuhiBumonMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKyoutuhiBumon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifusakiBumon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifusakiBumonMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyotsuhiBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyotsuhiBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyotsuhiFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifusakiBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifusakiBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
