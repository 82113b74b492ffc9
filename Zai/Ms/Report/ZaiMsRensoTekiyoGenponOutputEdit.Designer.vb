Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ZaiMsRensoTekiyoGenponOutputEdit
    Inherits Framework.Report.Engine.AREditBase
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As Label
    Private KamokuTaikeiID As TextBox
    Private KamokuTaikeiName As TextBox
    Private Page As TextBox
    Private lblPage As Label
    Private Line1 As Line
    Private Line As Line
    Private lblKamoku As Label
    Private lblRensouTekiyou As Label
    Private lblNyuuryoku As Label
    Private Label As Label
    Private lblZeiritu As Label
    Private lblKazei As Label
    Private lblSeikyuu As Label
    Private lblVersion_1_0_5 As Label
    Private Line2 As Line
    Private Line3 As Line
    Private KamokuName As TextBox
    Private KamokuCode As TextBox
    Private Furigana As TextBox
    Private InputKbnName As TextBox
    Private ZeiRituKbnName As TextBox
    Private KazeiKbn As TextBox
    Private SeikyuKbnName As TextBox
    Private Tekiyo As TextBox
    Private RensoTekiyoNumber As TextBox
    Private Line4 As Line

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiMsRensoTekiyoGenponOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KamokuTaikeiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuTaikeiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRensouTekiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKazei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InputKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZeiRituKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SeikyuKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RensoTekiyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuTaikeiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuTaikeiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRensouTekiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZeiRituKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeikyuKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RensoTekiyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Furigana, Me.InputKbnName, Me.ZeiRituKbnName, Me.KazeiKbn, Me.SeikyuKbnName, Me.Tekiyo, Me.RensoTekiyoNumber, Me.Line4})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KamokuTaikeiID, Me.KamokuTaikeiName, Me.Page, Me.lblPage, Me.Line1, Me.Line, Me.lblKamoku, Me.lblRensouTekiyou, Me.lblNyuuryoku, Me.Label, Me.lblZeiritu, Me.lblKazei, Me.lblSeikyuu, Me.lblVersion_1_0_5, Me.Line2, Me.Line3})
        Me.PageHeader.Height = 1.377778!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuName, Me.KamokuCode})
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
        Me.lblTitle1.Height = 0.25!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.820669!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "連　想　摘　要　一　覧　表"
        Me.lblTitle1.Top = 0.2214567!
        Me.lblTitle1.Width = 3.358663!
        '
        'KamokuTaikeiID
        '
        Me.KamokuTaikeiID.CanGrow = False
        Me.KamokuTaikeiID.Height = 0.1968504!
        Me.KamokuTaikeiID.Left = 0.0!
        Me.KamokuTaikeiID.Name = "KamokuTaikeiID"
        Me.KamokuTaikeiID.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KamokuTaikeiID.Text = "00001"
        Me.KamokuTaikeiID.Top = 0.7726375!
        Me.KamokuTaikeiID.Width = 0.472441!
        '
        'KamokuTaikeiName
        '
        Me.KamokuTaikeiName.CanGrow = False
        Me.KamokuTaikeiName.Height = 0.1968504!
        Me.KamokuTaikeiName.Left = 0.5905511!
        Me.KamokuTaikeiName.Name = "KamokuTaikeiName"
        Me.KamokuTaikeiName.Style = "font-size: 12pt; text-align: left"
        Me.KamokuTaikeiName.Text = "科目体系名称ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KamokuTaikeiName.Top = 0.7726375!
        Me.KamokuTaikeiName.Width = 3.385827!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.535432!
        Me.Page.Name = "Page"
        Me.Page.Style = "text-align: right; vertical-align: middle"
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
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.2!
        Me.lblKamoku.HyperLink = Nothing
        Me.lblKamoku.Left = 0.2375!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKamoku.Text = "科　       目"
        Me.lblKamoku.Top = 1.046654!
        Me.lblKamoku.Width = 1.05!
        '
        'lblRensouTekiyou
        '
        Me.lblRensouTekiyou.Height = 0.2!
        Me.lblRensouTekiyou.HyperLink = Nothing
        Me.lblRensouTekiyou.Left = 2.314369!
        Me.lblRensouTekiyou.Name = "lblRensouTekiyou"
        Me.lblRensouTekiyou.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblRensouTekiyou.Text = "摘　        要"
        Me.lblRensouTekiyou.Top = 1.046654!
        Me.lblRensouTekiyou.Width = 1.05!
        '
        'lblNyuuryoku
        '
        Me.lblNyuuryoku.Height = 0.3!
        Me.lblNyuuryoku.HyperLink = Nothing
        Me.lblNyuuryoku.Left = 6.213!
        Me.lblNyuuryoku.Name = "lblNyuuryoku"
        Me.lblNyuuryoku.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblNyuuryoku.Text = "入力区分"
        Me.lblNyuuryoku.Top = 0.997!
        Me.lblNyuuryoku.Width = 0.319685!
        '
        'Label
        '
        Me.Label.Height = 0.2!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 4.508268!
        Me.Label.Name = "Label"
        Me.Label.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label.Text = "ﾌﾘｶﾞﾅ"
        Me.Label.Top = 1.046654!
        Me.Label.Width = 0.4499999!
        '
        'lblZeiritu
        '
        Me.lblZeiritu.Height = 0.3!
        Me.lblZeiritu.HyperLink = Nothing
        Me.lblZeiritu.Left = 5.660827!
        Me.lblZeiritu.Name = "lblZeiritu"
        Me.lblZeiritu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblZeiritu.Text = "税率区分"
        Me.lblZeiritu.Top = 0.9966535!
        Me.lblZeiritu.Width = 0.2999999!
        '
        'lblKazei
        '
        Me.lblKazei.Height = 0.3!
        Me.lblKazei.HyperLink = Nothing
        Me.lblKazei.Left = 5.175!
        Me.lblKazei.Name = "lblKazei"
        Me.lblKazei.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKazei.Text = "課税区分"
        Me.lblKazei.Top = 0.997!
        Me.lblKazei.Width = 0.2999999!
        '
        'lblSeikyuu
        '
        Me.lblSeikyuu.Height = 0.3!
        Me.lblSeikyuu.HyperLink = Nothing
        Me.lblSeikyuu.Left = 6.664371!
        Me.lblSeikyuu.Name = "lblSeikyuu"
        Me.lblSeikyuu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSeikyuu.Text = "請求区分"
        Me.lblSeikyuu.Top = 0.9966535!
        Me.lblSeikyuu.Width = 0.2999999!
        '
        'lblVersion_1_0_5
        '
        Me.lblVersion_1_0_5.Height = 0.2!
        Me.lblVersion_1_0_5.HyperLink = Nothing
        Me.lblVersion_1_0_5.Left = 0.0!
        Me.lblVersion_1_0_5.Name = "lblVersion_1_0_5"
        Me.lblVersion_1_0_5.Style = ""
        Me.lblVersion_1_0_5.Text = "Label"
        Me.lblVersion_1_0_5.Top = 0.0!
        Me.lblVersion_1_0_5.Visible = False
        Me.lblVersion_1_0_5.Width = 0.2!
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
        'KamokuName
        '
        Me.KamokuName.CanGrow = False
        Me.KamokuName.Height = 0.2!
        Me.KamokuName.Left = 0.4!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-size: 9.75pt; text-align: left"
        Me.KamokuName.Text = "壱弐参四五六七八"
        Me.KamokuName.Top = 0.0!
        Me.KamokuName.Width = 1.137795!
        '
        'KamokuCode
        '
        Me.KamokuCode.CanGrow = False
        Me.KamokuCode.Height = 0.2!
        Me.KamokuCode.Left = 0.03031497!
        Me.KamokuCode.Name = "KamokuCode"
        Me.KamokuCode.Style = "font-size: 9.75pt; text-align: left"
        Me.KamokuCode.Text = "0123"
        Me.KamokuCode.Top = 0.0!
        Me.KamokuCode.Width = 0.32874!
        '
        'Furigana
        '
        Me.Furigana.CanGrow = False
        Me.Furigana.Height = 0.2!
        Me.Furigana.Left = 4.364371!
        Me.Furigana.Name = "Furigana"
        Me.Furigana.Style = "font-size: 9.75pt; text-align: left"
        Me.Furigana.Text = "1234567890"
        Me.Furigana.Top = 0.0!
        Me.Furigana.Width = 0.7377952!
        '
        'InputKbnName
        '
        Me.InputKbnName.CanGrow = False
        Me.InputKbnName.Height = 0.2!
        Me.InputKbnName.Left = 6.133!
        Me.InputKbnName.Name = "InputKbnName"
        Me.InputKbnName.Style = "font-size: 9.75pt; text-align: center"
        Me.InputKbnName.Text = "税込み"
        Me.InputKbnName.Top = 0.0!
        Me.InputKbnName.Width = 0.4787401!
        '
        'ZeiRituKbnName
        '
        Me.ZeiRituKbnName.CanGrow = False
        Me.ZeiRituKbnName.Height = 0.201!
        Me.ZeiRituKbnName.Left = 5.48098!
        Me.ZeiRituKbnName.Name = "ZeiRituKbnName"
        Me.ZeiRituKbnName.OutputFormat = resources.GetString("ZeiRituKbnName.OutputFormat")
        Me.ZeiRituKbnName.Style = "font-size: 9.75pt; text-align: right"
        Me.ZeiRituKbnName.Text = "00.00%"
        Me.ZeiRituKbnName.Top = 0.0!
        Me.ZeiRituKbnName.Width = 0.577!
        '
        'KazeiKbn
        '
        Me.KazeiKbn.CanGrow = False
        Me.KazeiKbn.Height = 0.2!
        Me.KazeiKbn.Left = 5.225!
        Me.KazeiKbn.Name = "KazeiKbn"
        Me.KazeiKbn.OutputFormat = resources.GetString("KazeiKbn.OutputFormat")
        Me.KazeiKbn.Style = "font-size: 9.75pt; text-align: right"
        Me.KazeiKbn.Text = "99"
        Me.KazeiKbn.Top = 0.0!
        Me.KazeiKbn.Width = 0.1850393!
        '
        'SeikyuKbnName
        '
        Me.SeikyuKbnName.CanGrow = False
        Me.SeikyuKbnName.Height = 0.2!
        Me.SeikyuKbnName.Left = 6.650001!
        Me.SeikyuKbnName.Name = "SeikyuKbnName"
        Me.SeikyuKbnName.Style = "font-size: 9.75pt; text-align: center"
        Me.SeikyuKbnName.Text = "無し"
        Me.SeikyuKbnName.Top = 0.0!
        Me.SeikyuKbnName.Width = 0.3287401!
        '
        'Tekiyo
        '
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.2!
        Me.Tekiyo.Left = 1.855315!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-size: 9.75pt; text-align: left"
        Me.Tekiyo.Text = "壱弐参四五六七八九零壱弐参四五六七八"
        Me.Tekiyo.Top = 0.0!
        Me.Tekiyo.Width = 2.466535!
        '
        'RensoTekiyoNumber
        '
        Me.RensoTekiyoNumber.CanGrow = False
        Me.RensoTekiyoNumber.Height = 0.2!
        Me.RensoTekiyoNumber.Left = 1.5375!
        Me.RensoTekiyoNumber.Name = "RensoTekiyoNumber"
        Me.RensoTekiyoNumber.OutputFormat = resources.GetString("RensoTekiyoNumber.OutputFormat")
        Me.RensoTekiyoNumber.Style = "font-size: 9.75pt; text-align: right"
        Me.RensoTekiyoNumber.Text = "00"
        Me.RensoTekiyoNumber.Top = 0.0!
        Me.RensoTekiyoNumber.Width = 0.27874!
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
        'ZaiMsRensoTekiyoGenponOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuTaikeiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuTaikeiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRensouTekiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZeiRituKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeikyuKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RensoTekiyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
