Partial Public Class ZaiMsShiwakeJishoOutputEdit
	Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private ToJishoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblMeisai1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TorihikiTekiyoName0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblMeisai As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariInputKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKashiKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariBumonCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTekiyo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKashiInputKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKashiZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKashiKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKashiBumonCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHanni As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromTorihikiTekiyoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKara As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToTorihikiTekiyoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private FromJishoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private JishoCode0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SortJishoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TorihikiTekiyoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TorihikiTekiyoNameFurigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private MeisaiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariHojoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariHojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiHojoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiHojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblGokei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents KariSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KashiSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblKariSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblKashiSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Gokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiMsShiwakeJishoOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.MeisaiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariHojoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariHojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiHojoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiHojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.ToJishoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMeisai1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TorihikiTekiyoName0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMeisai = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariInputKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKashiKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariBumonCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTekiyo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKashiInputKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKashiZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKashiKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKashiBumonCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHanni = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromTorihikiTekiyoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKara = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToTorihikiTekiyoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FromJishoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.JishoCode0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortJishoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TorihikiTekiyoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TorihikiTekiyoNameFurigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblGokei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Gokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKariSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KashiSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKashiSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.MeisaiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJishoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMeisai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TorihikiTekiyoName0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJishoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JishoCode0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SortJishoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TorihikiTekiyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TorihikiTekiyoNameFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.MeisaiID, Me.KariKamokuCode, Me.KariKamokuName, Me.KariBumonCode, Me.KariKazeiKbn, Me.KariZeiritsuKbn, Me.KariInputKbn, Me.KashiKamokuCode, Me.KashiKamokuName, Me.KashiBumonCode, Me.KashiKazeiKbn, Me.KashiZeiritsuKbn, Me.KashiInputKbn, Me.Kingaku, Me.Tekiyo, Me.KariHojoCode, Me.KariHojoName, Me.KashiHojoCode, Me.KashiHojoName, Me.KariKamokuCode2, Me.KariKamokuName2, Me.KashiKamokuCode2, Me.KashiKamokuName2, Me.KariSeikyuKbn, Me.KashiSeikyuKbn})
        Me.Detail.Height = 0.3597222!
        Me.Detail.Name = "Detail"
        '
        'MeisaiID
        '
        Me.MeisaiID.CanGrow = False
        Me.MeisaiID.Height = 0.18!
        Me.MeisaiID.Left = 0.32!
        Me.MeisaiID.Name = "MeisaiID"
        Me.MeisaiID.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.MeisaiID.Text = "00000"
        Me.MeisaiID.Top = 0.09!
        Me.MeisaiID.Width = 0.37!
        '
        'KariKamokuCode
        '
        Me.KariKamokuCode.CanGrow = False
        Me.KariKamokuCode.Height = 0.18!
        Me.KariKamokuCode.Left = 1.0825!
        Me.KariKamokuCode.Name = "KariKamokuCode"
        Me.KariKamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KariKamokuCode.Text = "XXXX"
        Me.KariKamokuCode.Top = 0.02!
        Me.KariKamokuCode.Width = 0.31!
        '
        'KariKamokuName
        '
        Me.KariKamokuName.CanGrow = False
        Me.KariKamokuName.Height = 0.18!
        Me.KariKamokuName.Left = 1.505!
        Me.KariKamokuName.Name = "KariKamokuName"
        Me.KariKamokuName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KariKamokuName.Text = "借方科目名称ＸＸ"
        Me.KariKamokuName.Top = 0.02!
        Me.KariKamokuName.Width = 1.198125!
        '
        'KariBumonCode
        '
        Me.KariBumonCode.CanGrow = False
        Me.KariBumonCode.Height = 0.18!
        Me.KariBumonCode.Left = 3.0075!
        Me.KariBumonCode.Name = "KariBumonCode"
        Me.KariBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KariBumonCode.Text = "XXXX"
        Me.KariBumonCode.Top = 0.09!
        Me.KariBumonCode.Width = 0.31!
        '
        'KariKazeiKbn
        '
        Me.KariKazeiKbn.CanGrow = False
        Me.KariKazeiKbn.Height = 0.18!
        Me.KariKazeiKbn.Left = 5.186221!
        Me.KariKazeiKbn.Name = "KariKazeiKbn"
        Me.KariKazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.KariKazeiKbn.Text = "XX"
        Me.KariKazeiKbn.Top = 0.09015749!
        Me.KariKazeiKbn.Width = 0.2!
        '
        'KariZeiritsuKbn
        '
        Me.KariZeiritsuKbn.CanGrow = False
        Me.KariZeiritsuKbn.Height = 0.18!
        Me.KariZeiritsuKbn.Left = 4.327166!
        Me.KariZeiritsuKbn.Name = "KariZeiritsuKbn"
        Me.KariZeiritsuKbn.OutputFormat = resources.GetString("KariZeiritsuKbn.OutputFormat")
        Me.KariZeiritsuKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KariZeiritsuKbn.Text = "軽00.00%"
        Me.KariZeiritsuKbn.Top = 0.09015749!
        Me.KariZeiritsuKbn.Width = 0.5945454!
        '
        'KariInputKbn
        '
        Me.KariInputKbn.CanGrow = False
        Me.KariInputKbn.Height = 0.18!
        Me.KariInputKbn.Left = 3.631103!
        Me.KariInputKbn.Name = "KariInputKbn"
        Me.KariInputKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KariInputKbn.Text = "ＸＸＸ"
        Me.KariInputKbn.Top = 0.09015749!
        Me.KariInputKbn.Width = 0.45!
        '
        'KashiKamokuCode
        '
        Me.KashiKamokuCode.CanGrow = False
        Me.KashiKamokuCode.Height = 0.18!
        Me.KashiKamokuCode.Left = 6.1575!
        Me.KashiKamokuCode.Name = "KashiKamokuCode"
        Me.KashiKamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KashiKamokuCode.Text = "XXXX"
        Me.KashiKamokuCode.Top = 0.02!
        Me.KashiKamokuCode.Width = 0.31!
        '
        'KashiKamokuName
        '
        Me.KashiKamokuName.CanGrow = False
        Me.KashiKamokuName.Height = 0.18!
        Me.KashiKamokuName.Left = 6.58!
        Me.KashiKamokuName.Name = "KashiKamokuName"
        Me.KashiKamokuName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KashiKamokuName.Text = "貸方科目名称ＸＸ"
        Me.KashiKamokuName.Top = 0.02!
        Me.KashiKamokuName.Width = 1.198125!
        '
        'KashiBumonCode
        '
        Me.KashiBumonCode.CanGrow = False
        Me.KashiBumonCode.Height = 0.18!
        Me.KashiBumonCode.Left = 8.0825!
        Me.KashiBumonCode.Name = "KashiBumonCode"
        Me.KashiBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KashiBumonCode.Text = "XXXX"
        Me.KashiBumonCode.Top = 0.09!
        Me.KashiBumonCode.Width = 0.31!
        '
        'KashiKazeiKbn
        '
        Me.KashiKazeiKbn.CanGrow = False
        Me.KashiKazeiKbn.Height = 0.18!
        Me.KashiKazeiKbn.Left = 10.26094!
        Me.KashiKazeiKbn.Name = "KashiKazeiKbn"
        Me.KashiKazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.KashiKazeiKbn.Text = "XX"
        Me.KashiKazeiKbn.Top = 0.09002373!
        Me.KashiKazeiKbn.Width = 0.2!
        '
        'KashiZeiritsuKbn
        '
        Me.KashiZeiritsuKbn.CanGrow = False
        Me.KashiZeiritsuKbn.Height = 0.1799213!
        Me.KashiZeiritsuKbn.Left = 9.401974!
        Me.KashiZeiritsuKbn.Name = "KashiZeiritsuKbn"
        Me.KashiZeiritsuKbn.OutputFormat = resources.GetString("KashiZeiritsuKbn.OutputFormat")
        Me.KashiZeiritsuKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KashiZeiritsuKbn.Text = "軽00.00%"
        Me.KashiZeiritsuKbn.Top = 0.09015749!
        Me.KashiZeiritsuKbn.Width = 0.5944882!
        '
        'KashiInputKbn
        '
        Me.KashiInputKbn.CanGrow = False
        Me.KashiInputKbn.Height = 0.18!
        Me.KashiInputKbn.Left = 8.706016!
        Me.KashiInputKbn.Name = "KashiInputKbn"
        Me.KashiInputKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KashiInputKbn.Text = "ＸＸＸ"
        Me.KashiInputKbn.Top = 0.09002373!
        Me.KashiInputKbn.Width = 0.45!
        '
        'Kingaku
        '
        Me.Kingaku.Height = 0.18!
        Me.Kingaku.Left = 11.1425!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 1"
        Me.Kingaku.Text = "△12,345,678,901"
        Me.Kingaku.Top = 0.09!
        Me.Kingaku.Width = 1.15!
        '
        'Tekiyo
        '
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.36!
        Me.Tekiyo.Left = 12.6125!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle; white-space: nowrap"
        Me.Tekiyo.Text = "摘要上段ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ摘要下段ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.Tekiyo.Top = 0.0!
        Me.Tekiyo.Width = 2.589375!
        '
        'KariHojoCode
        '
        Me.KariHojoCode.CanGrow = False
        Me.KariHojoCode.Height = 0.18!
        Me.KariHojoCode.Left = 1.0825!
        Me.KariHojoCode.Name = "KariHojoCode"
        Me.KariHojoCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KariHojoCode.Text = "XXXX"
        Me.KariHojoCode.Top = 0.16!
        Me.KariHojoCode.Width = 0.31!
        '
        'KariHojoName
        '
        Me.KariHojoName.CanGrow = False
        Me.KariHojoName.Height = 0.18!
        Me.KariHojoName.Left = 1.505!
        Me.KariHojoName.Name = "KariHojoName"
        Me.KariHojoName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KariHojoName.Text = "補助科目名称ＸＸ"
        Me.KariHojoName.Top = 0.16!
        Me.KariHojoName.Width = 1.198125!
        '
        'KashiHojoCode
        '
        Me.KashiHojoCode.CanGrow = False
        Me.KashiHojoCode.Height = 0.18!
        Me.KashiHojoCode.Left = 6.1575!
        Me.KashiHojoCode.Name = "KashiHojoCode"
        Me.KashiHojoCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KashiHojoCode.Text = "XXXX"
        Me.KashiHojoCode.Top = 0.16!
        Me.KashiHojoCode.Width = 0.31!
        '
        'KashiHojoName
        '
        Me.KashiHojoName.CanGrow = False
        Me.KashiHojoName.Height = 0.18!
        Me.KashiHojoName.Left = 6.58!
        Me.KashiHojoName.Name = "KashiHojoName"
        Me.KashiHojoName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KashiHojoName.Text = "補助科目名称ＸＸ"
        Me.KashiHojoName.Top = 0.16!
        Me.KashiHojoName.Width = 1.198125!
        '
        'KariKamokuCode2
        '
        Me.KariKamokuCode2.CanGrow = False
        Me.KariKamokuCode2.Height = 0.18!
        Me.KariKamokuCode2.Left = 1.0825!
        Me.KariKamokuCode2.Name = "KariKamokuCode2"
        Me.KariKamokuCode2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KariKamokuCode2.Text = "XXXX"
        Me.KariKamokuCode2.Top = 0.09!
        Me.KariKamokuCode2.Width = 0.31!
        '
        'KariKamokuName2
        '
        Me.KariKamokuName2.CanGrow = False
        Me.KariKamokuName2.Height = 0.18!
        Me.KariKamokuName2.Left = 1.505!
        Me.KariKamokuName2.Name = "KariKamokuName2"
        Me.KariKamokuName2.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KariKamokuName2.Text = "借方科目名称ＸＸ"
        Me.KariKamokuName2.Top = 0.09!
        Me.KariKamokuName2.Width = 1.198125!
        '
        'KashiKamokuCode2
        '
        Me.KashiKamokuCode2.CanGrow = False
        Me.KashiKamokuCode2.Height = 0.18!
        Me.KashiKamokuCode2.Left = 6.1575!
        Me.KashiKamokuCode2.Name = "KashiKamokuCode2"
        Me.KashiKamokuCode2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KashiKamokuCode2.Text = "XXXX"
        Me.KashiKamokuCode2.Top = 0.09!
        Me.KashiKamokuCode2.Width = 0.31!
        '
        'KashiKamokuName2
        '
        Me.KashiKamokuName2.CanGrow = False
        Me.KashiKamokuName2.Height = 0.18!
        Me.KashiKamokuName2.Left = 6.58!
        Me.KashiKamokuName2.Name = "KashiKamokuName2"
        Me.KashiKamokuName2.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KashiKamokuName2.Text = "貸方科目名称ＸＸ"
        Me.KashiKamokuName2.Top = 0.09!
        Me.KashiKamokuName2.Width = 1.198125!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ToJishoCode, Me.lblMeisai1, Me.TorihikiTekiyoName0, Me.KomonsakiName, Me.lblMeisai, Me.lblKariKamoku, Me.lblKariInputKbn, Me.lblKashiKamoku, Me.lblKariZeiritsuKbn, Me.lblKariBumonCode, Me.lblKariKazeiKbn, Me.lblTitle1, Me.KomonsakiID, Me.lblPage, Me.Line, Me.lblKingaku, Me.lblTekiyo, Me.lblKashiInputKbn, Me.lblKashiZeiritsuKbn, Me.lblKashiKazeiKbn, Me.lblKashiBumonCode, Me.lblHanni, Me.FromTorihikiTekiyoName, Me.lblKara, Me.ToTorihikiTekiyoName, Me.lblVersion_1_0_20, Me.Line2, Me.Line3, Me.FromJishoCode, Me.Page, Me.Line1, Me.JishoCode0, Me.lblKariSeikyuKbn, Me.lblKashiSeikyuKbn})
        Me.PageHeader.Height = 1.438889!
        Me.PageHeader.Name = "PageHeader"
        '
        'ToJishoCode
        '
        Me.ToJishoCode.CanGrow = False
        Me.ToJishoCode.Height = 0.18!
        Me.ToJishoCode.Left = 7.765625!
        Me.ToJishoCode.Name = "ToJishoCode"
        Me.ToJishoCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.ToJishoCode.Text = "XXX"
        Me.ToJishoCode.Top = 0.59!
        Me.ToJishoCode.Width = 0.25!
        '
        'lblMeisai1
        '
        Me.lblMeisai1.Height = 0.197!
        Me.lblMeisai1.HyperLink = Nothing
        Me.lblMeisai1.Left = 0.145!
        Me.lblMeisai1.Name = "lblMeisai1"
        Me.lblMeisai1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.lblMeisai1.Text = "仕訳辞書名"
        Me.lblMeisai1.Top = 1.023622!
        Me.lblMeisai1.Width = 0.731625!
        '
        'TorihikiTekiyoName0
        '
        Me.TorihikiTekiyoName0.CanGrow = False
        Me.TorihikiTekiyoName0.Height = 0.18!
        Me.TorihikiTekiyoName0.Left = 6.48875!
        Me.TorihikiTekiyoName0.Name = "TorihikiTekiyoName0"
        Me.TorihikiTekiyoName0.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.TorihikiTekiyoName0.Text = "車両運搬具ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.TorihikiTekiyoName0.Top = 0.59!
        Me.TorihikiTekiyoName0.Width = 2.77125!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.8267716!
        Me.KomonsakiName.Width = 3.542077!
        '
        'lblMeisai
        '
        Me.lblMeisai.Height = 0.197!
        Me.lblMeisai.HyperLink = Nothing
        Me.lblMeisai.Left = 0.32!
        Me.lblMeisai.Name = "lblMeisai"
        Me.lblMeisai.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle" &
    ""
        Me.lblMeisai.Text = "No."
        Me.lblMeisai.Top = 1.196578!
        Me.lblMeisai.Width = 0.37!
        '
        'lblKariKamoku
        '
        Me.lblKariKamoku.Height = 0.197!
        Me.lblKariKamoku.HyperLink = Nothing
        Me.lblKariKamoku.Left = 1.415!
        Me.lblKariKamoku.Name = "lblKariKamoku"
        Me.lblKariKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKariKamoku.Text = "借 方 科 目"
        Me.lblKariKamoku.Top = 1.111!
        Me.lblKariKamoku.Width = 0.94!
        '
        'lblKariInputKbn
        '
        Me.lblKariInputKbn.Height = 0.197!
        Me.lblKariInputKbn.HyperLink = Nothing
        Me.lblKariInputKbn.Left = 3.699103!
        Me.lblKariInputKbn.Name = "lblKariInputKbn"
        Me.lblKariInputKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKariInputKbn.Text = "入力"
        Me.lblKariInputKbn.Top = 1.111157!
        Me.lblKariInputKbn.Width = 0.315!
        '
        'lblKashiKamoku
        '
        Me.lblKashiKamoku.Height = 0.197!
        Me.lblKashiKamoku.HyperLink = Nothing
        Me.lblKashiKamoku.Left = 6.49!
        Me.lblKashiKamoku.Name = "lblKashiKamoku"
        Me.lblKashiKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKashiKamoku.Text = "貸 方 科 目"
        Me.lblKashiKamoku.Top = 1.111!
        Me.lblKashiKamoku.Width = 0.94!
        '
        'lblKariZeiritsuKbn
        '
        Me.lblKariZeiritsuKbn.Height = 0.197!
        Me.lblKariZeiritsuKbn.HyperLink = Nothing
        Me.lblKariZeiritsuKbn.Left = 4.466939!
        Me.lblKariZeiritsuKbn.Name = "lblKariZeiritsuKbn"
        Me.lblKariZeiritsuKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKariZeiritsuKbn.Text = "税率"
        Me.lblKariZeiritsuKbn.Top = 1.111157!
        Me.lblKariZeiritsuKbn.Width = 0.315!
        '
        'lblKariBumonCode
        '
        Me.lblKariBumonCode.Height = 0.197!
        Me.lblKariBumonCode.HyperLink = Nothing
        Me.lblKariBumonCode.Left = 3.0055!
        Me.lblKariBumonCode.Name = "lblKariBumonCode"
        Me.lblKariBumonCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblKariBumonCode.Text = "部門"
        Me.lblKariBumonCode.Top = 1.111!
        Me.lblKariBumonCode.Width = 0.315!
        '
        'lblKariKazeiKbn
        '
        Me.lblKariKazeiKbn.Height = 0.197!
        Me.lblKariKazeiKbn.HyperLink = Nothing
        Me.lblKariKazeiKbn.Left = 5.12922!
        Me.lblKariKazeiKbn.Name = "lblKariKazeiKbn"
        Me.lblKariKazeiKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKariKazeiKbn.Text = "課区"
        Me.lblKariKazeiKbn.Top = 1.111157!
        Me.lblKariKazeiKbn.Width = 0.315!
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.37675!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 5.946677!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle" &
    ""
        Me.lblTitle1.Text = "仕　訳　辞　書　一　覧　表"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 3.44525!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 0.8267716!
        Me.KomonsakiID.Width = 0.472441!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1968504!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 15.1!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.827!
        Me.lblPage.Width = 0.1968504!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.007874014!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.377953!
        Me.Line.Width = 15.30213!
        Me.Line.X1 = 0.007874014!
        Me.Line.X2 = 15.31!
        Me.Line.Y1 = 1.377953!
        Me.Line.Y2 = 1.377953!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.197!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 11.4815!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKingaku.Text = "金　額"
        Me.lblKingaku.Top = 1.111!
        Me.lblKingaku.Width = 0.472!
        '
        'lblTekiyo
        '
        Me.lblTekiyo.Height = 0.197!
        Me.lblTekiyo.HyperLink = Nothing
        Me.lblTekiyo.Left = 13.2625!
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblTekiyo.Text = "摘　          要"
        Me.lblTekiyo.Top = 1.111!
        Me.lblTekiyo.Width = 1.181!
        '
        'lblKashiInputKbn
        '
        Me.lblKashiInputKbn.Height = 0.197!
        Me.lblKashiInputKbn.HyperLink = Nothing
        Me.lblKashiInputKbn.Left = 8.774016!
        Me.lblKashiInputKbn.Name = "lblKashiInputKbn"
        Me.lblKashiInputKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKashiInputKbn.Text = "入力"
        Me.lblKashiInputKbn.Top = 1.111024!
        Me.lblKashiInputKbn.Width = 0.315!
        '
        'lblKashiZeiritsuKbn
        '
        Me.lblKashiZeiritsuKbn.Height = 0.197!
        Me.lblKashiZeiritsuKbn.HyperLink = Nothing
        Me.lblKashiZeiritsuKbn.Left = 9.541718!
        Me.lblKashiZeiritsuKbn.Name = "lblKashiZeiritsuKbn"
        Me.lblKashiZeiritsuKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKashiZeiritsuKbn.Text = "税率"
        Me.lblKashiZeiritsuKbn.Top = 1.111157!
        Me.lblKashiZeiritsuKbn.Width = 0.315!
        '
        'lblKashiKazeiKbn
        '
        Me.lblKashiKazeiKbn.Height = 0.197!
        Me.lblKashiKazeiKbn.HyperLink = Nothing
        Me.lblKashiKazeiKbn.Left = 10.20395!
        Me.lblKashiKazeiKbn.Name = "lblKashiKazeiKbn"
        Me.lblKashiKazeiKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKashiKazeiKbn.Text = "課区"
        Me.lblKashiKazeiKbn.Top = 1.111024!
        Me.lblKashiKazeiKbn.Width = 0.315!
        '
        'lblKashiBumonCode
        '
        Me.lblKashiBumonCode.Height = 0.197!
        Me.lblKashiBumonCode.HyperLink = Nothing
        Me.lblKashiBumonCode.Left = 8.0805!
        Me.lblKashiBumonCode.Name = "lblKashiBumonCode"
        Me.lblKashiBumonCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblKashiBumonCode.Text = "部門"
        Me.lblKashiBumonCode.Top = 1.111!
        Me.lblKashiBumonCode.Width = 0.315!
        '
        'lblHanni
        '
        Me.lblHanni.Height = 0.18!
        Me.lblHanni.HyperLink = Nothing
        Me.lblHanni.Left = 4.428125!
        Me.lblHanni.Name = "lblHanni"
        Me.lblHanni.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: midd" &
    "le"
        Me.lblHanni.Text = "範囲："
        Me.lblHanni.Top = 0.59!
        Me.lblHanni.Width = 0.45!
        '
        'FromTorihikiTekiyoName
        '
        Me.FromTorihikiTekiyoName.CanGrow = False
        Me.FromTorihikiTekiyoName.Height = 0.18!
        Me.FromTorihikiTekiyoName.Left = 5.098125!
        Me.FromTorihikiTekiyoName.Name = "FromTorihikiTekiyoName"
        Me.FromTorihikiTekiyoName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.FromTorihikiTekiyoName.Text = "車両運搬具ＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.FromTorihikiTekiyoName.Top = 0.59!
        Me.FromTorihikiTekiyoName.Width = 2.52125!
        '
        'lblKara
        '
        Me.lblKara.Height = 0.18!
        Me.lblKara.HyperLink = Nothing
        Me.lblKara.Left = 7.545625!
        Me.lblKara.Name = "lblKara"
        Me.lblKara.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKara.Text = "～"
        Me.lblKara.Top = 0.59!
        Me.lblKara.Width = 0.25!
        '
        'ToTorihikiTekiyoName
        '
        Me.ToTorihikiTekiyoName.CanGrow = False
        Me.ToTorihikiTekiyoName.Height = 0.18!
        Me.ToTorihikiTekiyoName.Left = 8.065625!
        Me.ToTorihikiTekiyoName.Name = "ToTorihikiTekiyoName"
        Me.ToTorihikiTekiyoName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.ToTorihikiTekiyoName.Text = "車両運搬具ＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.ToTorihikiTekiyoName.Top = 0.59!
        Me.ToTorihikiTekiyoName.Width = 2.531667!
        '
        'lblVersion_1_0_20
        '
        Me.lblVersion_1_0_20.Height = 0.2!
        Me.lblVersion_1_0_20.HyperLink = Nothing
        Me.lblVersion_1_0_20.Left = 0.0!
        Me.lblVersion_1_0_20.Name = "lblVersion_1_0_20"
        Me.lblVersion_1_0_20.Style = ""
        Me.lblVersion_1_0_20.Text = "Label"
        Me.lblVersion_1_0_20.Top = 0.0!
        Me.lblVersion_1_0_20.Visible = False
        Me.lblVersion_1_0_20.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 5.882!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5!
        Me.Line2.Width = 3.573625!
        Me.Line2.X1 = 5.882!
        Me.Line2.X2 = 9.455625!
        Me.Line2.Y1 = 0.5!
        Me.Line2.Y2 = 0.5!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 5.882!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.54!
        Me.Line3.Width = 3.573625!
        Me.Line3.X1 = 5.882!
        Me.Line3.X2 = 9.455625!
        Me.Line3.Y1 = 0.54!
        Me.Line3.Y2 = 0.54!
        '
        'FromJishoCode
        '
        Me.FromJishoCode.CanGrow = False
        Me.FromJishoCode.Height = 0.18!
        Me.FromJishoCode.Left = 4.798125!
        Me.FromJishoCode.Name = "FromJishoCode"
        Me.FromJishoCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.FromJishoCode.Text = "XXX"
        Me.FromJishoCode.Top = 0.59!
        Me.FromJishoCode.Width = 0.25!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1968504!
        Me.Page.Left = 14.88!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.827!
        Me.Page.Width = 0.2362205!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.007874014!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.023622!
        Me.Line1.Width = 15.30213!
        Me.Line1.X1 = 0.007874014!
        Me.Line1.X2 = 15.31!
        Me.Line1.Y1 = 1.023622!
        Me.Line1.Y2 = 1.023622!
        '
        'JishoCode0
        '
        Me.JishoCode0.CanGrow = False
        Me.JishoCode0.Height = 0.18!
        Me.JishoCode0.Left = 6.22!
        Me.JishoCode0.Name = "JishoCode0"
        Me.JishoCode0.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.JishoCode0.Text = "XXX"
        Me.JishoCode0.Top = 0.59!
        Me.JishoCode0.Width = 0.25!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SortJishoCode, Me.TorihikiTekiyoName, Me.TorihikiTekiyoNameFurigana})
        Me.GroupHeader1.Height = 0.1798611!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'SortJishoCode
        '
        Me.SortJishoCode.CanGrow = False
        Me.SortJishoCode.Height = 0.18!
        Me.SortJishoCode.Left = 0.145!
        Me.SortJishoCode.Name = "SortJishoCode"
        Me.SortJishoCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.SortJishoCode.Text = "XXX"
        Me.SortJishoCode.Top = 0.0!
        Me.SortJishoCode.Width = 0.25!
        '
        'TorihikiTekiyoName
        '
        Me.TorihikiTekiyoName.CanGrow = False
        Me.TorihikiTekiyoName.Height = 0.18!
        Me.TorihikiTekiyoName.Left = 0.445!
        Me.TorihikiTekiyoName.Name = "TorihikiTekiyoName"
        Me.TorihikiTekiyoName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.TorihikiTekiyoName.Text = "取引摘要名ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.TorihikiTekiyoName.Top = 0.0!
        Me.TorihikiTekiyoName.Width = 2.786875!
        '
        'TorihikiTekiyoNameFurigana
        '
        Me.TorihikiTekiyoNameFurigana.CanGrow = False
        Me.TorihikiTekiyoNameFurigana.Height = 0.18!
        Me.TorihikiTekiyoNameFurigana.Left = 3.295!
        Me.TorihikiTekiyoNameFurigana.Name = "TorihikiTekiyoNameFurigana"
        Me.TorihikiTekiyoNameFurigana.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.TorihikiTekiyoNameFurigana.Text = "1234567890"
        Me.TorihikiTekiyoNameFurigana.Top = 0.0!
        Me.TorihikiTekiyoNameFurigana.Width = 0.71!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblGokei, Me.Gokei})
        Me.GroupFooter1.Height = 0.1763889!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblGokei
        '
        Me.lblGokei.Height = 0.18!
        Me.lblGokei.HyperLink = Nothing
        Me.lblGokei.Left = 9.70625!
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblGokei.Text = "***合　計***"
        Me.lblGokei.Top = 0.0!
        Me.lblGokei.Width = 0.9325!
        '
        'Gokei
        '
        Me.Gokei.Height = 0.18!
        Me.Gokei.Left = 10.9525!
        Me.Gokei.Name = "Gokei"
        Me.Gokei.OutputFormat = resources.GetString("Gokei.OutputFormat")
        Me.Gokei.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 1"
        Me.Gokei.Text = "△1,234,567,890,123"
        Me.Gokei.Top = 0.0!
        Me.Gokei.Width = 1.34!
        '
        'KariSeikyuKbn
        '
        Me.KariSeikyuKbn.CanGrow = False
        Me.KariSeikyuKbn.Height = 0.18!
        Me.KariSeikyuKbn.Left = 5.633465!
        Me.KariSeikyuKbn.Name = "KariSeikyuKbn"
        Me.KariSeikyuKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KariSeikyuKbn.Text = "ＸＸ"
        Me.KariSeikyuKbn.Top = 0.08976378!
        Me.KariSeikyuKbn.Width = 0.3248035!
        '
        'lblKariSeikyuKbn
        '
        Me.lblKariSeikyuKbn.Height = 0.197!
        Me.lblKariSeikyuKbn.HyperLink = Nothing
        Me.lblKariSeikyuKbn.Left = 5.633465!
        Me.lblKariSeikyuKbn.Name = "lblKariSeikyuKbn"
        Me.lblKariSeikyuKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKariSeikyuKbn.Text = "請求"
        Me.lblKariSeikyuKbn.Top = 1.111024!
        Me.lblKariSeikyuKbn.Width = 0.315!
        '
        'KashiSeikyuKbn
        '
        Me.KashiSeikyuKbn.CanGrow = False
        Me.KashiSeikyuKbn.Height = 0.18!
        Me.KashiSeikyuKbn.Left = 10.70827!
        Me.KashiSeikyuKbn.Name = "KashiSeikyuKbn"
        Me.KashiSeikyuKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KashiSeikyuKbn.Text = "ＸＸ"
        Me.KashiSeikyuKbn.Top = 0.09015748!
        Me.KashiSeikyuKbn.Width = 0.3248035!
        '
        'lblKashiSeikyuKbn
        '
        Me.lblKashiSeikyuKbn.Height = 0.197!
        Me.lblKashiSeikyuKbn.HyperLink = Nothing
        Me.lblKashiSeikyuKbn.Left = 10.70827!
        Me.lblKashiSeikyuKbn.Name = "lblKashiSeikyuKbn"
        Me.lblKashiSeikyuKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.lblKashiSeikyuKbn.Text = "請求"
        Me.lblKashiSeikyuKbn.Top = 1.111417!
        Me.lblKashiSeikyuKbn.Width = 0.315!
        '
        'ZaiMsShiwakeJishoOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5965278!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5965278!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53543!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 15.319!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size" &
            "-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.MeisaiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJishoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeisai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TorihikiTekiyoName0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJishoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JishoCode0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SortJishoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TorihikiTekiyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TorihikiTekiyoNameFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
