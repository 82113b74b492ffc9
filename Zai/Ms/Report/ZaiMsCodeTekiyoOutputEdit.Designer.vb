Partial Class ZaiMsCodeTekiyoOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase


    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTekiyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNyuuryoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblZeiritu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKazei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSeikyuu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSyakutai As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private ZeiRituKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Furigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private InputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKashiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private CodeTekiyoID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ZeiRituKbnJido As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiMsCodeTekiyoOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ZeiRituKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKashiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CodeTekiyoID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTekiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKazei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSyakutai = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ZeiRituKbnJido = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.ZeiRituKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTekiyoID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyakutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZeiRituKbnJido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ZeiRituKbnJido, Me.ZeiRituKbn, Me.Furigana, Me.InputKbn, Me.KazeiKbn, Me.SeikyuKbn, Me.Tekiyo, Me.KariKashiKbn, Me.CodeTekiyoID, Me.Line4})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'ZeiRituKbn
        '
        Me.ZeiRituKbn.CanGrow = False
        Me.ZeiRituKbn.Height = 0.197!
        Me.ZeiRituKbn.Left = 5.273!
        Me.ZeiRituKbn.Name = "ZeiRituKbn"
        Me.ZeiRituKbn.OutputFormat = resources.GetString("ZeiRituKbn.OutputFormat")
        Me.ZeiRituKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.ZeiRituKbn.Text = "自動設定"
        Me.ZeiRituKbn.Top = 0!
        Me.ZeiRituKbn.Width = 0.577!
        '
        'Furigana
        '
        Me.Furigana.CanGrow = False
        Me.Furigana.Height = 0.1968504!
        Me.Furigana.Left = 3.193635!
        Me.Furigana.Name = "Furigana"
        Me.Furigana.Style = "font-size: 9.75pt; text-align: left"
        Me.Furigana.Text = "1234567890"
        Me.Furigana.Top = 0!
        Me.Furigana.Width = 0.7283465!
        '
        'InputKbn
        '
        Me.InputKbn.CanGrow = False
        Me.InputKbn.Height = 0.1968504!
        Me.InputKbn.Left = 5.9895!
        Me.InputKbn.Name = "InputKbn"
        Me.InputKbn.Style = "font-size: 9.75pt; text-align: center"
        Me.InputKbn.Text = "税込み"
        Me.InputKbn.Top = 0!
        Me.InputKbn.Width = 0.480315!
        '
        'KazeiKbn
        '
        Me.KazeiKbn.CanGrow = False
        Me.KazeiKbn.Height = 0.1968504!
        Me.KazeiKbn.Left = 4.929!
        Me.KazeiKbn.Name = "KazeiKbn"
        Me.KazeiKbn.OutputFormat = resources.GetString("KazeiKbn.OutputFormat")
        Me.KazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KazeiKbn.Text = "99"
        Me.KazeiKbn.Top = 0!
        Me.KazeiKbn.Width = 0.1850394!
        '
        'SeikyuKbn
        '
        Me.SeikyuKbn.CanGrow = False
        Me.SeikyuKbn.Height = 0.1968504!
        Me.SeikyuKbn.Left = 6.639376!
        Me.SeikyuKbn.Name = "SeikyuKbn"
        Me.SeikyuKbn.Style = "font-size: 9.75pt; text-align: center"
        Me.SeikyuKbn.Text = "ＸＸ"
        Me.SeikyuKbn.Top = 0!
        Me.SeikyuKbn.Width = 0.3503937!
        '
        'Tekiyo
        '
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.1968504!
        Me.Tekiyo.Left = 0.5000001!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-size: 9.75pt; text-align: left"
        Me.Tekiyo.Text = "壱弐参四五六七八九零壱弐参四五六七八"
        Me.Tekiyo.Top = 0!
        Me.Tekiyo.Width = 2.636565!
        '
        'KariKashiKbn
        '
        Me.KariKashiKbn.CanGrow = False
        Me.KariKashiKbn.Height = 0.1968504!
        Me.KariKashiKbn.Left = 4.177271!
        Me.KariKashiKbn.Name = "KariKashiKbn"
        Me.KariKashiKbn.Style = "font-size: 9.75pt; text-align: center"
        Me.KariKashiKbn.Text = "壱弐"
        Me.KariKashiKbn.Top = 0!
        Me.KariKashiKbn.Width = 0.3503937!
        '
        'CodeTekiyoID
        '
        Me.CodeTekiyoID.CanGrow = False
        Me.CodeTekiyoID.Height = 0.1968504!
        Me.CodeTekiyoID.Left = 0.0511811!
        Me.CodeTekiyoID.Name = "CodeTekiyoID"
        Me.CodeTekiyoID.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.CodeTekiyoID.Text = "000"
        Me.CodeTekiyoID.Top = 0!
        Me.CodeTekiyoID.Width = 0.2795276!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.195!
        Me.Line4.Width = 7.0!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7.0!
        Me.Line4.Y1 = 0.195!
        Me.Line4.Y2 = 0.195!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.Line, Me.lblCode, Me.lblTekiyou, Me.lblNyuuryoku, Me.lblFurigana, Me.lblZeiritu, Me.lblKazei, Me.lblSeikyuu, Me.lblSyakutai, Me.lblVersion_1_0_22, Me.Line2, Me.Line3})
        Me.PageHeader.Height = 1.338194!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.527387!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "コ　ー　ド　摘　要　一　覧　表"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 3.945227!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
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
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.7480313!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.535434!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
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
        Me.lblPage.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.7874014!
        Me.lblPage.Width = 0.1574803!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.944882!
        Me.Line1.Width = 7.0!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.0!
        Me.Line1.Y1 = 0.944882!
        Me.Line1.Y2 = 0.944882!
        '
        'Line
        '
        Me.Line.Height = 0!
        Me.Line.Left = 0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.299212!
        Me.Line.Width = 7.0!
        Me.Line.X1 = 0!
        Me.Line.X2 = 7.0!
        Me.Line.Y1 = 1.299212!
        Me.Line.Y2 = 1.299212!
        '
        'lblCode
        '
        Me.lblCode.Height = 0.2!
        Me.lblCode.HyperLink = Nothing
        Me.lblCode.Left = 0.1!
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblCode.Text = "ｺｰﾄﾞ"
        Me.lblCode.Top = 1.022047!
        Me.lblCode.Width = 0.3499998!
        '
        'lblTekiyou
        '
        Me.lblTekiyou.Height = 0.2!
        Me.lblTekiyou.HyperLink = Nothing
        Me.lblTekiyou.Left = 1.23937!
        Me.lblTekiyou.Name = "lblTekiyou"
        Me.lblTekiyou.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTekiyou.Text = "摘　        要"
        Me.lblTekiyou.Top = 1.022047!
        Me.lblTekiyou.Width = 1.05!
        '
        'lblNyuuryoku
        '
        Me.lblNyuuryoku.Height = 0.3!
        Me.lblNyuuryoku.HyperLink = Nothing
        Me.lblNyuuryoku.Left = 6.0795!
        Me.lblNyuuryoku.Name = "lblNyuuryoku"
        Me.lblNyuuryoku.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblNyuuryoku.Text = "入力区分"
        Me.lblNyuuryoku.Top = 0.9720001!
        Me.lblNyuuryoku.Width = 0.2999999!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.2!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 3.333005!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.022047!
        Me.lblFurigana.Width = 0.4499999!
        '
        'lblZeiritu
        '
        Me.lblZeiritu.Height = 0.3!
        Me.lblZeiritu.HyperLink = Nothing
        Me.lblZeiritu.Left = 5.405961!
        Me.lblZeiritu.Name = "lblZeiritu"
        Me.lblZeiritu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblZeiritu.Text = "税率区分"
        Me.lblZeiritu.Top = 0.9720465!
        Me.lblZeiritu.Width = 0.2999999!
        '
        'lblKazei
        '
        Me.lblKazei.Height = 0.3!
        Me.lblKazei.HyperLink = Nothing
        Me.lblKazei.Left = 4.872!
        Me.lblKazei.Name = "lblKazei"
        Me.lblKazei.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKazei.Text = "課税区分"
        Me.lblKazei.Top = 0.9720001!
        Me.lblKazei.Width = 0.2999999!
        '
        'lblSeikyuu
        '
        Me.lblSeikyuu.Height = 0.3!
        Me.lblSeikyuu.HyperLink = Nothing
        Me.lblSeikyuu.Left = 6.664375!
        Me.lblSeikyuu.Name = "lblSeikyuu"
        Me.lblSeikyuu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSeikyuu.Text = "請求区分"
        Me.lblSeikyuu.Top = 0.9720465!
        Me.lblSeikyuu.Width = 0.2999999!
        '
        'lblSyakutai
        '
        Me.lblSyakutai.Height = 0.3!
        Me.lblSyakutai.HyperLink = Nothing
        Me.lblSyakutai.Left = 4.202271!
        Me.lblSyakutai.Name = "lblSyakutai"
        Me.lblSyakutai.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSyakutai.Text = "借貸区分"
        Me.lblSyakutai.Top = 0.9720465!
        Me.lblSyakutai.Width = 0.2999999!
        '
        'lblVersion_1_0_22
        '
        Me.lblVersion_1_0_22.Height = 0.2!
        Me.lblVersion_1_0_22.HyperLink = Nothing
        Me.lblVersion_1_0_22.Left = 0!
        Me.lblVersion_1_0_22.Name = "lblVersion_1_0_22"
        Me.lblVersion_1_0_22.Style = ""
        Me.lblVersion_1_0_22.Text = "Label"
        Me.lblVersion_1_0_22.Top = 0!
        Me.lblVersion_1_0_22.Visible = False
        Me.lblVersion_1_0_22.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 1.457283!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 4.085434!
        Me.Line2.X1 = 1.457283!
        Me.Line2.X2 = 5.542717!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 1.457283!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314961!
        Me.Line3.Width = 4.085434!
        Me.Line3.X1 = 1.457283!
        Me.Line3.X2 = 5.542717!
        Me.Line3.Y1 = 0.5314961!
        Me.Line3.Y2 = 0.5314961!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ZeiRituKbnJido
        '
        Me.ZeiRituKbnJido.CanGrow = False
        Me.ZeiRituKbnJido.Height = 0.197!
        Me.ZeiRituKbnJido.Left = 5.272835!
        Me.ZeiRituKbnJido.Name = "ZeiRituKbnJido"
        Me.ZeiRituKbnJido.OutputFormat = resources.GetString("ZeiRituKbnJido.OutputFormat")
        Me.ZeiRituKbnJido.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.ZeiRituKbnJido.Text = "自動設定"
        Me.ZeiRituKbnJido.Top = 0!
        Me.ZeiRituKbnJido.Width = 0.577!
        '
        'ZaiMsCodeTekiyoOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7083333!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.ZeiRituKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTekiyoID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTekiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyakutai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZeiRituKbnJido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
