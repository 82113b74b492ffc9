Partial Public Class ZaiSwCheckListStandardOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSwCheckListStandardOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.KashiHojoName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariHojoCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiHojoCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariHojoName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SerialNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KessanKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NaibuTorihikiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KakuninMark = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FusenColorKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ActionKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FusenText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DeleteKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuU = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shohizeigaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InvoceAddName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblKakuninMark = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFusenNaiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKessan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSousaNaiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSeiriBangou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHiduke = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDenpyouBangou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKarikata = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariBumonn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariKazeiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasikata = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiBumonn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiKazeiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTekiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNaibu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFusen = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line_k0 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblSakujyo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNyuryokuBi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNyuryokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TantoshaName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TimeStampDateGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeStampDateYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeStampDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTuki3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHi3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TimeStampDateDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line_k26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNen = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KessanDateGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KessanDateYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTuki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KessanDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKessanTuki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitleKakko2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ShoTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HLine1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblTitleKakko1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblDenpyoDateKessan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDateNen = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DenpyoDateGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDateYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDenpyoDateTsuki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DenpyoDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblGoukei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDenpyouMaisu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DenpyoMaisu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblMai = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.KashiHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KakuninMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FusenColorKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FusenText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoceAddName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakuninMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFusenNaiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSousaNaiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeiriBangou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHiduke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyouBangou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKarikata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariBumonn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariKazeiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasikata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiBumonn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiKazeiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaibu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFusen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakujyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNyuryokuBi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNyuryokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TantoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanDateGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanDateYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessanTuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitleKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitleKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyoDateKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyoDateTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyouMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KashiHojoName2, Me.KariHojoCode2, Me.KashiHojoCode2, Me.KariHojoName2, Me.KashiKamokuName2, Me.KariKamokuCode2, Me.KashiKamokuCode2, Me.KariKamokuName2, Me.KariKamokuCode1, Me.DenpyoNumber, Me.KariKamokuName1, Me.KashiKamokuCode1, Me.KashiKamokuName1, Me.SerialNumber, Me.DenpyoDate, Me.KariBumonCode, Me.KariInputKbn, Me.KariZeiritsuKbn, Me.KariSeikyuKbn, Me.KashiBumonCode, Me.KashiInputKbn, Me.KashiKazeiKbn, Me.KashiSeikyuKbn, Me.Kingaku, Me.KessanKbn, Me.NaibuTorihikiKbn, Me.KakuninMark, Me.FusenColorKbn, Me.ActionKbn, Me.FusenText, Me.DeleteKbn, Me.KashiZeiritsuKbn, Me.KariKazeiKbn, Me.KingakuU, Me.Shohizeigaku, Me.InvoceAddName, Me.Tekiyo})
        Me.Detail.Height = 0.3!
        Me.Detail.Name = "Detail"
        '
        'KashiHojoName2
        '
        Me.KashiHojoName2.CanGrow = False
        Me.KashiHojoName2.Height = 0.165!
        Me.KashiHojoName2.Left = 6.139968!
        Me.KashiHojoName2.Name = "KashiHojoName2"
        Me.KashiHojoName2.Style = "text-align: left; vertical-align: middle"
        Me.KashiHojoName2.Text = "XXXXXXXXXXXXXXXX"
        Me.KashiHojoName2.Top = 0.136!
        Me.KashiHojoName2.Width = 1.09749!
        '
        'KariHojoCode2
        '
        Me.KariHojoCode2.CanGrow = False
        Me.KariHojoCode2.Height = 0.165!
        Me.KariHojoCode2.Left = 2.113!
        Me.KariHojoCode2.Name = "KariHojoCode2"
        Me.KariHojoCode2.Style = "font-family: JalnorexFont; text-align: left; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.KariHojoCode2.Text = "XXXX"
        Me.KariHojoCode2.Top = 0.136!
        Me.KariHojoCode2.Width = 0.2834646!
        '
        'KashiHojoCode2
        '
        Me.KashiHojoCode2.CanGrow = False
        Me.KashiHojoCode2.Height = 0.165!
        Me.KashiHojoCode2.Left = 5.79823!
        Me.KashiHojoCode2.Name = "KashiHojoCode2"
        Me.KashiHojoCode2.Style = "font-family: JalnorexFont; text-align: left; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.KashiHojoCode2.Text = "XXXX"
        Me.KashiHojoCode2.Top = 0.136!
        Me.KashiHojoCode2.Width = 0.2834646!
        '
        'KariHojoName2
        '
        Me.KariHojoName2.CanGrow = False
        Me.KariHojoName2.Height = 0.165!
        Me.KariHojoName2.Left = 2.440944!
        Me.KariHojoName2.Name = "KariHojoName2"
        Me.KariHojoName2.Style = "text-align: left; vertical-align: middle"
        Me.KariHojoName2.Text = "補助科目懸XXXXXX"
        Me.KariHojoName2.Top = 0.136!
        Me.KariHojoName2.Width = 1.09749!
        '
        'KashiKamokuName2
        '
        Me.KashiKamokuName2.CanGrow = False
        Me.KashiKamokuName2.Height = 0.165!
        Me.KashiKamokuName2.Left = 6.139968!
        Me.KashiKamokuName2.Name = "KashiKamokuName2"
        Me.KashiKamokuName2.Style = "text-align: left; vertical-align: middle"
        Me.KashiKamokuName2.Text = "XXXXXXXXXXXXXXXX"
        Me.KashiKamokuName2.Top = 0.01!
        Me.KashiKamokuName2.Width = 1.09749!
        '
        'KariKamokuCode2
        '
        Me.KariKamokuCode2.CanGrow = False
        Me.KariKamokuCode2.Height = 0.165!
        Me.KariKamokuCode2.Left = 2.113!
        Me.KariKamokuCode2.Name = "KariKamokuCode2"
        Me.KariKamokuCode2.Style = "font-family: JalnorexFont; text-align: left; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.KariKamokuCode2.Text = "XXXX"
        Me.KariKamokuCode2.Top = 0.01!
        Me.KariKamokuCode2.Width = 0.283!
        '
        'KashiKamokuCode2
        '
        Me.KashiKamokuCode2.CanGrow = False
        Me.KashiKamokuCode2.Height = 0.165!
        Me.KashiKamokuCode2.Left = 5.79823!
        Me.KashiKamokuCode2.Name = "KashiKamokuCode2"
        Me.KashiKamokuCode2.Style = "font-family: JalnorexFont; text-align: left; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.KashiKamokuCode2.Text = "XXXX"
        Me.KashiKamokuCode2.Top = 0.01!
        Me.KashiKamokuCode2.Width = 0.2834646!
        '
        'KariKamokuName2
        '
        Me.KariKamokuName2.CanGrow = False
        Me.KariKamokuName2.Height = 0.165!
        Me.KariKamokuName2.Left = 2.440944!
        Me.KariKamokuName2.Name = "KariKamokuName2"
        Me.KariKamokuName2.Style = "text-align: left; vertical-align: middle"
        Me.KariKamokuName2.Text = "勘定科目懸XXXXXX"
        Me.KariKamokuName2.Top = 0.01!
        Me.KariKamokuName2.Width = 1.09749!
        '
        'KariKamokuCode1
        '
        Me.KariKamokuCode1.CanGrow = False
        Me.KariKamokuCode1.Height = 0.2913386!
        Me.KariKamokuCode1.Left = 2.113032!
        Me.KariKamokuCode1.Name = "KariKamokuCode1"
        Me.KariKamokuCode1.Style = "font-family: JalnorexFont; text-align: left; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.KariKamokuCode1.Text = "XXXX"
        Me.KariKamokuCode1.Top = 0.006!
        Me.KariKamokuCode1.Width = 0.3031497!
        '
        'DenpyoNumber
        '
        Me.DenpyoNumber.CanGrow = False
        Me.DenpyoNumber.Height = 0.2874016!
        Me.DenpyoNumber.Left = 1.579715!
        Me.DenpyoNumber.Name = "DenpyoNumber"
        Me.DenpyoNumber.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.DenpyoNumber.Text = "XXXXXX"
        Me.DenpyoNumber.Top = 0.006!
        Me.DenpyoNumber.Width = 0.4393699!
        '
        'KariKamokuName1
        '
        Me.KariKamokuName1.CanGrow = False
        Me.KariKamokuName1.Height = 0.2874016!
        Me.KariKamokuName1.Left = 2.440944!
        Me.KariKamokuName1.Name = "KariKamokuName1"
        Me.KariKamokuName1.Style = "text-align: left; vertical-align: middle"
        Me.KariKamokuName1.Text = "１２３４５６７８"
        Me.KariKamokuName1.Top = 0.006!
        Me.KariKamokuName1.Width = 1.09749!
        '
        'KashiKamokuCode1
        '
        Me.KashiKamokuCode1.CanGrow = False
        Me.KashiKamokuCode1.Height = 0.2913386!
        Me.KashiKamokuCode1.Left = 5.79823!
        Me.KashiKamokuCode1.Name = "KashiKamokuCode1"
        Me.KashiKamokuCode1.Style = "font-family: JalnorexFont; text-align: left; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.KashiKamokuCode1.Text = "XXXX"
        Me.KashiKamokuCode1.Top = 0.006!
        Me.KashiKamokuCode1.Width = 0.3031497!
        '
        'KashiKamokuName1
        '
        Me.KashiKamokuName1.CanGrow = False
        Me.KashiKamokuName1.Height = 0.2874016!
        Me.KashiKamokuName1.Left = 6.140177!
        Me.KashiKamokuName1.Name = "KashiKamokuName1"
        Me.KashiKamokuName1.Style = "text-align: left; vertical-align: middle"
        Me.KashiKamokuName1.Text = "１２３４５６７８"
        Me.KashiKamokuName1.Top = 0.005999982!
        Me.KashiKamokuName1.Width = 1.09749!
        '
        'SerialNumber
        '
        Me.SerialNumber.CanGrow = False
        Me.SerialNumber.Height = 0.2874016!
        Me.SerialNumber.Left = 0.5588554!
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.SerialNumber.Text = "XXXXXX"
        Me.SerialNumber.Top = 0.006!
        Me.SerialNumber.Width = 0.4393699!
        '
        'DenpyoDate
        '
        Me.DenpyoDate.CanGrow = False
        Me.DenpyoDate.Height = 0.2874016!
        Me.DenpyoDate.Left = 1.074133!
        Me.DenpyoDate.Name = "DenpyoDate"
        Me.DenpyoDate.Style = "font-family: JalnorexFont; font-size: 9.75pt; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.DenpyoDate.Text = "XX/XX"
        Me.DenpyoDate.Top = 0.006!
        Me.DenpyoDate.Width = 0.3984251!
        '
        'KariBumonCode
        '
        Me.KariBumonCode.CanGrow = False
        Me.KariBumonCode.Height = 0.2874016!
        Me.KariBumonCode.Left = 3.607662!
        Me.KariBumonCode.Name = "KariBumonCode"
        Me.KariBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KariBumonCode.Text = "XXXX"
        Me.KariBumonCode.Top = 0.006!
        Me.KariBumonCode.Width = 0.3090549!
        '
        'KariInputKbn
        '
        Me.KariInputKbn.CanGrow = False
        Me.KariInputKbn.Height = 0.2874016!
        Me.KariInputKbn.Left = 4.057!
        Me.KariInputKbn.Name = "KariInputKbn"
        Me.KariInputKbn.Style = "font-size: 9.75pt; vertical-align: middle"
        Me.KariInputKbn.Text = "税抜"
        Me.KariInputKbn.Top = 0.006!
        Me.KariInputKbn.Width = 0.3212599!
        '
        'KariZeiritsuKbn
        '
        Me.KariZeiritsuKbn.CanGrow = False
        Me.KariZeiritsuKbn.Height = 0.2874016!
        Me.KariZeiritsuKbn.Left = 4.429225!
        Me.KariZeiritsuKbn.Name = "KariZeiritsuKbn"
        Me.KariZeiritsuKbn.OutputFormat = resources.GetString("KariZeiritsuKbn.OutputFormat")
        Me.KariZeiritsuKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KariZeiritsuKbn.Text = "00.00%"
        Me.KariZeiritsuKbn.Top = 0.006!
        Me.KariZeiritsuKbn.Width = 0.5059875!
        '
        'KariSeikyuKbn
        '
        Me.KariSeikyuKbn.CanGrow = False
        Me.KariSeikyuKbn.Height = 0.2874016!
        Me.KariSeikyuKbn.Left = 5.411586!
        Me.KariSeikyuKbn.Name = "KariSeikyuKbn"
        Me.KariSeikyuKbn.Style = "font-size: 9.75pt; vertical-align: middle"
        Me.KariSeikyuKbn.Text = "有り"
        Me.KariSeikyuKbn.Top = 0.006!
        Me.KariSeikyuKbn.Width = 0.32874!
        '
        'KashiBumonCode
        '
        Me.KashiBumonCode.CanGrow = False
        Me.KashiBumonCode.Height = 0.2874016!
        Me.KashiBumonCode.Left = 7.304299!
        Me.KashiBumonCode.Name = "KashiBumonCode"
        Me.KashiBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KashiBumonCode.Text = "XXXX"
        Me.KashiBumonCode.Top = 0.006!
        Me.KashiBumonCode.Width = 0.3090549!
        '
        'KashiInputKbn
        '
        Me.KashiInputKbn.CanGrow = False
        Me.KashiInputKbn.Height = 0.2874016!
        Me.KashiInputKbn.Left = 7.736!
        Me.KashiInputKbn.Name = "KashiInputKbn"
        Me.KashiInputKbn.Style = "font-size: 9.75pt; vertical-align: middle"
        Me.KashiInputKbn.Text = "税抜"
        Me.KashiInputKbn.Top = 0.006!
        Me.KashiInputKbn.Width = 0.3228346!
        '
        'KashiKazeiKbn
        '
        Me.KashiKazeiKbn.CanGrow = False
        Me.KashiKazeiKbn.Height = 0.287!
        Me.KashiKazeiKbn.Left = 8.75!
        Me.KashiKazeiKbn.Name = "KashiKazeiKbn"
        Me.KashiKazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KashiKazeiKbn.Text = "92"
        Me.KashiKazeiKbn.Top = 0.006!
        Me.KashiKazeiKbn.Width = 0.204!
        '
        'KashiSeikyuKbn
        '
        Me.KashiSeikyuKbn.CanGrow = False
        Me.KashiSeikyuKbn.Height = 0.2874016!
        Me.KashiSeikyuKbn.Left = 9.090111!
        Me.KashiSeikyuKbn.Name = "KashiSeikyuKbn"
        Me.KashiSeikyuKbn.Style = "font-size: 9.75pt; vertical-align: middle; ddo-char-set: 1"
        Me.KashiSeikyuKbn.Text = "有り"
        Me.KashiSeikyuKbn.Top = 0.006!
        Me.KashiSeikyuKbn.Width = 0.3267717!
        '
        'Kingaku
        '
        Me.Kingaku.CanGrow = False
        Me.Kingaku.Height = 0.2874016!
        Me.Kingaku.Left = 9.495!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: midd" &
    "le; white-space: inherit; ddo-char-set: 1"
        Me.Kingaku.Text = "△12,345,678,901"
        Me.Kingaku.Top = 0.006!
        Me.Kingaku.Width = 1.12!
        '
        'KessanKbn
        '
        Me.KessanKbn.CanGrow = False
        Me.KessanKbn.Height = 0.1732284!
        Me.KessanKbn.Left = 13.0752!
        Me.KessanKbn.Name = "KessanKbn"
        Me.KessanKbn.Style = "font-size: 9.75pt; vertical-align: bottom; ddo-char-set: 1"
        Me.KessanKbn.Text = "決算"
        Me.KessanKbn.Top = 0.119685!
        Me.KessanKbn.Width = 0.3287401!
        '
        'NaibuTorihikiKbn
        '
        Me.NaibuTorihikiKbn.CanGrow = False
        Me.NaibuTorihikiKbn.Height = 0.1732284!
        Me.NaibuTorihikiKbn.Left = 13.50604!
        Me.NaibuTorihikiKbn.Name = "NaibuTorihikiKbn"
        Me.NaibuTorihikiKbn.Style = "font-size: 9.75pt; vertical-align: bottom; ddo-char-set: 1"
        Me.NaibuTorihikiKbn.Text = "内部"
        Me.NaibuTorihikiKbn.Top = 0.119685!
        Me.NaibuTorihikiKbn.Width = 0.3287401!
        '
        'KakuninMark
        '
        Me.KakuninMark.CanGrow = False
        Me.KakuninMark.Height = 0.1732284!
        Me.KakuninMark.Left = 14.36785!
        Me.KakuninMark.Name = "KakuninMark"
        Me.KakuninMark.Style = "font-size: 9.75pt; vertical-align: bottom; ddo-char-set: 1"
        Me.KakuninMark.Text = "(確)"
        Me.KakuninMark.Top = 0.119685!
        Me.KakuninMark.Width = 0.3287401!
        '
        'FusenColorKbn
        '
        Me.FusenColorKbn.CanGrow = False
        Me.FusenColorKbn.Height = 0.1732284!
        Me.FusenColorKbn.Left = 13.99678!
        Me.FusenColorKbn.Name = "FusenColorKbn"
        Me.FusenColorKbn.Style = "font-size: 9.75pt; vertical-align: bottom; white-space: inherit; ddo-char-set: 1"
        Me.FusenColorKbn.Text = "青"
        Me.FusenColorKbn.Top = 0.119685!
        Me.FusenColorKbn.Width = 0.2090551!
        '
        'ActionKbn
        '
        Me.ActionKbn.CanGrow = False
        Me.ActionKbn.Height = 0.2874016!
        Me.ActionKbn.Left = 0.138!
        Me.ActionKbn.Name = "ActionKbn"
        Me.ActionKbn.Style = "font-size: 9.75pt; vertical-align: middle; ddo-char-set: 1"
        Me.ActionKbn.Text = "追加"
        Me.ActionKbn.Top = 0.006!
        Me.ActionKbn.Width = 0.3267717!
        '
        'FusenText
        '
        Me.FusenText.CanGrow = False
        Me.FusenText.Height = 0.2874016!
        Me.FusenText.Left = 15.21437!
        Me.FusenText.Name = "FusenText"
        Me.FusenText.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
    " ddo-char-set: 1"
        Me.FusenText.Text = "付箋内容上段７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０付箋内容下段７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.FusenText.Top = 0.006!
        Me.FusenText.Width = 6.064567!
        '
        'DeleteKbn
        '
        Me.DeleteKbn.CanGrow = False
        Me.DeleteKbn.Height = 0.1732284!
        Me.DeleteKbn.Left = 14.79875!
        Me.DeleteKbn.Name = "DeleteKbn"
        Me.DeleteKbn.Style = "font-size: 9.75pt; vertical-align: bottom; ddo-char-set: 1"
        Me.DeleteKbn.Text = "削除"
        Me.DeleteKbn.Top = 0.119685!
        Me.DeleteKbn.Width = 0.3287401!
        '
        'KashiZeiritsuKbn
        '
        Me.KashiZeiritsuKbn.CanGrow = False
        Me.KashiZeiritsuKbn.Height = 0.2874016!
        Me.KashiZeiritsuKbn.Left = 8.11325!
        Me.KashiZeiritsuKbn.Name = "KashiZeiritsuKbn"
        Me.KashiZeiritsuKbn.OutputFormat = resources.GetString("KashiZeiritsuKbn.OutputFormat")
        Me.KashiZeiritsuKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KashiZeiritsuKbn.Text = "00.00%"
        Me.KashiZeiritsuKbn.Top = 0.006!
        Me.KashiZeiritsuKbn.Width = 0.5059055!
        '
        'KariKazeiKbn
        '
        Me.KariKazeiKbn.CanGrow = False
        Me.KariKazeiKbn.Height = 0.287!
        Me.KariKazeiKbn.Left = 5.0625!
        Me.KariKazeiKbn.Name = "KariKazeiKbn"
        Me.KariKazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KariKazeiKbn.Text = "92"
        Me.KariKazeiKbn.Top = 0.006!
        Me.KariKazeiKbn.Width = 0.204!
        '
        'KingakuU
        '
        Me.KingakuU.CanGrow = False
        Me.KingakuU.Height = 0.1732284!
        Me.KingakuU.Left = 9.495!
        Me.KingakuU.Name = "KingakuU"
        Me.KingakuU.OutputFormat = resources.GetString("KingakuU.OutputFormat")
        Me.KingakuU.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: top;" &
    " white-space: inherit; ddo-char-set: 1"
        Me.KingakuU.Text = "△12,345,678,901"
        Me.KingakuU.Top = 2.793968E-09!
        Me.KingakuU.Width = 1.120079!
        '
        'Shohizeigaku
        '
        Me.Shohizeigaku.CanGrow = False
        Me.Shohizeigaku.Height = 0.1732284!
        Me.Shohizeigaku.Left = 9.494883!
        Me.Shohizeigaku.Name = "Shohizeigaku"
        Me.Shohizeigaku.OutputFormat = resources.GetString("Shohizeigaku.OutputFormat")
        Me.Shohizeigaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: bot" &
    "tom; white-space: inherit; ddo-char-set: 1"
        Me.Shohizeigaku.Text = "△12,345,678,901"
        Me.Shohizeigaku.Top = 0.119685!
        Me.Shohizeigaku.Width = 1.120079!
        '
        'InvoceAddName
        '
        Me.InvoceAddName.CanGrow = False
        Me.InvoceAddName.Height = 0.1574803!
        Me.InvoceAddName.Left = 13.0752!
        Me.InvoceAddName.Name = "InvoceAddName"
        Me.InvoceAddName.ShrinkToFit = True
        Me.InvoceAddName.Style = "font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1; dd" &
    "o-shrink-to-fit: true"
        Me.InvoceAddName.Text = "決算"
        Me.InvoceAddName.Top = -2.980232E-08!
        Me.InvoceAddName.Width = 2.254726!
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblKakuninMark, Me.lblFusenNaiyou, Me.lblKessan, Me.lblSousaNaiyou, Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.lblSeiriBangou, Me.lblHiduke, Me.lblDenpyouBangou, Me.lblKarikata, Me.lblKariBumonn, Me.lblKariNyuuryoku, Me.lblKariZeiritu, Me.lblKariKazeiKubun, Me.lblKariSeikyuu, Me.lblKasikata, Me.lblKasiBumonn, Me.lblKasiNyuuryoku, Me.lblKasiZeiritu, Me.lblKasiKazeiKubun, Me.lblKasiSeikyuu, Me.lblKingaku, Me.lblTekiyou, Me.lblNaibu, Me.lblFusen, Me.lblVersion_1_0_33, Me.Line_k0, Me.Line_k1, Me.Line_k2, Me.Line_k3, Me.Line_k4, Me.Line_k5, Me.Line_k6, Me.Line_k7, Me.Line_k8, Me.Line_k9, Me.Line_k10, Me.Line_k11, Me.Line_k12, Me.Line_k13, Me.Line_k14, Me.Line_k15, Me.Line_k16, Me.Line_k17, Me.Line_k18, Me.Line_k19, Me.Line_k20, Me.Line_k21, Me.Line_k22, Me.Line_k23, Me.Line_k24, Me.Line_k25, Me.Line2, Me.Line3, Me.lblSakujyo, Me.Line2_h, Me.lblNyuryokuBi, Me.lblNyuryokuName, Me.TantoshaName, Me.lblNen3, Me.TimeStampDateGGG, Me.TimeStampDateYY, Me.TimeStampDateMM, Me.lblTuki3, Me.lblHi3, Me.TimeStampDateDD, Me.Line_k26, Me.Page, Me.lblPage, Me.lblNen, Me.KessanDateGGG, Me.KessanDateYY, Me.lblTuki, Me.KessanDateMM, Me.lblKessanTuki, Me.lblTitleKakko2, Me.ShoTitle, Me.HLine1_h, Me.lblTitleKakko1})
        Me.PageHeader.Height = 1.365972!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblKakuninMark
        '
        Me.lblKakuninMark.Height = 0.3!
        Me.lblKakuninMark.HyperLink = Nothing
        Me.lblKakuninMark.Left = 14.36785!
        Me.lblKakuninMark.Name = "lblKakuninMark"
        Me.lblKakuninMark.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKakuninMark.Text = "確認ﾏｰｸ"
        Me.lblKakuninMark.Top = 1.03681!
        Me.lblKakuninMark.Width = 0.32874!
        '
        'lblFusenNaiyou
        '
        Me.lblFusenNaiyou.Height = 0.2!
        Me.lblFusenNaiyou.HyperLink = Nothing
        Me.lblFusenNaiyou.Left = 16.29054!
        Me.lblFusenNaiyou.Name = "lblFusenNaiyou"
        Me.lblFusenNaiyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: justify; vertical-align: midd" &
    "le"
        Me.lblFusenNaiyou.Text = "付　箋　内　容"
        Me.lblFusenNaiyou.Top = 1.08681!
        Me.lblFusenNaiyou.Width = 1.0!
        '
        'lblKessan
        '
        Me.lblKessan.Height = 0.2!
        Me.lblKessan.HyperLink = Nothing
        Me.lblKessan.Left = 13.07514!
        Me.lblKessan.Name = "lblKessan"
        Me.lblKessan.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKessan.Text = "決算"
        Me.lblKessan.Top = 1.08681!
        Me.lblKessan.Width = 0.32874!
        '
        'lblSousaNaiyou
        '
        Me.lblSousaNaiyou.Height = 0.35!
        Me.lblSousaNaiyou.HyperLink = Nothing
        Me.lblSousaNaiyou.Left = 0.1377955!
        Me.lblSousaNaiyou.Name = "lblSousaNaiyou"
        Me.lblSousaNaiyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle" &
    ""
        Me.lblSousaNaiyou.Text = "操作内容"
        Me.lblSousaNaiyou.Top = 1.011811!
        Me.lblSousaNaiyou.Width = 0.3303149!
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 5.515668!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: justify; vertical-align: middl" &
    "e"
        Me.lblTitle1.Text = "仕　訳　チ　ェ　ッ　ク　リ　ス　ト"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 4.433664!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 8.799896E-09!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.8070868!
        Me.KomonsakiID.Width = 0.4734253!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5885826!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.8070868!
        Me.KomonsakiName.Width = 3.54306!
        '
        'lblSeiriBangou
        '
        Me.lblSeiriBangou.Height = 0.2!
        Me.lblSeiriBangou.HyperLink = Nothing
        Me.lblSeiriBangou.Left = 0.4785403!
        Me.lblSeiriBangou.Name = "lblSeiriBangou"
        Me.lblSeiriBangou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblSeiriBangou.Text = "整理番号"
        Me.lblSeiriBangou.Top = 1.08681!
        Me.lblSeiriBangou.Width = 0.6000001!
        '
        'lblHiduke
        '
        Me.lblHiduke.Height = 0.2!
        Me.lblHiduke.HyperLink = Nothing
        Me.lblHiduke.Left = 1.11397!
        Me.lblHiduke.Name = "lblHiduke"
        Me.lblHiduke.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblHiduke.Text = "日付"
        Me.lblHiduke.Top = 1.08681!
        Me.lblHiduke.Width = 0.35!
        '
        'lblDenpyouBangou
        '
        Me.lblDenpyouBangou.Height = 0.2!
        Me.lblDenpyouBangou.HyperLink = Nothing
        Me.lblDenpyouBangou.Left = 1.4994!
        Me.lblDenpyouBangou.Name = "lblDenpyouBangou"
        Me.lblDenpyouBangou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblDenpyouBangou.Text = "伝票番号"
        Me.lblDenpyouBangou.Top = 1.08681!
        Me.lblDenpyouBangou.Width = 0.6000001!
        '
        'lblKarikata
        '
        Me.lblKarikata.Height = 0.2!
        Me.lblKarikata.HyperLink = Nothing
        Me.lblKarikata.Left = 2.357126!
        Me.lblKarikata.Name = "lblKarikata"
        Me.lblKarikata.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKarikata.Text = "借  方  科  目"
        Me.lblKarikata.Top = 1.08681!
        Me.lblKarikata.Width = 0.9846458!
        '
        'lblKariBumonn
        '
        Me.lblKariBumonn.Height = 0.2!
        Me.lblKariBumonn.HyperLink = Nothing
        Me.lblKariBumonn.Left = 3.606874!
        Me.lblKariBumonn.Name = "lblKariBumonn"
        Me.lblKariBumonn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKariBumonn.Text = "部門"
        Me.lblKariBumonn.Top = 1.08681!
        Me.lblKariBumonn.Width = 0.35!
        '
        'lblKariNyuuryoku
        '
        Me.lblKariNyuuryoku.Height = 0.2!
        Me.lblKariNyuuryoku.HyperLink = Nothing
        Me.lblKariNyuuryoku.Left = 4.057!
        Me.lblKariNyuuryoku.Name = "lblKariNyuuryoku"
        Me.lblKariNyuuryoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKariNyuuryoku.Text = "入力"
        Me.lblKariNyuuryoku.Top = 1.087!
        Me.lblKariNyuuryoku.Width = 0.35!
        '
        'lblKariZeiritu
        '
        Me.lblKariZeiritu.Height = 0.2!
        Me.lblKariZeiritu.HyperLink = Nothing
        Me.lblKariZeiritu.Left = 4.543678!
        Me.lblKariZeiritu.Name = "lblKariZeiritu"
        Me.lblKariZeiritu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKariZeiritu.Text = "税率"
        Me.lblKariZeiritu.Top = 1.08681!
        Me.lblKariZeiritu.Width = 0.35!
        '
        'lblKariKazeiKubun
        '
        Me.lblKariKazeiKubun.Height = 0.2!
        Me.lblKariKazeiKubun.HyperLink = Nothing
        Me.lblKariKazeiKubun.Left = 5.0!
        Me.lblKariKazeiKubun.Name = "lblKariKazeiKubun"
        Me.lblKariKazeiKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKariKazeiKubun.Text = "課区"
        Me.lblKariKazeiKubun.Top = 1.087!
        Me.lblKariKazeiKubun.Width = 0.35!
        '
        'lblKariSeikyuu
        '
        Me.lblKariSeikyuu.Height = 0.2!
        Me.lblKariSeikyuu.HyperLink = Nothing
        Me.lblKariSeikyuu.Left = 5.400956!
        Me.lblKariSeikyuu.Name = "lblKariSeikyuu"
        Me.lblKariSeikyuu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKariSeikyuu.Text = "請求"
        Me.lblKariSeikyuu.Top = 1.08681!
        Me.lblKariSeikyuu.Width = 0.35!
        '
        'lblKasikata
        '
        Me.lblKasikata.Height = 0.2!
        Me.lblKasikata.HyperLink = Nothing
        Me.lblKasikata.Left = 6.023436!
        Me.lblKasikata.Name = "lblKasikata"
        Me.lblKasikata.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKasikata.Text = "貸  方  科  目"
        Me.lblKasikata.Top = 1.08681!
        Me.lblKasikata.Width = 0.9846458!
        '
        'lblKasiBumonn
        '
        Me.lblKasiBumonn.Height = 0.2!
        Me.lblKasiBumonn.HyperLink = Nothing
        Me.lblKasiBumonn.Left = 7.288743!
        Me.lblKasiBumonn.Name = "lblKasiBumonn"
        Me.lblKasiBumonn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKasiBumonn.Text = "部門"
        Me.lblKasiBumonn.Top = 1.086614!
        Me.lblKasiBumonn.Width = 0.35!
        '
        'lblKasiNyuuryoku
        '
        Me.lblKasiNyuuryoku.Height = 0.2!
        Me.lblKasiNyuuryoku.HyperLink = Nothing
        Me.lblKasiNyuuryoku.Left = 7.736!
        Me.lblKasiNyuuryoku.Name = "lblKasiNyuuryoku"
        Me.lblKasiNyuuryoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKasiNyuuryoku.Text = "入力"
        Me.lblKasiNyuuryoku.Top = 1.087!
        Me.lblKasiNyuuryoku.Width = 0.35!
        '
        'lblKasiZeiritu
        '
        Me.lblKasiZeiritu.Height = 0.2!
        Me.lblKasiZeiritu.HyperLink = Nothing
        Me.lblKasiZeiritu.Left = 8.217284!
        Me.lblKasiZeiritu.Name = "lblKasiZeiritu"
        Me.lblKasiZeiritu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKasiZeiritu.Text = "税率"
        Me.lblKasiZeiritu.Top = 1.08681!
        Me.lblKasiZeiritu.Width = 0.35!
        '
        'lblKasiKazeiKubun
        '
        Me.lblKasiKazeiKubun.Height = 0.2!
        Me.lblKasiKazeiKubun.HyperLink = Nothing
        Me.lblKasiKazeiKubun.Left = 8.683!
        Me.lblKasiKazeiKubun.Name = "lblKasiKazeiKubun"
        Me.lblKasiKazeiKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKasiKazeiKubun.Text = "課区"
        Me.lblKasiKazeiKubun.Top = 1.087!
        Me.lblKasiKazeiKubun.Width = 0.35!
        '
        'lblKasiSeikyuu
        '
        Me.lblKasiSeikyuu.Height = 0.2!
        Me.lblKasiSeikyuu.HyperLink = Nothing
        Me.lblKasiSeikyuu.Left = 9.078493!
        Me.lblKasiSeikyuu.Name = "lblKasiSeikyuu"
        Me.lblKasiSeikyuu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKasiSeikyuu.Text = "請求"
        Me.lblKasiSeikyuu.Top = 1.08681!
        Me.lblKasiSeikyuu.Width = 0.35!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.2!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 9.727291!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblKingaku.Text = "金　 額"
        Me.lblKingaku.Top = 1.08681!
        Me.lblKingaku.Width = 0.6651392!
        '
        'lblTekiyou
        '
        Me.lblTekiyou.Height = 0.2!
        Me.lblTekiyou.HyperLink = Nothing
        Me.lblTekiyou.Left = 11.36766!
        Me.lblTekiyou.Name = "lblTekiyou"
        Me.lblTekiyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblTekiyou.Text = "摘　       要"
        Me.lblTekiyou.Top = 1.08681!
        Me.lblTekiyou.Width = 0.95!
        '
        'lblNaibu
        '
        Me.lblNaibu.Height = 0.2!
        Me.lblNaibu.HyperLink = Nothing
        Me.lblNaibu.Left = 13.50604!
        Me.lblNaibu.Name = "lblNaibu"
        Me.lblNaibu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblNaibu.Text = "内部"
        Me.lblNaibu.Top = 1.08681!
        Me.lblNaibu.Width = 0.32874!
        '
        'lblFusen
        '
        Me.lblFusen.Height = 0.2!
        Me.lblFusen.HyperLink = Nothing
        Me.lblFusen.Left = 13.93694!
        Me.lblFusen.Name = "lblFusen"
        Me.lblFusen.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblFusen.Text = "付箋"
        Me.lblFusen.Top = 1.08681!
        Me.lblFusen.Width = 0.32874!
        '
        'lblVersion_1_0_33
        '
        Me.lblVersion_1_0_33.Height = 0.2!
        Me.lblVersion_1_0_33.HyperLink = Nothing
        Me.lblVersion_1_0_33.Left = 0!
        Me.lblVersion_1_0_33.Name = "lblVersion_1_0_33"
        Me.lblVersion_1_0_33.Style = ""
        Me.lblVersion_1_0_33.Text = "Label"
        Me.lblVersion_1_0_33.Top = 0!
        Me.lblVersion_1_0_33.Visible = False
        Me.lblVersion_1_0_33.Width = 0.2!
        '
        'Line_k0
        '
        Me.Line_k0.Height = 0.3543299!
        Me.Line_k0.Left = 0.003937008!
        Me.Line_k0.LineWeight = 1.0!
        Me.Line_k0.Name = "Line_k0"
        Me.Line_k0.Top = 1.003937!
        Me.Line_k0.Visible = False
        Me.Line_k0.Width = 0!
        Me.Line_k0.X1 = 0.003937008!
        Me.Line_k0.X2 = 0.003937008!
        Me.Line_k0.Y1 = 1.003937!
        Me.Line_k0.Y2 = 1.358267!
        '
        'Line_k1
        '
        Me.Line_k1.Height = 0.354331!
        Me.Line_k1.Left = 0.4777952!
        Me.Line_k1.LineWeight = 1.0!
        Me.Line_k1.Name = "Line_k1"
        Me.Line_k1.Top = 1.003937!
        Me.Line_k1.Visible = False
        Me.Line_k1.Width = 0!
        Me.Line_k1.X1 = 0.4777952!
        Me.Line_k1.X2 = 0.4777952!
        Me.Line_k1.Y1 = 1.003937!
        Me.Line_k1.Y2 = 1.358268!
        '
        'Line_k2
        '
        Me.Line_k2.Height = 0.354331!
        Me.Line_k2.Left = 1.09811!
        Me.Line_k2.LineWeight = 1.0!
        Me.Line_k2.Name = "Line_k2"
        Me.Line_k2.Top = 1.003937!
        Me.Line_k2.Visible = False
        Me.Line_k2.Width = 0!
        Me.Line_k2.X1 = 1.09811!
        Me.Line_k2.X2 = 1.09811!
        Me.Line_k2.Y1 = 1.003937!
        Me.Line_k2.Y2 = 1.358268!
        '
        'Line_k3
        '
        Me.Line_k3.Height = 0.354331!
        Me.Line_k3.Left = 1.46748!
        Me.Line_k3.LineWeight = 1.0!
        Me.Line_k3.Name = "Line_k3"
        Me.Line_k3.Top = 1.003937!
        Me.Line_k3.Visible = False
        Me.Line_k3.Width = 0!
        Me.Line_k3.X1 = 1.46748!
        Me.Line_k3.X2 = 1.46748!
        Me.Line_k3.Y1 = 1.003937!
        Me.Line_k3.Y2 = 1.358268!
        '
        'Line_k4
        '
        Me.Line_k4.Height = 0.354331!
        Me.Line_k4.Left = 2.107166!
        Me.Line_k4.LineWeight = 1.0!
        Me.Line_k4.Name = "Line_k4"
        Me.Line_k4.Top = 1.003937!
        Me.Line_k4.Visible = False
        Me.Line_k4.Width = 0!
        Me.Line_k4.X1 = 2.107166!
        Me.Line_k4.X2 = 2.107166!
        Me.Line_k4.Y1 = 1.003937!
        Me.Line_k4.Y2 = 1.358268!
        '
        'Line_k5
        '
        Me.Line_k5.Height = 0.354331!
        Me.Line_k5.Left = 2.441732!
        Me.Line_k5.LineWeight = 1.0!
        Me.Line_k5.Name = "Line_k5"
        Me.Line_k5.Top = 1.003937!
        Me.Line_k5.Visible = False
        Me.Line_k5.Width = 0!
        Me.Line_k5.X1 = 2.441732!
        Me.Line_k5.X2 = 2.441732!
        Me.Line_k5.Y1 = 1.003937!
        Me.Line_k5.Y2 = 1.358268!
        '
        'Line_k6
        '
        Me.Line_k6.Height = 0.354331!
        Me.Line_k6.Left = 3.55236!
        Me.Line_k6.LineWeight = 1.0!
        Me.Line_k6.Name = "Line_k6"
        Me.Line_k6.Top = 1.003937!
        Me.Line_k6.Visible = False
        Me.Line_k6.Width = 0!
        Me.Line_k6.X1 = 3.55236!
        Me.Line_k6.X2 = 3.55236!
        Me.Line_k6.Y1 = 1.003937!
        Me.Line_k6.Y2 = 1.358268!
        '
        'Line_k7
        '
        Me.Line_k7.Height = 0.354331!
        Me.Line_k7.Left = 4.009923!
        Me.Line_k7.LineWeight = 1.0!
        Me.Line_k7.Name = "Line_k7"
        Me.Line_k7.Top = 1.003937!
        Me.Line_k7.Visible = False
        Me.Line_k7.Width = 0!
        Me.Line_k7.X1 = 4.009923!
        Me.Line_k7.X2 = 4.009923!
        Me.Line_k7.Y1 = 1.003937!
        Me.Line_k7.Y2 = 1.358268!
        '
        'Line_k8
        '
        Me.Line_k8.Height = 0.354331!
        Me.Line_k8.Left = 4.447794!
        Me.Line_k8.LineWeight = 1.0!
        Me.Line_k8.Name = "Line_k8"
        Me.Line_k8.Top = 1.003937!
        Me.Line_k8.Visible = False
        Me.Line_k8.Width = 0!
        Me.Line_k8.X1 = 4.447794!
        Me.Line_k8.X2 = 4.447794!
        Me.Line_k8.Y1 = 1.003937!
        Me.Line_k8.Y2 = 1.358268!
        '
        'Line_k9
        '
        Me.Line_k9.Height = 0.354331!
        Me.Line_k9.Left = 4.98409!
        Me.Line_k9.LineWeight = 1.0!
        Me.Line_k9.Name = "Line_k9"
        Me.Line_k9.Top = 1.003937!
        Me.Line_k9.Visible = False
        Me.Line_k9.Width = 0!
        Me.Line_k9.X1 = 4.98409!
        Me.Line_k9.X2 = 4.98409!
        Me.Line_k9.Y1 = 1.003937!
        Me.Line_k9.Y2 = 1.358268!
        '
        'Line_k10
        '
        Me.Line_k10.Height = 0.354331!
        Me.Line_k10.Left = 5.362904!
        Me.Line_k10.LineWeight = 1.0!
        Me.Line_k10.Name = "Line_k10"
        Me.Line_k10.Top = 1.003937!
        Me.Line_k10.Visible = False
        Me.Line_k10.Width = 0!
        Me.Line_k10.X1 = 5.362904!
        Me.Line_k10.X2 = 5.362904!
        Me.Line_k10.Y1 = 1.003937!
        Me.Line_k10.Y2 = 1.358268!
        '
        'Line_k11
        '
        Me.Line_k11.Height = 0.354331!
        Me.Line_k11.Left = 5.781097!
        Me.Line_k11.LineWeight = 1.0!
        Me.Line_k11.Name = "Line_k11"
        Me.Line_k11.Top = 1.003937!
        Me.Line_k11.Visible = False
        Me.Line_k11.Width = 0!
        Me.Line_k11.X1 = 5.781097!
        Me.Line_k11.X2 = 5.781097!
        Me.Line_k11.Y1 = 1.003937!
        Me.Line_k11.Y2 = 1.358268!
        '
        'Line_k12
        '
        Me.Line_k12.Height = 0.354331!
        Me.Line_k12.Left = 6.114174!
        Me.Line_k12.LineWeight = 1.0!
        Me.Line_k12.Name = "Line_k12"
        Me.Line_k12.Top = 1.003937!
        Me.Line_k12.Visible = False
        Me.Line_k12.Width = 0!
        Me.Line_k12.X1 = 6.114174!
        Me.Line_k12.X2 = 6.114174!
        Me.Line_k12.Y1 = 1.003937!
        Me.Line_k12.Y2 = 1.358268!
        '
        'Line_k13
        '
        Me.Line_k13.Height = 0.354331!
        Me.Line_k13.Left = 7.22441!
        Me.Line_k13.LineWeight = 1.0!
        Me.Line_k13.Name = "Line_k13"
        Me.Line_k13.Top = 1.003937!
        Me.Line_k13.Visible = False
        Me.Line_k13.Width = 0!
        Me.Line_k13.X1 = 7.22441!
        Me.Line_k13.X2 = 7.22441!
        Me.Line_k13.Y1 = 1.003937!
        Me.Line_k13.Y2 = 1.358268!
        '
        'Line_k14
        '
        Me.Line_k14.Height = 0.354331!
        Me.Line_k14.Left = 7.685041!
        Me.Line_k14.LineWeight = 1.0!
        Me.Line_k14.Name = "Line_k14"
        Me.Line_k14.Top = 1.003937!
        Me.Line_k14.Visible = False
        Me.Line_k14.Width = 0!
        Me.Line_k14.X1 = 7.685041!
        Me.Line_k14.X2 = 7.685041!
        Me.Line_k14.Y1 = 1.003937!
        Me.Line_k14.Y2 = 1.358268!
        '
        'Line_k15
        '
        Me.Line_k15.Height = 0.354331!
        Me.Line_k15.Left = 8.122048!
        Me.Line_k15.LineWeight = 1.0!
        Me.Line_k15.Name = "Line_k15"
        Me.Line_k15.Top = 1.003937!
        Me.Line_k15.Visible = False
        Me.Line_k15.Width = 0!
        Me.Line_k15.X1 = 8.122048!
        Me.Line_k15.X2 = 8.122048!
        Me.Line_k15.Y1 = 1.003937!
        Me.Line_k15.Y2 = 1.358268!
        '
        'Line_k16
        '
        Me.Line_k16.Height = 0.354331!
        Me.Line_k16.Left = 8.657479!
        Me.Line_k16.LineWeight = 1.0!
        Me.Line_k16.Name = "Line_k16"
        Me.Line_k16.Top = 1.003937!
        Me.Line_k16.Visible = False
        Me.Line_k16.Width = 0!
        Me.Line_k16.X1 = 8.657479!
        Me.Line_k16.X2 = 8.657479!
        Me.Line_k16.Y1 = 1.003937!
        Me.Line_k16.Y2 = 1.358268!
        '
        'Line_k17
        '
        Me.Line_k17.Height = 0.354331!
        Me.Line_k17.Left = 9.03543!
        Me.Line_k17.LineWeight = 1.0!
        Me.Line_k17.Name = "Line_k17"
        Me.Line_k17.Top = 1.003937!
        Me.Line_k17.Visible = False
        Me.Line_k17.Width = 0!
        Me.Line_k17.X1 = 9.03543!
        Me.Line_k17.X2 = 9.03543!
        Me.Line_k17.Y1 = 1.003937!
        Me.Line_k17.Y2 = 1.358268!
        '
        'Line_k18
        '
        Me.Line_k18.Height = 0.354331!
        Me.Line_k18.Left = 9.452757!
        Me.Line_k18.LineWeight = 1.0!
        Me.Line_k18.Name = "Line_k18"
        Me.Line_k18.Top = 1.003937!
        Me.Line_k18.Visible = False
        Me.Line_k18.Width = 0!
        Me.Line_k18.X1 = 9.452757!
        Me.Line_k18.X2 = 9.452757!
        Me.Line_k18.Y1 = 1.003937!
        Me.Line_k18.Y2 = 1.358268!
        '
        'Line_k19
        '
        Me.Line_k19.Height = 0.354331!
        Me.Line_k19.Left = 10.66697!
        Me.Line_k19.LineWeight = 1.0!
        Me.Line_k19.Name = "Line_k19"
        Me.Line_k19.Top = 1.003937!
        Me.Line_k19.Visible = False
        Me.Line_k19.Width = 0!
        Me.Line_k19.X1 = 10.66697!
        Me.Line_k19.X2 = 10.66697!
        Me.Line_k19.Y1 = 1.003937!
        Me.Line_k19.Y2 = 1.358268!
        '
        'Line_k20
        '
        Me.Line_k20.Height = 0.354331!
        Me.Line_k20.Left = 13.03072!
        Me.Line_k20.LineWeight = 1.0!
        Me.Line_k20.Name = "Line_k20"
        Me.Line_k20.Top = 1.003937!
        Me.Line_k20.Visible = False
        Me.Line_k20.Width = 0!
        Me.Line_k20.X1 = 13.03072!
        Me.Line_k20.X2 = 13.03072!
        Me.Line_k20.Y1 = 1.003937!
        Me.Line_k20.Y2 = 1.358268!
        '
        'Line_k21
        '
        Me.Line_k21.Height = 0.354331!
        Me.Line_k21.Left = 13.47119!
        Me.Line_k21.LineWeight = 1.0!
        Me.Line_k21.Name = "Line_k21"
        Me.Line_k21.Top = 1.003937!
        Me.Line_k21.Visible = False
        Me.Line_k21.Width = 0!
        Me.Line_k21.X1 = 13.47119!
        Me.Line_k21.X2 = 13.47119!
        Me.Line_k21.Y1 = 1.003937!
        Me.Line_k21.Y2 = 1.358268!
        '
        'Line_k22
        '
        Me.Line_k22.Height = 0.354331!
        Me.Line_k22.Left = 13.89199!
        Me.Line_k22.LineWeight = 1.0!
        Me.Line_k22.Name = "Line_k22"
        Me.Line_k22.Top = 1.003937!
        Me.Line_k22.Visible = False
        Me.Line_k22.Width = 0!
        Me.Line_k22.X1 = 13.89199!
        Me.Line_k22.X2 = 13.89199!
        Me.Line_k22.Y1 = 1.003937!
        Me.Line_k22.Y2 = 1.358268!
        '
        'Line_k23
        '
        Me.Line_k23.Height = 0.354331!
        Me.Line_k23.Left = 14.31279!
        Me.Line_k23.LineWeight = 1.0!
        Me.Line_k23.Name = "Line_k23"
        Me.Line_k23.Top = 1.003937!
        Me.Line_k23.Visible = False
        Me.Line_k23.Width = 0!
        Me.Line_k23.X1 = 14.31279!
        Me.Line_k23.X2 = 14.31279!
        Me.Line_k23.Y1 = 1.003937!
        Me.Line_k23.Y2 = 1.358268!
        '
        'Line_k24
        '
        Me.Line_k24.Height = 0.350001!
        Me.Line_k24.Left = 14.73358!
        Me.Line_k24.LineWeight = 1.0!
        Me.Line_k24.Name = "Line_k24"
        Me.Line_k24.Top = 1.003937!
        Me.Line_k24.Visible = False
        Me.Line_k24.Width = 0!
        Me.Line_k24.X1 = 14.73358!
        Me.Line_k24.X2 = 14.73358!
        Me.Line_k24.Y1 = 1.003937!
        Me.Line_k24.Y2 = 1.353938!
        '
        'Line_k25
        '
        Me.Line_k25.Height = 0.354331!
        Me.Line_k25.Left = 15.15596!
        Me.Line_k25.LineWeight = 1.0!
        Me.Line_k25.Name = "Line_k25"
        Me.Line_k25.Top = 1.003937!
        Me.Line_k25.Visible = False
        Me.Line_k25.Width = 0!
        Me.Line_k25.X1 = 15.15596!
        Me.Line_k25.X2 = 15.15596!
        Me.Line_k25.Y1 = 1.003937!
        Me.Line_k25.Y2 = 1.358268!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 5.332008!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 4.675982!
        Me.Line2.X1 = 5.332008!
        Me.Line2.X2 = 10.00799!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 5.332008!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314961!
        Me.Line3.Width = 4.675982!
        Me.Line3.X1 = 5.332008!
        Me.Line3.X2 = 10.00799!
        Me.Line3.Y1 = 0.5314961!
        Me.Line3.Y2 = 0.5314961!
        '
        'lblSakujyo
        '
        Me.lblSakujyo.Height = 0.2!
        Me.lblSakujyo.HyperLink = Nothing
        Me.lblSakujyo.Left = 14.77961!
        Me.lblSakujyo.Name = "lblSakujyo"
        Me.lblSakujyo.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblSakujyo.Text = "削除"
        Me.lblSakujyo.Top = 1.08681!
        Me.lblSakujyo.Width = 0.3303149!
        '
        'Line2_h
        '
        Me.Line2_h.Height = 0!
        Me.Line2_h.Left = 0!
        Me.Line2_h.LineWeight = 2.0!
        Me.Line2_h.Name = "Line2_h"
        Me.Line2_h.Top = 1.358268!
        Me.Line2_h.Width = 21.092!
        Me.Line2_h.X1 = 0!
        Me.Line2_h.X2 = 21.092!
        Me.Line2_h.Y1 = 1.358268!
        Me.Line2_h.Y2 = 1.358268!
        '
        'lblNyuryokuBi
        '
        Me.lblNyuryokuBi.CanGrow = False
        Me.lblNyuryokuBi.Height = 0.1968504!
        Me.lblNyuryokuBi.Left = 0.01975897!
        Me.lblNyuryokuBi.Name = "lblNyuryokuBi"
        Me.lblNyuryokuBi.Style = "font-size: 9.75pt; text-align: left"
        Me.lblNyuryokuBi.Text = "仕訳入力日"
        Me.lblNyuryokuBi.Top = 0.4330708!
        Me.lblNyuryokuBi.Width = 0.7322834!
        '
        'lblNyuryokuName
        '
        Me.lblNyuryokuName.CanGrow = False
        Me.lblNyuryokuName.Height = 0.1968504!
        Me.lblNyuryokuName.Left = 0.01975897!
        Me.lblNyuryokuName.Name = "lblNyuryokuName"
        Me.lblNyuryokuName.Style = "font-size: 9.75pt; text-align: left"
        Me.lblNyuryokuName.Text = "仕訳入力者"
        Me.lblNyuryokuName.Top = 0.5846457!
        Me.lblNyuryokuName.Width = 0.7322834!
        '
        'TantoshaName
        '
        Me.TantoshaName.CanGrow = False
        Me.TantoshaName.Height = 0.1968504!
        Me.TantoshaName.Left = 0.846543!
        Me.TantoshaName.Name = "TantoshaName"
        Me.TantoshaName.Style = "font-size: 9.75pt; text-align: left"
        Me.TantoshaName.Text = "XXXXXXXXXXXXXXXX"
        Me.TantoshaName.Top = 0.5846457!
        Me.TantoshaName.Width = 1.301919!
        '
        'lblNen3
        '
        Me.lblNen3.Height = 0.1968504!
        Me.lblNen3.HyperLink = Nothing
        Me.lblNen3.Left = 1.247868!
        Me.lblNen3.Name = "lblNen3"
        Me.lblNen3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblNen3.Text = "年"
        Me.lblNen3.Top = 0.4330708!
        Me.lblNen3.Width = 0.200001!
        '
        'TimeStampDateGGG
        '
        Me.TimeStampDateGGG.CanGrow = False
        Me.TimeStampDateGGG.Height = 0.1968504!
        Me.TimeStampDateGGG.Left = 0.8268611!
        Me.TimeStampDateGGG.Name = "TimeStampDateGGG"
        Me.TimeStampDateGGG.Style = "font-size: 9.75pt"
        Me.TimeStampDateGGG.Text = "平成"
        Me.TimeStampDateGGG.Top = 0.4330708!
        Me.TimeStampDateGGG.Width = 0.3000001!
        '
        'TimeStampDateYY
        '
        Me.TimeStampDateYY.CanGrow = False
        Me.TimeStampDateYY.Height = 0.1968504!
        Me.TimeStampDateYY.Left = 1.087373!
        Me.TimeStampDateYY.Name = "TimeStampDateYY"
        Me.TimeStampDateYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateYY.Text = "XX"
        Me.TimeStampDateYY.Top = 0.4330708!
        Me.TimeStampDateYY.Width = 0.2000001!
        '
        'TimeStampDateMM
        '
        Me.TimeStampDateMM.CanGrow = False
        Me.TimeStampDateMM.Height = 0.1968504!
        Me.TimeStampDateMM.Left = 1.408369!
        Me.TimeStampDateMM.Name = "TimeStampDateMM"
        Me.TimeStampDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateMM.Text = "XX"
        Me.TimeStampDateMM.Top = 0.4330708!
        Me.TimeStampDateMM.Width = 0.2000001!
        '
        'lblTuki3
        '
        Me.lblTuki3.Height = 0.1968504!
        Me.lblTuki3.HyperLink = Nothing
        Me.lblTuki3.Left = 1.568867!
        Me.lblTuki3.Name = "lblTuki3"
        Me.lblTuki3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblTuki3.Text = "月"
        Me.lblTuki3.Top = 0.4330708!
        Me.lblTuki3.Width = 0.200001!
        '
        'lblHi3
        '
        Me.lblHi3.Height = 0.1968504!
        Me.lblHi3.HyperLink = Nothing
        Me.lblHi3.Left = 1.889873!
        Me.lblHi3.Name = "lblHi3"
        Me.lblHi3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblHi3.Text = "日"
        Me.lblHi3.Top = 0.4330708!
        Me.lblHi3.Width = 0.200001!
        '
        'TimeStampDateDD
        '
        Me.TimeStampDateDD.CanGrow = False
        Me.TimeStampDateDD.Height = 0.1968504!
        Me.TimeStampDateDD.Left = 1.729369!
        Me.TimeStampDateDD.Name = "TimeStampDateDD"
        Me.TimeStampDateDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateDD.Text = "XX"
        Me.TimeStampDateDD.Top = 0.4330708!
        Me.TimeStampDateDD.Width = 0.2000001!
        '
        'Line_k26
        '
        Me.Line_k26.Height = 0.3543301!
        Me.Line_k26.Left = 21.092!
        Me.Line_k26.LineWeight = 1.0!
        Me.Line_k26.Name = "Line_k26"
        Me.Line_k26.Top = 1.004!
        Me.Line_k26.Visible = False
        Me.Line_k26.Width = 0!
        Me.Line_k26.X1 = 21.092!
        Me.Line_k26.X2 = 21.092!
        Me.Line_k26.Y1 = 1.004!
        Me.Line_k26.Y2 = 1.35833!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1968504!
        Me.Page.Left = 14.89177!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.8070868!
        Me.Page.Width = 0.2362205!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1968504!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 15.10831!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; vertical-align: middle"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.8070868!
        Me.lblPage.Width = 0.1968504!
        '
        'lblNen
        '
        Me.lblNen.Height = 0.1968504!
        Me.lblNen.HyperLink = Nothing
        Me.lblNen.Left = 13.70945!
        Me.lblNen.Name = "lblNen"
        Me.lblNen.Style = "font-size: 9.75pt"
        Me.lblNen.Text = "年"
        Me.lblNen.Top = 0.8070868!
        Me.lblNen.Width = 0.1968504!
        '
        'KessanDateGGG
        '
        Me.KessanDateGGG.CanGrow = False
        Me.KessanDateGGG.Height = 0.1968504!
        Me.KessanDateGGG.Left = 13.25787!
        Me.KessanDateGGG.Name = "KessanDateGGG"
        Me.KessanDateGGG.Style = "font-size: 9.75pt"
        Me.KessanDateGGG.Text = "平成"
        Me.KessanDateGGG.Top = 0.8070868!
        Me.KessanDateGGG.Width = 0.3149738!
        '
        'KessanDateYY
        '
        Me.KessanDateYY.CanGrow = False
        Me.KessanDateYY.Height = 0.1968504!
        Me.KessanDateYY.Left = 13.54274!
        Me.KessanDateYY.Name = "KessanDateYY"
        Me.KessanDateYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KessanDateYY.Text = "XX"
        Me.KessanDateYY.Top = 0.8070868!
        Me.KessanDateYY.Width = 0.1968504!
        '
        'lblTuki
        '
        Me.lblTuki.Height = 0.1968504!
        Me.lblTuki.HyperLink = Nothing
        Me.lblTuki.Left = 14.0429!
        Me.lblTuki.Name = "lblTuki"
        Me.lblTuki.Style = "font-size: 9.75pt"
        Me.lblTuki.Text = "月"
        Me.lblTuki.Top = 0.8070868!
        Me.lblTuki.Width = 0.1968504!
        '
        'KessanDateMM
        '
        Me.KessanDateMM.CanGrow = False
        Me.KessanDateMM.Height = 0.1968504!
        Me.KessanDateMM.Left = 13.87619!
        Me.KessanDateMM.Name = "KessanDateMM"
        Me.KessanDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KessanDateMM.Text = "XX"
        Me.KessanDateMM.Top = 0.8070868!
        Me.KessanDateMM.Width = 0.1968504!
        '
        'lblKessanTuki
        '
        Me.lblKessanTuki.Height = 0.1968504!
        Me.lblKessanTuki.HyperLink = Nothing
        Me.lblKessanTuki.Left = 14.22154!
        Me.lblKessanTuki.Name = "lblKessanTuki"
        Me.lblKessanTuki.Style = "font-size: 9.75pt"
        Me.lblKessanTuki.Text = "決算月"
        Me.lblKessanTuki.Top = 0.8070868!
        Me.lblKessanTuki.Width = 0.472441!
        '
        'lblTitleKakko2
        '
        Me.lblTitleKakko2.Height = 0.252!
        Me.lblTitleKakko2.HyperLink = Nothing
        Me.lblTitleKakko2.Left = 8.765625!
        Me.lblTitleKakko2.Name = "lblTitleKakko2"
        Me.lblTitleKakko2.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: right; vertical-align: middle"
        Me.lblTitleKakko2.Text = "）"
        Me.lblTitleKakko2.Top = 0.5708503!
        Me.lblTitleKakko2.Width = 0.29!
        '
        'ShoTitle
        '
        Me.ShoTitle.CanGrow = False
        Me.ShoTitle.Height = 0.25!
        Me.ShoTitle.Left = 6.515625!
        Me.ShoTitle.Name = "ShoTitle"
        Me.ShoTitle.Style = "font-size: 18pt; vertical-align: middle"
        Me.ShoTitle.Text = "ＸＸＸＸＸＸＸＸＸ"
        Me.ShoTitle.Top = 0.5718504!
        Me.ShoTitle.Width = 2.3125!
        '
        'HLine1_h
        '
        Me.HLine1_h.Height = 0!
        Me.HLine1_h.Left = 0!
        Me.HLine1_h.LineWeight = 2.0!
        Me.HLine1_h.Name = "HLine1_h"
        Me.HLine1_h.Top = 1.003937!
        Me.HLine1_h.Width = 21.092!
        Me.HLine1_h.X1 = 0!
        Me.HLine1_h.X2 = 21.092!
        Me.HLine1_h.Y1 = 1.003937!
        Me.HLine1_h.Y2 = 1.003937!
        '
        'lblTitleKakko1
        '
        Me.lblTitleKakko1.Height = 0.2519685!
        Me.lblTitleKakko1.HyperLink = Nothing
        Me.lblTitleKakko1.Left = 6.241112!
        Me.lblTitleKakko1.Name = "lblTitleKakko1"
        Me.lblTitleKakko1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: left; vertical-align: middle"
        Me.lblTitleKakko1.Text = "（"
        Me.lblTitleKakko1.Top = 0.5708663!
        Me.lblTitleKakko1.Width = 0.2901383!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDenpyoDateKessan, Me.lblDateNen, Me.DenpyoDateGGG, Me.DenpyoDateYY, Me.lblDenpyoDateTsuki, Me.DenpyoDateMM})
        Me.GroupHeader1.Height = 0.3!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblDenpyoDateKessan
        '
        Me.lblDenpyoDateKessan.Height = 0.19!
        Me.lblDenpyoDateKessan.HyperLink = Nothing
        Me.lblDenpyoDateKessan.Left = 1.051!
        Me.lblDenpyoDateKessan.Name = "lblDenpyoDateKessan"
        Me.lblDenpyoDateKessan.Style = "font-size: 9.75pt; text-align: left"
        Me.lblDenpyoDateKessan.Text = "決算月"
        Me.lblDenpyoDateKessan.Top = 0.055!
        Me.lblDenpyoDateKessan.Width = 0.481!
        '
        'lblDateNen
        '
        Me.lblDateNen.Height = 0.19!
        Me.lblDateNen.HyperLink = Nothing
        Me.lblDateNen.Left = 0.5140762!
        Me.lblDateNen.Name = "lblDateNen"
        Me.lblDateNen.Style = "font-size: 9.75pt"
        Me.lblDateNen.Text = "年"
        Me.lblDateNen.Top = 0.055!
        Me.lblDateNen.Width = 0.1968504!
        '
        'DenpyoDateGGG
        '
        Me.DenpyoDateGGG.CanGrow = False
        Me.DenpyoDateGGG.Height = 0.19!
        Me.DenpyoDateGGG.Left = 0.0625!
        Me.DenpyoDateGGG.Name = "DenpyoDateGGG"
        Me.DenpyoDateGGG.Style = "font-size: 9.75pt"
        Me.DenpyoDateGGG.Text = "平成"
        Me.DenpyoDateGGG.Top = 0.055!
        Me.DenpyoDateGGG.Width = 0.3149738!
        '
        'DenpyoDateYY
        '
        Me.DenpyoDateYY.CanGrow = False
        Me.DenpyoDateYY.Height = 0.19!
        Me.DenpyoDateYY.Left = 0.3473606!
        Me.DenpyoDateYY.Name = "DenpyoDateYY"
        Me.DenpyoDateYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoDateYY.Text = "XX"
        Me.DenpyoDateYY.Top = 0.055!
        Me.DenpyoDateYY.Width = 0.1968504!
        '
        'lblDenpyoDateTsuki
        '
        Me.lblDenpyoDateTsuki.Height = 0.19!
        Me.lblDenpyoDateTsuki.HyperLink = Nothing
        Me.lblDenpyoDateTsuki.Left = 0.8787777!
        Me.lblDenpyoDateTsuki.Name = "lblDenpyoDateTsuki"
        Me.lblDenpyoDateTsuki.Style = "font-size: 9.75pt"
        Me.lblDenpyoDateTsuki.Text = "月"
        Me.lblDenpyoDateTsuki.Top = 0.055!
        Me.lblDenpyoDateTsuki.Width = 0.1680975!
        '
        'DenpyoDateMM
        '
        Me.DenpyoDateMM.CanGrow = False
        Me.DenpyoDateMM.Height = 0.19!
        Me.DenpyoDateMM.Left = 0.6808138!
        Me.DenpyoDateMM.Name = "DenpyoDateMM"
        Me.DenpyoDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoDateMM.Text = "XX"
        Me.DenpyoDateMM.Top = 0.055!
        Me.DenpyoDateMM.Width = 0.1968504!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblGoukei, Me.lblDenpyouMaisu, Me.DenpyoMaisu, Me.SubReport, Me.lblMai})
        Me.GroupFooter1.Height = 0.3!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblGoukei
        '
        Me.lblGoukei.Height = 0.29!
        Me.lblGoukei.HyperLink = Nothing
        Me.lblGoukei.Left = 2.9!
        Me.lblGoukei.Name = "lblGoukei"
        Me.lblGoukei.Style = "font-size: 9.75pt"
        Me.lblGoukei.Text = "*** 合　計 ***"
        Me.lblGoukei.Top = 0.005!
        Me.lblGoukei.Width = 1.051181!
        '
        'lblDenpyouMaisu
        '
        Me.lblDenpyouMaisu.Height = 0.29!
        Me.lblDenpyouMaisu.HyperLink = Nothing
        Me.lblDenpyouMaisu.Left = 4.260631!
        Me.lblDenpyouMaisu.Name = "lblDenpyouMaisu"
        Me.lblDenpyouMaisu.Style = "font-size: 9.75pt"
        Me.lblDenpyouMaisu.Text = "伝票枚数"
        Me.lblDenpyouMaisu.Top = 0.005!
        Me.lblDenpyouMaisu.Width = 0.5984252!
        '
        'DenpyoMaisu
        '
        Me.DenpyoMaisu.Height = 0.29!
        Me.DenpyoMaisu.Left = 4.910633!
        Me.DenpyoMaisu.Name = "DenpyoMaisu"
        Me.DenpyoMaisu.OutputFormat = resources.GetString("DenpyoMaisu.OutputFormat")
        Me.DenpyoMaisu.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoMaisu.Text = "123,456"
        Me.DenpyoMaisu.Top = 0.005!
        Me.DenpyoMaisu.Width = 0.5984252!
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.3!
        Me.SubReport.Left = 5.85!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiSwCheckListStandardOutputEditSub"
        Me.SubReport.Top = 0.0!
        Me.SubReport.Width = 9.5!
        '
        'lblMai
        '
        Me.lblMai.Height = 0.29!
        Me.lblMai.HyperLink = Nothing
        Me.lblMai.Left = 5.531495!
        Me.lblMai.Name = "lblMai"
        Me.lblMai.Style = "font-size: 9.75pt"
        Me.lblMai.Text = "枚"
        Me.lblMai.Top = 0.005!
        Me.lblMai.Width = 0.1850394!
        '
        'Tekiyo
        '
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.2795276!
        Me.Tekiyo.Left = 10.70172!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1"
        Me.Tekiyo.Text = "AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAABBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBB"
        Me.Tekiyo.Top = 0.006!
        Me.Tekiyo.Width = 2.381275!
        '
        'ZaiSwCheckListStandardOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53543!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-s" &
            "ize-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KashiHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KakuninMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FusenColorKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FusenText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoceAddName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakuninMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFusenNaiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSousaNaiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeiriBangou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHiduke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyouBangou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKarikata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariBumonn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariKazeiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasikata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiBumonn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiKazeiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTekiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaibu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFusen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakujyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNyuryokuBi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNyuryokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TantoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanDateGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanDateYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanDateMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessanTuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitleKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitleKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyoDateKessan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyoDateTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyouMaisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoMaisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
