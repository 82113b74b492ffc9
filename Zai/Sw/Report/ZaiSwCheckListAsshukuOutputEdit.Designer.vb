Imports Jalnorex.Ixvorio.Framework.Report.Engine
Partial Public Class ZaiSwCheckListAsshukuOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
    'レポートは、コンポーネント デザイナー サポートに必要です。

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'ActiveReports デザイナーを使用して変更できます。
    'コード エディターを使用して変更しないでください。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line2_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblHiduke As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDenpyouBangou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariNyuuryoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariZeiritu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariKazeiKubun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariSeikyuu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiKanjyouKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiNyuuryoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiZeiritu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiKazeiKubun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasiSeikyuu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTekiyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKessan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNaibu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakuninMark As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFusen As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariKanjyouKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblSakujyo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNen As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KessanDateGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KessanDateYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTuki As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KessanDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKessanTuki As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblNyuryokuBi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNyuryokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TantoshaName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TimeStampDateGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTuki3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHi3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TimeStampDateDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line_k0 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblSousaNaiyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDenpyoDateKessan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDenpyoDateTsuki As GrapeCity.ActiveReports.SectionReportModel.Label
    Private DenpyoDateGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoDateYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KariHojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiHojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiHojoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariHojoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiSeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KessanKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private NaibuTorihikiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KakuninMark As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FusenColorKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DeleteKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ActionKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblGoukei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDenpyouMaisu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private DenpyoMaisu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private lblMai1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariHojyoGoukei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KariHojoGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKasiHojyoGoukei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KashiHojoGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblHojyoGoukei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private HojoGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKakko2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblMai2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblMai3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents KingakuU As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shohizeigaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents InvoceAddName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblMai4 As GrapeCity.ActiveReports.SectionReportModel.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'ActiveReports デザイナーを使用して変更できます。
    'コード エディターを使用して変更しないでください。
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSwCheckListAsshukuOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.KariHojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiHojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiHojoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariHojoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiSeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KessanKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NaibuTorihikiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KakuninMark = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FusenColorKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DeleteKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ActionKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblHiduke = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDenpyouBangou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariKazeiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiKanjyouKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiKazeiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasiSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTekiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKessan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNaibu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakuninMark = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFusen = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariKanjyouKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblSakujyo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNen = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KessanDateGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KessanDateYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTuki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KessanDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKessanTuki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Line_k0 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblSousaNaiyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblDenpyoDateKessan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDenpyoDateTsuki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DenpyoDateGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDateYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblGoukei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDenpyouMaisu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DenpyoMaisu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblMai1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariHojyoGoukei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KariHojoGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKasiHojyoGoukei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KashiHojoGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHojyoGoukei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HojoGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKakko2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMai2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMai3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMai4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KingakuU = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shohizeigaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InvoceAddName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.KariHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KakuninMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FusenColorKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHiduke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyouBangou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariKazeiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiKanjyouKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiKazeiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaibu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakuninMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFusen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariKanjyouKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakujyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanDateGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanDateYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessanTuki, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.lblSousaNaiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyoDateKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyoDateTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyouMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariHojyoGoukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasiHojyoGoukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHojyoGoukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HojoGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMai2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMai3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMai4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoceAddName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KariHojoName, Me.KariKamokuName2, Me.KariKamokuCode2, Me.KashiKamokuCode2, Me.KashiKamokuName2, Me.KashiKamokuName, Me.KashiHojoName, Me.KashiHojoCode, Me.KariKamokuName, Me.KashiKamokuCode, Me.KariKamokuCode, Me.KariHojoCode, Me.DenpyoDate, Me.DenpyoNumber, Me.KariInputKbn, Me.KariZeiritsuKbn, Me.KariKazeiKbn, Me.KariSeikyuKbn, Me.KashiInputKbn, Me.KashiZeiritsuKbn, Me.KashiKazeiKbn, Me.KashiSeikyuKbn, Me.Kingaku, Me.Tekiyo, Me.KessanKbn, Me.NaibuTorihikiKbn, Me.KakuninMark, Me.FusenColorKbn, Me.DeleteKbn, Me.ActionKbn, Me.KingakuU, Me.Shohizeigaku, Me.InvoceAddName})
        Me.Detail.Height = 0.3!
        Me.Detail.Name = "Detail"
        '
        'KariHojoName
        '
        Me.KariHojoName.CanGrow = False
        Me.KariHojoName.Height = 0.165!
        Me.KariHojoName.Left = 1.794!
        Me.KariHojoName.Name = "KariHojoName"
        Me.KariHojoName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KariHojoName.Text = "補助名称"
        Me.KariHojoName.Top = 0.136!
        Me.KariHojoName.Width = 1.12!
        '
        'KariKamokuName2
        '
        Me.KariKamokuName2.CanGrow = False
        Me.KariKamokuName2.Height = 0.1653543!
        Me.KariKamokuName2.Left = 1.794!
        Me.KariKamokuName2.Name = "KariKamokuName2"
        Me.KariKamokuName2.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KariKamokuName2.Text = "ＸＸＸＸ"
        Me.KariKamokuName2.Top = 0.06800001!
        Me.KariKamokuName2.Width = 1.12!
        '
        'KariKamokuCode2
        '
        Me.KariKamokuCode2.CanGrow = False
        Me.KariKamokuCode2.Height = 0.1653543!
        Me.KariKamokuCode2.Left = 1.494!
        Me.KariKamokuCode2.Name = "KariKamokuCode2"
        Me.KariKamokuCode2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.KariKamokuCode2.Text = "XXXX"
        Me.KariKamokuCode2.Top = 0.06800001!
        Me.KariKamokuCode2.Width = 0.283!
        '
        'KashiKamokuCode2
        '
        Me.KashiKamokuCode2.CanGrow = False
        Me.KashiKamokuCode2.Height = 0.1653543!
        Me.KashiKamokuCode2.Left = 4.194095!
        Me.KashiKamokuCode2.Name = "KashiKamokuCode2"
        Me.KashiKamokuCode2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.KashiKamokuCode2.Text = "XXXX"
        Me.KashiKamokuCode2.Top = 0.06811024!
        Me.KashiKamokuCode2.Width = 0.283!
        '
        'KashiKamokuName2
        '
        Me.KashiKamokuName2.CanGrow = False
        Me.KashiKamokuName2.Height = 0.1653543!
        Me.KashiKamokuName2.Left = 4.494094!
        Me.KashiKamokuName2.Name = "KashiKamokuName2"
        Me.KashiKamokuName2.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KashiKamokuName2.Text = "補助科目ＸＸＸＸ"
        Me.KashiKamokuName2.Top = 0.06811024!
        Me.KashiKamokuName2.Width = 1.12!
        '
        'KashiKamokuName
        '
        Me.KashiKamokuName.CanGrow = False
        Me.KashiKamokuName.Height = 0.165!
        Me.KashiKamokuName.Left = 4.494094!
        Me.KashiKamokuName.Name = "KashiKamokuName"
        Me.KashiKamokuName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KashiKamokuName.Text = "科目名称１２３４"
        Me.KashiKamokuName.Top = 0.00984252!
        Me.KashiKamokuName.Width = 1.12!
        '
        'KashiHojoName
        '
        Me.KashiHojoName.CanGrow = False
        Me.KashiHojoName.Height = 0.165!
        Me.KashiHojoName.Left = 4.494094!
        Me.KashiHojoName.Name = "KashiHojoName"
        Me.KashiHojoName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KashiHojoName.Text = "補助名称"
        Me.KashiHojoName.Top = 0.1358268!
        Me.KashiHojoName.Width = 1.12!
        '
        'KashiHojoCode
        '
        Me.KashiHojoCode.CanGrow = False
        Me.KashiHojoCode.Height = 0.165!
        Me.KashiHojoCode.Left = 4.194095!
        Me.KashiHojoCode.Name = "KashiHojoCode"
        Me.KashiHojoCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.KashiHojoCode.Text = "XXXX"
        Me.KashiHojoCode.Top = 0.1358268!
        Me.KashiHojoCode.Width = 0.283!
        '
        'KariKamokuName
        '
        Me.KariKamokuName.CanGrow = False
        Me.KariKamokuName.Height = 0.165!
        Me.KariKamokuName.Left = 1.794!
        Me.KariKamokuName.Name = "KariKamokuName"
        Me.KariKamokuName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KariKamokuName.Text = "科目名称１２３４"
        Me.KariKamokuName.Top = 0.01!
        Me.KariKamokuName.Width = 1.12!
        '
        'KashiKamokuCode
        '
        Me.KashiKamokuCode.CanGrow = False
        Me.KashiKamokuCode.Height = 0.165!
        Me.KashiKamokuCode.Left = 4.194095!
        Me.KashiKamokuCode.Name = "KashiKamokuCode"
        Me.KashiKamokuCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.KashiKamokuCode.Text = "XXXX"
        Me.KashiKamokuCode.Top = 0.00984252!
        Me.KashiKamokuCode.Width = 0.283!
        '
        'KariKamokuCode
        '
        Me.KariKamokuCode.CanGrow = False
        Me.KariKamokuCode.Height = 0.165!
        Me.KariKamokuCode.Left = 1.494!
        Me.KariKamokuCode.Name = "KariKamokuCode"
        Me.KariKamokuCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.KariKamokuCode.Text = "XXXX"
        Me.KariKamokuCode.Top = 0.01!
        Me.KariKamokuCode.Width = 0.283!
        '
        'KariHojoCode
        '
        Me.KariHojoCode.CanGrow = False
        Me.KariHojoCode.Height = 0.165!
        Me.KariHojoCode.Left = 1.494!
        Me.KariHojoCode.Name = "KariHojoCode"
        Me.KariHojoCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.KariHojoCode.Text = "XXXX"
        Me.KariHojoCode.Top = 0.136!
        Me.KariHojoCode.Width = 0.283!
        '
        'DenpyoDate
        '
        Me.DenpyoDate.CanGrow = False
        Me.DenpyoDate.Height = 0.1653543!
        Me.DenpyoDate.Left = 0.4995834!
        Me.DenpyoDate.Name = "DenpyoDate"
        Me.DenpyoDate.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.DenpyoDate.Text = "XX/XX"
        Me.DenpyoDate.Top = 0.06800001!
        Me.DenpyoDate.Width = 0.3740158!
        '
        'DenpyoNumber
        '
        Me.DenpyoNumber.CanGrow = False
        Me.DenpyoNumber.Height = 0.1653543!
        Me.DenpyoNumber.Left = 0.9582291!
        Me.DenpyoNumber.Name = "DenpyoNumber"
        Me.DenpyoNumber.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.DenpyoNumber.Text = "XXXXXX"
        Me.DenpyoNumber.Top = 0.06800001!
        Me.DenpyoNumber.Width = 0.4409449!
        '
        'KariInputKbn
        '
        Me.KariInputKbn.CanGrow = False
        Me.KariInputKbn.Height = 0.165!
        Me.KariInputKbn.Left = 2.938!
        Me.KariInputKbn.Name = "KariInputKbn"
        Me.KariInputKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KariInputKbn.Text = "込"
        Me.KariInputKbn.Top = 0.06800001!
        Me.KariInputKbn.Width = 0.177!
        '
        'KariZeiritsuKbn
        '
        Me.KariZeiritsuKbn.CanGrow = False
        Me.KariZeiritsuKbn.Height = 0.1653543!
        Me.KariZeiritsuKbn.Left = 3.139!
        Me.KariZeiritsuKbn.Name = "KariZeiritsuKbn"
        Me.KariZeiritsuKbn.OutputFormat = resources.GetString("KariZeiritsuKbn.OutputFormat")
        Me.KariZeiritsuKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.KariZeiritsuKbn.Text = "00.00%"
        Me.KariZeiritsuKbn.Top = 0.06800001!
        Me.KariZeiritsuKbn.Width = 0.5590551!
        '
        'KariKazeiKbn
        '
        Me.KariKazeiKbn.CanGrow = False
        Me.KariKazeiKbn.Height = 0.1653543!
        Me.KariKazeiKbn.Left = 3.722048!
        Me.KariKazeiKbn.Name = "KariKazeiKbn"
        Me.KariKazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KariKazeiKbn.Text = "XX"
        Me.KariKazeiKbn.Top = 0.06811024!
        Me.KariKazeiKbn.Width = 0.1771653!
        '
        'KariSeikyuKbn
        '
        Me.KariSeikyuKbn.CanGrow = False
        Me.KariSeikyuKbn.Height = 0.1653543!
        Me.KariSeikyuKbn.Left = 3.933071!
        Me.KariSeikyuKbn.Name = "KariSeikyuKbn"
        Me.KariSeikyuKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KariSeikyuKbn.Text = "有"
        Me.KariSeikyuKbn.Top = 0.06811024!
        Me.KariSeikyuKbn.Width = 0.1771653!
        '
        'KashiInputKbn
        '
        Me.KashiInputKbn.CanGrow = False
        Me.KashiInputKbn.Height = 0.1653543!
        Me.KashiInputKbn.Left = 5.638189!
        Me.KashiInputKbn.Name = "KashiInputKbn"
        Me.KashiInputKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KashiInputKbn.Text = "込"
        Me.KashiInputKbn.Top = 0.06811024!
        Me.KashiInputKbn.Width = 0.1771653!
        '
        'KashiZeiritsuKbn
        '
        Me.KashiZeiritsuKbn.CanGrow = False
        Me.KashiZeiritsuKbn.Height = 0.1653543!
        Me.KashiZeiritsuKbn.Left = 5.838976!
        Me.KashiZeiritsuKbn.Name = "KashiZeiritsuKbn"
        Me.KashiZeiritsuKbn.OutputFormat = resources.GetString("KashiZeiritsuKbn.OutputFormat")
        Me.KashiZeiritsuKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KashiZeiritsuKbn.Text = "00.00%"
        Me.KashiZeiritsuKbn.Top = 0.06811024!
        Me.KashiZeiritsuKbn.Width = 0.5590551!
        '
        'KashiKazeiKbn
        '
        Me.KashiKazeiKbn.CanGrow = False
        Me.KashiKazeiKbn.Height = 0.1653543!
        Me.KashiKazeiKbn.Left = 6.422048!
        Me.KashiKazeiKbn.Name = "KashiKazeiKbn"
        Me.KashiKazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KashiKazeiKbn.Text = "XX"
        Me.KashiKazeiKbn.Top = 0.06811024!
        Me.KashiKazeiKbn.Width = 0.1771653!
        '
        'KashiSeikyuKbn
        '
        Me.KashiSeikyuKbn.CanGrow = False
        Me.KashiSeikyuKbn.Height = 0.1653543!
        Me.KashiSeikyuKbn.Left = 6.633071!
        Me.KashiSeikyuKbn.Name = "KashiSeikyuKbn"
        Me.KashiSeikyuKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.KashiSeikyuKbn.Text = "有"
        Me.KashiSeikyuKbn.Top = 0.06811024!
        Me.KashiSeikyuKbn.Width = 0.1771653!
        '
        'Kingaku
        '
        Me.Kingaku.CanGrow = False
        Me.Kingaku.Height = 0.165!
        Me.Kingaku.Left = 6.80315!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: midd" &
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.Kingaku.Text = "△12,345,678,901"
        Me.Kingaku.Top = 0.06811024!
        Me.Kingaku.Width = 1.12!
        '
        'Tekiyo
        '
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.2795276!
        Me.Tekiyo.Left = 7.972441!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: nowrap"
        Me.Tekiyo.Text = "AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAABBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBBB"
        Me.Tekiyo.Top = 0.00984252!
        Me.Tekiyo.Width = 2.381275!
        '
        'KessanKbn
        '
        Me.KessanKbn.CanGrow = False
        Me.KessanKbn.Height = 0.1653543!
        Me.KessanKbn.Left = 10.37756!
        Me.KessanKbn.Name = "KessanKbn"
        Me.KessanKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: bottom"
        Me.KessanKbn.Text = "決"
        Me.KessanKbn.Top = 0.1232284!
        Me.KessanKbn.Width = 0.1771653!
        '
        'NaibuTorihikiKbn
        '
        Me.NaibuTorihikiKbn.CanGrow = False
        Me.NaibuTorihikiKbn.Height = 0.1653543!
        Me.NaibuTorihikiKbn.Left = 10.56299!
        Me.NaibuTorihikiKbn.Name = "NaibuTorihikiKbn"
        Me.NaibuTorihikiKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: bottom"
        Me.NaibuTorihikiKbn.Text = "内"
        Me.NaibuTorihikiKbn.Top = 0.1232284!
        Me.NaibuTorihikiKbn.Width = 0.1771653!
        '
        'KakuninMark
        '
        Me.KakuninMark.CanGrow = False
        Me.KakuninMark.Height = 0.1653543!
        Me.KakuninMark.Left = 10.93386!
        Me.KakuninMark.Name = "KakuninMark"
        Me.KakuninMark.Style = "font-size: 9.75pt; text-align: center; vertical-align: bottom"
        Me.KakuninMark.Text = "(確)"
        Me.KakuninMark.Top = 0.1232284!
        Me.KakuninMark.Width = 0.3267717!
        '
        'FusenColorKbn
        '
        Me.FusenColorKbn.CanGrow = False
        Me.FusenColorKbn.Height = 0.1653543!
        Me.FusenColorKbn.Left = 10.74843!
        Me.FusenColorKbn.Name = "FusenColorKbn"
        Me.FusenColorKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: bottom"
        Me.FusenColorKbn.Text = "青"
        Me.FusenColorKbn.Top = 0.1232284!
        Me.FusenColorKbn.Width = 0.1771653!
        '
        'DeleteKbn
        '
        Me.DeleteKbn.CanGrow = False
        Me.DeleteKbn.Height = 0.1653543!
        Me.DeleteKbn.Left = 11.26929!
        Me.DeleteKbn.Name = "DeleteKbn"
        Me.DeleteKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: bottom"
        Me.DeleteKbn.Text = "削"
        Me.DeleteKbn.Top = 0.1232284!
        Me.DeleteKbn.Width = 0.1771653!
        '
        'ActionKbn
        '
        Me.ActionKbn.CanGrow = False
        Me.ActionKbn.Height = 0.1653543!
        Me.ActionKbn.Left = 0.11!
        Me.ActionKbn.Name = "ActionKbn"
        Me.ActionKbn.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.ActionKbn.Text = "追加"
        Me.ActionKbn.Top = 0.06800001!
        Me.ActionKbn.Width = 0.3267717!
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Line2_h, Me.lblHiduke, Me.lblDenpyouBangou, Me.lblKariNyuuryoku, Me.lblKariZeiritu, Me.lblKariKazeiKubun, Me.lblKariSeikyuu, Me.lblKasiKanjyouKamoku, Me.lblKasiNyuuryoku, Me.lblKasiZeiritu, Me.lblKasiKazeiKubun, Me.lblKasiSeikyuu, Me.lblKingaku, Me.lblTekiyou, Me.lblKessan, Me.lblNaibu, Me.lblKakuninMark, Me.lblFusen, Me.Page, Me.lblPage, Me.lblKariKanjyouKamoku, Me.lblVersion_1_0_34, Me.Line2, Me.Line3, Me.lblSakujyo, Me.lblNen, Me.KessanDateGGG, Me.KessanDateYY, Me.lblTuki, Me.KessanDateMM, Me.lblKessanTuki, Me.Line1_h, Me.lblNyuryokuBi, Me.lblNyuryokuName, Me.TantoshaName, Me.lblNen3, Me.TimeStampDateGGG, Me.TimeStampDateYY, Me.TimeStampDateMM, Me.lblTuki3, Me.lblHi3, Me.TimeStampDateDD, Me.Line_k0, Me.Line_k1, Me.Line_k2, Me.lblSousaNaiyou})
        Me.PageHeader.Height = 1.359722!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 3.401181!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: justify; vertical-align: middle"
        Me.lblTitle1.Text = "仕　訳　チ　ェ　ッ　ク　リ　ス　ト"
        Me.lblTitle1.Top = 0.15!
        Me.lblTitle1.Width = 4.402414!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.8070868!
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
        Me.KomonsakiName.Top = 0.8070868!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Line2_h
        '
        Me.Line2_h.Height = 0!
        Me.Line2_h.Left = 0!
        Me.Line2_h.LineWeight = 2.0!
        Me.Line2_h.Name = "Line2_h"
        Me.Line2_h.Top = 1.354!
        Me.Line2_h.Width = 11.47244!
        Me.Line2_h.X1 = 0!
        Me.Line2_h.X2 = 11.47244!
        Me.Line2_h.Y1 = 1.354!
        Me.Line2_h.Y2 = 1.354!
        '
        'lblHiduke
        '
        Me.lblHiduke.Height = 0.1968504!
        Me.lblHiduke.HyperLink = Nothing
        Me.lblHiduke.Left = 0.5395275!
        Me.lblHiduke.Name = "lblHiduke"
        Me.lblHiduke.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblHiduke.Text = "日付"
        Me.lblHiduke.Top = 1.082677!
        Me.lblHiduke.Width = 0.3149606!
        '
        'lblDenpyouBangou
        '
        Me.lblDenpyouBangou.Height = 0.1968504!
        Me.lblDenpyouBangou.HyperLink = Nothing
        Me.lblDenpyouBangou.Left = 0.8839999!
        Me.lblDenpyouBangou.Name = "lblDenpyouBangou"
        Me.lblDenpyouBangou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblDenpyouBangou.Text = "伝票番号"
        Me.lblDenpyouBangou.Top = 1.083!
        Me.lblDenpyouBangou.Width = 0.6102362!
        '
        'lblKariNyuuryoku
        '
        Me.lblKariNyuuryoku.Height = 0.3149606!
        Me.lblKariNyuuryoku.HyperLink = Nothing
        Me.lblKariNyuuryoku.Left = 2.937917!
        Me.lblKariNyuuryoku.Name = "lblKariNyuuryoku"
        Me.lblKariNyuuryoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKariNyuuryoku.Text = "入力"
        Me.lblKariNyuuryoku.Top = 1.024!
        Me.lblKariNyuuryoku.Width = 0.1771653!
        '
        'lblKariZeiritu
        '
        Me.lblKariZeiritu.Height = 0.3149606!
        Me.lblKariZeiritu.HyperLink = Nothing
        Me.lblKariZeiritu.Left = 3.329945!
        Me.lblKariZeiritu.Name = "lblKariZeiritu"
        Me.lblKariZeiritu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKariZeiritu.Text = "税率"
        Me.lblKariZeiritu.Top = 1.024!
        Me.lblKariZeiritu.Width = 0.1771653!
        '
        'lblKariKazeiKubun
        '
        Me.lblKariKazeiKubun.Height = 0.3149606!
        Me.lblKariKazeiKubun.HyperLink = Nothing
        Me.lblKariKazeiKubun.Left = 3.722048!
        Me.lblKariKazeiKubun.Name = "lblKariKazeiKubun"
        Me.lblKariKazeiKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKariKazeiKubun.Text = "課区"
        Me.lblKariKazeiKubun.Top = 1.024016!
        Me.lblKariKazeiKubun.Width = 0.1771653!
        '
        'lblKariSeikyuu
        '
        Me.lblKariSeikyuu.Height = 0.3149606!
        Me.lblKariSeikyuu.HyperLink = Nothing
        Me.lblKariSeikyuu.Left = 3.933071!
        Me.lblKariSeikyuu.Name = "lblKariSeikyuu"
        Me.lblKariSeikyuu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKariSeikyuu.Text = "請求"
        Me.lblKariSeikyuu.Top = 1.024016!
        Me.lblKariSeikyuu.Width = 0.1771653!
        '
        'lblKasiKanjyouKamoku
        '
        Me.lblKasiKanjyouKamoku.Height = 0.1968504!
        Me.lblKasiKanjyouKamoku.HyperLink = Nothing
        Me.lblKasiKanjyouKamoku.Left = 4.599213!
        Me.lblKasiKanjyouKamoku.Name = "lblKasiKanjyouKamoku"
        Me.lblKasiKanjyouKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKasiKanjyouKamoku.Text = "貸方科目"
        Me.lblKasiKanjyouKamoku.Top = 1.083071!
        Me.lblKasiKanjyouKamoku.Width = 0.6102362!
        '
        'lblKasiNyuuryoku
        '
        Me.lblKasiNyuuryoku.Height = 0.3149606!
        Me.lblKasiNyuuryoku.HyperLink = Nothing
        Me.lblKasiNyuuryoku.Left = 5.638189!
        Me.lblKasiNyuuryoku.Name = "lblKasiNyuuryoku"
        Me.lblKasiNyuuryoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKasiNyuuryoku.Text = "入力"
        Me.lblKasiNyuuryoku.Top = 1.024016!
        Me.lblKasiNyuuryoku.Width = 0.1771653!
        '
        'lblKasiZeiritu
        '
        Me.lblKasiZeiritu.Height = 0.3149606!
        Me.lblKasiZeiritu.HyperLink = Nothing
        Me.lblKasiZeiritu.Left = 6.029921!
        Me.lblKasiZeiritu.Name = "lblKasiZeiritu"
        Me.lblKasiZeiritu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKasiZeiritu.Text = "税率"
        Me.lblKasiZeiritu.Top = 1.024016!
        Me.lblKasiZeiritu.Width = 0.1771653!
        '
        'lblKasiKazeiKubun
        '
        Me.lblKasiKazeiKubun.Height = 0.3149606!
        Me.lblKasiKazeiKubun.HyperLink = Nothing
        Me.lblKasiKazeiKubun.Left = 6.422048!
        Me.lblKasiKazeiKubun.Name = "lblKasiKazeiKubun"
        Me.lblKasiKazeiKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKasiKazeiKubun.Text = "課区"
        Me.lblKasiKazeiKubun.Top = 1.024016!
        Me.lblKasiKazeiKubun.Width = 0.1771653!
        '
        'lblKasiSeikyuu
        '
        Me.lblKasiSeikyuu.Height = 0.3149606!
        Me.lblKasiSeikyuu.HyperLink = Nothing
        Me.lblKasiSeikyuu.Left = 6.633071!
        Me.lblKasiSeikyuu.Name = "lblKasiSeikyuu"
        Me.lblKasiSeikyuu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKasiSeikyuu.Text = "請求"
        Me.lblKasiSeikyuu.Top = 1.024016!
        Me.lblKasiSeikyuu.Width = 0.1771653!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.1968504!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 7.107087!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKingaku.Text = "金　 額"
        Me.lblKingaku.Top = 1.083071!
        Me.lblKingaku.Width = 0.511811!
        '
        'lblTekiyou
        '
        Me.lblTekiyou.Height = 0.1968504!
        Me.lblTekiyou.HyperLink = Nothing
        Me.lblTekiyou.Left = 8.651575!
        Me.lblTekiyou.Name = "lblTekiyou"
        Me.lblTekiyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblTekiyou.Text = "摘　       要"
        Me.lblTekiyou.Top = 1.083071!
        Me.lblTekiyou.Width = 0.944882!
        '
        'lblKessan
        '
        Me.lblKessan.Height = 0.3149606!
        Me.lblKessan.HyperLink = Nothing
        Me.lblKessan.Left = 10.37756!
        Me.lblKessan.Name = "lblKessan"
        Me.lblKessan.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKessan.Text = "決算"
        Me.lblKessan.Top = 1.023622!
        Me.lblKessan.Width = 0.1771653!
        '
        'lblNaibu
        '
        Me.lblNaibu.Height = 0.3149606!
        Me.lblNaibu.HyperLink = Nothing
        Me.lblNaibu.Left = 10.56299!
        Me.lblNaibu.Name = "lblNaibu"
        Me.lblNaibu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblNaibu.Text = "内部"
        Me.lblNaibu.Top = 1.023622!
        Me.lblNaibu.Width = 0.1771653!
        '
        'lblKakuninMark
        '
        Me.lblKakuninMark.Height = 0.315!
        Me.lblKakuninMark.HyperLink = Nothing
        Me.lblKakuninMark.Left = 10.93937!
        Me.lblKakuninMark.Name = "lblKakuninMark"
        Me.lblKakuninMark.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKakuninMark.Text = "確認ﾏｰｸ"
        Me.lblKakuninMark.Top = 1.024016!
        Me.lblKakuninMark.Width = 0.316!
        '
        'lblFusen
        '
        Me.lblFusen.Height = 0.3149606!
        Me.lblFusen.HyperLink = Nothing
        Me.lblFusen.Left = 10.74843!
        Me.lblFusen.Name = "lblFusen"
        Me.lblFusen.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblFusen.Text = "付箋"
        Me.lblFusen.Top = 1.024016!
        Me.lblFusen.Width = 0.1771653!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1968504!
        Me.Page.Left = 11.03228!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.8070866!
        Me.Page.Width = 0.2362205!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1968504!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 11.24882!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.8070866!
        Me.lblPage.Width = 0.1968504!
        '
        'lblKariKanjyouKamoku
        '
        Me.lblKariKanjyouKamoku.Height = 0.1968504!
        Me.lblKariKanjyouKamoku.HyperLink = Nothing
        Me.lblKariKanjyouKamoku.Left = 1.899!
        Me.lblKariKanjyouKamoku.Name = "lblKariKanjyouKamoku"
        Me.lblKariKanjyouKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblKariKanjyouKamoku.Text = "借方科目"
        Me.lblKariKanjyouKamoku.Top = 1.083!
        Me.lblKariKanjyouKamoku.Width = 0.6102362!
        '
        'lblVersion_1_0_34
        '
        Me.lblVersion_1_0_34.Height = 0.2!
        Me.lblVersion_1_0_34.HyperLink = Nothing
        Me.lblVersion_1_0_34.Left = 0!
        Me.lblVersion_1_0_34.Name = "lblVersion_1_0_34"
        Me.lblVersion_1_0_34.Style = ""
        Me.lblVersion_1_0_34.Text = "Label"
        Me.lblVersion_1_0_34.Top = 0!
        Me.lblVersion_1_0_34.Visible = False
        Me.lblVersion_1_0_34.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 3.276772!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.511811!
        Me.Line2.Width = 4.55768!
        Me.Line2.X1 = 3.276772!
        Me.Line2.X2 = 7.834452!
        Me.Line2.Y1 = 0.511811!
        Me.Line2.Y2 = 0.511811!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 3.276772!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.551181!
        Me.Line3.Width = 4.55768!
        Me.Line3.X1 = 3.276772!
        Me.Line3.X2 = 7.834452!
        Me.Line3.Y1 = 0.551181!
        Me.Line3.Y2 = 0.551181!
        '
        'lblSakujyo
        '
        Me.lblSakujyo.Height = 0.3149606!
        Me.lblSakujyo.HyperLink = Nothing
        Me.lblSakujyo.Left = 11.26929!
        Me.lblSakujyo.Name = "lblSakujyo"
        Me.lblSakujyo.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSakujyo.Text = "削除"
        Me.lblSakujyo.Top = 1.024016!
        Me.lblSakujyo.Width = 0.1771653!
        '
        'lblNen
        '
        Me.lblNen.Height = 0.1968504!
        Me.lblNen.HyperLink = Nothing
        Me.lblNen.Left = 9.849999!
        Me.lblNen.Name = "lblNen"
        Me.lblNen.Style = "font-size: 9.75pt"
        Me.lblNen.Text = "年"
        Me.lblNen.Top = 0.8070866!
        Me.lblNen.Width = 0.1968504!
        '
        'KessanDateGGG
        '
        Me.KessanDateGGG.CanGrow = False
        Me.KessanDateGGG.Height = 0.1968504!
        Me.KessanDateGGG.Left = 9.398425!
        Me.KessanDateGGG.Name = "KessanDateGGG"
        Me.KessanDateGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.KessanDateGGG.Text = "平成"
        Me.KessanDateGGG.Top = 0.8070866!
        Me.KessanDateGGG.Width = 0.3149738!
        '
        'KessanDateYY
        '
        Me.KessanDateYY.CanGrow = False
        Me.KessanDateYY.Height = 0.1968504!
        Me.KessanDateYY.Left = 9.683071!
        Me.KessanDateYY.Name = "KessanDateYY"
        Me.KessanDateYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KessanDateYY.Text = "XX"
        Me.KessanDateYY.Top = 0.8070866!
        Me.KessanDateYY.Width = 0.1968504!
        '
        'lblTuki
        '
        Me.lblTuki.Height = 0.1968504!
        Me.lblTuki.HyperLink = Nothing
        Me.lblTuki.Left = 10.18346!
        Me.lblTuki.Name = "lblTuki"
        Me.lblTuki.Style = "font-size: 9.75pt"
        Me.lblTuki.Text = "月"
        Me.lblTuki.Top = 0.8070866!
        Me.lblTuki.Width = 0.1968504!
        '
        'KessanDateMM
        '
        Me.KessanDateMM.CanGrow = False
        Me.KessanDateMM.Height = 0.1968504!
        Me.KessanDateMM.Left = 10.01654!
        Me.KessanDateMM.Name = "KessanDateMM"
        Me.KessanDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KessanDateMM.Text = "XX"
        Me.KessanDateMM.Top = 0.8070866!
        Me.KessanDateMM.Width = 0.1968504!
        '
        'lblKessanTuki
        '
        Me.lblKessanTuki.Height = 0.1968504!
        Me.lblKessanTuki.HyperLink = Nothing
        Me.lblKessanTuki.Left = 10.3622!
        Me.lblKessanTuki.Name = "lblKessanTuki"
        Me.lblKessanTuki.Style = "font-size: 9.75pt"
        Me.lblKessanTuki.Text = "決算月"
        Me.lblKessanTuki.Top = 0.8070866!
        Me.lblKessanTuki.Width = 0.472441!
        '
        'Line1_h
        '
        Me.Line1_h.Height = 0!
        Me.Line1_h.Left = 0!
        Me.Line1_h.LineWeight = 2.0!
        Me.Line1_h.Name = "Line1_h"
        Me.Line1_h.Top = 1.003937!
        Me.Line1_h.Width = 11.47244!
        Me.Line1_h.X1 = 0!
        Me.Line1_h.X2 = 11.47244!
        Me.Line1_h.Y1 = 1.003937!
        Me.Line1_h.Y2 = 1.003937!
        '
        'lblNyuryokuBi
        '
        Me.lblNyuryokuBi.CanGrow = False
        Me.lblNyuryokuBi.Height = 0.1968504!
        Me.lblNyuryokuBi.Left = 0.01847846!
        Me.lblNyuryokuBi.Name = "lblNyuryokuBi"
        Me.lblNyuryokuBi.Style = "font-size: 9.75pt; text-align: left"
        Me.lblNyuryokuBi.Text = "仕訳入力日"
        Me.lblNyuryokuBi.Top = 0.4367618!
        Me.lblNyuryokuBi.Width = 0.7322834!
        '
        'lblNyuryokuName
        '
        Me.lblNyuryokuName.CanGrow = False
        Me.lblNyuryokuName.Height = 0.1968504!
        Me.lblNyuryokuName.Left = 0.01845472!
        Me.lblNyuryokuName.Name = "lblNyuryokuName"
        Me.lblNyuryokuName.Style = "font-size: 9.75pt; text-align: left"
        Me.lblNyuryokuName.Text = "仕訳入力者"
        Me.lblNyuryokuName.Top = 0.5903051!
        Me.lblNyuryokuName.Width = 0.7322834!
        '
        'TantoshaName
        '
        Me.TantoshaName.CanGrow = False
        Me.TantoshaName.Height = 0.1968504!
        Me.TantoshaName.Left = 0.8157312!
        Me.TantoshaName.Name = "TantoshaName"
        Me.TantoshaName.Style = "font-size: 9.75pt; text-align: left"
        Me.TantoshaName.Text = "XXXXXXXXXXXXXXXX"
        Me.TantoshaName.Top = 0.5903051!
        Me.TantoshaName.Width = 1.301131!
        '
        'lblNen3
        '
        Me.lblNen3.Height = 0.1968504!
        Me.lblNen3.HyperLink = Nothing
        Me.lblNen3.Left = 1.217055!
        Me.lblNen3.Name = "lblNen3"
        Me.lblNen3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblNen3.Text = "年"
        Me.lblNen3.Top = 0.4367618!
        Me.lblNen3.Width = 0.200001!
        '
        'TimeStampDateGGG
        '
        Me.TimeStampDateGGG.CanGrow = False
        Me.TimeStampDateGGG.Height = 0.1968504!
        Me.TimeStampDateGGG.Left = 0.7960507!
        Me.TimeStampDateGGG.Name = "TimeStampDateGGG"
        Me.TimeStampDateGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.TimeStampDateGGG.Text = "平成"
        Me.TimeStampDateGGG.Top = 0.4367618!
        Me.TimeStampDateGGG.Width = 0.3000001!
        '
        'TimeStampDateYY
        '
        Me.TimeStampDateYY.CanGrow = False
        Me.TimeStampDateYY.Height = 0.1968504!
        Me.TimeStampDateYY.Left = 1.056561!
        Me.TimeStampDateYY.Name = "TimeStampDateYY"
        Me.TimeStampDateYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateYY.Text = "XX"
        Me.TimeStampDateYY.Top = 0.4367618!
        Me.TimeStampDateYY.Width = 0.2000001!
        '
        'TimeStampDateMM
        '
        Me.TimeStampDateMM.CanGrow = False
        Me.TimeStampDateMM.Height = 0.1968504!
        Me.TimeStampDateMM.Left = 1.377557!
        Me.TimeStampDateMM.Name = "TimeStampDateMM"
        Me.TimeStampDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateMM.Text = "XX"
        Me.TimeStampDateMM.Top = 0.4367618!
        Me.TimeStampDateMM.Width = 0.2000001!
        '
        'lblTuki3
        '
        Me.lblTuki3.Height = 0.1968504!
        Me.lblTuki3.HyperLink = Nothing
        Me.lblTuki3.Left = 1.538052!
        Me.lblTuki3.Name = "lblTuki3"
        Me.lblTuki3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblTuki3.Text = "月"
        Me.lblTuki3.Top = 0.4367618!
        Me.lblTuki3.Width = 0.200001!
        '
        'lblHi3
        '
        Me.lblHi3.Height = 0.1968504!
        Me.lblHi3.HyperLink = Nothing
        Me.lblHi3.Left = 1.859058!
        Me.lblHi3.Name = "lblHi3"
        Me.lblHi3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblHi3.Text = "日"
        Me.lblHi3.Top = 0.4367618!
        Me.lblHi3.Width = 0.200001!
        '
        'TimeStampDateDD
        '
        Me.TimeStampDateDD.CanGrow = False
        Me.TimeStampDateDD.Height = 0.1968504!
        Me.TimeStampDateDD.Left = 1.698555!
        Me.TimeStampDateDD.Name = "TimeStampDateDD"
        Me.TimeStampDateDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateDD.Text = "XX"
        Me.TimeStampDateDD.Top = 0.4367618!
        Me.TimeStampDateDD.Width = 0.2000001!
        '
        'Line_k0
        '
        Me.Line_k0.Height = 0.334646!
        Me.Line_k0.Left = 0.015625!
        Me.Line_k0.LineWeight = 1.0!
        Me.Line_k0.Name = "Line_k0"
        Me.Line_k0.Top = 1.008858!
        Me.Line_k0.Visible = False
        Me.Line_k0.Width = 0.0!
        Me.Line_k0.X1 = 0.015625!
        Me.Line_k0.X2 = 0.015625!
        Me.Line_k0.Y1 = 1.008858!
        Me.Line_k0.Y2 = 1.343504!
        '
        'Line_k1
        '
        Me.Line_k1.Height = 0.334646!
        Me.Line_k1.Left = 0.5024009!
        Me.Line_k1.LineWeight = 1.0!
        Me.Line_k1.Name = "Line_k1"
        Me.Line_k1.Top = 1.008858!
        Me.Line_k1.Visible = False
        Me.Line_k1.Width = 0.0!
        Me.Line_k1.X1 = 0.5024009!
        Me.Line_k1.X2 = 0.5024009!
        Me.Line_k1.Y1 = 1.008858!
        Me.Line_k1.Y2 = 1.343504!
        '
        'Line_k2
        '
        Me.Line_k2.Height = 0.334646!
        Me.Line_k2.Left = 11.47244!
        Me.Line_k2.LineWeight = 1.0!
        Me.Line_k2.Name = "Line_k2"
        Me.Line_k2.Top = 1.008858!
        Me.Line_k2.Visible = False
        Me.Line_k2.Width = 0.0!
        Me.Line_k2.X1 = 11.47244!
        Me.Line_k2.X2 = 11.47244!
        Me.Line_k2.Y1 = 1.008858!
        Me.Line_k2.Y2 = 1.343504!
        '
        'lblSousaNaiyou
        '
        Me.lblSousaNaiyou.Height = 0.315!
        Me.lblSousaNaiyou.HyperLink = Nothing
        Me.lblSousaNaiyou.Left = 0.138!
        Me.lblSousaNaiyou.Name = "lblSousaNaiyou"
        Me.lblSousaNaiyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSousaNaiyou.Text = "操作内容"
        Me.lblSousaNaiyou.Top = 1.024!
        Me.lblSousaNaiyou.Width = 0.33!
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
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDenpyoDateKessan, Me.lblDenpyoDateTsuki, Me.DenpyoDateGGG, Me.DenpyoDateYY, Me.DenpyoDateMM, Me.lblNen2})
        Me.GroupHeader1.Height = 0.3!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblDenpyoDateKessan
        '
        Me.lblDenpyoDateKessan.Height = 0.177!
        Me.lblDenpyoDateKessan.HyperLink = Nothing
        Me.lblDenpyoDateKessan.Left = 1.038625!
        Me.lblDenpyoDateKessan.Name = "lblDenpyoDateKessan"
        Me.lblDenpyoDateKessan.Style = "font-size: 9.75pt; text-align: left"
        Me.lblDenpyoDateKessan.Text = "決算月"
        Me.lblDenpyoDateKessan.Top = 0.062!
        Me.lblDenpyoDateKessan.Width = 0.477125!
        '
        'lblDenpyoDateTsuki
        '
        Me.lblDenpyoDateTsuki.Height = 0.177!
        Me.lblDenpyoDateTsuki.HyperLink = Nothing
        Me.lblDenpyoDateTsuki.Left = 0.866584!
        Me.lblDenpyoDateTsuki.Name = "lblDenpyoDateTsuki"
        Me.lblDenpyoDateTsuki.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblDenpyoDateTsuki.Text = "月"
        Me.lblDenpyoDateTsuki.Top = 0.062!
        Me.lblDenpyoDateTsuki.Width = 0.180291!
        '
        'DenpyoDateGGG
        '
        Me.DenpyoDateGGG.CanGrow = False
        Me.DenpyoDateGGG.Height = 0.1771653!
        Me.DenpyoDateGGG.Left = 0!
        Me.DenpyoDateGGG.Name = "DenpyoDateGGG"
        Me.DenpyoDateGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.DenpyoDateGGG.Text = "平成"
        Me.DenpyoDateGGG.Top = 0.062!
        Me.DenpyoDateGGG.Width = 0.3304626!
        '
        'DenpyoDateYY
        '
        Me.DenpyoDateYY.CanGrow = False
        Me.DenpyoDateYY.Height = 0.1771653!
        Me.DenpyoDateYY.Left = 0.3199001!
        Me.DenpyoDateYY.Name = "DenpyoDateYY"
        Me.DenpyoDateYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoDateYY.Text = "XX"
        Me.DenpyoDateYY.Top = 0.062!
        Me.DenpyoDateYY.Width = 0.1771653!
        '
        'DenpyoDateMM
        '
        Me.DenpyoDateMM.CanGrow = False
        Me.DenpyoDateMM.Height = 0.1771653!
        Me.DenpyoDateMM.Left = 0.6843559!
        Me.DenpyoDateMM.Name = "DenpyoDateMM"
        Me.DenpyoDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoDateMM.Text = "XX"
        Me.DenpyoDateMM.Top = 0.062!
        Me.DenpyoDateMM.Width = 0.1771653!
        '
        'lblNen2
        '
        Me.lblNen2.Height = 0.1771653!
        Me.lblNen2.HyperLink = Nothing
        Me.lblNen2.Left = 0.5021279!
        Me.lblNen2.Name = "lblNen2"
        Me.lblNen2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblNen2.Text = "年"
        Me.lblNen2.Top = 0.062!
        Me.lblNen2.Width = 0.1771653!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblGoukei, Me.lblDenpyouMaisu, Me.DenpyoMaisu, Me.SubReport, Me.lblMai1, Me.lblKakko1, Me.lblKariHojyoGoukei, Me.KariHojoGokei, Me.lblKasiHojyoGoukei, Me.KashiHojoGokei, Me.lblHojyoGoukei, Me.HojoGokei, Me.lblKakko2, Me.lblMai2, Me.lblMai3, Me.lblMai4})
        Me.GroupFooter1.Height = 0.6!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblGoukei
        '
        Me.lblGoukei.Height = 0.1968504!
        Me.lblGoukei.HyperLink = Nothing
        Me.lblGoukei.Left = 0.9867618!
        Me.lblGoukei.Name = "lblGoukei"
        Me.lblGoukei.Style = "font-size: 9.75pt"
        Me.lblGoukei.Text = "*** 合　計 ***"
        Me.lblGoukei.Top = 0.046875!
        Me.lblGoukei.Width = 1.0!
        '
        'lblDenpyouMaisu
        '
        Me.lblDenpyouMaisu.Height = 0.1968504!
        Me.lblDenpyouMaisu.HyperLink = Nothing
        Me.lblDenpyouMaisu.Left = 2.136762!
        Me.lblDenpyouMaisu.Name = "lblDenpyouMaisu"
        Me.lblDenpyouMaisu.Style = "font-size: 9.75pt"
        Me.lblDenpyouMaisu.Text = "伝票枚数"
        Me.lblDenpyouMaisu.Top = 0.046875!
        Me.lblDenpyouMaisu.Width = 0.5984252!
        '
        'DenpyoMaisu
        '
        Me.DenpyoMaisu.Height = 0.1968504!
        Me.DenpyoMaisu.Left = 2.786765!
        Me.DenpyoMaisu.Name = "DenpyoMaisu"
        Me.DenpyoMaisu.OutputFormat = resources.GetString("DenpyoMaisu.OutputFormat")
        Me.DenpyoMaisu.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 1"
        Me.DenpyoMaisu.Text = "123,456"
        Me.DenpyoMaisu.Top = 0.046875!
        Me.DenpyoMaisu.Width = 0.551181!
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.3!
        Me.SubReport.Left = 3.793!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiSwCheckListAsshukuOutputEditSub"
        Me.SubReport.Top = 0.3!
        Me.SubReport.Width = 7.35!
        '
        'lblMai1
        '
        Me.lblMai1.Height = 0.1968504!
        Me.lblMai1.HyperLink = Nothing
        Me.lblMai1.Left = 3.369835!
        Me.lblMai1.Name = "lblMai1"
        Me.lblMai1.Style = "font-size: 9.75pt"
        Me.lblMai1.Text = "枚"
        Me.lblMai1.Top = 0.046875!
        Me.lblMai1.Width = 0.1850394!
        '
        'lblKakko1
        '
        Me.lblKakko1.Height = 0.1968504!
        Me.lblKakko1.HyperLink = Nothing
        Me.lblKakko1.Left = 3.724163!
        Me.lblKakko1.Name = "lblKakko1"
        Me.lblKakko1.Style = "font-size: 9.75pt"
        Me.lblKakko1.Text = "（"
        Me.lblKakko1.Top = 0.046875!
        Me.lblKakko1.Width = 0.1850394!
        '
        'lblKariHojyoGoukei
        '
        Me.lblKariHojyoGoukei.Height = 0.1968504!
        Me.lblKariHojyoGoukei.HyperLink = Nothing
        Me.lblKariHojyoGoukei.Left = 3.933317!
        Me.lblKariHojyoGoukei.Name = "lblKariHojyoGoukei"
        Me.lblKariHojyoGoukei.Style = "font-size: 9.75pt"
        Me.lblKariHojyoGoukei.Text = "借方補助"
        Me.lblKariHojyoGoukei.Top = 0.046875!
        Me.lblKariHojyoGoukei.Width = 0.5984252!
        '
        'KariHojoGokei
        '
        Me.KariHojoGokei.Height = 0.1968504!
        Me.KariHojoGokei.Left = 4.53166!
        Me.KariHojoGokei.Name = "KariHojoGokei"
        Me.KariHojoGokei.OutputFormat = resources.GetString("KariHojoGokei.OutputFormat")
        Me.KariHojoGokei.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.KariHojoGokei.Text = "123,456"
        Me.KariHojoGokei.Top = 0.046875!
        Me.KariHojoGokei.Width = 0.551181!
        '
        'lblKasiHojyoGoukei
        '
        Me.lblKasiHojyoGoukei.Height = 0.1968504!
        Me.lblKasiHojyoGoukei.HyperLink = Nothing
        Me.lblKasiHojyoGoukei.Left = 5.412483!
        Me.lblKasiHojyoGoukei.Name = "lblKasiHojyoGoukei"
        Me.lblKasiHojyoGoukei.Style = "font-size: 9.75pt"
        Me.lblKasiHojyoGoukei.Text = "貸方補助"
        Me.lblKasiHojyoGoukei.Top = 0.046875!
        Me.lblKasiHojyoGoukei.Width = 0.5984252!
        '
        'KashiHojoGokei
        '
        Me.KashiHojoGokei.Height = 0.1968504!
        Me.KashiHojoGokei.Left = 6.010827!
        Me.KashiHojoGokei.Name = "KashiHojoGokei"
        Me.KashiHojoGokei.OutputFormat = resources.GetString("KashiHojoGokei.OutputFormat")
        Me.KashiHojoGokei.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.KashiHojoGokei.Text = "123,456"
        Me.KashiHojoGokei.Top = 0.046875!
        Me.KashiHojoGokei.Width = 0.551181!
        '
        'lblHojyoGoukei
        '
        Me.lblHojyoGoukei.Height = 0.1968504!
        Me.lblHojyoGoukei.HyperLink = Nothing
        Me.lblHojyoGoukei.Left = 6.896242!
        Me.lblHojyoGoukei.Name = "lblHojyoGoukei"
        Me.lblHojyoGoukei.Style = "font-size: 9.75pt"
        Me.lblHojyoGoukei.Text = "補助合計"
        Me.lblHojyoGoukei.Top = 0.046875!
        Me.lblHojyoGoukei.Width = 0.5984252!
        '
        'HojoGokei
        '
        Me.HojoGokei.Height = 0.1968504!
        Me.HojoGokei.Left = 7.49459!
        Me.HojoGokei.Name = "HojoGokei"
        Me.HojoGokei.OutputFormat = resources.GetString("HojoGokei.OutputFormat")
        Me.HojoGokei.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 1"
        Me.HojoGokei.Text = "1,234,567"
        Me.HojoGokei.Top = 0.046875!
        Me.HojoGokei.Width = 0.6496065!
        '
        'lblKakko2
        '
        Me.lblKakko2.Height = 0.1968504!
        Me.lblKakko2.HyperLink = Nothing
        Me.lblKakko2.Left = 8.356951!
        Me.lblKakko2.Name = "lblKakko2"
        Me.lblKakko2.Style = "font-size: 9.75pt"
        Me.lblKakko2.Text = "）"
        Me.lblKakko2.Top = 0.046875!
        Me.lblKakko2.Width = 0.1850394!
        '
        'lblMai2
        '
        Me.lblMai2.Height = 0.1968504!
        Me.lblMai2.HyperLink = Nothing
        Me.lblMai2.Left = 5.094655!
        Me.lblMai2.Name = "lblMai2"
        Me.lblMai2.Style = "font-size: 9.75pt"
        Me.lblMai2.Text = "枚"
        Me.lblMai2.Top = 0.046875!
        Me.lblMai2.Width = 0.1850394!
        '
        'lblMai3
        '
        Me.lblMai3.Height = 0.1968504!
        Me.lblMai3.HyperLink = Nothing
        Me.lblMai3.Left = 6.573819!
        Me.lblMai3.Name = "lblMai3"
        Me.lblMai3.Style = "font-size: 9.75pt"
        Me.lblMai3.Text = "枚"
        Me.lblMai3.Top = 0.046875!
        Me.lblMai3.Width = 0.1850394!
        '
        'lblMai4
        '
        Me.lblMai4.Height = 0.1968504!
        Me.lblMai4.HyperLink = Nothing
        Me.lblMai4.Left = 8.156007!
        Me.lblMai4.Name = "lblMai4"
        Me.lblMai4.Style = "font-size: 9.75pt"
        Me.lblMai4.Text = "枚"
        Me.lblMai4.Top = 0.046875!
        Me.lblMai4.Width = 0.1850394!
        '
        'KingakuU
        '
        Me.KingakuU.CanGrow = False
        Me.KingakuU.Height = 0.1732283!
        Me.KingakuU.Left = 6.803072!
        Me.KingakuU.Name = "KingakuU"
        Me.KingakuU.OutputFormat = resources.GetString("KingakuU.OutputFormat")
        Me.KingakuU.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: top;" &
    " white-space: inherit; ddo-char-set: 1"
        Me.KingakuU.Text = "△12,345,678,901"
        Me.KingakuU.Top = 0.003543302!
        Me.KingakuU.Width = 1.120078!
        '
        'Shohizeigaku
        '
        Me.Shohizeigaku.CanGrow = False
        Me.Shohizeigaku.Height = 0.1732283!
        Me.Shohizeigaku.Left = 6.803072!
        Me.Shohizeigaku.Name = "Shohizeigaku"
        Me.Shohizeigaku.OutputFormat = resources.GetString("Shohizeigaku.OutputFormat")
        Me.Shohizeigaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: bot" &
    "tom; white-space: inherit; ddo-char-set: 1"
        Me.Shohizeigaku.Text = "△12,345,678,901"
        Me.Shohizeigaku.Top = 0.1232284!
        Me.Shohizeigaku.Width = 1.120078!
        '
        'InvoceAddName
        '
        Me.InvoceAddName.CanGrow = False
        Me.InvoceAddName.Height = 0.1574803!
        Me.InvoceAddName.Left = 10.37756!
        Me.InvoceAddName.Name = "InvoceAddName"
        Me.InvoceAddName.ShrinkToFit = True
        Me.InvoceAddName.Style = "font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1; dd" &
    "o-shrink-to-fit: true"
        Me.InvoceAddName.Text = "決算"
        Me.InvoceAddName.Top = 0!
        Me.InvoceAddName.Width = 1.094884!
        '
        'ZaiSwCheckListAsshukuOutputEdit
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
        Me.PrintWidth = 11.48622!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " &
            "bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; fo" &
            "nt-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " &
            "bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KariHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KakuninMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FusenColorKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHiduke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyouBangou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariKazeiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiKanjyouKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiKazeiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTekiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaibu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakuninMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFusen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariKanjyouKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakujyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanDateGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanDateYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanDateMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessanTuki, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.lblSousaNaiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyoDateKessan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyoDateTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyouMaisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoMaisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariHojyoGoukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasiHojyoGoukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHojyoGoukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HojoGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMai2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMai3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMai4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoceAddName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
