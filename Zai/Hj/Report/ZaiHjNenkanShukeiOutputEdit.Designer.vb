Partial Public Class ZaiHjNenkanShukeiOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiHjNenkanShukeiOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.HibetsuGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGaku1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Day = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.HasseiGaku8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line14_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNichi_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Shape1_b1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.SoGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiGokei8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line51_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line52_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line53_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line55_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line60_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line61_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line62_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line63_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line64_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblTotal_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line54_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line33_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Title_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTsuki_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNanameLine_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHi_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl1Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl1M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl2Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl2M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl3Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl3M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Nen4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl4Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl4M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl5Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl5M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblGoukei_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVersion_1_0_21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl10M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl11M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl12M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl9M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl8M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl7M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl6M_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsuki6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Nen6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl6Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl7Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl8Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl9Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl10Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl11Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl12Y_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line39_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Nen1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoNen2111_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTsuki2111_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoHi2111_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNendo2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNen1111_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTsuki1111_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoHi1111_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNendo1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJigyoNen3111_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TeishutsuGengo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TeishutsuNen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblJigyoTsuki311_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TeishutsuTsuki = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKonki_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKagetsu_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tsukisu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKessan_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTanni_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Era1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.HibetsuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Day, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNichi_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiGokei8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotal_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTsuki_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNanameLine_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHi_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl5Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl5M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoukei_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl10M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl11M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl12M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl9M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6M_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl9Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl10Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl11Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl12Y_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen2111_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTsuki2111_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoHi2111_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNendo2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen1111_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTsuki1111_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoHi1111_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNendo1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoNen3111_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyoTsuki311_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeishutsuTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKonki_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKagetsu_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTanni_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.HibetsuGokei, Me.HasseiGaku12, Me.HasseiGaku11, Me.HasseiGaku10, Me.HasseiGaku9, Me.HasseiGaku7, Me.HasseiGaku6, Me.HasseiGaku5, Me.HasseiGaku4, Me.HasseiGaku3, Me.HasseiGaku2, Me.HasseiGaku1, Me.Day, Me.Line10_c1, Me.HasseiGaku8, Me.Line14_c1, Me.Line15_c1, Me.Line16_c1, Me.Line17_c1, Me.Line18_c1, Me.Line20_c1, Me.Line21_c1, Me.Line23_c1, Me.Line24_c1, Me.Line25_c1, Me.Line26_c1, Me.Line27_c1, Me.Line28_c1, Me.Line29_c1, Me.Line32_c1, Me.lblNichi_c1})
        Me.Detail.Height = 0.2798611!
        Me.Detail.Name = "Detail"
        '
        'HibetsuGokei
        '
        Me.HibetsuGokei.Height = 0.197!
        Me.HibetsuGokei.Left = 13.988!
        Me.HibetsuGokei.Name = "HibetsuGokei"
        Me.HibetsuGokei.OutputFormat = resources.GetString("HibetsuGokei.OutputFormat")
        Me.HibetsuGokei.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HibetsuGokei.Text = "△9,999,999,999,999"
        Me.HibetsuGokei.Top = 0.04!
        Me.HibetsuGokei.Width = 1.321!
        '
        'HasseiGaku12
        '
        Me.HasseiGaku12.CanGrow = False
        Me.HasseiGaku12.Height = 0.197!
        Me.HasseiGaku12.Left = 12.885!
        Me.HasseiGaku12.Name = "HasseiGaku12"
        Me.HasseiGaku12.OutputFormat = resources.GetString("HasseiGaku12.OutputFormat")
        Me.HasseiGaku12.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku12.Text = "△99,999,999,999"
        Me.HasseiGaku12.Top = 0.04!
        Me.HasseiGaku12.Width = 1.113!
        '
        'HasseiGaku11
        '
        Me.HasseiGaku11.CanGrow = False
        Me.HasseiGaku11.Height = 0.197!
        Me.HasseiGaku11.Left = 11.752!
        Me.HasseiGaku11.Name = "HasseiGaku11"
        Me.HasseiGaku11.OutputFormat = resources.GetString("HasseiGaku11.OutputFormat")
        Me.HasseiGaku11.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku11.Text = "△99,999,999,999"
        Me.HasseiGaku11.Top = 0.04!
        Me.HasseiGaku11.Width = 1.113!
        '
        'HasseiGaku10
        '
        Me.HasseiGaku10.CanGrow = False
        Me.HasseiGaku10.Height = 0.197!
        Me.HasseiGaku10.Left = 10.619!
        Me.HasseiGaku10.Name = "HasseiGaku10"
        Me.HasseiGaku10.OutputFormat = resources.GetString("HasseiGaku10.OutputFormat")
        Me.HasseiGaku10.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku10.Text = "△99,999,999,999"
        Me.HasseiGaku10.Top = 0.04!
        Me.HasseiGaku10.Width = 1.113!
        '
        'HasseiGaku9
        '
        Me.HasseiGaku9.CanGrow = False
        Me.HasseiGaku9.Height = 0.197!
        Me.HasseiGaku9.Left = 9.486!
        Me.HasseiGaku9.Name = "HasseiGaku9"
        Me.HasseiGaku9.OutputFormat = resources.GetString("HasseiGaku9.OutputFormat")
        Me.HasseiGaku9.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku9.Text = "△99,999,999,999"
        Me.HasseiGaku9.Top = 0.04!
        Me.HasseiGaku9.Width = 1.113!
        '
        'HasseiGaku7
        '
        Me.HasseiGaku7.CanGrow = False
        Me.HasseiGaku7.Height = 0.197!
        Me.HasseiGaku7.Left = 7.22!
        Me.HasseiGaku7.Name = "HasseiGaku7"
        Me.HasseiGaku7.OutputFormat = resources.GetString("HasseiGaku7.OutputFormat")
        Me.HasseiGaku7.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku7.Text = "△99,999,999,999"
        Me.HasseiGaku7.Top = 0.04!
        Me.HasseiGaku7.Width = 1.113!
        '
        'HasseiGaku6
        '
        Me.HasseiGaku6.CanGrow = False
        Me.HasseiGaku6.Height = 0.197!
        Me.HasseiGaku6.Left = 6.087!
        Me.HasseiGaku6.Name = "HasseiGaku6"
        Me.HasseiGaku6.OutputFormat = resources.GetString("HasseiGaku6.OutputFormat")
        Me.HasseiGaku6.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku6.Text = "△99,999,999,999"
        Me.HasseiGaku6.Top = 0.04!
        Me.HasseiGaku6.Width = 1.113!
        '
        'HasseiGaku5
        '
        Me.HasseiGaku5.CanGrow = False
        Me.HasseiGaku5.Height = 0.197!
        Me.HasseiGaku5.Left = 4.954!
        Me.HasseiGaku5.Name = "HasseiGaku5"
        Me.HasseiGaku5.OutputFormat = resources.GetString("HasseiGaku5.OutputFormat")
        Me.HasseiGaku5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku5.Text = "△99,999,999,999"
        Me.HasseiGaku5.Top = 0.04!
        Me.HasseiGaku5.Width = 1.113!
        '
        'HasseiGaku4
        '
        Me.HasseiGaku4.CanGrow = False
        Me.HasseiGaku4.Height = 0.197!
        Me.HasseiGaku4.Left = 3.821!
        Me.HasseiGaku4.Name = "HasseiGaku4"
        Me.HasseiGaku4.OutputFormat = resources.GetString("HasseiGaku4.OutputFormat")
        Me.HasseiGaku4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku4.Text = "△99,999,999,999"
        Me.HasseiGaku4.Top = 0.04!
        Me.HasseiGaku4.Width = 1.113!
        '
        'HasseiGaku3
        '
        Me.HasseiGaku3.CanGrow = False
        Me.HasseiGaku3.Height = 0.197!
        Me.HasseiGaku3.Left = 2.688!
        Me.HasseiGaku3.Name = "HasseiGaku3"
        Me.HasseiGaku3.OutputFormat = resources.GetString("HasseiGaku3.OutputFormat")
        Me.HasseiGaku3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku3.Text = "△99,999,999,999"
        Me.HasseiGaku3.Top = 0.04!
        Me.HasseiGaku3.Width = 1.113!
        '
        'HasseiGaku2
        '
        Me.HasseiGaku2.CanGrow = False
        Me.HasseiGaku2.Height = 0.197!
        Me.HasseiGaku2.Left = 1.555!
        Me.HasseiGaku2.Name = "HasseiGaku2"
        Me.HasseiGaku2.OutputFormat = resources.GetString("HasseiGaku2.OutputFormat")
        Me.HasseiGaku2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku2.Text = "△99,999,999,999"
        Me.HasseiGaku2.Top = 0.04!
        Me.HasseiGaku2.Width = 1.113!
        '
        'HasseiGaku1
        '
        Me.HasseiGaku1.CanGrow = False
        Me.HasseiGaku1.Height = 0.197!
        Me.HasseiGaku1.Left = 0.422!
        Me.HasseiGaku1.Name = "HasseiGaku1"
        Me.HasseiGaku1.OutputFormat = resources.GetString("HasseiGaku1.OutputFormat")
        Me.HasseiGaku1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku1.Text = "△99,999,999,999"
        Me.HasseiGaku1.Top = 0.04!
        Me.HasseiGaku1.Width = 1.113!
        '
        'Day
        '
        Me.Day.CanGrow = False
        Me.Day.Height = 0.1968504!
        Me.Day.Left = 0.03!
        Me.Day.Name = "Day"
        Me.Day.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Day.Text = "XX"
        Me.Day.Top = 0.04!
        Me.Day.Width = 0.1968504!
        '
        'Line10_c1
        '
        Me.Line10_c1.Height = 0!
        Me.Line10_c1.Left = 0.009!
        Me.Line10_c1.LineWeight = 1.0!
        Me.Line10_c1.Name = "Line10_c1"
        Me.Line10_c1.Top = 0.275!
        Me.Line10_c1.Width = 15.32!
        Me.Line10_c1.X1 = 0.009!
        Me.Line10_c1.X2 = 15.329!
        Me.Line10_c1.Y1 = 0.275!
        Me.Line10_c1.Y2 = 0.275!
        '
        'HasseiGaku8
        '
        Me.HasseiGaku8.CanGrow = False
        Me.HasseiGaku8.Height = 0.197!
        Me.HasseiGaku8.Left = 8.353001!
        Me.HasseiGaku8.Name = "HasseiGaku8"
        Me.HasseiGaku8.OutputFormat = resources.GetString("HasseiGaku8.OutputFormat")
        Me.HasseiGaku8.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGaku8.Text = "△99,999,999,999"
        Me.HasseiGaku8.Top = 0.04!
        Me.HasseiGaku8.Width = 1.113!
        '
        'Line14_c1
        '
        Me.Line14_c1.AnchorBottom = True
        Me.Line14_c1.Height = 0.272!
        Me.Line14_c1.Left = 3.811!
        Me.Line14_c1.LineWeight = 2.0!
        Me.Line14_c1.Name = "Line14_c1"
        Me.Line14_c1.Top = 0.0!
        Me.Line14_c1.Width = 0.0!
        Me.Line14_c1.X1 = 3.811!
        Me.Line14_c1.X2 = 3.811!
        Me.Line14_c1.Y1 = 0.0!
        Me.Line14_c1.Y2 = 0.272!
        '
        'Line15_c1
        '
        Me.Line15_c1.AnchorBottom = True
        Me.Line15_c1.Height = 0.272!
        Me.Line15_c1.Left = 4.944!
        Me.Line15_c1.LineWeight = 2.0!
        Me.Line15_c1.Name = "Line15_c1"
        Me.Line15_c1.Top = 0.0!
        Me.Line15_c1.Width = 0.0!
        Me.Line15_c1.X1 = 4.944!
        Me.Line15_c1.X2 = 4.944!
        Me.Line15_c1.Y1 = 0.0!
        Me.Line15_c1.Y2 = 0.272!
        '
        'Line16_c1
        '
        Me.Line16_c1.AnchorBottom = True
        Me.Line16_c1.Height = 0.272!
        Me.Line16_c1.Left = 2.678!
        Me.Line16_c1.LineWeight = 2.0!
        Me.Line16_c1.Name = "Line16_c1"
        Me.Line16_c1.Top = 0.0!
        Me.Line16_c1.Width = 0.0!
        Me.Line16_c1.X1 = 2.678!
        Me.Line16_c1.X2 = 2.678!
        Me.Line16_c1.Y1 = 0.0!
        Me.Line16_c1.Y2 = 0.272!
        '
        'Line17_c1
        '
        Me.Line17_c1.AnchorBottom = True
        Me.Line17_c1.Height = 0.272!
        Me.Line17_c1.Left = 0.412!
        Me.Line17_c1.LineWeight = 2.0!
        Me.Line17_c1.Name = "Line17_c1"
        Me.Line17_c1.Top = 0.0!
        Me.Line17_c1.Width = 0.0!
        Me.Line17_c1.X1 = 0.412!
        Me.Line17_c1.X2 = 0.412!
        Me.Line17_c1.Y1 = 0.0!
        Me.Line17_c1.Y2 = 0.272!
        '
        'Line18_c1
        '
        Me.Line18_c1.AnchorBottom = True
        Me.Line18_c1.Height = 0.272!
        Me.Line18_c1.Left = 1.545!
        Me.Line18_c1.LineWeight = 2.0!
        Me.Line18_c1.Name = "Line18_c1"
        Me.Line18_c1.Top = 0.0!
        Me.Line18_c1.Width = 0.0!
        Me.Line18_c1.X1 = 1.545!
        Me.Line18_c1.X2 = 1.545!
        Me.Line18_c1.Y1 = 0.0!
        Me.Line18_c1.Y2 = 0.272!
        '
        'Line20_c1
        '
        Me.Line20_c1.AnchorBottom = True
        Me.Line20_c1.Height = 0.269!
        Me.Line20_c1.Left = 0.009!
        Me.Line20_c1.LineWeight = 3.0!
        Me.Line20_c1.Name = "Line20_c1"
        Me.Line20_c1.Top = 0.0!
        Me.Line20_c1.Width = 0.0!
        Me.Line20_c1.X1 = 0.009!
        Me.Line20_c1.X2 = 0.009!
        Me.Line20_c1.Y1 = 0.0!
        Me.Line20_c1.Y2 = 0.269!
        '
        'Line21_c1
        '
        Me.Line21_c1.AnchorBottom = True
        Me.Line21_c1.Height = 0.269!
        Me.Line21_c1.Left = 15.319!
        Me.Line21_c1.LineWeight = 3.0!
        Me.Line21_c1.Name = "Line21_c1"
        Me.Line21_c1.Top = 0.0!
        Me.Line21_c1.Width = 0.0!
        Me.Line21_c1.X1 = 15.319!
        Me.Line21_c1.X2 = 15.319!
        Me.Line21_c1.Y1 = 0.0!
        Me.Line21_c1.Y2 = 0.269!
        '
        'Line23_c1
        '
        Me.Line23_c1.AnchorBottom = True
        Me.Line23_c1.Height = 0.272!
        Me.Line23_c1.Left = 6.077!
        Me.Line23_c1.LineWeight = 2.0!
        Me.Line23_c1.Name = "Line23_c1"
        Me.Line23_c1.Top = 0.0!
        Me.Line23_c1.Width = 0.0!
        Me.Line23_c1.X1 = 6.077!
        Me.Line23_c1.X2 = 6.077!
        Me.Line23_c1.Y1 = 0.0!
        Me.Line23_c1.Y2 = 0.272!
        '
        'Line24_c1
        '
        Me.Line24_c1.AnchorBottom = True
        Me.Line24_c1.Height = 0.272!
        Me.Line24_c1.Left = 10.609!
        Me.Line24_c1.LineWeight = 2.0!
        Me.Line24_c1.Name = "Line24_c1"
        Me.Line24_c1.Top = 0.0!
        Me.Line24_c1.Width = 0.0!
        Me.Line24_c1.X1 = 10.609!
        Me.Line24_c1.X2 = 10.609!
        Me.Line24_c1.Y1 = 0.0!
        Me.Line24_c1.Y2 = 0.272!
        '
        'Line25_c1
        '
        Me.Line25_c1.AnchorBottom = True
        Me.Line25_c1.Height = 0.272!
        Me.Line25_c1.Left = 14.008!
        Me.Line25_c1.LineWeight = 2.0!
        Me.Line25_c1.Name = "Line25_c1"
        Me.Line25_c1.Top = 0.0!
        Me.Line25_c1.Width = 0.0!
        Me.Line25_c1.X1 = 14.008!
        Me.Line25_c1.X2 = 14.008!
        Me.Line25_c1.Y1 = 0.0!
        Me.Line25_c1.Y2 = 0.272!
        '
        'Line26_c1
        '
        Me.Line26_c1.AnchorBottom = True
        Me.Line26_c1.Height = 0.272!
        Me.Line26_c1.Left = 7.21!
        Me.Line26_c1.LineWeight = 2.0!
        Me.Line26_c1.Name = "Line26_c1"
        Me.Line26_c1.Top = 0.0!
        Me.Line26_c1.Width = 0.0!
        Me.Line26_c1.X1 = 7.21!
        Me.Line26_c1.X2 = 7.21!
        Me.Line26_c1.Y1 = 0.0!
        Me.Line26_c1.Y2 = 0.272!
        '
        'Line27_c1
        '
        Me.Line27_c1.AnchorBottom = True
        Me.Line27_c1.Height = 0.272!
        Me.Line27_c1.Left = 8.343!
        Me.Line27_c1.LineWeight = 2.0!
        Me.Line27_c1.Name = "Line27_c1"
        Me.Line27_c1.Top = 0.0!
        Me.Line27_c1.Width = 0.0!
        Me.Line27_c1.X1 = 8.343!
        Me.Line27_c1.X2 = 8.343!
        Me.Line27_c1.Y1 = 0.0!
        Me.Line27_c1.Y2 = 0.272!
        '
        'Line28_c1
        '
        Me.Line28_c1.AnchorBottom = True
        Me.Line28_c1.Height = 0.272!
        Me.Line28_c1.Left = 9.476!
        Me.Line28_c1.LineWeight = 2.0!
        Me.Line28_c1.Name = "Line28_c1"
        Me.Line28_c1.Top = 0.0!
        Me.Line28_c1.Width = 0.0!
        Me.Line28_c1.X1 = 9.476!
        Me.Line28_c1.X2 = 9.476!
        Me.Line28_c1.Y1 = 0.0!
        Me.Line28_c1.Y2 = 0.272!
        '
        'Line29_c1
        '
        Me.Line29_c1.AnchorBottom = True
        Me.Line29_c1.Height = 0.272!
        Me.Line29_c1.Left = 12.875!
        Me.Line29_c1.LineWeight = 2.0!
        Me.Line29_c1.Name = "Line29_c1"
        Me.Line29_c1.Top = 0.0!
        Me.Line29_c1.Width = 0.0!
        Me.Line29_c1.X1 = 12.875!
        Me.Line29_c1.X2 = 12.875!
        Me.Line29_c1.Y1 = 0.0!
        Me.Line29_c1.Y2 = 0.272!
        '
        'Line32_c1
        '
        Me.Line32_c1.AnchorBottom = True
        Me.Line32_c1.Height = 0.272!
        Me.Line32_c1.Left = 11.742!
        Me.Line32_c1.LineWeight = 2.0!
        Me.Line32_c1.Name = "Line32_c1"
        Me.Line32_c1.Top = 0.0!
        Me.Line32_c1.Width = 0.0!
        Me.Line32_c1.X1 = 11.742!
        Me.Line32_c1.X2 = 11.742!
        Me.Line32_c1.Y1 = 0.0!
        Me.Line32_c1.Y2 = 0.272!
        '
        'lblNichi_c1
        '
        Me.lblNichi_c1.Height = 0.197!
        Me.lblNichi_c1.HyperLink = Nothing
        Me.lblNichi_c1.Left = 0.217!
        Me.lblNichi_c1.Name = "lblNichi_c1"
        Me.lblNichi_c1.Style = "font-size: 9.75pt; text-align: center"
        Me.lblNichi_c1.Text = "日"
        Me.lblNichi_c1.Top = 0.04!
        Me.lblNichi_c1.Width = 0.173!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1_b1, Me.SoGokei, Me.HasseiGokei12, Me.HasseiGokei11, Me.HasseiGokei10, Me.HasseiGokei9, Me.HasseiGokei7, Me.HasseiGokei6, Me.HasseiGokei5, Me.HasseiGokei4, Me.HasseiGokei3, Me.HasseiGokei2, Me.HasseiGokei1, Me.HasseiGokei8, Me.Line51_c1, Me.Line52_c1, Me.Line53_c1, Me.Line55_c1, Me.Line56_c1, Me.Line57_c1, Me.Line58_c1, Me.Line59_c1, Me.Line60_c1, Me.Line61_c1, Me.Line62_c1, Me.Line63_c1, Me.Line64_c1, Me.lblTotal_c1, Me.Line54_c1, Me.Line33_c1, Me.Line34_c1})
        Me.ReportFooter.Height = 0.30625!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Shape1_b1
        '
        Me.Shape1_b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1_b1.Height = 0.278!
        Me.Shape1_b1.Left = 0.01!
        Me.Shape1_b1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1_b1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1_b1.LineWeight = 0.0!
        Me.Shape1_b1.Name = "Shape1_b1"
        Me.Shape1_b1.RoundingRadius = 9.999999!
        Me.Shape1_b1.Top = 0.0!
        Me.Shape1_b1.Width = 15.30242!
        '
        'SoGokei
        '
        Me.SoGokei.CanGrow = False
        Me.SoGokei.Height = 0.197!
        Me.SoGokei.Left = 13.988!
        Me.SoGokei.Name = "SoGokei"
        Me.SoGokei.OutputFormat = resources.GetString("SoGokei.OutputFormat")
        Me.SoGokei.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.SoGokei.Text = "△9,999,999,999,999"
        Me.SoGokei.Top = 0.04!
        Me.SoGokei.Width = 1.321!
        '
        'HasseiGokei12
        '
        Me.HasseiGokei12.CanGrow = False
        Me.HasseiGokei12.Height = 0.197!
        Me.HasseiGokei12.Left = 12.885!
        Me.HasseiGokei12.Name = "HasseiGokei12"
        Me.HasseiGokei12.OutputFormat = resources.GetString("HasseiGokei12.OutputFormat")
        Me.HasseiGokei12.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei12.Text = "△99,999,999,999"
        Me.HasseiGokei12.Top = 0.04!
        Me.HasseiGokei12.Width = 1.113!
        '
        'HasseiGokei11
        '
        Me.HasseiGokei11.CanGrow = False
        Me.HasseiGokei11.Height = 0.197!
        Me.HasseiGokei11.Left = 11.752!
        Me.HasseiGokei11.Name = "HasseiGokei11"
        Me.HasseiGokei11.OutputFormat = resources.GetString("HasseiGokei11.OutputFormat")
        Me.HasseiGokei11.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei11.Text = "△99,999,999,999"
        Me.HasseiGokei11.Top = 0.04!
        Me.HasseiGokei11.Width = 1.113!
        '
        'HasseiGokei10
        '
        Me.HasseiGokei10.CanGrow = False
        Me.HasseiGokei10.Height = 0.197!
        Me.HasseiGokei10.Left = 10.619!
        Me.HasseiGokei10.Name = "HasseiGokei10"
        Me.HasseiGokei10.OutputFormat = resources.GetString("HasseiGokei10.OutputFormat")
        Me.HasseiGokei10.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei10.Text = "△99,999,999,999"
        Me.HasseiGokei10.Top = 0.04!
        Me.HasseiGokei10.Width = 1.113!
        '
        'HasseiGokei9
        '
        Me.HasseiGokei9.CanGrow = False
        Me.HasseiGokei9.Height = 0.197!
        Me.HasseiGokei9.Left = 9.486!
        Me.HasseiGokei9.Name = "HasseiGokei9"
        Me.HasseiGokei9.OutputFormat = resources.GetString("HasseiGokei9.OutputFormat")
        Me.HasseiGokei9.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei9.Text = "△99,999,999,999"
        Me.HasseiGokei9.Top = 0.04!
        Me.HasseiGokei9.Width = 1.113!
        '
        'HasseiGokei7
        '
        Me.HasseiGokei7.CanGrow = False
        Me.HasseiGokei7.Height = 0.197!
        Me.HasseiGokei7.Left = 7.22!
        Me.HasseiGokei7.Name = "HasseiGokei7"
        Me.HasseiGokei7.OutputFormat = resources.GetString("HasseiGokei7.OutputFormat")
        Me.HasseiGokei7.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei7.Text = "△99,999,999,999"
        Me.HasseiGokei7.Top = 0.04!
        Me.HasseiGokei7.Width = 1.113!
        '
        'HasseiGokei6
        '
        Me.HasseiGokei6.CanGrow = False
        Me.HasseiGokei6.Height = 0.197!
        Me.HasseiGokei6.Left = 6.087!
        Me.HasseiGokei6.Name = "HasseiGokei6"
        Me.HasseiGokei6.OutputFormat = resources.GetString("HasseiGokei6.OutputFormat")
        Me.HasseiGokei6.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei6.Text = "△99,999,999,999"
        Me.HasseiGokei6.Top = 0.04!
        Me.HasseiGokei6.Width = 1.113!
        '
        'HasseiGokei5
        '
        Me.HasseiGokei5.CanGrow = False
        Me.HasseiGokei5.Height = 0.197!
        Me.HasseiGokei5.Left = 4.954!
        Me.HasseiGokei5.Name = "HasseiGokei5"
        Me.HasseiGokei5.OutputFormat = resources.GetString("HasseiGokei5.OutputFormat")
        Me.HasseiGokei5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei5.Text = "△99,999,999,999"
        Me.HasseiGokei5.Top = 0.04!
        Me.HasseiGokei5.Width = 1.113!
        '
        'HasseiGokei4
        '
        Me.HasseiGokei4.CanGrow = False
        Me.HasseiGokei4.Height = 0.197!
        Me.HasseiGokei4.Left = 3.821!
        Me.HasseiGokei4.Name = "HasseiGokei4"
        Me.HasseiGokei4.OutputFormat = resources.GetString("HasseiGokei4.OutputFormat")
        Me.HasseiGokei4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei4.Text = "△99,999,999,999"
        Me.HasseiGokei4.Top = 0.04!
        Me.HasseiGokei4.Width = 1.113!
        '
        'HasseiGokei3
        '
        Me.HasseiGokei3.CanGrow = False
        Me.HasseiGokei3.Height = 0.197!
        Me.HasseiGokei3.Left = 2.688!
        Me.HasseiGokei3.Name = "HasseiGokei3"
        Me.HasseiGokei3.OutputFormat = resources.GetString("HasseiGokei3.OutputFormat")
        Me.HasseiGokei3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei3.Text = "△99,999,999,999"
        Me.HasseiGokei3.Top = 0.04!
        Me.HasseiGokei3.Width = 1.113!
        '
        'HasseiGokei2
        '
        Me.HasseiGokei2.CanGrow = False
        Me.HasseiGokei2.Height = 0.197!
        Me.HasseiGokei2.Left = 1.555!
        Me.HasseiGokei2.Name = "HasseiGokei2"
        Me.HasseiGokei2.OutputFormat = resources.GetString("HasseiGokei2.OutputFormat")
        Me.HasseiGokei2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei2.Text = "△99,999,999,999"
        Me.HasseiGokei2.Top = 0.04!
        Me.HasseiGokei2.Width = 1.113!
        '
        'HasseiGokei1
        '
        Me.HasseiGokei1.CanGrow = False
        Me.HasseiGokei1.Height = 0.197!
        Me.HasseiGokei1.Left = 0.422!
        Me.HasseiGokei1.Name = "HasseiGokei1"
        Me.HasseiGokei1.OutputFormat = resources.GetString("HasseiGokei1.OutputFormat")
        Me.HasseiGokei1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei1.Text = "△99,999,999,999"
        Me.HasseiGokei1.Top = 0.04!
        Me.HasseiGokei1.Width = 1.113!
        '
        'HasseiGokei8
        '
        Me.HasseiGokei8.CanGrow = False
        Me.HasseiGokei8.Height = 0.197!
        Me.HasseiGokei8.Left = 8.353001!
        Me.HasseiGokei8.Name = "HasseiGokei8"
        Me.HasseiGokei8.OutputFormat = resources.GetString("HasseiGokei8.OutputFormat")
        Me.HasseiGokei8.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 1"
        Me.HasseiGokei8.Text = "△99,999,999,999"
        Me.HasseiGokei8.Top = 0.04!
        Me.HasseiGokei8.Width = 1.113!
        '
        'Line51_c1
        '
        Me.Line51_c1.Height = 0.272!
        Me.Line51_c1.Left = 3.811!
        Me.Line51_c1.LineWeight = 2.0!
        Me.Line51_c1.Name = "Line51_c1"
        Me.Line51_c1.Top = 0.0!
        Me.Line51_c1.Width = 0.0!
        Me.Line51_c1.X1 = 3.811!
        Me.Line51_c1.X2 = 3.811!
        Me.Line51_c1.Y1 = 0.0!
        Me.Line51_c1.Y2 = 0.272!
        '
        'Line52_c1
        '
        Me.Line52_c1.Height = 0.272!
        Me.Line52_c1.Left = 4.944!
        Me.Line52_c1.LineWeight = 2.0!
        Me.Line52_c1.Name = "Line52_c1"
        Me.Line52_c1.Top = 0.0!
        Me.Line52_c1.Width = 0.0!
        Me.Line52_c1.X1 = 4.944!
        Me.Line52_c1.X2 = 4.944!
        Me.Line52_c1.Y1 = 0.0!
        Me.Line52_c1.Y2 = 0.272!
        '
        'Line53_c1
        '
        Me.Line53_c1.Height = 0.272!
        Me.Line53_c1.Left = 2.678!
        Me.Line53_c1.LineWeight = 2.0!
        Me.Line53_c1.Name = "Line53_c1"
        Me.Line53_c1.Top = 0.0!
        Me.Line53_c1.Width = 0.0!
        Me.Line53_c1.X1 = 2.678!
        Me.Line53_c1.X2 = 2.678!
        Me.Line53_c1.Y1 = 0.0!
        Me.Line53_c1.Y2 = 0.272!
        '
        'Line55_c1
        '
        Me.Line55_c1.Height = 0.272!
        Me.Line55_c1.Left = 1.545!
        Me.Line55_c1.LineWeight = 2.0!
        Me.Line55_c1.Name = "Line55_c1"
        Me.Line55_c1.Top = 0.0!
        Me.Line55_c1.Width = 0.0!
        Me.Line55_c1.X1 = 1.545!
        Me.Line55_c1.X2 = 1.545!
        Me.Line55_c1.Y1 = 0.0!
        Me.Line55_c1.Y2 = 0.272!
        '
        'Line56_c1
        '
        Me.Line56_c1.Height = 0.287!
        Me.Line56_c1.Left = 0.009!
        Me.Line56_c1.LineWeight = 3.0!
        Me.Line56_c1.Name = "Line56_c1"
        Me.Line56_c1.Top = 0.0!
        Me.Line56_c1.Width = 0.0!
        Me.Line56_c1.X1 = 0.009!
        Me.Line56_c1.X2 = 0.009!
        Me.Line56_c1.Y1 = 0.0!
        Me.Line56_c1.Y2 = 0.287!
        '
        'Line57_c1
        '
        Me.Line57_c1.Height = 0.272!
        Me.Line57_c1.Left = 14.008!
        Me.Line57_c1.LineWeight = 2.0!
        Me.Line57_c1.Name = "Line57_c1"
        Me.Line57_c1.Top = 0.0!
        Me.Line57_c1.Width = 0.0!
        Me.Line57_c1.X1 = 14.008!
        Me.Line57_c1.X2 = 14.008!
        Me.Line57_c1.Y1 = 0.0!
        Me.Line57_c1.Y2 = 0.272!
        '
        'Line58_c1
        '
        Me.Line58_c1.Height = 0.272!
        Me.Line58_c1.Left = 6.077!
        Me.Line58_c1.LineWeight = 2.0!
        Me.Line58_c1.Name = "Line58_c1"
        Me.Line58_c1.Top = 0.0!
        Me.Line58_c1.Width = 0.0!
        Me.Line58_c1.X1 = 6.077!
        Me.Line58_c1.X2 = 6.077!
        Me.Line58_c1.Y1 = 0.0!
        Me.Line58_c1.Y2 = 0.272!
        '
        'Line59_c1
        '
        Me.Line59_c1.Height = 0.272!
        Me.Line59_c1.Left = 10.609!
        Me.Line59_c1.LineWeight = 2.0!
        Me.Line59_c1.Name = "Line59_c1"
        Me.Line59_c1.Top = 0.0!
        Me.Line59_c1.Width = 0.0!
        Me.Line59_c1.X1 = 10.609!
        Me.Line59_c1.X2 = 10.609!
        Me.Line59_c1.Y1 = 0.0!
        Me.Line59_c1.Y2 = 0.272!
        '
        'Line60_c1
        '
        Me.Line60_c1.Height = 0.272!
        Me.Line60_c1.Left = 12.875!
        Me.Line60_c1.LineWeight = 2.0!
        Me.Line60_c1.Name = "Line60_c1"
        Me.Line60_c1.Top = 0.0!
        Me.Line60_c1.Width = 0.0!
        Me.Line60_c1.X1 = 12.875!
        Me.Line60_c1.X2 = 12.875!
        Me.Line60_c1.Y1 = 0.0!
        Me.Line60_c1.Y2 = 0.272!
        '
        'Line61_c1
        '
        Me.Line61_c1.Height = 0.272!
        Me.Line61_c1.Left = 7.21!
        Me.Line61_c1.LineWeight = 2.0!
        Me.Line61_c1.Name = "Line61_c1"
        Me.Line61_c1.Top = 0.0!
        Me.Line61_c1.Width = 0.0!
        Me.Line61_c1.X1 = 7.21!
        Me.Line61_c1.X2 = 7.21!
        Me.Line61_c1.Y1 = 0.0!
        Me.Line61_c1.Y2 = 0.272!
        '
        'Line62_c1
        '
        Me.Line62_c1.Height = 0.272!
        Me.Line62_c1.Left = 8.343!
        Me.Line62_c1.LineWeight = 2.0!
        Me.Line62_c1.Name = "Line62_c1"
        Me.Line62_c1.Top = 0.0!
        Me.Line62_c1.Width = 0.0!
        Me.Line62_c1.X1 = 8.343!
        Me.Line62_c1.X2 = 8.343!
        Me.Line62_c1.Y1 = 0.0!
        Me.Line62_c1.Y2 = 0.272!
        '
        'Line63_c1
        '
        Me.Line63_c1.Height = 0.272!
        Me.Line63_c1.Left = 9.476!
        Me.Line63_c1.LineWeight = 2.0!
        Me.Line63_c1.Name = "Line63_c1"
        Me.Line63_c1.Top = 0.0!
        Me.Line63_c1.Width = 0.0!
        Me.Line63_c1.X1 = 9.476!
        Me.Line63_c1.X2 = 9.476!
        Me.Line63_c1.Y1 = 0.0!
        Me.Line63_c1.Y2 = 0.272!
        '
        'Line64_c1
        '
        Me.Line64_c1.Height = 0.272!
        Me.Line64_c1.Left = 11.742!
        Me.Line64_c1.LineWeight = 2.0!
        Me.Line64_c1.Name = "Line64_c1"
        Me.Line64_c1.Top = 0.0!
        Me.Line64_c1.Width = 0.0!
        Me.Line64_c1.X1 = 11.742!
        Me.Line64_c1.X2 = 11.742!
        Me.Line64_c1.Y1 = 0.0!
        Me.Line64_c1.Y2 = 0.272!
        '
        'lblTotal_c1
        '
        Me.lblTotal_c1.Height = 0.1968504!
        Me.lblTotal_c1.HyperLink = Nothing
        Me.lblTotal_c1.Left = 0.051!
        Me.lblTotal_c1.Name = "lblTotal_c1"
        Me.lblTotal_c1.Style = "font-size: 9.75pt; text-align: center; white-space: nowrap"
        Me.lblTotal_c1.Text = "合計"
        Me.lblTotal_c1.Top = 0.04!
        Me.lblTotal_c1.Width = 0.3149606!
        '
        'Line54_c1
        '
        Me.Line54_c1.Height = 0.272!
        Me.Line54_c1.Left = 0.412!
        Me.Line54_c1.LineWeight = 2.0!
        Me.Line54_c1.Name = "Line54_c1"
        Me.Line54_c1.Top = 0.0!
        Me.Line54_c1.Width = 0.0!
        Me.Line54_c1.X1 = 0.412!
        Me.Line54_c1.X2 = 0.412!
        Me.Line54_c1.Y1 = 0.0!
        Me.Line54_c1.Y2 = 0.272!
        '
        'Line33_c1
        '
        Me.Line33_c1.Height = 0!
        Me.Line33_c1.Left = 0.0!
        Me.Line33_c1.LineWeight = 3.0!
        Me.Line33_c1.Name = "Line33_c1"
        Me.Line33_c1.Top = 0.278!
        Me.Line33_c1.Width = 15.328!
        Me.Line33_c1.X1 = 0.0!
        Me.Line33_c1.X2 = 15.328!
        Me.Line33_c1.Y1 = 0.278!
        Me.Line33_c1.Y2 = 0.278!
        '
        'Line34_c1
        '
        Me.Line34_c1.Height = 0.287!
        Me.Line34_c1.Left = 15.319!
        Me.Line34_c1.LineWeight = 3.0!
        Me.Line34_c1.Name = "Line34_c1"
        Me.Line34_c1.Top = 0.0!
        Me.Line34_c1.Width = 0.0!
        Me.Line34_c1.X1 = 15.319!
        Me.Line34_c1.X2 = 15.319!
        Me.Line34_c1.Y1 = 0.0!
        Me.Line34_c1.Y2 = 0.287!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b3, Me.Title_c1, Me.lblTsuki_c3, Me.lblNanameLine_c3, Me.lblHi_c3, Me.lbl1Y_c3, Me.lbl1M_c3, Me.Nen2, Me.lbl2Y_c3, Me.Tsuki2, Me.lbl2M_c3, Me.Nen3, Me.lbl3Y_c3, Me.lbl3M_c3, Me.Tsuki3, Me.Nen4, Me.lbl4Y_c3, Me.Tsuki4, Me.lbl4M_c3, Me.Nen5, Me.lbl5Y_c3, Me.Tsuki5, Me.lbl5M_c3, Me.Nen12, Me.lblGoukei_c3, Me.lblTitle_c1, Me.Line1_c1, Me.lblVersion_1_0_21, Me.lbl10M_c3, Me.Tsuki10, Me.lbl11M_c3, Me.Tsuki11, Me.lbl12M_c3, Me.Tsuki12, Me.lbl9M_c3, Me.Tsuki9, Me.lbl8M_c3, Me.Tsuki8, Me.lbl7M_c3, Me.Tsuki7, Me.lbl6M_c3, Me.Tsuki6, Me.Nen6, Me.lbl6Y_c3, Me.Nen7, Me.lbl7Y_c3, Me.Nen8, Me.lbl8Y_c3, Me.Nen9, Me.lbl9Y_c3, Me.Nen10, Me.lbl10Y_c3, Me.Nen11, Me.lbl11Y_c3, Me.lbl12Y_c3, Me.Line4_c1, Me.Line5_c1, Me.Line7_c1, Me.Line8_c1, Me.Line9_c1, Me.Line19_c1, Me.Line13_c1, Me.Line22_c1, Me.Line30_c1, Me.Line31_c1, Me.Line38_c1, Me.Line39_c1, Me.Line2_c1, Me.Line6_c1, Me.Line11_c1, Me.Line12_c1, Me.Line3_c1, Me.KomonsakiName, Me.KomonsakiID, Me.Tsuki1, Me.Nen1, Me.lblJigyoNen2111_c1, Me.ToJigyoNendoGGG, Me.ToJigyoNendoYY, Me.lblJigyoTsuki2111_c1, Me.ToJigyoNendoMM, Me.lblJigyoHi2111_c1, Me.lblJigyoNendo2_c1, Me.lblJigyoNen1111_c1, Me.FromJigyoNendoGGG, Me.FromJigyoNendoYY, Me.lblJigyoTsuki1111_c1, Me.FromJigyoNendoMM, Me.lblJigyoHi1111_c1, Me.lblJigyoNendo1_c1, Me.lblJigyoNen3111_c1, Me.TeishutsuGengo, Me.TeishutsuNen, Me.lblJigyoTsuki311_c1, Me.TeishutsuTsuki, Me.lblKonki_c1, Me.lblKagetsu_c1, Me.Tsukisu, Me.lblKessan_c1, Me.lblTanni_c1, Me.Tanni, Me.ToJigyoNendoDD, Me.FromJigyoNendoDD, Me.Line_c1, Me.Era1, Me.Era2, Me.Era3, Me.Era4, Me.Era5, Me.Era6, Me.Era7, Me.Era8, Me.Era9, Me.Era10, Me.Era11, Me.Era12})
        Me.PageHeader.Height = 1.109843!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape_b3
        '
        Me.Shape_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape_b3.Height = 0.354!
        Me.Shape_b3.Left = 0.009!
        Me.Shape_b3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape_b3.LineWeight = 0.0!
        Me.Shape_b3.Name = "Shape_b3"
        Me.Shape_b3.RoundingRadius = 9.999999!
        Me.Shape_b3.Top = 0.748!
        Me.Shape_b3.Width = 15.32!
        '
        'Title_c1
        '
        Me.Title_c1.Height = 0.3457185!
        Me.Title_c1.Left = 5.677904!
        Me.Title_c1.Name = "Title_c1"
        Me.Title_c1.Style = "font-size: 18pt"
        Me.Title_c1.Text = "ＸＸＸＸＸＸＸＸ"
        Me.Title_c1.Top = 0.1499754!
        Me.Title_c1.Width = 2.203494!
        '
        'lblTsuki_c3
        '
        Me.lblTsuki_c3.Height = 0.1732283!
        Me.lblTsuki_c3.HyperLink = Nothing
        Me.lblTsuki_c3.Left = 0.2401582!
        Me.lblTsuki_c3.Name = "lblTsuki_c3"
        Me.lblTsuki_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lblTsuki_c3.Text = "月"
        Me.lblTsuki_c3.Top = 0.7992125!
        Me.lblTsuki_c3.Width = 0.1732283!
        '
        'lblNanameLine_c3
        '
        Me.lblNanameLine_c3.Height = 0.1574803!
        Me.lblNanameLine_c3.HyperLink = Nothing
        Me.lblNanameLine_c3.Left = 0.1279531!
        Me.lblNanameLine_c3.Name = "lblNanameLine_c3"
        Me.lblNanameLine_c3.Style = "font-size: 8.25pt; text-align: center"
        Me.lblNanameLine_c3.Text = "＼"
        Me.lblNanameLine_c3.Top = 0.8464569!
        Me.lblNanameLine_c3.Width = 0.1574803!
        '
        'lblHi_c3
        '
        Me.lblHi_c3.Height = 0.1732283!
        Me.lblHi_c3.HyperLink = Nothing
        Me.lblHi_c3.Left = 0.0!
        Me.lblHi_c3.Name = "lblHi_c3"
        Me.lblHi_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lblHi_c3.Text = "日"
        Me.lblHi_c3.Top = 0.8779528!
        Me.lblHi_c3.Width = 0.1732283!
        '
        'lbl1Y_c3
        '
        Me.lbl1Y_c3.Height = 0.1968504!
        Me.lbl1Y_c3.HyperLink = Nothing
        Me.lbl1Y_c3.Left = 0.8754568!
        Me.lbl1Y_c3.Name = "lbl1Y_c3"
        Me.lbl1Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl1Y_c3.Text = "年"
        Me.lbl1Y_c3.Top = 0.8271654!
        Me.lbl1Y_c3.Width = 0.1968504!
        '
        'lbl1M_c3
        '
        Me.lbl1M_c3.Height = 0.1968504!
        Me.lbl1M_c3.HyperLink = Nothing
        Me.lbl1M_c3.Left = 1.217457!
        Me.lbl1M_c3.Name = "lbl1M_c3"
        Me.lbl1M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl1M_c3.Text = "月分"
        Me.lbl1M_c3.Top = 0.8271654!
        Me.lbl1M_c3.Width = 0.3149606!
        '
        'Nen2
        '
        Me.Nen2.Height = 0.1968504!
        Me.Nen2.Left = 1.829134!
        Me.Nen2.Name = "Nen2"
        Me.Nen2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen2.Text = "XX"
        Me.Nen2.Top = 0.8271654!
        Me.Nen2.Width = 0.1968504!
        '
        'lbl2Y_c3
        '
        Me.lbl2Y_c3.Height = 0.1968504!
        Me.lbl2Y_c3.HyperLink = Nothing
        Me.lbl2Y_c3.Left = 2.008134!
        Me.lbl2Y_c3.Name = "lbl2Y_c3"
        Me.lbl2Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl2Y_c3.Text = "年"
        Me.lbl2Y_c3.Top = 0.8271654!
        Me.lbl2Y_c3.Width = 0.1968504!
        '
        'Tsuki2
        '
        Me.Tsuki2.Height = 0.1968504!
        Me.Tsuki2.Left = 2.171134!
        Me.Tsuki2.Name = "Tsuki2"
        Me.Tsuki2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki2.Text = "XX"
        Me.Tsuki2.Top = 0.8271654!
        Me.Tsuki2.Width = 0.1968504!
        '
        'lbl2M_c3
        '
        Me.lbl2M_c3.Height = 0.1968504!
        Me.lbl2M_c3.HyperLink = Nothing
        Me.lbl2M_c3.Left = 2.350134!
        Me.lbl2M_c3.Name = "lbl2M_c3"
        Me.lbl2M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl2M_c3.Text = "月分"
        Me.lbl2M_c3.Top = 0.8271654!
        Me.lbl2M_c3.Width = 0.3149606!
        '
        'Nen3
        '
        Me.Nen3.Height = 0.1968504!
        Me.Nen3.Left = 2.958134!
        Me.Nen3.Name = "Nen3"
        Me.Nen3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen3.Text = "XX"
        Me.Nen3.Top = 0.8271654!
        Me.Nen3.Width = 0.1968504!
        '
        'lbl3Y_c3
        '
        Me.lbl3Y_c3.Height = 0.1968504!
        Me.lbl3Y_c3.HyperLink = Nothing
        Me.lbl3Y_c3.Left = 3.137134!
        Me.lbl3Y_c3.Name = "lbl3Y_c3"
        Me.lbl3Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl3Y_c3.Text = "年"
        Me.lbl3Y_c3.Top = 0.8271654!
        Me.lbl3Y_c3.Width = 0.1968504!
        '
        'lbl3M_c3
        '
        Me.lbl3M_c3.Height = 0.1968504!
        Me.lbl3M_c3.HyperLink = Nothing
        Me.lbl3M_c3.Left = 3.483134!
        Me.lbl3M_c3.Name = "lbl3M_c3"
        Me.lbl3M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl3M_c3.Text = "月分"
        Me.lbl3M_c3.Top = 0.8271654!
        Me.lbl3M_c3.Width = 0.3149606!
        '
        'Tsuki3
        '
        Me.Tsuki3.Height = 0.1968504!
        Me.Tsuki3.Left = 3.304134!
        Me.Tsuki3.Name = "Tsuki3"
        Me.Tsuki3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki3.Text = "XX"
        Me.Tsuki3.Top = 0.8271654!
        Me.Tsuki3.Width = 0.1968504!
        '
        'Nen4
        '
        Me.Nen4.Height = 0.1968504!
        Me.Nen4.Left = 4.095128!
        Me.Nen4.Name = "Nen4"
        Me.Nen4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen4.Text = "XX"
        Me.Nen4.Top = 0.8271654!
        Me.Nen4.Width = 0.1968504!
        '
        'lbl4Y_c3
        '
        Me.lbl4Y_c3.Height = 0.1968504!
        Me.lbl4Y_c3.HyperLink = Nothing
        Me.lbl4Y_c3.Left = 4.274128!
        Me.lbl4Y_c3.Name = "lbl4Y_c3"
        Me.lbl4Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl4Y_c3.Text = "年"
        Me.lbl4Y_c3.Top = 0.8271654!
        Me.lbl4Y_c3.Width = 0.1968504!
        '
        'Tsuki4
        '
        Me.Tsuki4.Height = 0.1968504!
        Me.Tsuki4.Left = 4.437128!
        Me.Tsuki4.Name = "Tsuki4"
        Me.Tsuki4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki4.Text = "XX"
        Me.Tsuki4.Top = 0.8271654!
        Me.Tsuki4.Width = 0.1968504!
        '
        'lbl4M_c3
        '
        Me.lbl4M_c3.Height = 0.1968504!
        Me.lbl4M_c3.HyperLink = Nothing
        Me.lbl4M_c3.Left = 4.616128!
        Me.lbl4M_c3.Name = "lbl4M_c3"
        Me.lbl4M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl4M_c3.Text = "月分"
        Me.lbl4M_c3.Top = 0.8271654!
        Me.lbl4M_c3.Width = 0.3149606!
        '
        'Nen5
        '
        Me.Nen5.Height = 0.1968504!
        Me.Nen5.Left = 5.228128!
        Me.Nen5.Name = "Nen5"
        Me.Nen5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen5.Text = "XX"
        Me.Nen5.Top = 0.8271654!
        Me.Nen5.Width = 0.1968504!
        '
        'lbl5Y_c3
        '
        Me.lbl5Y_c3.Height = 0.1968504!
        Me.lbl5Y_c3.HyperLink = Nothing
        Me.lbl5Y_c3.Left = 5.407128!
        Me.lbl5Y_c3.Name = "lbl5Y_c3"
        Me.lbl5Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl5Y_c3.Text = "年"
        Me.lbl5Y_c3.Top = 0.8271654!
        Me.lbl5Y_c3.Width = 0.1968504!
        '
        'Tsuki5
        '
        Me.Tsuki5.Height = 0.1968504!
        Me.Tsuki5.Left = 5.570128!
        Me.Tsuki5.Name = "Tsuki5"
        Me.Tsuki5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki5.Text = "XX"
        Me.Tsuki5.Top = 0.8271654!
        Me.Tsuki5.Width = 0.1968504!
        '
        'lbl5M_c3
        '
        Me.lbl5M_c3.Height = 0.1968504!
        Me.lbl5M_c3.HyperLink = Nothing
        Me.lbl5M_c3.Left = 5.749128!
        Me.lbl5M_c3.Name = "lbl5M_c3"
        Me.lbl5M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl5M_c3.Text = "月分"
        Me.lbl5M_c3.Top = 0.8271654!
        Me.lbl5M_c3.Width = 0.3149606!
        '
        'Nen12
        '
        Me.Nen12.Height = 0.1968504!
        Me.Nen12.Left = 13.15913!
        Me.Nen12.Name = "Nen12"
        Me.Nen12.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen12.Text = "XX"
        Me.Nen12.Top = 0.8271654!
        Me.Nen12.Width = 0.1968504!
        '
        'lblGoukei_c3
        '
        Me.lblGoukei_c3.Height = 0.1968504!
        Me.lblGoukei_c3.HyperLink = Nothing
        Me.lblGoukei_c3.Left = 14.373!
        Me.lblGoukei_c3.Name = "lblGoukei_c3"
        Me.lblGoukei_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lblGoukei_c3.Text = "合" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "計"
        Me.lblGoukei_c3.Top = 0.827!
        Me.lblGoukei_c3.Width = 0.5905511!
        '
        'lblTitle_c1
        '
        Me.lblTitle_c1.Height = 0.3457185!
        Me.lblTitle_c1.HyperLink = Nothing
        Me.lblTitle_c1.Left = 7.72318!
        Me.lblTitle_c1.Name = "lblTitle_c1"
        Me.lblTitle_c1.Style = "font-size: 18pt; text-align: center"
        Me.lblTitle_c1.Text = "年間日別集計表"
        Me.lblTitle_c1.Top = 0.1499754!
        Me.lblTitle_c1.Width = 1.889765!
        '
        'Line1_c1
        '
        Me.Line1_c1.Height = 0.0!
        Me.Line1_c1.Left = 0.009!
        Me.Line1_c1.LineWeight = 3.0!
        Me.Line1_c1.Name = "Line1_c1"
        Me.Line1_c1.Top = 1.102!
        Me.Line1_c1.Width = 15.32!
        Me.Line1_c1.X1 = 0.009!
        Me.Line1_c1.X2 = 15.329!
        Me.Line1_c1.Y1 = 1.102!
        Me.Line1_c1.Y2 = 1.102!
        '
        'lblVersion_1_0_21
        '
        Me.lblVersion_1_0_21.Height = 0.2!
        Me.lblVersion_1_0_21.HyperLink = Nothing
        Me.lblVersion_1_0_21.Left = 0.0!
        Me.lblVersion_1_0_21.Name = "lblVersion_1_0_21"
        Me.lblVersion_1_0_21.Style = ""
        Me.lblVersion_1_0_21.Text = "Label1"
        Me.lblVersion_1_0_21.Top = 0.0!
        Me.lblVersion_1_0_21.Visible = False
        Me.lblVersion_1_0_21.Width = 0.2!
        '
        'lbl10M_c3
        '
        Me.lbl10M_c3.Height = 0.1968504!
        Me.lbl10M_c3.HyperLink = Nothing
        Me.lbl10M_c3.Left = 11.41413!
        Me.lbl10M_c3.Name = "lbl10M_c3"
        Me.lbl10M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl10M_c3.Text = "月分"
        Me.lbl10M_c3.Top = 0.8271654!
        Me.lbl10M_c3.Width = 0.3149606!
        '
        'Tsuki10
        '
        Me.Tsuki10.Height = 0.1968504!
        Me.Tsuki10.Left = 11.23513!
        Me.Tsuki10.Name = "Tsuki10"
        Me.Tsuki10.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki10.Text = "XX"
        Me.Tsuki10.Top = 0.8271654!
        Me.Tsuki10.Width = 0.1968504!
        '
        'lbl11M_c3
        '
        Me.lbl11M_c3.Height = 0.1968504!
        Me.lbl11M_c3.HyperLink = Nothing
        Me.lbl11M_c3.Left = 12.54713!
        Me.lbl11M_c3.Name = "lbl11M_c3"
        Me.lbl11M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl11M_c3.Text = "月分"
        Me.lbl11M_c3.Top = 0.8271654!
        Me.lbl11M_c3.Width = 0.3149606!
        '
        'Tsuki11
        '
        Me.Tsuki11.Height = 0.1968504!
        Me.Tsuki11.Left = 12.36813!
        Me.Tsuki11.Name = "Tsuki11"
        Me.Tsuki11.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki11.Text = "XX"
        Me.Tsuki11.Top = 0.8271654!
        Me.Tsuki11.Width = 0.1968504!
        '
        'lbl12M_c3
        '
        Me.lbl12M_c3.Height = 0.1968504!
        Me.lbl12M_c3.HyperLink = Nothing
        Me.lbl12M_c3.Left = 13.68013!
        Me.lbl12M_c3.Name = "lbl12M_c3"
        Me.lbl12M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl12M_c3.Text = "月分"
        Me.lbl12M_c3.Top = 0.8271654!
        Me.lbl12M_c3.Width = 0.3149606!
        '
        'Tsuki12
        '
        Me.Tsuki12.Height = 0.1968504!
        Me.Tsuki12.Left = 13.50113!
        Me.Tsuki12.Name = "Tsuki12"
        Me.Tsuki12.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki12.Text = "XX"
        Me.Tsuki12.Top = 0.8271654!
        Me.Tsuki12.Width = 0.1968504!
        '
        'lbl9M_c3
        '
        Me.lbl9M_c3.Height = 0.1968504!
        Me.lbl9M_c3.HyperLink = Nothing
        Me.lbl9M_c3.Left = 10.28113!
        Me.lbl9M_c3.Name = "lbl9M_c3"
        Me.lbl9M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl9M_c3.Text = "月分"
        Me.lbl9M_c3.Top = 0.8271654!
        Me.lbl9M_c3.Width = 0.3149606!
        '
        'Tsuki9
        '
        Me.Tsuki9.Height = 0.1968504!
        Me.Tsuki9.Left = 10.10213!
        Me.Tsuki9.Name = "Tsuki9"
        Me.Tsuki9.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki9.Text = "XX"
        Me.Tsuki9.Top = 0.8271654!
        Me.Tsuki9.Width = 0.1968504!
        '
        'lbl8M_c3
        '
        Me.lbl8M_c3.Height = 0.1968504!
        Me.lbl8M_c3.HyperLink = Nothing
        Me.lbl8M_c3.Left = 9.148127!
        Me.lbl8M_c3.Name = "lbl8M_c3"
        Me.lbl8M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl8M_c3.Text = "月分"
        Me.lbl8M_c3.Top = 0.8271654!
        Me.lbl8M_c3.Width = 0.3149606!
        '
        'Tsuki8
        '
        Me.Tsuki8.Height = 0.1968504!
        Me.Tsuki8.Left = 8.969127!
        Me.Tsuki8.Name = "Tsuki8"
        Me.Tsuki8.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki8.Text = "XX"
        Me.Tsuki8.Top = 0.8271654!
        Me.Tsuki8.Width = 0.1968504!
        '
        'lbl7M_c3
        '
        Me.lbl7M_c3.Height = 0.1968504!
        Me.lbl7M_c3.HyperLink = Nothing
        Me.lbl7M_c3.Left = 8.015128!
        Me.lbl7M_c3.Name = "lbl7M_c3"
        Me.lbl7M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl7M_c3.Text = "月分"
        Me.lbl7M_c3.Top = 0.8271654!
        Me.lbl7M_c3.Width = 0.3149606!
        '
        'Tsuki7
        '
        Me.Tsuki7.Height = 0.1968504!
        Me.Tsuki7.Left = 7.836128!
        Me.Tsuki7.Name = "Tsuki7"
        Me.Tsuki7.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki7.Text = "XX"
        Me.Tsuki7.Top = 0.8271654!
        Me.Tsuki7.Width = 0.1968504!
        '
        'lbl6M_c3
        '
        Me.lbl6M_c3.Height = 0.1968504!
        Me.lbl6M_c3.HyperLink = Nothing
        Me.lbl6M_c3.Left = 6.882128!
        Me.lbl6M_c3.Name = "lbl6M_c3"
        Me.lbl6M_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl6M_c3.Text = "月分"
        Me.lbl6M_c3.Top = 0.8271654!
        Me.lbl6M_c3.Width = 0.3149606!
        '
        'Tsuki6
        '
        Me.Tsuki6.Height = 0.1968504!
        Me.Tsuki6.Left = 6.703128!
        Me.Tsuki6.Name = "Tsuki6"
        Me.Tsuki6.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki6.Text = "XX"
        Me.Tsuki6.Top = 0.8271654!
        Me.Tsuki6.Width = 0.1968504!
        '
        'Nen6
        '
        Me.Nen6.Height = 0.1968504!
        Me.Nen6.Left = 6.361128!
        Me.Nen6.Name = "Nen6"
        Me.Nen6.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen6.Text = "XX"
        Me.Nen6.Top = 0.8271654!
        Me.Nen6.Width = 0.1968504!
        '
        'lbl6Y_c3
        '
        Me.lbl6Y_c3.Height = 0.1968504!
        Me.lbl6Y_c3.HyperLink = Nothing
        Me.lbl6Y_c3.Left = 6.540128!
        Me.lbl6Y_c3.Name = "lbl6Y_c3"
        Me.lbl6Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl6Y_c3.Text = "年"
        Me.lbl6Y_c3.Top = 0.8271654!
        Me.lbl6Y_c3.Width = 0.1968504!
        '
        'Nen7
        '
        Me.Nen7.Height = 0.1968504!
        Me.Nen7.Left = 7.494128!
        Me.Nen7.Name = "Nen7"
        Me.Nen7.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen7.Text = "XX"
        Me.Nen7.Top = 0.8271654!
        Me.Nen7.Width = 0.1968504!
        '
        'lbl7Y_c3
        '
        Me.lbl7Y_c3.Height = 0.1968504!
        Me.lbl7Y_c3.HyperLink = Nothing
        Me.lbl7Y_c3.Left = 7.673128!
        Me.lbl7Y_c3.Name = "lbl7Y_c3"
        Me.lbl7Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl7Y_c3.Text = "年"
        Me.lbl7Y_c3.Top = 0.8271654!
        Me.lbl7Y_c3.Width = 0.1968504!
        '
        'Nen8
        '
        Me.Nen8.Height = 0.1968504!
        Me.Nen8.Left = 8.627127!
        Me.Nen8.Name = "Nen8"
        Me.Nen8.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen8.Text = "XX"
        Me.Nen8.Top = 0.8271654!
        Me.Nen8.Width = 0.1968504!
        '
        'lbl8Y_c3
        '
        Me.lbl8Y_c3.Height = 0.1968504!
        Me.lbl8Y_c3.HyperLink = Nothing
        Me.lbl8Y_c3.Left = 8.806127!
        Me.lbl8Y_c3.Name = "lbl8Y_c3"
        Me.lbl8Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl8Y_c3.Text = "年"
        Me.lbl8Y_c3.Top = 0.8271654!
        Me.lbl8Y_c3.Width = 0.1968504!
        '
        'Nen9
        '
        Me.Nen9.Height = 0.1968504!
        Me.Nen9.Left = 9.760127!
        Me.Nen9.Name = "Nen9"
        Me.Nen9.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen9.Text = "XX"
        Me.Nen9.Top = 0.8271654!
        Me.Nen9.Width = 0.1968504!
        '
        'lbl9Y_c3
        '
        Me.lbl9Y_c3.Height = 0.1968504!
        Me.lbl9Y_c3.HyperLink = Nothing
        Me.lbl9Y_c3.Left = 9.939127!
        Me.lbl9Y_c3.Name = "lbl9Y_c3"
        Me.lbl9Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl9Y_c3.Text = "年"
        Me.lbl9Y_c3.Top = 0.8271654!
        Me.lbl9Y_c3.Width = 0.1968504!
        '
        'Nen10
        '
        Me.Nen10.Height = 0.1968504!
        Me.Nen10.Left = 10.89313!
        Me.Nen10.Name = "Nen10"
        Me.Nen10.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen10.Text = "XX"
        Me.Nen10.Top = 0.8271654!
        Me.Nen10.Width = 0.1968504!
        '
        'lbl10Y_c3
        '
        Me.lbl10Y_c3.Height = 0.1968504!
        Me.lbl10Y_c3.HyperLink = Nothing
        Me.lbl10Y_c3.Left = 11.07213!
        Me.lbl10Y_c3.Name = "lbl10Y_c3"
        Me.lbl10Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl10Y_c3.Text = "年"
        Me.lbl10Y_c3.Top = 0.8271654!
        Me.lbl10Y_c3.Width = 0.1968504!
        '
        'Nen11
        '
        Me.Nen11.Height = 0.1968504!
        Me.Nen11.Left = 12.02613!
        Me.Nen11.Name = "Nen11"
        Me.Nen11.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen11.Text = "XX"
        Me.Nen11.Top = 0.8271654!
        Me.Nen11.Width = 0.1968504!
        '
        'lbl11Y_c3
        '
        Me.lbl11Y_c3.Height = 0.1968504!
        Me.lbl11Y_c3.HyperLink = Nothing
        Me.lbl11Y_c3.Left = 12.20513!
        Me.lbl11Y_c3.Name = "lbl11Y_c3"
        Me.lbl11Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl11Y_c3.Text = "年"
        Me.lbl11Y_c3.Top = 0.8271654!
        Me.lbl11Y_c3.Width = 0.1968504!
        '
        'lbl12Y_c3
        '
        Me.lbl12Y_c3.Height = 0.1968504!
        Me.lbl12Y_c3.HyperLink = Nothing
        Me.lbl12Y_c3.Left = 13.33813!
        Me.lbl12Y_c3.Name = "lbl12Y_c3"
        Me.lbl12Y_c3.Style = "font-size: 9.75pt; text-align: center"
        Me.lbl12Y_c3.Text = "年"
        Me.lbl12Y_c3.Top = 0.8271654!
        Me.lbl12Y_c3.Width = 0.1968504!
        '
        'Line4_c1
        '
        Me.Line4_c1.AnchorBottom = True
        Me.Line4_c1.Height = 0.3419999!
        Me.Line4_c1.Left = 3.811!
        Me.Line4_c1.LineWeight = 2.0!
        Me.Line4_c1.Name = "Line4_c1"
        Me.Line4_c1.Top = 0.754!
        Me.Line4_c1.Width = 0.0!
        Me.Line4_c1.X1 = 3.811!
        Me.Line4_c1.X2 = 3.811!
        Me.Line4_c1.Y1 = 0.754!
        Me.Line4_c1.Y2 = 1.096!
        '
        'Line5_c1
        '
        Me.Line5_c1.AnchorBottom = True
        Me.Line5_c1.Height = 0.3419999!
        Me.Line5_c1.Left = 4.944!
        Me.Line5_c1.LineWeight = 2.0!
        Me.Line5_c1.Name = "Line5_c1"
        Me.Line5_c1.Top = 0.754!
        Me.Line5_c1.Width = 0.0!
        Me.Line5_c1.X1 = 4.944!
        Me.Line5_c1.X2 = 4.944!
        Me.Line5_c1.Y1 = 0.754!
        Me.Line5_c1.Y2 = 1.096!
        '
        'Line7_c1
        '
        Me.Line7_c1.AnchorBottom = True
        Me.Line7_c1.Height = 0.3419999!
        Me.Line7_c1.Left = 2.678!
        Me.Line7_c1.LineWeight = 2.0!
        Me.Line7_c1.Name = "Line7_c1"
        Me.Line7_c1.Top = 0.754!
        Me.Line7_c1.Width = 0.0!
        Me.Line7_c1.X1 = 2.678!
        Me.Line7_c1.X2 = 2.678!
        Me.Line7_c1.Y1 = 0.754!
        Me.Line7_c1.Y2 = 1.096!
        '
        'Line8_c1
        '
        Me.Line8_c1.AnchorBottom = True
        Me.Line8_c1.Height = 0.3419999!
        Me.Line8_c1.Left = 0.412!
        Me.Line8_c1.LineWeight = 2.0!
        Me.Line8_c1.Name = "Line8_c1"
        Me.Line8_c1.Top = 0.754!
        Me.Line8_c1.Width = 0.0!
        Me.Line8_c1.X1 = 0.412!
        Me.Line8_c1.X2 = 0.412!
        Me.Line8_c1.Y1 = 0.754!
        Me.Line8_c1.Y2 = 1.096!
        '
        'Line9_c1
        '
        Me.Line9_c1.AnchorBottom = True
        Me.Line9_c1.Height = 0.3419999!
        Me.Line9_c1.Left = 1.545!
        Me.Line9_c1.LineWeight = 2.0!
        Me.Line9_c1.Name = "Line9_c1"
        Me.Line9_c1.Top = 0.754!
        Me.Line9_c1.Width = 0.0!
        Me.Line9_c1.X1 = 1.545!
        Me.Line9_c1.X2 = 1.545!
        Me.Line9_c1.Y1 = 0.754!
        Me.Line9_c1.Y2 = 1.096!
        '
        'Line19_c1
        '
        Me.Line19_c1.AnchorBottom = True
        Me.Line19_c1.Height = 0.3719999!
        Me.Line19_c1.Left = 0.009!
        Me.Line19_c1.LineWeight = 3.0!
        Me.Line19_c1.Name = "Line19_c1"
        Me.Line19_c1.Top = 0.739!
        Me.Line19_c1.Width = 0.0!
        Me.Line19_c1.X1 = 0.009!
        Me.Line19_c1.X2 = 0.009!
        Me.Line19_c1.Y1 = 0.739!
        Me.Line19_c1.Y2 = 1.111!
        '
        'Line13_c1
        '
        Me.Line13_c1.AnchorBottom = True
        Me.Line13_c1.Height = 0.3719999!
        Me.Line13_c1.Left = 15.319!
        Me.Line13_c1.LineWeight = 3.0!
        Me.Line13_c1.Name = "Line13_c1"
        Me.Line13_c1.Top = 0.739!
        Me.Line13_c1.Width = 0.0!
        Me.Line13_c1.X1 = 15.319!
        Me.Line13_c1.X2 = 15.319!
        Me.Line13_c1.Y1 = 0.739!
        Me.Line13_c1.Y2 = 1.111!
        '
        'Line22_c1
        '
        Me.Line22_c1.AnchorBottom = True
        Me.Line22_c1.Height = 0.3419999!
        Me.Line22_c1.Left = 6.077!
        Me.Line22_c1.LineWeight = 2.0!
        Me.Line22_c1.Name = "Line22_c1"
        Me.Line22_c1.Top = 0.754!
        Me.Line22_c1.Width = 0.0!
        Me.Line22_c1.X1 = 6.077!
        Me.Line22_c1.X2 = 6.077!
        Me.Line22_c1.Y1 = 0.754!
        Me.Line22_c1.Y2 = 1.096!
        '
        'Line30_c1
        '
        Me.Line30_c1.AnchorBottom = True
        Me.Line30_c1.Height = 0.3419999!
        Me.Line30_c1.Left = 10.609!
        Me.Line30_c1.LineWeight = 2.0!
        Me.Line30_c1.Name = "Line30_c1"
        Me.Line30_c1.Top = 0.754!
        Me.Line30_c1.Width = 0.0!
        Me.Line30_c1.X1 = 10.609!
        Me.Line30_c1.X2 = 10.609!
        Me.Line30_c1.Y1 = 0.754!
        Me.Line30_c1.Y2 = 1.096!
        '
        'Line31_c1
        '
        Me.Line31_c1.AnchorBottom = True
        Me.Line31_c1.Height = 0.3419999!
        Me.Line31_c1.Left = 14.008!
        Me.Line31_c1.LineWeight = 2.0!
        Me.Line31_c1.Name = "Line31_c1"
        Me.Line31_c1.Top = 0.754!
        Me.Line31_c1.Width = 0.0!
        Me.Line31_c1.X1 = 14.008!
        Me.Line31_c1.X2 = 14.008!
        Me.Line31_c1.Y1 = 0.754!
        Me.Line31_c1.Y2 = 1.096!
        '
        'Line38_c1
        '
        Me.Line38_c1.AnchorBottom = True
        Me.Line38_c1.Height = 0.3419999!
        Me.Line38_c1.Left = 7.21!
        Me.Line38_c1.LineWeight = 2.0!
        Me.Line38_c1.Name = "Line38_c1"
        Me.Line38_c1.Top = 0.754!
        Me.Line38_c1.Width = 0.0!
        Me.Line38_c1.X1 = 7.21!
        Me.Line38_c1.X2 = 7.21!
        Me.Line38_c1.Y1 = 0.754!
        Me.Line38_c1.Y2 = 1.096!
        '
        'Line39_c1
        '
        Me.Line39_c1.AnchorBottom = True
        Me.Line39_c1.Height = 0.3419999!
        Me.Line39_c1.Left = 8.343!
        Me.Line39_c1.LineWeight = 2.0!
        Me.Line39_c1.Name = "Line39_c1"
        Me.Line39_c1.Top = 0.754!
        Me.Line39_c1.Width = 0.0!
        Me.Line39_c1.X1 = 8.343!
        Me.Line39_c1.X2 = 8.343!
        Me.Line39_c1.Y1 = 0.754!
        Me.Line39_c1.Y2 = 1.096!
        '
        'Line2_c1
        '
        Me.Line2_c1.AnchorBottom = True
        Me.Line2_c1.Height = 0.3419999!
        Me.Line2_c1.Left = 9.476!
        Me.Line2_c1.LineWeight = 2.0!
        Me.Line2_c1.Name = "Line2_c1"
        Me.Line2_c1.Top = 0.754!
        Me.Line2_c1.Width = 0.0!
        Me.Line2_c1.X1 = 9.476!
        Me.Line2_c1.X2 = 9.476!
        Me.Line2_c1.Y1 = 0.754!
        Me.Line2_c1.Y2 = 1.096!
        '
        'Line6_c1
        '
        Me.Line6_c1.AnchorBottom = True
        Me.Line6_c1.Height = 0.3419999!
        Me.Line6_c1.Left = 12.875!
        Me.Line6_c1.LineWeight = 2.0!
        Me.Line6_c1.Name = "Line6_c1"
        Me.Line6_c1.Top = 0.754!
        Me.Line6_c1.Width = 0.0!
        Me.Line6_c1.X1 = 12.875!
        Me.Line6_c1.X2 = 12.875!
        Me.Line6_c1.Y1 = 0.754!
        Me.Line6_c1.Y2 = 1.096!
        '
        'Line11_c1
        '
        Me.Line11_c1.Height = 0.0!
        Me.Line11_c1.Left = 5.622757!
        Me.Line11_c1.LineWeight = 1.0!
        Me.Line11_c1.Name = "Line11_c1"
        Me.Line11_c1.Top = 0.492126!
        Me.Line11_c1.Width = 4.094486!
        Me.Line11_c1.X1 = 5.622757!
        Me.Line11_c1.X2 = 9.717243!
        Me.Line11_c1.Y1 = 0.492126!
        Me.Line11_c1.Y2 = 0.492126!
        '
        'Line12_c1
        '
        Me.Line12_c1.Height = 0.0!
        Me.Line12_c1.Left = 5.623!
        Me.Line12_c1.LineWeight = 1.0!
        Me.Line12_c1.Name = "Line12_c1"
        Me.Line12_c1.Top = 0.52!
        Me.Line12_c1.Width = 4.094485!
        Me.Line12_c1.X1 = 5.623!
        Me.Line12_c1.X2 = 9.717485!
        Me.Line12_c1.Y1 = 0.52!
        Me.Line12_c1.Y2 = 0.52!
        '
        'Line3_c1
        '
        Me.Line3_c1.AnchorBottom = True
        Me.Line3_c1.Height = 0.3419999!
        Me.Line3_c1.Left = 11.742!
        Me.Line3_c1.LineWeight = 2.0!
        Me.Line3_c1.Name = "Line3_c1"
        Me.Line3_c1.Top = 0.754!
        Me.Line3_c1.Width = 0.0!
        Me.Line3_c1.X1 = 11.742!
        Me.Line3_c1.X2 = 11.742!
        Me.Line3_c1.Y1 = 0.754!
        Me.Line3_c1.Y2 = 1.096!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
        Me.KomonsakiName.Text = "サンプル株式会社９９９９９９９９９９９９"
        Me.KomonsakiName.Top = 0.5511808!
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
        Me.KomonsakiID.Top = 0.5511808!
        Me.KomonsakiID.Width = 0.4720472!
        '
        'Tsuki1
        '
        Me.Tsuki1.Height = 0.1968504!
        Me.Tsuki1.Left = 1.038457!
        Me.Tsuki1.Name = "Tsuki1"
        Me.Tsuki1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsuki1.Text = "XX"
        Me.Tsuki1.Top = 0.8271654!
        Me.Tsuki1.Width = 0.1968504!
        '
        'Nen1
        '
        Me.Nen1.Height = 0.1968504!
        Me.Nen1.Left = 0.6964567!
        Me.Nen1.Name = "Nen1"
        Me.Nen1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Nen1.Text = "XX"
        Me.Nen1.Top = 0.8271654!
        Me.Nen1.Width = 0.1968504!
        '
        'lblJigyoNen2111_c1
        '
        Me.lblJigyoNen2111_c1.Height = 0.1968504!
        Me.lblJigyoNen2111_c1.HyperLink = Nothing
        Me.lblJigyoNen2111_c1.Left = 12.4122!
        Me.lblJigyoNen2111_c1.Name = "lblJigyoNen2111_c1"
        Me.lblJigyoNen2111_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen2111_c1.Text = "年"
        Me.lblJigyoNen2111_c1.Top = 0.5511804!
        Me.lblJigyoNen2111_c1.Width = 0.1968504!
        '
        'ToJigyoNendoGGG
        '
        Me.ToJigyoNendoGGG.CanGrow = False
        Me.ToJigyoNendoGGG.Height = 0.1968504!
        Me.ToJigyoNendoGGG.Left = 11.96062!
        Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
        Me.ToJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.ToJigyoNendoGGG.Text = "平成"
        Me.ToJigyoNendoGGG.Top = 0.5511804!
        Me.ToJigyoNendoGGG.Width = 0.3149738!
        '
        'ToJigyoNendoYY
        '
        Me.ToJigyoNendoYY.CanGrow = False
        Me.ToJigyoNendoYY.Height = 0.1968504!
        Me.ToJigyoNendoYY.Left = 12.24547!
        Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
        Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoYY.Text = "XX"
        Me.ToJigyoNendoYY.Top = 0.5511804!
        Me.ToJigyoNendoYY.Width = 0.1968504!
        '
        'lblJigyoTsuki2111_c1
        '
        Me.lblJigyoTsuki2111_c1.Height = 0.1968504!
        Me.lblJigyoTsuki2111_c1.HyperLink = Nothing
        Me.lblJigyoTsuki2111_c1.Left = 12.74565!
        Me.lblJigyoTsuki2111_c1.Name = "lblJigyoTsuki2111_c1"
        Me.lblJigyoTsuki2111_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTsuki2111_c1.Text = "月"
        Me.lblJigyoTsuki2111_c1.Top = 0.5511804!
        Me.lblJigyoTsuki2111_c1.Width = 0.1968504!
        '
        'ToJigyoNendoMM
        '
        Me.ToJigyoNendoMM.CanGrow = False
        Me.ToJigyoNendoMM.Height = 0.1968504!
        Me.ToJigyoNendoMM.Left = 12.57892!
        Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
        Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoMM.Text = "XX"
        Me.ToJigyoNendoMM.Top = 0.5511804!
        Me.ToJigyoNendoMM.Width = 0.1968504!
        '
        'lblJigyoHi2111_c1
        '
        Me.lblJigyoHi2111_c1.Height = 0.1968504!
        Me.lblJigyoHi2111_c1.HyperLink = Nothing
        Me.lblJigyoHi2111_c1.Left = 13.0791!
        Me.lblJigyoHi2111_c1.Name = "lblJigyoHi2111_c1"
        Me.lblJigyoHi2111_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoHi2111_c1.Text = "日"
        Me.lblJigyoHi2111_c1.Top = 0.5511804!
        Me.lblJigyoHi2111_c1.Width = 0.1968504!
        '
        'lblJigyoNendo2_c1
        '
        Me.lblJigyoNendo2_c1.Height = 0.1968504!
        Me.lblJigyoNendo2_c1.HyperLink = Nothing
        Me.lblJigyoNendo2_c1.Left = 11.76378!
        Me.lblJigyoNendo2_c1.Name = "lblJigyoNendo2_c1"
        Me.lblJigyoNendo2_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNendo2_c1.Text = "至"
        Me.lblJigyoNendo2_c1.Top = 0.5511804!
        Me.lblJigyoNendo2_c1.Width = 0.1968504!
        '
        'lblJigyoNen1111_c1
        '
        Me.lblJigyoNen1111_c1.Height = 0.1968504!
        Me.lblJigyoNen1111_c1.HyperLink = Nothing
        Me.lblJigyoNen1111_c1.Left = 12.4122!
        Me.lblJigyoNen1111_c1.Name = "lblJigyoNen1111_c1"
        Me.lblJigyoNen1111_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen1111_c1.Text = "年"
        Me.lblJigyoNen1111_c1.Top = 0.3936992!
        Me.lblJigyoNen1111_c1.Width = 0.1968504!
        '
        'FromJigyoNendoGGG
        '
        Me.FromJigyoNendoGGG.CanGrow = False
        Me.FromJigyoNendoGGG.Height = 0.1968504!
        Me.FromJigyoNendoGGG.Left = 11.96062!
        Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
        Me.FromJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
        Me.FromJigyoNendoGGG.Text = "平成"
        Me.FromJigyoNendoGGG.Top = 0.3936992!
        Me.FromJigyoNendoGGG.Width = 0.3149606!
        '
        'FromJigyoNendoYY
        '
        Me.FromJigyoNendoYY.CanGrow = False
        Me.FromJigyoNendoYY.Height = 0.1968504!
        Me.FromJigyoNendoYY.Left = 12.24547!
        Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
        Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoYY.Text = "XX"
        Me.FromJigyoNendoYY.Top = 0.3936992!
        Me.FromJigyoNendoYY.Width = 0.1968504!
        '
        'lblJigyoTsuki1111_c1
        '
        Me.lblJigyoTsuki1111_c1.Height = 0.1968504!
        Me.lblJigyoTsuki1111_c1.HyperLink = Nothing
        Me.lblJigyoTsuki1111_c1.Left = 12.74565!
        Me.lblJigyoTsuki1111_c1.Name = "lblJigyoTsuki1111_c1"
        Me.lblJigyoTsuki1111_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTsuki1111_c1.Text = "月"
        Me.lblJigyoTsuki1111_c1.Top = 0.3936992!
        Me.lblJigyoTsuki1111_c1.Width = 0.1968504!
        '
        'FromJigyoNendoMM
        '
        Me.FromJigyoNendoMM.CanGrow = False
        Me.FromJigyoNendoMM.Height = 0.1968504!
        Me.FromJigyoNendoMM.Left = 12.57892!
        Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
        Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoMM.Text = "XX"
        Me.FromJigyoNendoMM.Top = 0.3936992!
        Me.FromJigyoNendoMM.Width = 0.1968504!
        '
        'lblJigyoHi1111_c1
        '
        Me.lblJigyoHi1111_c1.Height = 0.1968504!
        Me.lblJigyoHi1111_c1.HyperLink = Nothing
        Me.lblJigyoHi1111_c1.Left = 13.0791!
        Me.lblJigyoHi1111_c1.Name = "lblJigyoHi1111_c1"
        Me.lblJigyoHi1111_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoHi1111_c1.Text = "日"
        Me.lblJigyoHi1111_c1.Top = 0.3936992!
        Me.lblJigyoHi1111_c1.Width = 0.1968504!
        '
        'lblJigyoNendo1_c1
        '
        Me.lblJigyoNendo1_c1.Height = 0.1968504!
        Me.lblJigyoNendo1_c1.HyperLink = Nothing
        Me.lblJigyoNendo1_c1.Left = 11.76378!
        Me.lblJigyoNendo1_c1.Name = "lblJigyoNendo1_c1"
        Me.lblJigyoNendo1_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNendo1_c1.Text = "自"
        Me.lblJigyoNendo1_c1.Top = 0.3936992!
        Me.lblJigyoNendo1_c1.Width = 0.1968504!
        '
        'lblJigyoNen3111_c1
        '
        Me.lblJigyoNen3111_c1.Height = 0.1968504!
        Me.lblJigyoNen3111_c1.HyperLink = Nothing
        Me.lblJigyoNen3111_c1.Left = 13.82781!
        Me.lblJigyoNen3111_c1.Name = "lblJigyoNen3111_c1"
        Me.lblJigyoNen3111_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoNen3111_c1.Text = "年"
        Me.lblJigyoNen3111_c1.Top = 0.3936992!
        Me.lblJigyoNen3111_c1.Width = 0.1968504!
        '
        'TeishutsuGengo
        '
        Me.TeishutsuGengo.CanGrow = False
        Me.TeishutsuGengo.Height = 0.1968504!
        Me.TeishutsuGengo.Left = 13.36066!
        Me.TeishutsuGengo.Name = "TeishutsuGengo"
        Me.TeishutsuGengo.Style = "font-size: 9.75pt; text-align: center"
        Me.TeishutsuGengo.Text = "平成"
        Me.TeishutsuGengo.Top = 0.3936992!
        Me.TeishutsuGengo.Width = 0.3149738!
        '
        'TeishutsuNen
        '
        Me.TeishutsuNen.CanGrow = False
        Me.TeishutsuNen.Height = 0.1968504!
        Me.TeishutsuNen.Left = 13.6533!
        Me.TeishutsuNen.Name = "TeishutsuNen"
        Me.TeishutsuNen.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TeishutsuNen.Text = "XX"
        Me.TeishutsuNen.Top = 0.3936992!
        Me.TeishutsuNen.Width = 0.1968504!
        '
        'lblJigyoTsuki311_c1
        '
        Me.lblJigyoTsuki311_c1.Height = 0.1968504!
        Me.lblJigyoTsuki311_c1.HyperLink = Nothing
        Me.lblJigyoTsuki311_c1.Left = 14.17685!
        Me.lblJigyoTsuki311_c1.Name = "lblJigyoTsuki311_c1"
        Me.lblJigyoTsuki311_c1.Style = "font-size: 9.75pt"
        Me.lblJigyoTsuki311_c1.Text = "月分"
        Me.lblJigyoTsuki311_c1.Top = 0.3936992!
        Me.lblJigyoTsuki311_c1.Width = 0.3149606!
        '
        'TeishutsuTsuki
        '
        Me.TeishutsuTsuki.CanGrow = False
        Me.TeishutsuTsuki.Height = 0.1968504!
        Me.TeishutsuTsuki.Left = 14.00233!
        Me.TeishutsuTsuki.Name = "TeishutsuTsuki"
        Me.TeishutsuTsuki.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.TeishutsuTsuki.Text = "XX"
        Me.TeishutsuTsuki.Top = 0.3936992!
        Me.TeishutsuTsuki.Width = 0.1968504!
        '
        'lblKonki_c1
        '
        Me.lblKonki_c1.Height = 0.1968504!
        Me.lblKonki_c1.HyperLink = Nothing
        Me.lblKonki_c1.Left = 13.36066!
        Me.lblKonki_c1.Name = "lblKonki_c1"
        Me.lblKonki_c1.Style = "font-size: 9.75pt"
        Me.lblKonki_c1.Text = "今期"
        Me.lblKonki_c1.Top = 0.5511804!
        Me.lblKonki_c1.Width = 0.3149606!
        '
        'lblKagetsu_c1
        '
        Me.lblKagetsu_c1.Height = 0.1968504!
        Me.lblKagetsu_c1.HyperLink = Nothing
        Me.lblKagetsu_c1.Left = 13.84024!
        Me.lblKagetsu_c1.Name = "lblKagetsu_c1"
        Me.lblKagetsu_c1.Style = "font-size: 9.75pt"
        Me.lblKagetsu_c1.Text = "ヶ月目"
        Me.lblKagetsu_c1.Top = 0.5511804!
        Me.lblKagetsu_c1.Width = 0.4722642!
        '
        'Tsukisu
        '
        Me.Tsukisu.CanGrow = False
        Me.Tsukisu.Height = 0.197!
        Me.Tsukisu.Left = 13.65556!
        Me.Tsukisu.Name = "Tsukisu"
        Me.Tsukisu.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.Tsukisu.Text = "XX"
        Me.Tsukisu.Top = 0.5511804!
        Me.Tsukisu.Width = 0.197!
        '
        'lblKessan_c1
        '
        Me.lblKessan_c1.Height = 0.1968504!
        Me.lblKessan_c1.HyperLink = Nothing
        Me.lblKessan_c1.Left = 13.73229!
        Me.lblKessan_c1.Name = "lblKessan_c1"
        Me.lblKessan_c1.Style = "font-size: 9.75pt; text-align: center"
        Me.lblKessan_c1.Text = "決算月"
        Me.lblKessan_c1.Top = 0.5511804!
        Me.lblKessan_c1.Width = 0.472441!
        '
        'lblTanni_c1
        '
        Me.lblTanni_c1.Height = 0.1968504!
        Me.lblTanni_c1.HyperLink = Nothing
        Me.lblTanni_c1.Left = 14.66704!
        Me.lblTanni_c1.Name = "lblTanni_c1"
        Me.lblTanni_c1.Style = "font-size: 9.75pt; text-align: center"
        Me.lblTanni_c1.Text = "単位"
        Me.lblTanni_c1.Top = 0.5511804!
        Me.lblTanni_c1.Width = 0.3149606!
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.1968504!
        Me.Tanni.Left = 14.99637!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 9.75pt"
        Me.Tanni.Text = "XX円"
        Me.Tanni.Top = 0.5511804!
        Me.Tanni.Width = 0.3149606!
        '
        'ToJigyoNendoDD
        '
        Me.ToJigyoNendoDD.CanGrow = False
        Me.ToJigyoNendoDD.Height = 0.1968504!
        Me.ToJigyoNendoDD.Left = 12.91238!
        Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
        Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoDD.Text = "XX"
        Me.ToJigyoNendoDD.Top = 0.5511804!
        Me.ToJigyoNendoDD.Width = 0.1968504!
        '
        'FromJigyoNendoDD
        '
        Me.FromJigyoNendoDD.CanGrow = False
        Me.FromJigyoNendoDD.Height = 0.1968504!
        Me.FromJigyoNendoDD.Left = 12.91238!
        Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
        Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoDD.Text = "XX"
        Me.FromJigyoNendoDD.Top = 0.3936992!
        Me.FromJigyoNendoDD.Width = 0.1968504!
        '
        'Line_c1
        '
        Me.Line_c1.Height = 0.0!
        Me.Line_c1.Left = 0.0!
        Me.Line_c1.LineWeight = 3.0!
        Me.Line_c1.Name = "Line_c1"
        Me.Line_c1.Top = 0.748!
        Me.Line_c1.Width = 15.328!
        Me.Line_c1.X1 = 0.0!
        Me.Line_c1.X2 = 15.328!
        Me.Line_c1.Y1 = 0.748!
        Me.Line_c1.Y2 = 0.748!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'Era1
        '
        Me.Era1.Height = 0.1968504!
        Me.Era1.Left = 0.4330709!
        Me.Era1.Name = "Era1"
        Me.Era1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era1.Text = "譲位"
        Me.Era1.Top = 0.8271654!
        Me.Era1.Width = 0.3070866!
        '
        'Era2
        '
        Me.Era2.Height = 0.1968504!
        Me.Era2.Left = 1.564567!
        Me.Era2.Name = "Era2"
        Me.Era2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era2.Text = "譲位"
        Me.Era2.Top = 0.8271654!
        Me.Era2.Width = 0.3070866!
        '
        'Era3
        '
        Me.Era3.Height = 0.1968504!
        Me.Era3.Left = 2.697638!
        Me.Era3.Name = "Era3"
        Me.Era3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era3.Text = "譲位"
        Me.Era3.Top = 0.8271654!
        Me.Era3.Width = 0.3070866!
        '
        'Era4
        '
        Me.Era4.Height = 0.1968504!
        Me.Era4.Left = 3.830709!
        Me.Era4.Name = "Era4"
        Me.Era4.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era4.Text = "譲位"
        Me.Era4.Top = 0.8271654!
        Me.Era4.Width = 0.3070866!
        '
        'Era5
        '
        Me.Era5.Height = 0.1968504!
        Me.Era5.Left = 4.96378!
        Me.Era5.Name = "Era5"
        Me.Era5.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era5.Text = "譲位"
        Me.Era5.Top = 0.8271654!
        Me.Era5.Width = 0.3070866!
        '
        'Era6
        '
        Me.Era6.Height = 0.1968504!
        Me.Era6.Left = 6.096851!
        Me.Era6.Name = "Era6"
        Me.Era6.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era6.Text = "譲位"
        Me.Era6.Top = 0.8271654!
        Me.Era6.Width = 0.3070866!
        '
        'Era7
        '
        Me.Era7.Height = 0.1968504!
        Me.Era7.Left = 7.229528!
        Me.Era7.Name = "Era7"
        Me.Era7.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era7.Text = "譲位"
        Me.Era7.Top = 0.8271654!
        Me.Era7.Width = 0.3070866!
        '
        'Era8
        '
        Me.Era8.Height = 0.1968504!
        Me.Era8.Left = 8.362599!
        Me.Era8.Name = "Era8"
        Me.Era8.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era8.Text = "譲位"
        Me.Era8.Top = 0.8271654!
        Me.Era8.Width = 0.3070866!
        '
        'Era9
        '
        Me.Era9.Height = 0.1968504!
        Me.Era9.Left = 9.49567!
        Me.Era9.Name = "Era9"
        Me.Era9.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era9.Text = "譲位"
        Me.Era9.Top = 0.8271654!
        Me.Era9.Width = 0.3070866!
        '
        'Era10
        '
        Me.Era10.Height = 0.1968504!
        Me.Era10.Left = 10.62874!
        Me.Era10.Name = "Era10"
        Me.Era10.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era10.Text = "譲位"
        Me.Era10.Top = 0.8271654!
        Me.Era10.Width = 0.3070866!
        '
        'Era11
        '
        Me.Era11.Height = 0.1968504!
        Me.Era11.Left = 11.76181!
        Me.Era11.Name = "Era11"
        Me.Era11.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era11.Text = "譲位"
        Me.Era11.Top = 0.8271654!
        Me.Era11.Width = 0.3070866!
        '
        'Era12
        '
        Me.Era12.Height = 0.1968504!
        Me.Era12.Left = 12.89449!
        Me.Era12.Name = "Era12"
        Me.Era12.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-char-set: 128"
        Me.Era12.Text = "譲位"
        Me.Era12.Top = 0.8271654!
        Me.Era12.Width = 0.3070866!
        '
        'ZaiHjNenkanShukeiOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.59375!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53543!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 15.329!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " &
            "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-si" &
            "ze-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " &
            "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.HibetsuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Day, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNichi_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiGokei8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotal_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTsuki_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNanameLine_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHi_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl5Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl5M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoukei_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl10M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl11M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl12M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl9M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6M_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl9Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl10Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl11Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl12Y_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen2111_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTsuki2111_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoHi2111_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNendo2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen1111_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTsuki1111_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoHi1111_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNendo1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoNen3111_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyoTsuki311_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeishutsuTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKonki_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKagetsu_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTanni_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
