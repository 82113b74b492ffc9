Partial Class ZaiMsKeyTekiyoOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    '注意: 次のプロシージャは PageReportの設計に必要です
    'PageReportを使用して変更できます。
    'コード エディターを使って変更しないでください。
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiMsKeyTekiyoOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ZeiRituKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KeyTekiyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKashiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblTekiyouKey = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKeyTekiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKazei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSyakutai = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.KeyTekiyoKey = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ZeiRituKbnJido = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.ZeiRituKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeyTekiyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekiyouKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeyTekiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyakutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeyTekiyoKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZeiRituKbnJido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ZeiRituKbnJido, Me.ZeiRituKbn, Me.Furigana, Me.InputKbn, Me.KazeiKbn, Me.SeikyuKbn, Me.Tekiyo, Me.KeyTekiyoNumber, Me.KariKashiKbn, Me.Line4})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'ZeiRituKbn
        '
        Me.ZeiRituKbn.CanGrow = False
        Me.ZeiRituKbn.Height = 0.1968504!
        Me.ZeiRituKbn.Left = 5.485!
        Me.ZeiRituKbn.Name = "ZeiRituKbn"
        Me.ZeiRituKbn.OutputFormat = resources.GetString("ZeiRituKbn.OutputFormat")
        Me.ZeiRituKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.ZeiRituKbn.Text = "自動設定"
        Me.ZeiRituKbn.Top = 0.0!
        Me.ZeiRituKbn.Width = 0.5772648!
        '
        'Furigana
        '
        Me.Furigana.CanGrow = False
        Me.Furigana.Height = 0.1968504!
        Me.Furigana.Left = 3.776757!
        Me.Furigana.Name = "Furigana"
        Me.Furigana.Style = "font-size: 9.75pt; text-align: left"
        Me.Furigana.Text = "1234567890"
        Me.Furigana.Top = 0.0!
        Me.Furigana.Width = 0.7377952!
        '
        'InputKbn
        '
        Me.InputKbn.CanGrow = False
        Me.InputKbn.Height = 0.1968504!
        Me.InputKbn.Left = 6.12!
        Me.InputKbn.Name = "InputKbn"
        Me.InputKbn.Style = "font-size: 9.75pt; text-align: center"
        Me.InputKbn.Text = "税込み"
        Me.InputKbn.Top = 0.0!
        Me.InputKbn.Width = 0.4787401!
        '
        'KazeiKbn
        '
        Me.KazeiKbn.CanGrow = False
        Me.KazeiKbn.Height = 0.1968504!
        Me.KazeiKbn.Left = 5.165!
        Me.KazeiKbn.Name = "KazeiKbn"
        Me.KazeiKbn.OutputFormat = resources.GetString("KazeiKbn.OutputFormat")
        Me.KazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KazeiKbn.Text = "99"
        Me.KazeiKbn.Top = 0.0!
        Me.KazeiKbn.Width = 0.1850393!
        '
        'SeikyuKbn
        '
        Me.SeikyuKbn.CanGrow = False
        Me.SeikyuKbn.Height = 0.1968504!
        Me.SeikyuKbn.Left = 6.639371!
        Me.SeikyuKbn.Name = "SeikyuKbn"
        Me.SeikyuKbn.Style = "font-size: 9.75pt; text-align: center"
        Me.SeikyuKbn.Text = "ＸＸ"
        Me.SeikyuKbn.Top = 0.0!
        Me.SeikyuKbn.Width = 0.3499998!
        '
        'Tekiyo
        '
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.1968504!
        Me.Tekiyo.Left = 1.177454!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-size: 9.75pt; text-align: left"
        Me.Tekiyo.Text = "壱弐参四五六七八九零壱弐参四五六七八"
        Me.Tekiyo.Top = 0.0!
        Me.Tekiyo.Width = 2.626844!
        '
        'KeyTekiyoNumber
        '
        Me.KeyTekiyoNumber.CanGrow = False
        Me.KeyTekiyoNumber.Height = 0.1968504!
        Me.KeyTekiyoNumber.Left = 0.8481299!
        Me.KeyTekiyoNumber.Name = "KeyTekiyoNumber"
        Me.KeyTekiyoNumber.OutputFormat = resources.GetString("KeyTekiyoNumber.OutputFormat")
        Me.KeyTekiyoNumber.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KeyTekiyoNumber.Text = "00"
        Me.KeyTekiyoNumber.Top = 0.0!
        Me.KeyTekiyoNumber.Width = 0.27874!
        '
        'KariKashiKbn
        '
        Me.KariKashiKbn.CanGrow = False
        Me.KariKashiKbn.Height = 0.1968504!
        Me.KariKashiKbn.Left = 4.625!
        Me.KariKashiKbn.Name = "KariKashiKbn"
        Me.KariKashiKbn.Style = "font-size: 9.75pt; text-align: center"
        Me.KariKashiKbn.Text = "ＸＸ"
        Me.KariKashiKbn.Top = 0.0!
        Me.KariKashiKbn.Width = 0.3149606!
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.Line, Me.lblTekiyouKey, Me.lblKeyTekiyou, Me.lblNyuuryoku, Me.lblFurigana, Me.lblZeiritu, Me.lblKazei, Me.lblSeikyuu, Me.lblSyakutai, Me.lblVersion_1_0_27, Me.Line2, Me.Line3})
        Me.PageHeader.Height = 1.359722!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.781914!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "キ　ー　摘　要　一　覧　表"
        Me.lblTitle1.Top = 0.1745817!
        Me.lblTitle1.Width = 3.436173!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.7726375!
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
        Me.KomonsakiName.Top = 0.7726375!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.535429!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.8120077!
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
        Me.lblPage.Top = 0.8120077!
        Me.lblPage.Width = 0.1574803!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.9694882!
        Me.Line1.Width = 7.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.0!
        Me.Line1.Y1 = 0.9694882!
        Me.Line1.Y2 = 0.9694882!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.323818!
        Me.Line.Width = 7.0!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 7.0!
        Me.Line.Y1 = 1.323818!
        Me.Line.Y2 = 1.323818!
        '
        'lblTekiyouKey
        '
        Me.lblTekiyouKey.Height = 0.2!
        Me.lblTekiyouKey.HyperLink = Nothing
        Me.lblTekiyouKey.Left = 0.0625!
        Me.lblTekiyouKey.Name = "lblTekiyouKey"
        Me.lblTekiyouKey.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTekiyouKey.Text = "摘要キー"
        Me.lblTekiyouKey.Top = 1.046654!
        Me.lblTekiyouKey.Width = 0.6499999!
        '
        'lblKeyTekiyou
        '
        Me.lblKeyTekiyou.Height = 0.2!
        Me.lblKeyTekiyou.HyperLink = Nothing
        Me.lblKeyTekiyou.Left = 1.926814!
        Me.lblKeyTekiyou.Name = "lblKeyTekiyou"
        Me.lblKeyTekiyou.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKeyTekiyou.Text = "摘       　要"
        Me.lblKeyTekiyou.Top = 1.046654!
        Me.lblKeyTekiyou.Width = 1.05!
        '
        'lblNyuuryoku
        '
        Me.lblNyuuryoku.Height = 0.2984252!
        Me.lblNyuuryoku.HyperLink = Nothing
        Me.lblNyuuryoku.Left = 6.205!
        Me.lblNyuuryoku.Name = "lblNyuuryoku"
        Me.lblNyuuryoku.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblNyuuryoku.Text = "入力区分"
        Me.lblNyuuryoku.Top = 0.997!
        Me.lblNyuuryoku.Width = 0.3106298!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.2!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 3.920655!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.046654!
        Me.lblFurigana.Width = 0.4499999!
        '
        'lblZeiritu
        '
        Me.lblZeiritu.Height = 0.2984252!
        Me.lblZeiritu.HyperLink = Nothing
        Me.lblZeiritu.Left = 5.612894!
        Me.lblZeiritu.Name = "lblZeiritu"
        Me.lblZeiritu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblZeiritu.Text = "税率区分"
        Me.lblZeiritu.Top = 0.997!
        Me.lblZeiritu.Width = 0.3106298!
        '
        'lblKazei
        '
        Me.lblKazei.Height = 0.2984252!
        Me.lblKazei.HyperLink = Nothing
        Me.lblKazei.Left = 5.105!
        Me.lblKazei.Name = "lblKazei"
        Me.lblKazei.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKazei.Text = "課税区分"
        Me.lblKazei.Top = 0.997!
        Me.lblKazei.Width = 0.3106298!
        '
        'lblSeikyuu
        '
        Me.lblSeikyuu.Height = 0.2984252!
        Me.lblSeikyuu.HyperLink = Nothing
        Me.lblSeikyuu.Left = 6.659056!
        Me.lblSeikyuu.Name = "lblSeikyuu"
        Me.lblSeikyuu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSeikyuu.Text = "請求区分"
        Me.lblSeikyuu.Top = 0.9974409!
        Me.lblSeikyuu.Width = 0.3106298!
        '
        'lblSyakutai
        '
        Me.lblSyakutai.Height = 0.2984252!
        Me.lblSyakutai.HyperLink = Nothing
        Me.lblSyakutai.Left = 4.627!
        Me.lblSyakutai.Name = "lblSyakutai"
        Me.lblSyakutai.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSyakutai.Text = "借貸区分"
        Me.lblSyakutai.Top = 0.997!
        Me.lblSyakutai.Width = 0.3106298!
        '
        'lblVersion_1_0_27
        '
        Me.lblVersion_1_0_27.Height = 0.2!
        Me.lblVersion_1_0_27.HyperLink = Nothing
        Me.lblVersion_1_0_27.Left = 0.0!
        Me.lblVersion_1_0_27.Name = "lblVersion_1_0_27"
        Me.lblVersion_1_0_27.Style = ""
        Me.lblVersion_1_0_27.Text = "Label"
        Me.lblVersion_1_0_27.Top = 0.0!
        Me.lblVersion_1_0_27.Visible = False
        Me.lblVersion_1_0_27.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.713189!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5167323!
        Me.Line2.Width = 3.573622!
        Me.Line2.X1 = 1.713189!
        Me.Line2.X2 = 5.286811!
        Me.Line2.Y1 = 0.5167323!
        Me.Line2.Y2 = 0.5167323!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.713189!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5561024!
        Me.Line3.Width = 3.573622!
        Me.Line3.X1 = 1.713189!
        Me.Line3.X2 = 5.286811!
        Me.Line3.Y1 = 0.5561024!
        Me.Line3.Y2 = 0.5561024!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KeyTekiyoKey})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.2!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        Me.GroupHeader1.UnderlayNext = True
        '
        'KeyTekiyoKey
        '
        Me.KeyTekiyoKey.CanGrow = False
        Me.KeyTekiyoKey.Height = 0.2!
        Me.KeyTekiyoKey.Left = 0.02500001!
        Me.KeyTekiyoKey.Name = "KeyTekiyoKey"
        Me.KeyTekiyoKey.Style = "font-size: 9.75pt; text-align: left"
        Me.KeyTekiyoKey.Text = "壱弐参四五"
        Me.KeyTekiyoKey.Top = 0.0!
        Me.KeyTekiyoKey.Width = 0.7181104!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ZeiRituKbnJido
        '
        Me.ZeiRituKbnJido.CanGrow = False
        Me.ZeiRituKbnJido.Height = 0.1968504!
        Me.ZeiRituKbnJido.Left = 5.48504!
        Me.ZeiRituKbnJido.Name = "ZeiRituKbnJido"
        Me.ZeiRituKbnJido.OutputFormat = resources.GetString("ZeiRituKbnJido.OutputFormat")
        Me.ZeiRituKbnJido.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: m" &
    "iddle; ddo-char-set: 128"
        Me.ZeiRituKbnJido.Text = "自動設定"
        Me.ZeiRituKbnJido.Top = 0.0!
        Me.ZeiRituKbnJido.Width = 0.5772648!
        '
        'ZaiMsKeyTekiyoOutputEdit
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold;" &
            " font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-si" &
            "ze-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold;" &
            " font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.ZeiRituKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeyTekiyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTekiyouKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeyTekiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyakutai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeyTekiyoKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZeiRituKbnJido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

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
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblTekiyouKey As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKeyTekiyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNyuuryoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblZeiritu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKazei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSeikyuu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSyakutai As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KeyTekiyoKey As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZeiRituKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Furigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private InputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KeyTekiyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKashiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ZeiRituKbnJido As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
