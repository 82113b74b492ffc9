Partial Public Class ZaiKcShohizeiErrorListOutputEdit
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
    Private Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private lblHi2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariKubun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TimeStampDateMiMi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Maisu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblMai As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNen1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTsuki1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHi1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJKara As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNen2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTsuki2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblUserMei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJisshiNichiji As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TantoshaName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateYYYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Slash1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Slash2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TimeStampDateHH As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Colon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private HLine1_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private HLine2_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblDenpyouNo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblGappi As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKariKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKashiKubun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKashiKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTekiyo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKakko1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private SearchPatternName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKakko2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private HLine3_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblTen As GrapeCity.ActiveReports.SectionReportModel.Label
    Private DenpyoDateDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariHojoName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblGaito As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KariKamokuName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuName4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DenpyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line_k0 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariJodan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line_k1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KashiJodan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KariHojoCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKamokuCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiHojoCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiHojoName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKamokuCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line_k4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_k5 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKcShohizeiErrorListOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblTen = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DenpyoDateDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariHojoName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblGaito = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KariKamokuName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line_k0 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariJodan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line_k1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KashiJodan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KariHojoCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKamokuCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiHojoCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiHojoName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKamokuCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line_k4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_k5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblHi2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TimeStampDateMiMi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Maisu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMai = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNen1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTsuki1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHi1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJKara = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNen2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTsuki2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblUserMei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJisshiNichiji = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TantoshaName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeStampDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeStampDateDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeStampDateYYYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Slash1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Slash2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeStampDateHH = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Colon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.HLine1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.HLine2_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblDenpyouNo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGappi = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKariKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKashiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKashiKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTekiyo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblKakko1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SearchPatternName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKakko2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HLine3_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.lblTen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGaito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariHojoCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateMiMi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTsuki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJKara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTsuki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUserMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJisshiNichiji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TantoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateYYYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slash1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slash2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStampDateHH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Colon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyouNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGappi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTen, Me.DenpyoDateDD, Me.KariHojoName2, Me.lblGaito, Me.KariKamokuName3, Me.KariKamokuName4, Me.DenpyoDateMM, Me.KashiKamokuName4, Me.KashiKamokuName3, Me.DenpyoNumber, Me.Line_k0, Me.Line_k8, Me.Line_k7, Me.Kingaku, Me.Tekiyo, Me.KashiZeiritsuKbn, Me.KariJodan, Me.KariZeiritsuKbn, Me.Line_k1, Me.Line_k2, Me.Line_k3, Me.Line_k6, Me.KashiJodan, Me.Line5, Me.KariHojoCode2, Me.KariKamokuCode2, Me.KariKamokuCode1, Me.KashiHojoCode2, Me.KashiKamokuCode2, Me.KashiHojoName2, Me.KashiKamokuCode1, Me.Line_k4, Me.Line_k5})
        Me.Detail.Height = 0.3597222!
        Me.Detail.Name = "Detail"
        'lblTen
        Me.lblTen.Height = 0.1574803!
        Me.lblTen.HyperLink = Nothing
        Me.lblTen.Left = 0.516875!
        Me.lblTen.Name = "lblTen"
        Me.lblTen.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.lblTen.Text = "."
        Me.lblTen.Top = 0.098!
        Me.lblTen.Width = 0.1181103!
        'DenpyoDateDD
        Me.DenpyoDateDD.CanGrow = False
        Me.DenpyoDateDD.Height = 0.1574803!
        Me.DenpyoDateDD.Left = 0.555875!
        Me.DenpyoDateDD.Name = "DenpyoDateDD"
        Me.DenpyoDateDD.OutputFormat = resources.GetString("DenpyoDateDD.OutputFormat")
        Me.DenpyoDateDD.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 0"
        Me.DenpyoDateDD.Text = "XX"
        Me.DenpyoDateDD.Top = 0.098!
        Me.DenpyoDateDD.Width = 0.1583417!
        'KariHojoName2
        Me.KariHojoName2.CanGrow = False
        Me.KariHojoName2.Height = 0.157!
        Me.KariHojoName2.Left = 0.967875!
        Me.KariHojoName2.Name = "KariHojoName2"
        Me.KariHojoName2.Style = "font-size: 8.25pt; text-align: left"
        Me.KariHojoName2.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KariHojoName2.Top = 0.167!
        Me.KariHojoName2.Width = 0.9606251!
        'lblGaito
        Me.lblGaito.Height = 0.1771653!
        Me.lblGaito.HyperLink = Nothing
        Me.lblGaito.Left = 0.315!
        Me.lblGaito.Name = "lblGaito"
        Me.lblGaito.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblGaito.Text = "該当データはありません。"
        Me.lblGaito.Top = 0.098!
        Me.lblGaito.Width = 1.801058!
        'KariKamokuName3
        Me.KariKamokuName3.CanGrow = False
        Me.KariKamokuName3.Height = 0.157!
        Me.KariKamokuName3.Left = 0.967875!
        Me.KariKamokuName3.Name = "KariKamokuName3"
        Me.KariKamokuName3.Style = "font-size: 8.25pt; text-align: left"
        Me.KariKamokuName3.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KariKamokuName3.Top = 0.098!
        Me.KariKamokuName3.Width = 0.9606251!
        'KariKamokuName4
        Me.KariKamokuName4.CanGrow = False
        Me.KariKamokuName4.Height = 0.157!
        Me.KariKamokuName4.Left = 0.967875!
        Me.KariKamokuName4.Name = "KariKamokuName4"
        Me.KariKamokuName4.Style = "font-size: 8.25pt; text-align: left"
        Me.KariKamokuName4.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KariKamokuName4.Top = 0.039!
        Me.KariKamokuName4.Width = 0.9606251!
        'DenpyoDateMM
        Me.DenpyoDateMM.CanGrow = False
        Me.DenpyoDateMM.Height = 0.1574803!
        Me.DenpyoDateMM.Left = 0.391875!
        Me.DenpyoDateMM.Name = "DenpyoDateMM"
        Me.DenpyoDateMM.OutputFormat = resources.GetString("DenpyoDateMM.OutputFormat")
        Me.DenpyoDateMM.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 0"
        Me.DenpyoDateMM.Text = "XX"
        Me.DenpyoDateMM.Top = 0.098!
        Me.DenpyoDateMM.Width = 0.1583417!
        'KashiKamokuName4
        Me.KashiKamokuName4.CanGrow = False
        Me.KashiKamokuName4.Height = 0.157!
        Me.KashiKamokuName4.Left = 2.564875!
        Me.KashiKamokuName4.Name = "KashiKamokuName4"
        Me.KashiKamokuName4.Style = "font-size: 8.25pt; text-align: left"
        Me.KashiKamokuName4.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KashiKamokuName4.Top = 0.039!
        Me.KashiKamokuName4.Width = 0.9606251!
        'KashiKamokuName3
        Me.KashiKamokuName3.CanGrow = False
        Me.KashiKamokuName3.Height = 0.157!
        Me.KashiKamokuName3.Left = 2.564875!
        Me.KashiKamokuName3.Name = "KashiKamokuName3"
        Me.KashiKamokuName3.Style = "font-size: 8.25pt; text-align: left"
        Me.KashiKamokuName3.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KashiKamokuName3.Top = 0.098!
        Me.KashiKamokuName3.Width = 0.9606251!
        'DenpyoNumber
        Me.DenpyoNumber.CanGrow = False
        Me.DenpyoNumber.Height = 0.1574803!
        Me.DenpyoNumber.Left = 0.013!
        Me.DenpyoNumber.Name = "DenpyoNumber"
        Me.DenpyoNumber.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoNumber.Text = "XXXXXX"
        Me.DenpyoNumber.Top = 0.098!
        Me.DenpyoNumber.Width = 0.3740157!
        'Line_k0
        Me.Line_k0.AnchorBottom = True
        Me.Line_k0.Height = 0.359!
        Me.Line_k0.Left = 0.003937006!
        Me.Line_k0.LineWeight = 2.0!
        Me.Line_k0.Name = "Line_k0"
        Me.Line_k0.Top = 0!
        Me.Line_k0.Width = 0!
        Me.Line_k0.X1 = 0.003937006!
        Me.Line_k0.X2 = 0.003937006!
        Me.Line_k0.Y1 = 0!
        Me.Line_k0.Y2 = 0.359!
        'Line_k8
        Me.Line_k8.AnchorBottom = True
        Me.Line_k8.Height = 0.359!
        Me.Line_k8.Left = 6.988194!
        Me.Line_k8.LineWeight = 2.0!
        Me.Line_k8.Name = "Line_k8"
        Me.Line_k8.Top = 0!
        Me.Line_k8.Width = 0!
        Me.Line_k8.X1 = 6.988194!
        Me.Line_k8.X2 = 6.988194!
        Me.Line_k8.Y1 = 0!
        Me.Line_k8.Y2 = 0.359!
        'Line_k7
        Me.Line_k7.AnchorBottom = True
        Me.Line_k7.Height = 0.356!
        Me.Line_k7.Left = 4.768331!
        Me.Line_k7.LineWeight = 1.0!
        Me.Line_k7.Name = "Line_k7"
        Me.Line_k7.Top = 2.933299E-09!
        Me.Line_k7.Width = 0!
        Me.Line_k7.X1 = 4.768331!
        Me.Line_k7.X2 = 4.768331!
        Me.Line_k7.Y1 = 2.933299E-09!
        Me.Line_k7.Y2 = 0.356!
        'Kingaku
        Me.Kingaku.CanGrow = False
        Me.Kingaku.Height = 0.157!
        Me.Kingaku.Left = 3.921875!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.Kingaku.Text = "△12,345,678,901"
        Me.Kingaku.Top = 0.167!
        Me.Kingaku.Width = 0.836!
        'Tekiyo
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.295!
        Me.Tekiyo.Left = 4.796!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-size: 8.25pt; text-align: left; white-space: nowrap"
        Me.Tekiyo.Text = "摘要上段ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ摘要下段ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.Tekiyo.Top = 0.03!
        Me.Tekiyo.Width = 2.184!
        'KashiZeiritsuKbn
        Me.KashiZeiritsuKbn.CanGrow = False
        Me.KashiZeiritsuKbn.Height = 0.157!
        Me.KashiZeiritsuKbn.Left = 3.511875!
        Me.KashiZeiritsuKbn.Name = "KashiZeiritsuKbn"
        Me.KashiZeiritsuKbn.OutputFormat = resources.GetString("KashiZeiritsuKbn.OutputFormat")
        Me.KashiZeiritsuKbn.Style = "font-size: 8.25pt; text-align: center"
        Me.KashiZeiritsuKbn.Text = "XXXXXX"
        Me.KashiZeiritsuKbn.Top = 0.167!
        Me.KashiZeiritsuKbn.Width = 0.4355!
        'KariJodan
        Me.KariJodan.CanGrow = False
        Me.KariJodan.Height = 0.157!
        Me.KariJodan.Left = 1.967875!
        Me.KariJodan.Name = "KariJodan"
        Me.KariJodan.Style = "font-size: 8.25pt; text-align: left"
        Me.KariJodan.Text = "XXXXX"
        Me.KariJodan.Top = 0.039!
        Me.KariJodan.Width = 0.34625!
        'KariZeiritsuKbn
        Me.KariZeiritsuKbn.CanGrow = False
        Me.KariZeiritsuKbn.Height = 0.157!
        Me.KariZeiritsuKbn.Left = 1.914875!
        Me.KariZeiritsuKbn.Name = "KariZeiritsuKbn"
        Me.KariZeiritsuKbn.OutputFormat = resources.GetString("KariZeiritsuKbn.OutputFormat")
        Me.KariZeiritsuKbn.Style = "font-size: 8.25pt; text-align: center"
        Me.KariZeiritsuKbn.Text = "XXXXXX"
        Me.KariZeiritsuKbn.Top = 0.167!
        Me.KariZeiritsuKbn.Width = 0.4364!
        'Line_k1
        Me.Line_k1.AnchorBottom = True
        Me.Line_k1.Height = 0.356!
        Me.Line_k1.Left = 0.395875!
        Me.Line_k1.LineWeight = 1.0!
        Me.Line_k1.Name = "Line_k1"
        Me.Line_k1.Top = 0!
        Me.Line_k1.Width = 0!
        Me.Line_k1.X1 = 0.395875!
        Me.Line_k1.X2 = 0.395875!
        Me.Line_k1.Y1 = 0!
        Me.Line_k1.Y2 = 0.356!
        'Line_k2
        Me.Line_k2.AnchorBottom = True
        Me.Line_k2.Height = 0.356!
        Me.Line_k2.Left = 0.7250257!
        Me.Line_k2.LineWeight = 1.0!
        Me.Line_k2.Name = "Line_k2"
        Me.Line_k2.Top = 2.933299E-09!
        Me.Line_k2.Width = 0!
        Me.Line_k2.X1 = 0.7250257!
        Me.Line_k2.X2 = 0.7250257!
        Me.Line_k2.Y1 = 2.933299E-09!
        Me.Line_k2.Y2 = 0.356!
        'Line_k3
        Me.Line_k3.AnchorBottom = True
        Me.Line_k3.Height = 0.356!
        Me.Line_k3.Left = 1.928875!
        Me.Line_k3.LineWeight = 1.0!
        Me.Line_k3.Name = "Line_k3"
        Me.Line_k3.Top = 2.933299E-09!
        Me.Line_k3.Width = 0!
        Me.Line_k3.X1 = 1.928875!
        Me.Line_k3.X2 = 1.928875!
        Me.Line_k3.Y1 = 2.933299E-09!
        Me.Line_k3.Y2 = 0.356!
        'Line_k6
        Me.Line_k6.AnchorBottom = True
        Me.Line_k6.Height = 0.356!
        Me.Line_k6.Left = 3.918875!
        Me.Line_k6.LineWeight = 1.0!
        Me.Line_k6.Name = "Line_k6"
        Me.Line_k6.Top = 2.933299E-09!
        Me.Line_k6.Width = 0!
        Me.Line_k6.X1 = 3.918875!
        Me.Line_k6.X2 = 3.918875!
        Me.Line_k6.Y1 = 2.933299E-09!
        Me.Line_k6.Y2 = 0.356!
        'KashiJodan
        Me.KashiJodan.CanGrow = False
        Me.KashiJodan.Height = 0.157!
        Me.KashiJodan.Left = 3.564875!
        Me.KashiJodan.Name = "KashiJodan"
        Me.KashiJodan.Style = "font-size: 8.25pt; text-align: left"
        Me.KashiJodan.Text = "XXXXX"
        Me.KashiJodan.Top = 0.039!
        Me.KashiJodan.Width = 0.34625!
        'Line5
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.355!
        Me.Line5.Width = 6.988188!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 6.988188!
        Me.Line5.Y1 = 0.355!
        Me.Line5.Y2 = 0.355!
        'KariHojoCode2
        Me.KariHojoCode2.CanGrow = False
        Me.KariHojoCode2.Height = 0.1574803!
        Me.KariHojoCode2.Left = 0.723125!
        Me.KariHojoCode2.Name = "KariHojoCode2"
        Me.KariHojoCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.KariHojoCode2.Text = "XXXX"
        Me.KariHojoCode2.Top = 0.167!
        Me.KariHojoCode2.Width = 0.2755906!
        'KariKamokuCode2
        Me.KariKamokuCode2.CanGrow = False
        Me.KariKamokuCode2.Height = 0.1574803!
        Me.KariKamokuCode2.Left = 0.723125!
        Me.KariKamokuCode2.Name = "KariKamokuCode2"
        Me.KariKamokuCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.KariKamokuCode2.Text = "XXXX"
        Me.KariKamokuCode2.Top = 0.039!
        Me.KariKamokuCode2.Width = 0.2755906!
        'KariKamokuCode1
        Me.KariKamokuCode1.CanGrow = False
        Me.KariKamokuCode1.Height = 0.157!
        Me.KariKamokuCode1.Left = 0.723125!
        Me.KariKamokuCode1.Name = "KariKamokuCode1"
        Me.KariKamokuCode1.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.KariKamokuCode1.Text = "XXXX"
        Me.KariKamokuCode1.Top = 0.098!
        Me.KariKamokuCode1.Width = 0.2755906!
        'KashiHojoCode2
        Me.KashiHojoCode2.CanGrow = False
        Me.KashiHojoCode2.Height = 0.1574803!
        Me.KashiHojoCode2.Left = 2.319875!
        Me.KashiHojoCode2.Name = "KashiHojoCode2"
        Me.KashiHojoCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.KashiHojoCode2.Text = "XXXX"
        Me.KashiHojoCode2.Top = 0.167!
        Me.KashiHojoCode2.Width = 0.2755906!
        'KashiKamokuCode2
        Me.KashiKamokuCode2.CanGrow = False
        Me.KashiKamokuCode2.Height = 0.1574803!
        Me.KashiKamokuCode2.Left = 2.319875!
        Me.KashiKamokuCode2.Name = "KashiKamokuCode2"
        Me.KashiKamokuCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.KashiKamokuCode2.Text = "XXXX"
        Me.KashiKamokuCode2.Top = 0.039!
        Me.KashiKamokuCode2.Width = 0.2755906!
        'KashiHojoName2
        Me.KashiHojoName2.CanGrow = False
        Me.KashiHojoName2.Height = 0.157!
        Me.KashiHojoName2.Left = 2.564875!
        Me.KashiHojoName2.Name = "KashiHojoName2"
        Me.KashiHojoName2.Style = "font-size: 8.25pt; text-align: left"
        Me.KashiHojoName2.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KashiHojoName2.Top = 0.167!
        Me.KashiHojoName2.Width = 0.9606251!
        'KashiKamokuCode1
        Me.KashiKamokuCode1.CanGrow = False
        Me.KashiKamokuCode1.Height = 0.157!
        Me.KashiKamokuCode1.Left = 2.319875!
        Me.KashiKamokuCode1.Name = "KashiKamokuCode1"
        Me.KashiKamokuCode1.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.KashiKamokuCode1.Text = "XXXX"
        Me.KashiKamokuCode1.Top = 0.098!
        Me.KashiKamokuCode1.Width = 0.2755906!
        'Line_k4
        Me.Line_k4.AnchorBottom = True
        Me.Line_k4.Height = 0.356!
        Me.Line_k4.Left = 2.321875!
        Me.Line_k4.LineWeight = 1.0!
        Me.Line_k4.Name = "Line_k4"
        Me.Line_k4.Top = 0!
        Me.Line_k4.Width = 0!
        Me.Line_k4.X1 = 2.321875!
        Me.Line_k4.X2 = 2.321875!
        Me.Line_k4.Y1 = 0!
        Me.Line_k4.Y2 = 0.356!
        'Line_k5
        Me.Line_k5.AnchorBottom = True
        Me.Line_k5.Height = 0.356!
        Me.Line_k5.Left = 3.525875!
        Me.Line_k5.LineWeight = 1.0!
        Me.Line_k5.Name = "Line_k5"
        Me.Line_k5.Top = 2.933299E-09!
        Me.Line_k5.Width = 0!
        Me.Line_k5.X1 = 3.525875!
        Me.Line_k5.X2 = 3.525875!
        Me.Line_k5.Y1 = 2.933299E-09!
        Me.Line_k5.Y2 = 0.356!
        'PageHeader
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.lblHi2, Me.lblKariKubun, Me.TimeStampDateMiMi, Me.lblPage, Me.lblTitle1, Me.lblTitle2, Me.KomonsakiID, Me.KomonsakiName, Me.Line3, Me.Line4, Me.Page, Me.lblVersion_1_0_26, Me.Line21, Me.Line22, Me.Maisu, Me.lblMai, Me.lblNen1, Me.FromJigyoNendoGGG, Me.FromJigyoNendoMM, Me.FromJigyoNendoYY, Me.lblTsuki1, Me.lblHi1, Me.FromJigyoNendoDD, Me.lblJKara, Me.lblNen2, Me.ToJigyoNendoGGG, Me.ToJigyoNendoMM, Me.ToJigyoNendoYY, Me.lblTsuki2, Me.ToJigyoNendoDD, Me.lblUserMei, Me.lblJisshiNichiji, Me.TantoshaName, Me.TimeStampDateMM, Me.TimeStampDateDD, Me.TimeStampDateYYYY, Me.Slash1, Me.Slash2, Me.TimeStampDateHH, Me.Colon, Me.Line2, Me.Line1, Me.HLine1_h, Me.HLine2_h, Me.Line23, Me.Line24, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line25, Me.Line26, Me.lblDenpyouNo, Me.lblGappi, Me.lblKariKamoku, Me.lblKashiKubun, Me.lblKashiKamoku, Me.lblKingaku, Me.lblTekiyo, Me.Line27})
        Me.PageHeader.Height = 1.785417!
        Me.PageHeader.Name = "PageHeader"
        'Shape1
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
        Me.Shape1.Height = 0.376!
        Me.Shape1.Left = 0!
        Me.Shape1.LineColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Shape1.LineWeight = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 1.398!
        Me.Shape1.Width = 6.988!
        'lblHi2
        Me.lblHi2.Height = 0.1771653!
        Me.lblHi2.HyperLink = Nothing
        Me.lblHi2.Left = 6.354!
        Me.lblHi2.Name = "lblHi2"
        Me.lblHi2.Style = "font-size: 9.75pt"
        Me.lblHi2.Text = "日"
        Me.lblHi2.Top = 0.9268507!
        Me.lblHi2.Width = 0.1771653!
        'lblKariKubun
        Me.lblKariKubun.Height = 0.2755906!
        Me.lblKariKubun.HyperLink = Nothing
        Me.lblKariKubun.Left = 1.940875!
        Me.lblKariKubun.Name = "lblKariKubun"
        Me.lblKariKubun.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.lblKariKubun.Text = "消費税区分等"
        Me.lblKariKubun.Top = 1.437!
        Me.lblKariKubun.Width = 0.3740156!
        'TimeStampDateMiMi
        Me.TimeStampDateMiMi.CanGrow = False
        Me.TimeStampDateMiMi.Height = 0.1771653!
        Me.TimeStampDateMiMi.Left = 6.791339!
        Me.TimeStampDateMiMi.Name = "TimeStampDateMiMi"
        Me.TimeStampDateMiMi.OutputFormat = resources.GetString("TimeStampDateMiMi.OutputFormat")
        Me.TimeStampDateMiMi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateMiMi.Text = "XX"
        Me.TimeStampDateMiMi.Top = 1.114764!
        Me.TimeStampDateMiMi.Width = 0.1692913!
        'lblPage
        Me.lblPage.Height = 0.1771653!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 6.771654!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.9269687!
        Me.lblPage.Width = 0.1771653!
        'lblTitle1
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.813!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "消費税エラーチェックリスト"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 3.373622!
        'lblTitle2
        Me.lblTitle2.Height = 0.1968504!
        Me.lblTitle2.HyperLink = Nothing
        Me.lblTitle2.Left = 2.542!
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.lblTitle2.Text = "エラー仕訳："
        Me.lblTitle2.Top = 0.577!
        Me.lblTitle2.Width = 1.043307!
        'KomonsakiID
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 7.450583E-09!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 0.907284!
        Me.KomonsakiID.Width = 0.472441!
        'KomonsakiName
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.907284!
        Me.KomonsakiName.Width = 3.542077!
        'Line3
        Me.Line3.Height = 0.182086!
        Me.Line3.Left = 0.003937008!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.104922!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 0.003937008!
        Me.Line3.X2 = 0.003937008!
        Me.Line3.Y1 = 1.104922!
        Me.Line3.Y2 = 1.287008!
        'Line4
        Me.Line4.Height = 0.182086!
        Me.Line4.Left = 6.988194!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.104922!
        Me.Line4.Width = 0!
        Me.Line4.X1 = 6.988194!
        Me.Line4.X2 = 6.988194!
        Me.Line4.Y1 = 1.104922!
        Me.Line4.Y2 = 1.287008!
        'Page
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1771653!
        Me.Page.Left = 6.555118!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: center; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.9269687!
        Me.Page.Width = 0.2362205!
        'lblVersion_1_0_26
        Me.lblVersion_1_0_26.Height = 0.2!
        Me.lblVersion_1_0_26.HyperLink = Nothing
        Me.lblVersion_1_0_26.Left = 0!
        Me.lblVersion_1_0_26.Name = "lblVersion_1_0_26"
        Me.lblVersion_1_0_26.Style = ""
        Me.lblVersion_1_0_26.Text = "Label"
        Me.lblVersion_1_0_26.Top = 0!
        Me.lblVersion_1_0_26.Visible = False
        Me.lblVersion_1_0_26.Width = 0.2!
        'Line21
        Me.Line21.Height = 0!
        Me.Line21.Left = 1.813189!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0.4918504!
        Me.Line21.Width = 3.373622!
        Me.Line21.X1 = 1.813189!
        Me.Line21.X2 = 5.186811!
        Me.Line21.Y1 = 0.4918504!
        Me.Line21.Y2 = 0.4918504!
        'Line22
        Me.Line22.Height = 0!
        Me.Line22.Left = 1.813!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0.52!
        Me.Line22.Width = 3.373622!
        Me.Line22.X1 = 1.813!
        Me.Line22.X2 = 5.186622!
        Me.Line22.Y1 = 0.52!
        Me.Line22.Y2 = 0.52!
        'Maisu
        Me.Maisu.CanGrow = False
        Me.Maisu.Height = 0.197!
        Me.Maisu.Left = 3.584!
        Me.Maisu.Name = "Maisu"
        Me.Maisu.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: right; ddo-char-set: 1"
        Me.Maisu.Text = "XXXXXX"
        Me.Maisu.Top = 0.577!
        Me.Maisu.Width = 0.577!
        'lblMai
        Me.lblMai.Height = 0.1968504!
        Me.lblMai.HyperLink = Nothing
        Me.lblMai.Left = 4.18!
        Me.lblMai.Name = "lblMai"
        Me.lblMai.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.lblMai.Text = "枚"
        Me.lblMai.Top = 0.577!
        Me.lblMai.Width = 0.1968504!
        'lblNen1
        Me.lblNen1.Height = 0.1771653!
        Me.lblNen1.HyperLink = Nothing
        Me.lblNen1.Left = 4.552916!
        Me.lblNen1.Name = "lblNen1"
        Me.lblNen1.Style = "font-size: 9.75pt"
        Me.lblNen1.Text = "年"
        Me.lblNen1.Top = 0.9269687!
        Me.lblNen1.Width = 0.1771653!
        'FromJigyoNendoGGG
        Me.FromJigyoNendoGGG.CanGrow = False
        Me.FromJigyoNendoGGG.Height = 0.1771653!
        Me.FromJigyoNendoGGG.Left = 4.137878!
        Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
        Me.FromJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.FromJigyoNendoGGG.Text = "平成"
        Me.FromJigyoNendoGGG.Top = 0.9269687!
        Me.FromJigyoNendoGGG.Width = 0.3149606!
        'FromJigyoNendoMM
        Me.FromJigyoNendoMM.CanGrow = False
        Me.FromJigyoNendoMM.Height = 0.1771653!
        Me.FromJigyoNendoMM.Left = 4.691537!
        Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
        Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoMM.Text = "XX"
        Me.FromJigyoNendoMM.Top = 0.9269687!
        Me.FromJigyoNendoMM.Width = 0.1771653!
        'FromJigyoNendoYY
        Me.FromJigyoNendoYY.CanGrow = False
        Me.FromJigyoNendoYY.Height = 0.1771653!
        Me.FromJigyoNendoYY.Left = 4.414295!
        Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
        Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoYY.Text = "XX"
        Me.FromJigyoNendoYY.Top = 0.9269687!
        Me.FromJigyoNendoYY.Width = 0.1771653!
        'lblTsuki1
        Me.lblTsuki1.Height = 0.1771653!
        Me.lblTsuki1.HyperLink = Nothing
        Me.lblTsuki1.Left = 4.830157!
        Me.lblTsuki1.Name = "lblTsuki1"
        Me.lblTsuki1.Style = "font-size: 9.75pt"
        Me.lblTsuki1.Text = "月"
        Me.lblTsuki1.Top = 0.9269687!
        Me.lblTsuki1.Width = 0.1771653!
        'lblHi1
        Me.lblHi1.Height = 0.1771653!
        Me.lblHi1.HyperLink = Nothing
        Me.lblHi1.Left = 5.107399!
        Me.lblHi1.Name = "lblHi1"
        Me.lblHi1.Style = "font-size: 9.75pt"
        Me.lblHi1.Text = "日"
        Me.lblHi1.Top = 0.9269687!
        Me.lblHi1.Width = 0.1771653!
        'FromJigyoNendoDD
        Me.FromJigyoNendoDD.CanGrow = False
        Me.FromJigyoNendoDD.Height = 0.1771653!
        Me.FromJigyoNendoDD.Left = 4.968779!
        Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
        Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoDD.Text = "XX"
        Me.FromJigyoNendoDD.Top = 0.9269687!
        Me.FromJigyoNendoDD.Width = 0.1771653!
        'lblJKara
        Me.lblJKara.Height = 0.1771653!
        Me.lblJKara.HyperLink = Nothing
        Me.lblJKara.Left = 5.24602!
        Me.lblJKara.Name = "lblJKara"
        Me.lblJKara.Style = "font-size: 9.75pt"
        Me.lblJKara.Text = "～"
        Me.lblJKara.Top = 0.9269687!
        Me.lblJKara.Width = 0.1771653!
        'lblNen2
        Me.lblNen2.Height = 0.1771653!
        Me.lblNen2.HyperLink = Nothing
        Me.lblNen2.Left = 5.799678!
        Me.lblNen2.Name = "lblNen2"
        Me.lblNen2.Style = "font-size: 9.75pt"
        Me.lblNen2.Text = "年"
        Me.lblNen2.Top = 0.9269687!
        Me.lblNen2.Width = 0.1771653!
        'ToJigyoNendoGGG
        Me.ToJigyoNendoGGG.CanGrow = False
        Me.ToJigyoNendoGGG.Height = 0.1771653!
        Me.ToJigyoNendoGGG.Left = 5.384641!
        Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
        Me.ToJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.ToJigyoNendoGGG.Text = "平成"
        Me.ToJigyoNendoGGG.Top = 0.9269687!
        Me.ToJigyoNendoGGG.Width = 0.3149606!
        'ToJigyoNendoMM
        Me.ToJigyoNendoMM.CanGrow = False
        Me.ToJigyoNendoMM.Height = 0.1771653!
        Me.ToJigyoNendoMM.Left = 5.938299!
        Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
        Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoMM.Text = "XX"
        Me.ToJigyoNendoMM.Top = 0.9269687!
        Me.ToJigyoNendoMM.Width = 0.1771653!
        'ToJigyoNendoYY
        Me.ToJigyoNendoYY.CanGrow = False
        Me.ToJigyoNendoYY.Height = 0.1771653!
        Me.ToJigyoNendoYY.Left = 5.661057!
        Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
        Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoYY.Text = "XX"
        Me.ToJigyoNendoYY.Top = 0.9269687!
        Me.ToJigyoNendoYY.Width = 0.1771653!
        'lblTsuki2
        Me.lblTsuki2.Height = 0.1771653!
        Me.lblTsuki2.HyperLink = Nothing
        Me.lblTsuki2.Left = 6.076919!
        Me.lblTsuki2.Name = "lblTsuki2"
        Me.lblTsuki2.Style = "font-size: 9.75pt"
        Me.lblTsuki2.Text = "月"
        Me.lblTsuki2.Top = 0.9269687!
        Me.lblTsuki2.Width = 0.1771653!
        'ToJigyoNendoDD
        Me.ToJigyoNendoDD.CanGrow = False
        Me.ToJigyoNendoDD.Height = 0.1771653!
        Me.ToJigyoNendoDD.Left = 6.215538!
        Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
        Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoDD.Text = "XX"
        Me.ToJigyoNendoDD.Top = 0.9269687!
        Me.ToJigyoNendoDD.Width = 0.1771653!
        'lblUserMei
        Me.lblUserMei.Height = 0.1771653!
        Me.lblUserMei.HyperLink = Nothing
        Me.lblUserMei.Left = 0.05511811!
        Me.lblUserMei.Name = "lblUserMei"
        Me.lblUserMei.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblUserMei.Text = "ユーザ名"
        Me.lblUserMei.Top = 1.114961!
        Me.lblUserMei.Width = 0.6323818!
        'lblJisshiNichiji
        Me.lblJisshiNichiji.Height = 0.1771653!
        Me.lblJisshiNichiji.HyperLink = Nothing
        Me.lblJisshiNichiji.Left = 5.234684!
        Me.lblJisshiNichiji.Name = "lblJisshiNichiji"
        Me.lblJisshiNichiji.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblJisshiNichiji.Text = "実施日時"
        Me.lblJisshiNichiji.Top = 1.114764!
        Me.lblJisshiNichiji.Width = 0.6011318!
        'TantoshaName
        Me.TantoshaName.CanGrow = False
        Me.TantoshaName.Height = 0.1771653!
        Me.TantoshaName.Left = 0.6692914!
        Me.TantoshaName.Name = "TantoshaName"
        Me.TantoshaName.Style = "font-size: 9.75pt; text-align: left"
        Me.TantoshaName.Text = "ＸＸＸＸＸＸＸＸＸ０ＸＸＸＸ５"
        Me.TantoshaName.Top = 1.114961!
        Me.TantoshaName.Width = 2.145054!
        'TimeStampDateMM
        Me.TimeStampDateMM.CanGrow = False
        Me.TimeStampDateMM.Height = 0.1771653!
        Me.TimeStampDateMM.Left = 6.181104!
        Me.TimeStampDateMM.Name = "TimeStampDateMM"
        Me.TimeStampDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateMM.Text = "XX"
        Me.TimeStampDateMM.Top = 1.114764!
        Me.TimeStampDateMM.Width = 0.1673228!
        'TimeStampDateDD
        Me.TimeStampDateDD.CanGrow = False
        Me.TimeStampDateDD.Height = 0.1771653!
        Me.TimeStampDateDD.Left = 6.377954!
        Me.TimeStampDateDD.Name = "TimeStampDateDD"
        Me.TimeStampDateDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateDD.Text = "XX"
        Me.TimeStampDateDD.Top = 1.114764!
        Me.TimeStampDateDD.Width = 0.1692913!
        'TimeStampDateYYYY
        Me.TimeStampDateYYYY.CanGrow = False
        Me.TimeStampDateYYYY.Height = 0.1771653!
        Me.TimeStampDateYYYY.Left = 5.805364!
        Me.TimeStampDateYYYY.Name = "TimeStampDateYYYY"
        Me.TimeStampDateYYYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateYYYY.Text = "XXXX"
        Me.TimeStampDateYYYY.Top = 1.114764!
        Me.TimeStampDateYYYY.Width = 0.3304626!
        'Slash1
        Me.Slash1.CanGrow = False
        Me.Slash1.Height = 0.1771653!
        Me.Slash1.Left = 6.117126!
        Me.Slash1.Name = "Slash1"
        Me.Slash1.Style = "font-size: 9.75pt; text-align: center"
        Me.Slash1.Text = "/"
        Me.Slash1.Top = 1.114764!
        Me.Slash1.Width = 0.09842521!
        'Slash2
        Me.Slash2.CanGrow = False
        Me.Slash2.Height = 0.1771653!
        Me.Slash2.Left = 6.323817!
        Me.Slash2.Name = "Slash2"
        Me.Slash2.Style = "font-size: 9.75pt; text-align: center"
        Me.Slash2.Text = "/"
        Me.Slash2.Top = 1.114764!
        Me.Slash2.Width = 0.09842521!
        'TimeStampDateHH
        Me.TimeStampDateHH.CanGrow = False
        Me.TimeStampDateHH.Height = 0.1771653!
        Me.TimeStampDateHH.Left = 6.589569!
        Me.TimeStampDateHH.Name = "TimeStampDateHH"
        Me.TimeStampDateHH.OutputFormat = resources.GetString("TimeStampDateHH.OutputFormat")
        Me.TimeStampDateHH.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TimeStampDateHH.Text = "XX"
        Me.TimeStampDateHH.Top = 1.114764!
        Me.TimeStampDateHH.Width = 0.1692913!
        'Colon
        Me.Colon.CanGrow = False
        Me.Colon.Height = 0.1771653!
        Me.Colon.Left = 6.736!
        Me.Colon.Name = "Colon"
        Me.Colon.Style = "font-size: 9.75pt; text-align: center"
        Me.Colon.Text = ":"
        Me.Colon.Top = 1.115!
        Me.Colon.Width = 0.09842521!
        'Line2
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.003937008!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.29193!
        Me.Line2.Width = 6.988188!
        Me.Line2.X1 = 0.003937008!
        Me.Line2.X2 = 6.992125!
        Me.Line2.Y1 = 1.29193!
        Me.Line2.Y2 = 1.29193!
        'Line1
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.003937008!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.104133!
        Me.Line1.Width = 6.988188!
        Me.Line1.X1 = 0.003937008!
        Me.Line1.X2 = 6.992125!
        Me.Line1.Y1 = 1.104133!
        Me.Line1.Y2 = 1.104133!
        'HLine1_h
        Me.HLine1_h.Height = 0!
        Me.HLine1_h.Left = 0!
        Me.HLine1_h.LineWeight = 2.0!
        Me.HLine1_h.Name = "HLine1_h"
        Me.HLine1_h.Top = 1.397637!
        Me.HLine1_h.Width = 6.988188!
        Me.HLine1_h.X1 = 0!
        Me.HLine1_h.X2 = 6.988188!
        Me.HLine1_h.Y1 = 1.397637!
        Me.HLine1_h.Y2 = 1.397637!
        'HLine2_h
        Me.HLine2_h.Height = 0!
        Me.HLine2_h.Left = 0!
        Me.HLine2_h.LineWeight = 2.0!
        Me.HLine2_h.Name = "HLine2_h"
        Me.HLine2_h.Top = 1.78!
        Me.HLine2_h.Width = 6.988188!
        Me.HLine2_h.X1 = 0!
        Me.HLine2_h.X2 = 6.988188!
        Me.HLine2_h.Y1 = 1.78!
        Me.HLine2_h.Y2 = 1.78!
        'Line23
        Me.Line23.AnchorBottom = True
        Me.Line23.Height = 0.3779531!
        Me.Line23.Left = 0.003937006!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.397638!
        Me.Line23.Width = 0!
        Me.Line23.X1 = 0.003937006!
        Me.Line23.X2 = 0.003937006!
        Me.Line23.Y1 = 1.397638!
        Me.Line23.Y2 = 1.775591!
        'Line24
        Me.Line24.AnchorBottom = True
        Me.Line24.Height = 0.3779531!
        Me.Line24.Left = 6.988194!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 1.397638!
        Me.Line24.Width = 0!
        Me.Line24.X1 = 6.988194!
        Me.Line24.X2 = 6.988194!
        Me.Line24.Y1 = 1.397638!
        Me.Line24.Y2 = 1.775591!
        'Line17
        Me.Line17.AnchorBottom = True
        Me.Line17.Height = 0.376!
        Me.Line17.Left = 3.525875!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 1.398!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 3.525875!
        Me.Line17.X2 = 3.525875!
        Me.Line17.Y1 = 1.398!
        Me.Line17.Y2 = 1.774!
        'Line18
        Me.Line18.AnchorBottom = True
        Me.Line18.Height = 0.376!
        Me.Line18.Left = 4.768331!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 1.397638!
        Me.Line18.Width = 0!
        Me.Line18.X1 = 4.768331!
        Me.Line18.X2 = 4.768331!
        Me.Line18.Y1 = 1.397638!
        Me.Line18.Y2 = 1.773638!
        'Line19
        Me.Line19.AnchorBottom = True
        Me.Line19.Height = 0.376!
        Me.Line19.Left = 0.395875!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 1.398!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 0.395875!
        Me.Line19.X2 = 0.395875!
        Me.Line19.Y1 = 1.398!
        Me.Line19.Y2 = 1.774!
        'Line20
        Me.Line20.AnchorBottom = True
        Me.Line20.Height = 0.376!
        Me.Line20.Left = 0.7250257!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 1.397638!
        Me.Line20.Width = 0!
        Me.Line20.X1 = 0.7250257!
        Me.Line20.X2 = 0.7250257!
        Me.Line20.Y1 = 1.397638!
        Me.Line20.Y2 = 1.773638!
        'Line25
        Me.Line25.AnchorBottom = True
        Me.Line25.Height = 0.376!
        Me.Line25.Left = 1.928875!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 1.398!
        Me.Line25.Width = 0!
        Me.Line25.X1 = 1.928875!
        Me.Line25.X2 = 1.928875!
        Me.Line25.Y1 = 1.398!
        Me.Line25.Y2 = 1.774!
        'Line26
        Me.Line26.AnchorBottom = True
        Me.Line26.Height = 0.376!
        Me.Line26.Left = 2.321875!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 1.398!
        Me.Line26.Width = 0!
        Me.Line26.X1 = 2.321875!
        Me.Line26.X2 = 2.321875!
        Me.Line26.Y1 = 1.398!
        Me.Line26.Y2 = 1.774!
        'lblDenpyouNo
        Me.lblDenpyouNo.Height = 0.326!
        Me.lblDenpyouNo.HyperLink = Nothing
        Me.lblDenpyouNo.Left = 0.07!
        Me.lblDenpyouNo.Name = "lblDenpyouNo"
        Me.lblDenpyouNo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblDenpyouNo.Text = "伝票No."
        Me.lblDenpyouNo.Top = 1.424!
        Me.lblDenpyouNo.Width = 0.297!
        'lblGappi
        Me.lblGappi.Height = 0.1771653!
        Me.lblGappi.HyperLink = Nothing
        Me.lblGappi.Left = 0.436875!
        Me.lblGappi.Name = "lblGappi"
        Me.lblGappi.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblGappi.Text = "月日"
        Me.lblGappi.Top = 1.486!
        Me.lblGappi.Width = 0.2805117!
        'lblKariKamoku
        Me.lblKariKamoku.Height = 0.1771653!
        Me.lblKariKamoku.HyperLink = Nothing
        Me.lblKariKamoku.Left = 0.8429444!
        Me.lblKariKamoku.Name = "lblKariKamoku"
        Me.lblKariKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblKariKamoku.Text = "借　方　科　目"
        Me.lblKariKamoku.Top = 1.48622!
        Me.lblKariKamoku.Width = 0.9680118!
        'lblKashiKubun
        Me.lblKashiKubun.Height = 0.2755906!
        Me.lblKashiKubun.HyperLink = Nothing
        Me.lblKashiKubun.Left = 3.539875!
        Me.lblKashiKubun.Name = "lblKashiKubun"
        Me.lblKashiKubun.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.lblKashiKubun.Text = "消費税区分等"
        Me.lblKashiKubun.Top = 1.437!
        Me.lblKashiKubun.Width = 0.3740156!
        'lblKashiKamoku
        Me.lblKashiKamoku.Height = 0.1771653!
        Me.lblKashiKamoku.HyperLink = Nothing
        Me.lblKashiKamoku.Left = 2.439869!
        Me.lblKashiKamoku.Name = "lblKashiKamoku"
        Me.lblKashiKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblKashiKamoku.Text = "貸　方　科　目"
        Me.lblKashiKamoku.Top = 1.486!
        Me.lblKashiKamoku.Width = 0.9680118!
        'lblKingaku
        Me.lblKingaku.Height = 0.1771653!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 4.048327!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblKingaku.Text = "金　  額"
        Me.lblKingaku.Top = 1.48622!
        Me.lblKingaku.Width = 0.5905511!
        'lblTekiyo
        Me.lblTekiyo.Height = 0.1771653!
        Me.lblTekiyo.HyperLink = Nothing
        Me.lblTekiyo.Left = 5.425506!
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblTekiyo.Text = "摘　       要"
        Me.lblTekiyo.Top = 1.48622!
        Me.lblTekiyo.Width = 0.9055118!
        'Line27
        Me.Line27.AnchorBottom = True
        Me.Line27.Height = 0.376!
        Me.Line27.Left = 3.918875!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 1.398!
        Me.Line27.Width = 0!
        Me.Line27.X1 = 3.918875!
        Me.Line27.X2 = 3.918875!
        Me.Line27.Y1 = 1.398!
        Me.Line27.Y2 = 1.774!
        'PageFooter
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        'GroupHeader1
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblKakko1, Me.SearchPatternName, Me.lblKakko2, Me.HLine3_h, Me.Line6, Me.Line7})
        Me.GroupHeader1.Height = 0.1798611!
        Me.GroupHeader1.Name = "GroupHeader1"
        'lblKakko1
        Me.lblKakko1.Height = 0.1771653!
        Me.lblKakko1.HyperLink = Nothing
        Me.lblKakko1.Left = 0!
        Me.lblKakko1.Name = "lblKakko1"
        Me.lblKakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKakko1.Text = "≪"
        Me.lblKakko1.Top = 4.656613E-10!
        Me.lblKakko1.Width = 0.1771653!
        'SearchPatternName
        Me.SearchPatternName.CanGrow = False
        Me.SearchPatternName.Height = 0.1771653!
        Me.SearchPatternName.Left = 0.1377943!
        Me.SearchPatternName.Name = "SearchPatternName"
        Me.SearchPatternName.Style = "font-size: 9.75pt; text-align: left"
        Me.SearchPatternName.Text = "検索パターン名称ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.SearchPatternName.Top = 4.656613E-10!
        Me.SearchPatternName.Width = 2.767472!
        'lblKakko2
        Me.lblKakko2.Height = 0.1771653!
        Me.lblKakko2.HyperLink = Nothing
        Me.lblKakko2.Left = 2.834645!
        Me.lblKakko2.Name = "lblKakko2"
        Me.lblKakko2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKakko2.Text = "≫"
        Me.lblKakko2.Top = 0!
        Me.lblKakko2.Width = 0.1771653!
        'HLine3_h
        Me.HLine3_h.Height = 0!
        Me.HLine3_h.Left = 0!
        Me.HLine3_h.LineWeight = 1.0!
        Me.HLine3_h.Name = "HLine3_h"
        Me.HLine3_h.Top = 0.175!
        Me.HLine3_h.Width = 6.988188!
        Me.HLine3_h.X1 = 0!
        Me.HLine3_h.X2 = 6.988188!
        Me.HLine3_h.Y1 = 0.175!
        Me.HLine3_h.Y2 = 0.175!
        'Line6
        Me.Line6.AnchorBottom = True
        Me.Line6.Height = 0.18!
        Me.Line6.Left = 0.003937006!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 0.003937006!
        Me.Line6.X2 = 0.003937006!
        Me.Line6.Y1 = 0!
        Me.Line6.Y2 = 0.18!
        'Line7
        Me.Line7.AnchorBottom = True
        Me.Line7.Height = 0.18!
        Me.Line7.Left = 6.988194!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 6.988194!
        Me.Line7.X2 = 6.988194!
        Me.Line7.Y1 = 0!
        Me.Line7.Y2 = 0.18!
        'GroupFooter1
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        'ZaiKcShohizeiErrorListOutputEdit
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7215278!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; text-align: center; vertical-align: middle", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGaito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariHojoCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateMiMi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTsuki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJKara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTsuki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUserMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJisshiNichiji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TantoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateYYYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slash1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slash2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStampDateHH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Colon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyouNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGappi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
