Option Strict Off
Option Explicit On

''' <summary>
''' ZaiCfGenkinDotobutsuNaiyoOutputEdit の帳票定義クラスです。
''' </summary>
Partial Public Class ZaiCfGenkinDotobutsuNaiyoOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiCfGenkinDotobutsuNaiyoOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblPage_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKeisankikan_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNen1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNen2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHi1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHi2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKishuzandaka_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKimatsuzandaka_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKingakuTanni_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DataTitle52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DataTitle51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DataTitle42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.DataTitle1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DataTitle2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DataTitle3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.DataTitle41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KishuZandaka1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KimatsuZandaka1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KishuZandaka2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KishuZandaka3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KishuZandaka4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KishuZandaka5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KimatsuZandaka2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KimatsuZandaka3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KimatsuZandaka4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KimatsuZandaka5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line15_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblPage_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeisankikan_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHi2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKishuzandaka_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKimatsuzandaka_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingakuTanni_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTitle52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTitle51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTitle42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTitle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTitle41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KishuZandaka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KimatsuZandaka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KishuZandaka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KishuZandaka3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KishuZandaka4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KishuZandaka5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KimatsuZandaka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KimatsuZandaka3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KimatsuZandaka4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KimatsuZandaka5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.DataTitle52, Me.DataTitle51, Me.DataTitle42, Me.Line5_c1, Me.Line6_c1, Me.Line7_c1, Me.Line8_c1, Me.Line_c1, Me.Line9_c1, Me.Line13_c1, Me.Line14_c1, Me.DataTitle1, Me.DataTitle2, Me.DataTitle3, Me.Line16_c1, Me.Line17_c1, Me.Line18_c1, Me.Line19_c1, Me.Line20_c1, Me.DataTitle41, Me.KishuZandaka1, Me.KimatsuZandaka1, Me.KishuZandaka2, Me.KishuZandaka3, Me.KishuZandaka4, Me.KishuZandaka5, Me.KimatsuZandaka2, Me.KimatsuZandaka3, Me.KimatsuZandaka4, Me.KimatsuZandaka5, Me.Line15_c1, Me.Line10_c1})
        Me.Detail.Height = 1.7!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b3, Me.lblPage_c1, Me.lblTitle1_c1, Me.lblTitle2_c1, Me.KomonsakiID, Me.KomonsakiName, Me.lblKeisankikan_c1, Me.lbl1_c1, Me.lbl2_c1, Me.lblNen1_c1, Me.lblNen2_c1, Me.lblTuki1_c1, Me.lblTuki2_c1, Me.lblHi1_c1, Me.lblHi2_c1, Me.FromJigyoNendoGGG, Me.ToJigyoNendoGGG, Me.FromJigyoNendoYY, Me.ToJigyoNendoYY, Me.FromJigyoNendoMM, Me.ToJigyoNendoMM, Me.FromJigyoNendoDD, Me.ToJigyoNendoDD, Me.Line3_c1, Me.Line2_c1, Me.Line4_c1, Me.Line11_c1, Me.Line12_c1, Me.lblKishuzandaka_c3, Me.lblKimatsuzandaka_c3, Me.Page, Me.lblVersion_1_0_10, Me.Line21_c1, Me.Line22_c1, Me.Line1_c1, Me.lblKingakuTanni_c1, Me.Tanni})
        Me.PageHeader.Height = 1.7!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape_b3
        '
        Me.Shape_b3.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
        Me.Shape_b3.Height = 0.32!
        Me.Shape_b3.Left = 0.0!
        Me.Shape_b3.LineColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Shape_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape_b3.Name = "Shape_b3"
        Me.Shape_b3.RoundingRadius = 9.999999!
        Me.Shape_b3.Top = 1.324976!
        Me.Shape_b3.Width = 6.97!
        '
        'lblPage_c1
        '
        Me.lblPage_c1.Height = 0.1887303!
        Me.lblPage_c1.HyperLink = Nothing
        Me.lblPage_c1.Left = 6.771654!
        Me.lblPage_c1.Name = "lblPage_c1"
        Me.lblPage_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblPage_c1.Text = "頁"
        Me.lblPage_c1.Top = 1.153051!
        Me.lblPage_c1.Width = 0.1574803!
        '
        'lblTitle1_c1
        '
        Me.lblTitle1_c1.Height = 0.3455!
        Me.lblTitle1_c1.HyperLink = Nothing
        Me.lblTitle1_c1.Left = 1.968307!
        Me.lblTitle1_c1.Name = "lblTitle1_c1"
        Me.lblTitle1_c1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1_c1.Text = "現金同等物調整内容一覧表"
        Me.lblTitle1_c1.Top = 0.1656004!
        Me.lblTitle1_c1.Width = 3.063!
        '
        'lblTitle2_c1
        '
        Me.lblTitle2_c1.Height = 0.2115649!
        Me.lblTitle2_c1.HyperLink = Nothing
        Me.lblTitle2_c1.Left = 0.8!
        Me.lblTitle2_c1.Name = "lblTitle2_c1"
        Me.lblTitle2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblTitle2_c1.Text = "貸借対照表の[現預金]とキャッシュ・フロー計算書の[現金及び現金同等物]の調整内容一覧"
        Me.lblTitle2_c1.Top = 0.5924754!
        Me.lblTitle2_c1.Width = 5.250003!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.Height = 0.2!
        Me.KomonsakiID.Left = 7.450583E-09!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 1.128125!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.Height = 0.2!
        Me.KomonsakiName.Left = 0.5!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 1.128125!
        Me.KomonsakiName.Width = 3.54225!
        '
        'lblKeisankikan_c1
        '
        Me.lblKeisankikan_c1.Height = 0.1887303!
        Me.lblKeisankikan_c1.HyperLink = Nothing
        Me.lblKeisankikan_c1.Left = 3.908099!
        Me.lblKeisankikan_c1.Name = "lblKeisankikan_c1"
        Me.lblKeisankikan_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblKeisankikan_c1.Text = "計算期間"
        Me.lblKeisankikan_c1.Top = 0.9955701!
        Me.lblKeisankikan_c1.Width = 0.5984252!
        '
        'lbl1_c1
        '
        Me.lbl1_c1.Height = 0.1887303!
        Me.lbl1_c1.HyperLink = Nothing
        Me.lbl1_c1.Left = 4.458759!
        Me.lbl1_c1.Name = "lbl1_c1"
        Me.lbl1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lbl1_c1.Text = "自"
        Me.lbl1_c1.Top = 0.9955701!
        Me.lbl1_c1.Width = 0.1574803!
        '
        'lbl2_c1
        '
        Me.lbl2_c1.Height = 0.1887303!
        Me.lbl2_c1.HyperLink = Nothing
        Me.lbl2_c1.Left = 4.458759!
        Me.lbl2_c1.Name = "lbl2_c1"
        Me.lbl2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lbl2_c1.Text = "至"
        Me.lbl2_c1.Top = 1.15187!
        Me.lbl2_c1.Width = 0.1574803!
        '
        'lblNen1_c1
        '
        Me.lblNen1_c1.Height = 0.1887303!
        Me.lblNen1_c1.HyperLink = Nothing
        Me.lblNen1_c1.Left = 5.091179!
        Me.lblNen1_c1.Name = "lblNen1_c1"
        Me.lblNen1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblNen1_c1.Text = "年"
        Me.lblNen1_c1.Top = 0.9955701!
        Me.lblNen1_c1.Width = 0.1574803!
        '
        'lblNen2_c1
        '
        Me.lblNen2_c1.Height = 0.1887303!
        Me.lblNen2_c1.HyperLink = Nothing
        Me.lblNen2_c1.Left = 5.091179!
        Me.lblNen2_c1.Name = "lblNen2_c1"
        Me.lblNen2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblNen2_c1.Text = "年"
        Me.lblNen2_c1.Top = 1.15187!
        Me.lblNen2_c1.Width = 0.1574803!
        '
        'lblTuki1_c1
        '
        Me.lblTuki1_c1.Height = 0.1887303!
        Me.lblTuki1_c1.HyperLink = Nothing
        Me.lblTuki1_c1.Left = 5.419775!
        Me.lblTuki1_c1.Name = "lblTuki1_c1"
        Me.lblTuki1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblTuki1_c1.Text = "月"
        Me.lblTuki1_c1.Top = 0.9955701!
        Me.lblTuki1_c1.Width = 0.1574803!
        '
        'lblTuki2_c1
        '
        Me.lblTuki2_c1.Height = 0.1887303!
        Me.lblTuki2_c1.HyperLink = Nothing
        Me.lblTuki2_c1.Left = 5.419775!
        Me.lblTuki2_c1.Name = "lblTuki2_c1"
        Me.lblTuki2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblTuki2_c1.Text = "月"
        Me.lblTuki2_c1.Top = 1.15187!
        Me.lblTuki2_c1.Width = 0.1574803!
        '
        'lblHi1_c1
        '
        Me.lblHi1_c1.Height = 0.1887303!
        Me.lblHi1_c1.HyperLink = Nothing
        Me.lblHi1_c1.Left = 5.748369!
        Me.lblHi1_c1.Name = "lblHi1_c1"
        Me.lblHi1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblHi1_c1.Text = "日"
        Me.lblHi1_c1.Top = 0.9955701!
        Me.lblHi1_c1.Width = 0.1574803!
        '
        'lblHi2_c1
        '
        Me.lblHi2_c1.Height = 0.1887303!
        Me.lblHi2_c1.HyperLink = Nothing
        Me.lblHi2_c1.Left = 5.748369!
        Me.lblHi2_c1.Name = "lblHi2_c1"
        Me.lblHi2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblHi2_c1.Text = "日"
        Me.lblHi2_c1.Top = 1.153051!
        Me.lblHi2_c1.Width = 0.1574803!
        '
        'FromJigyoNendoGGG
        '
        Me.FromJigyoNendoGGG.CanGrow = False
        Me.FromJigyoNendoGGG.Height = 0.1887303!
        Me.FromJigyoNendoGGG.Left = 4.624789!
        Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
        Me.FromJigyoNendoGGG.Style = "text-align: center"
        Me.FromJigyoNendoGGG.Text = "平成"
        Me.FromJigyoNendoGGG.Top = 0.9955701!
        Me.FromJigyoNendoGGG.Width = 0.2952756!
        '
        'ToJigyoNendoGGG
        '
        Me.ToJigyoNendoGGG.CanGrow = False
        Me.ToJigyoNendoGGG.Height = 0.1887303!
        Me.ToJigyoNendoGGG.Left = 4.624789!
        Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
        Me.ToJigyoNendoGGG.Style = "text-align: center"
        Me.ToJigyoNendoGGG.Text = "平成"
        Me.ToJigyoNendoGGG.Top = 1.15187!
        Me.ToJigyoNendoGGG.Width = 0.2952756!
        '
        'FromJigyoNendoYY
        '
        Me.FromJigyoNendoYY.CanGrow = False
        Me.FromJigyoNendoYY.Height = 0.1887303!
        Me.FromJigyoNendoYY.Left = 4.926882!
        Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
        Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoYY.Text = "XX"
        Me.FromJigyoNendoYY.Top = 0.9955701!
        Me.FromJigyoNendoYY.Width = 0.1574803!
        '
        'ToJigyoNendoYY
        '
        Me.ToJigyoNendoYY.CanGrow = False
        Me.ToJigyoNendoYY.Height = 0.1887303!
        Me.ToJigyoNendoYY.Left = 4.926882!
        Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
        Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoYY.Text = "XX"
        Me.ToJigyoNendoYY.Top = 1.15187!
        Me.ToJigyoNendoYY.Width = 0.1574803!
        '
        'FromJigyoNendoMM
        '
        Me.FromJigyoNendoMM.CanGrow = False
        Me.FromJigyoNendoMM.Height = 0.1887303!
        Me.FromJigyoNendoMM.Left = 5.255478!
        Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
        Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoMM.Text = "XX"
        Me.FromJigyoNendoMM.Top = 0.9955701!
        Me.FromJigyoNendoMM.Width = 0.1574803!
        '
        'ToJigyoNendoMM
        '
        Me.ToJigyoNendoMM.CanGrow = False
        Me.ToJigyoNendoMM.Height = 0.1887303!
        Me.ToJigyoNendoMM.Left = 5.255478!
        Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
        Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoMM.Text = "XX"
        Me.ToJigyoNendoMM.Top = 1.15187!
        Me.ToJigyoNendoMM.Width = 0.1574803!
        '
        'FromJigyoNendoDD
        '
        Me.FromJigyoNendoDD.CanGrow = False
        Me.FromJigyoNendoDD.Height = 0.1887303!
        Me.FromJigyoNendoDD.Left = 5.584072!
        Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
        Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.FromJigyoNendoDD.Text = "XX"
        Me.FromJigyoNendoDD.Top = 0.9955701!
        Me.FromJigyoNendoDD.Width = 0.1574803!
        '
        'ToJigyoNendoDD
        '
        Me.ToJigyoNendoDD.CanGrow = False
        Me.ToJigyoNendoDD.Height = 0.1887303!
        Me.ToJigyoNendoDD.Left = 5.584072!
        Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
        Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.ToJigyoNendoDD.Text = "XX"
        Me.ToJigyoNendoDD.Top = 1.15187!
        Me.ToJigyoNendoDD.Width = 0.1574803!
        '
        'Line3_c1
        '
        Me.Line3_c1.Height = 0.3157473!
        Me.Line3_c1.Left = 0.003937008!
        Me.Line3_c1.LineWeight = 1.0!
        Me.Line3_c1.Name = "Line3_c1"
        Me.Line3_c1.Top = 1.324976!
        Me.Line3_c1.Width = 0.0!
        Me.Line3_c1.X1 = 0.003937008!
        Me.Line3_c1.X2 = 0.003937008!
        Me.Line3_c1.Y1 = 1.324976!
        Me.Line3_c1.Y2 = 1.640723!
        '
        'Line2_c1
        '
        Me.Line2_c1.Height = 0.0!
        Me.Line2_c1.Left = 0.003937008!
        Me.Line2_c1.LineWeight = 1.0!
        Me.Line2_c1.Name = "Line2_c1"
        Me.Line2_c1.Top = 1.640723!
        Me.Line2_c1.Width = 6.96457!
        Me.Line2_c1.X1 = 0.003937008!
        Me.Line2_c1.X2 = 6.968507!
        Me.Line2_c1.Y1 = 1.640723!
        Me.Line2_c1.Y2 = 1.640723!
        '
        'Line4_c1
        '
        Me.Line4_c1.Height = 0.3149605!
        Me.Line4_c1.Left = 6.968507!
        Me.Line4_c1.LineWeight = 1.0!
        Me.Line4_c1.Name = "Line4_c1"
        Me.Line4_c1.Top = 1.325763!
        Me.Line4_c1.Width = 0.0!
        Me.Line4_c1.X1 = 6.968507!
        Me.Line4_c1.X2 = 6.968507!
        Me.Line4_c1.Y1 = 1.325763!
        Me.Line4_c1.Y2 = 1.640723!
        '
        'Line11_c1
        '
        Me.Line11_c1.Height = 0.311811!
        Me.Line11_c1.Left = 3.444884!
        Me.Line11_c1.LineWeight = 1.0!
        Me.Line11_c1.Name = "Line11_c1"
        Me.Line11_c1.Top = 1.324976!
        Me.Line11_c1.Width = 0.0!
        Me.Line11_c1.X1 = 3.444884!
        Me.Line11_c1.X2 = 3.444884!
        Me.Line11_c1.Y1 = 1.324976!
        Me.Line11_c1.Y2 = 1.636787!
        '
        'Line12_c1
        '
        Me.Line12_c1.Height = 0.311811!
        Me.Line12_c1.Left = 5.206696!
        Me.Line12_c1.LineWeight = 1.0!
        Me.Line12_c1.Name = "Line12_c1"
        Me.Line12_c1.Top = 1.324976!
        Me.Line12_c1.Width = 0.0!
        Me.Line12_c1.X1 = 5.206696!
        Me.Line12_c1.X2 = 5.206696!
        Me.Line12_c1.Y1 = 1.324976!
        Me.Line12_c1.Y2 = 1.636787!
        '
        'lblKishuzandaka_c3
        '
        Me.lblKishuzandaka_c3.Height = 0.1803149!
        Me.lblKishuzandaka_c3.HyperLink = Nothing
        Me.lblKishuzandaka_c3.Left = 3.752!
        Me.lblKishuzandaka_c3.Name = "lblKishuzandaka_c3"
        Me.lblKishuzandaka_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKishuzandaka_c3.Text = "期　首　残　高"
        Me.lblKishuzandaka_c3.Top = 1.4!
        Me.lblKishuzandaka_c3.Width = 1.148558!
        '
        'lblKimatsuzandaka_c3
        '
        Me.lblKimatsuzandaka_c3.Height = 0.1803149!
        Me.lblKimatsuzandaka_c3.HyperLink = Nothing
        Me.lblKimatsuzandaka_c3.Left = 5.513!
        Me.lblKimatsuzandaka_c3.Name = "lblKimatsuzandaka_c3"
        Me.lblKimatsuzandaka_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKimatsuzandaka_c3.Text = "期　末　残　高"
        Me.lblKimatsuzandaka_c3.Top = 1.4!
        Me.lblKimatsuzandaka_c3.Width = 1.148558!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1887303!
        Me.Page.Left = 6.53701!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 1.15187!
        Me.Page.Width = 0.2362205!
        '
        'lblVersion_1_0_10
        '
        Me.lblVersion_1_0_10.Height = 0.2!
        Me.lblVersion_1_0_10.HyperLink = Nothing
        Me.lblVersion_1_0_10.Left = 0.0!
        Me.lblVersion_1_0_10.Name = "lblVersion_1_0_10"
        Me.lblVersion_1_0_10.Style = ""
        Me.lblVersion_1_0_10.Text = "Label"
        Me.lblVersion_1_0_10.Top = 0.0!
        Me.lblVersion_1_0_10.Visible = False
        Me.lblVersion_1_0_10.Width = 0.2!
        '
        'Line21_c1
        '
        Me.Line21_c1.Height = 0.0!
        Me.Line21_c1.Left = 1.883308!
        Me.Line21_c1.LineWeight = 1.0!
        Me.Line21_c1.Name = "Line21_c1"
        Me.Line21_c1.Top = 0.5!
        Me.Line21_c1.Width = 3.232996!
        Me.Line21_c1.X1 = 1.883308!
        Me.Line21_c1.X2 = 5.116305!
        Me.Line21_c1.Y1 = 0.5!
        Me.Line21_c1.Y2 = 0.5!
        '
        'Line22_c1
        '
        Me.Line22_c1.Height = 0.0!
        Me.Line22_c1.Left = 1.883308!
        Me.Line22_c1.LineWeight = 1.0!
        Me.Line22_c1.Name = "Line22_c1"
        Me.Line22_c1.Top = 0.54!
        Me.Line22_c1.Width = 3.232996!
        Me.Line22_c1.X1 = 1.883308!
        Me.Line22_c1.X2 = 5.116305!
        Me.Line22_c1.Y1 = 0.54!
        Me.Line22_c1.Y2 = 0.54!
        '
        'Line1_c1
        '
        Me.Line1_c1.Height = 0.0!
        Me.Line1_c1.Left = 0.003937008!
        Me.Line1_c1.LineWeight = 1.0!
        Me.Line1_c1.Name = "Line1_c1"
        Me.Line1_c1.Top = 1.324976!
        Me.Line1_c1.Width = 6.96457!
        Me.Line1_c1.X1 = 0.003937008!
        Me.Line1_c1.X2 = 6.968507!
        Me.Line1_c1.Y1 = 1.324976!
        Me.Line1_c1.Y2 = 1.324976!
        '
        'lblKingakuTanni_c1
        '
        Me.lblKingakuTanni_c1.Height = 0.1887303!
        Me.lblKingakuTanni_c1.HyperLink = Nothing
        Me.lblKingakuTanni_c1.Left = 5.9375!
        Me.lblKingakuTanni_c1.Name = "lblKingakuTanni_c1"
        Me.lblKingakuTanni_c1.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblKingakuTanni_c1.Text = "単位"
        Me.lblKingakuTanni_c1.Top = 1.153051!
        Me.lblKingakuTanni_c1.Width = 0.2952756!
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.1887303!
        Me.Tanni.Left = 6.234115!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Tanni.Text = "XX円"
        Me.Tanni.Top = 1.153051!
        Me.Tanni.Width = 0.2959056!
        '
        'DataTitle52
        '
        Me.DataTitle52.CanGrow = False
        Me.DataTitle52.Height = 0.2!
        Me.DataTitle52.Left = 0.098!
        Me.DataTitle52.Name = "DataTitle52"
        Me.DataTitle52.Style = "font-size: 9.75pt; text-align: left"
        Me.DataTitle52.Text = "現金及び現金同等物"
        Me.DataTitle52.Top = 1.487375!
        Me.DataTitle52.Width = 3.287401!
        '
        'DataTitle51
        '
        Me.DataTitle51.CanGrow = False
        Me.DataTitle51.Height = 0.2!
        Me.DataTitle51.Left = 0.098!
        Me.DataTitle51.Name = "DataTitle51"
        Me.DataTitle51.Style = "font-size: 9.75pt; text-align: left"
        Me.DataTitle51.Text = "キャッシュフロー計算上の"
        Me.DataTitle51.Top = 1.352375!
        Me.DataTitle51.Width = 3.287401!
        '
        'DataTitle42
        '
        Me.DataTitle42.CanGrow = False
        Me.DataTitle42.Height = 0.2!
        Me.DataTitle42.Left = 0.098!
        Me.DataTitle42.Name = "DataTitle42"
        Me.DataTitle42.Style = "font-size: 9.75pt; text-align: left"
        Me.DataTitle42.Text = "（１－２＋３）"
        Me.DataTitle42.Top = 1.093375!
        Me.DataTitle42.Width = 3.287401!
        '
        'Line5_c1
        '
        Me.Line5_c1.Height = 0.0!
        Me.Line5_c1.Left = 0.003937008!
        Me.Line5_c1.LineWeight = 1.0!
        Me.Line5_c1.Name = "Line5_c1"
        Me.Line5_c1.Top = 0.6536663!
        Me.Line5_c1.Width = 6.96457!
        Me.Line5_c1.X1 = 0.003937008!
        Me.Line5_c1.X2 = 6.968507!
        Me.Line5_c1.Y1 = 0.6536663!
        Me.Line5_c1.Y2 = 0.6536663!
        '
        'Line6_c1
        '
        Me.Line6_c1.Height = 0.0!
        Me.Line6_c1.Left = 0.003937008!
        Me.Line6_c1.LineWeight = 1.0!
        Me.Line6_c1.Name = "Line6_c1"
        Me.Line6_c1.Top = 1.283587!
        Me.Line6_c1.Width = 6.96457!
        Me.Line6_c1.X1 = 0.003937008!
        Me.Line6_c1.X2 = 6.968507!
        Me.Line6_c1.Y1 = 1.283587!
        Me.Line6_c1.Y2 = 1.283587!
        '
        'Line7_c1
        '
        Me.Line7_c1.Height = 1.259842!
        Me.Line7_c1.Left = 0.003937008!
        Me.Line7_c1.LineWeight = 1.0!
        Me.Line7_c1.Name = "Line7_c1"
        Me.Line7_c1.Top = 0.02374508!
        Me.Line7_c1.Width = 0.0!
        Me.Line7_c1.X1 = 0.003937008!
        Me.Line7_c1.X2 = 0.003937008!
        Me.Line7_c1.Y1 = 0.02374508!
        Me.Line7_c1.Y2 = 1.283587!
        '
        'Line8_c1
        '
        Me.Line8_c1.Height = 1.259842!
        Me.Line8_c1.Left = 6.968507!
        Me.Line8_c1.LineWeight = 1.0!
        Me.Line8_c1.Name = "Line8_c1"
        Me.Line8_c1.Top = 0.02374508!
        Me.Line8_c1.Width = 0.0!
        Me.Line8_c1.X1 = 6.968507!
        Me.Line8_c1.X2 = 6.968507!
        Me.Line8_c1.Y1 = 0.02374508!
        Me.Line8_c1.Y2 = 1.283587!
        '
        'Line_c1
        '
        Me.Line_c1.Height = 0.0!
        Me.Line_c1.Left = 0.003937008!
        Me.Line_c1.LineWeight = 1.0!
        Me.Line_c1.Name = "Line_c1"
        Me.Line_c1.Top = 0.3387056!
        Me.Line_c1.Width = 6.96457!
        Me.Line_c1.X1 = 0.003937008!
        Me.Line_c1.X2 = 6.968507!
        Me.Line_c1.Y1 = 0.3387056!
        Me.Line_c1.Y2 = 0.3387056!
        '
        'Line9_c1
        '
        Me.Line9_c1.Height = 0.0!
        Me.Line9_c1.Left = 0.003937008!
        Me.Line9_c1.LineWeight = 1.0!
        Me.Line9_c1.Name = "Line9_c1"
        Me.Line9_c1.Top = 1.362328!
        Me.Line9_c1.Width = 6.96457!
        Me.Line9_c1.X1 = 0.003937008!
        Me.Line9_c1.X2 = 6.968507!
        Me.Line9_c1.Y1 = 1.362328!
        Me.Line9_c1.Y2 = 1.362328!
        '
        'Line13_c1
        '
        Me.Line13_c1.Height = 1.259842!
        Me.Line13_c1.Left = 3.444884!
        Me.Line13_c1.LineWeight = 1.0!
        Me.Line13_c1.Name = "Line13_c1"
        Me.Line13_c1.Top = 0.02374508!
        Me.Line13_c1.Width = 0.0!
        Me.Line13_c1.X1 = 3.444884!
        Me.Line13_c1.X2 = 3.444884!
        Me.Line13_c1.Y1 = 0.02374508!
        Me.Line13_c1.Y2 = 1.283587!
        '
        'Line14_c1
        '
        Me.Line14_c1.Height = 1.259842!
        Me.Line14_c1.Left = 5.206696!
        Me.Line14_c1.LineWeight = 1.0!
        Me.Line14_c1.Name = "Line14_c1"
        Me.Line14_c1.Top = 0.02374508!
        Me.Line14_c1.Width = 0.0!
        Me.Line14_c1.X1 = 5.206696!
        Me.Line14_c1.X2 = 5.206696!
        Me.Line14_c1.Y1 = 0.02374508!
        Me.Line14_c1.Y2 = 1.283587!
        '
        'DataTitle1
        '
        Me.DataTitle1.CanGrow = False
        Me.DataTitle1.Height = 0.2!
        Me.DataTitle1.Left = 0.098!
        Me.DataTitle1.Name = "DataTitle1"
        Me.DataTitle1.Style = "font-size: 9.75pt; text-align: left"
        Me.DataTitle1.Text = "貸借対照表の現預金残高"
        Me.DataTitle1.Top = 0.091!
        Me.DataTitle1.Width = 3.287!
        '
        'DataTitle2
        '
        Me.DataTitle2.CanGrow = False
        Me.DataTitle2.Height = 0.2!
        Me.DataTitle2.Left = 0.098!
        Me.DataTitle2.Name = "DataTitle2"
        Me.DataTitle2.Style = "font-size: 9.75pt; text-align: left"
        Me.DataTitle2.Text = "資金に加えない預金残高"
        Me.DataTitle2.Top = 0.406!
        Me.DataTitle2.Width = 3.287401!
        '
        'DataTitle3
        '
        Me.DataTitle3.CanGrow = False
        Me.DataTitle3.Height = 0.2!
        Me.DataTitle3.Left = 0.098!
        Me.DataTitle3.Name = "DataTitle3"
        Me.DataTitle3.Style = "font-size: 9.75pt; text-align: left"
        Me.DataTitle3.Text = "有価証券の資金の加算高"
        Me.DataTitle3.Top = 0.721!
        Me.DataTitle3.Width = 3.287401!
        '
        'Line16_c1
        '
        Me.Line16_c1.Height = 0.3149605!
        Me.Line16_c1.Left = 0.003937008!
        Me.Line16_c1.LineWeight = 1.0!
        Me.Line16_c1.Name = "Line16_c1"
        Me.Line16_c1.Top = 1.362328!
        Me.Line16_c1.Width = 0.0!
        Me.Line16_c1.X1 = 0.003937008!
        Me.Line16_c1.X2 = 0.003937008!
        Me.Line16_c1.Y1 = 1.362328!
        Me.Line16_c1.Y2 = 1.677288!
        '
        'Line17_c1
        '
        Me.Line17_c1.Height = 0.0!
        Me.Line17_c1.Left = 0.003937008!
        Me.Line17_c1.LineWeight = 1.0!
        Me.Line17_c1.Name = "Line17_c1"
        Me.Line17_c1.Top = 0.02374508!
        Me.Line17_c1.Width = 6.96457!
        Me.Line17_c1.X1 = 0.003937008!
        Me.Line17_c1.X2 = 6.968507!
        Me.Line17_c1.Y1 = 0.02374508!
        Me.Line17_c1.Y2 = 0.02374508!
        '
        'Line18_c1
        '
        Me.Line18_c1.Height = 0.3149605!
        Me.Line18_c1.Left = 6.968507!
        Me.Line18_c1.LineWeight = 1.0!
        Me.Line18_c1.Name = "Line18_c1"
        Me.Line18_c1.Top = 1.362328!
        Me.Line18_c1.Width = 0.0!
        Me.Line18_c1.X1 = 6.968507!
        Me.Line18_c1.X2 = 6.968507!
        Me.Line18_c1.Y1 = 1.362328!
        Me.Line18_c1.Y2 = 1.677288!
        '
        'Line19_c1
        '
        Me.Line19_c1.Height = 0.3149605!
        Me.Line19_c1.Left = 3.444884!
        Me.Line19_c1.LineWeight = 1.0!
        Me.Line19_c1.Name = "Line19_c1"
        Me.Line19_c1.Top = 1.362328!
        Me.Line19_c1.Width = 0.0!
        Me.Line19_c1.X1 = 3.444884!
        Me.Line19_c1.X2 = 3.444884!
        Me.Line19_c1.Y1 = 1.362328!
        Me.Line19_c1.Y2 = 1.677288!
        '
        'Line20_c1
        '
        Me.Line20_c1.Height = 0.3149605!
        Me.Line20_c1.Left = 5.206696!
        Me.Line20_c1.LineWeight = 1.0!
        Me.Line20_c1.Name = "Line20_c1"
        Me.Line20_c1.Top = 1.362328!
        Me.Line20_c1.Width = 0.0!
        Me.Line20_c1.X1 = 5.206696!
        Me.Line20_c1.X2 = 5.206696!
        Me.Line20_c1.Y1 = 1.362328!
        Me.Line20_c1.Y2 = 1.677288!
        '
        'DataTitle41
        '
        Me.DataTitle41.CanGrow = False
        Me.DataTitle41.Height = 0.2!
        Me.DataTitle41.Left = 0.098!
        Me.DataTitle41.Name = "DataTitle41"
        Me.DataTitle41.Style = "font-size: 9.75pt; text-align: left"
        Me.DataTitle41.Text = "現金及び現金等物"
        Me.DataTitle41.Top = 0.958375!
        Me.DataTitle41.Width = 3.287401!
        '
        'KishuZandaka1
        '
        Me.KishuZandaka1.CanGrow = False
        Me.KishuZandaka1.Height = 0.2!
        Me.KishuZandaka1.Left = 3.568076!
        Me.KishuZandaka1.Name = "KishuZandaka1"
        Me.KishuZandaka1.OutputFormat = resources.GetString("KishuZandaka1.OutputFormat")
        Me.KishuZandaka1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KishuZandaka1.Text = "△1,234,567,890,123"
        Me.KishuZandaka1.Top = 0.08122535!
        Me.KishuZandaka1.Width = 1.421676!
        '
        'KimatsuZandaka1
        '
        Me.KimatsuZandaka1.CanGrow = False
        Me.KimatsuZandaka1.Height = 0.2!
        Me.KimatsuZandaka1.Left = 5.329888!
        Me.KimatsuZandaka1.Name = "KimatsuZandaka1"
        Me.KimatsuZandaka1.OutputFormat = resources.GetString("KimatsuZandaka1.OutputFormat")
        Me.KimatsuZandaka1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KimatsuZandaka1.Text = "△1,234,567,890,123"
        Me.KimatsuZandaka1.Top = 0.08122535!
        Me.KimatsuZandaka1.Width = 1.421676!
        '
        'KishuZandaka2
        '
        Me.KishuZandaka2.CanGrow = False
        Me.KishuZandaka2.Height = 0.2!
        Me.KishuZandaka2.Left = 3.568076!
        Me.KishuZandaka2.Name = "KishuZandaka2"
        Me.KishuZandaka2.OutputFormat = resources.GetString("KishuZandaka2.OutputFormat")
        Me.KishuZandaka2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KishuZandaka2.Text = "△1,234,567,890,123"
        Me.KishuZandaka2.Top = 0.396186!
        Me.KishuZandaka2.Width = 1.421676!
        '
        'KishuZandaka3
        '
        Me.KishuZandaka3.CanGrow = False
        Me.KishuZandaka3.Height = 0.2!
        Me.KishuZandaka3.Left = 3.568076!
        Me.KishuZandaka3.Name = "KishuZandaka3"
        Me.KishuZandaka3.OutputFormat = resources.GetString("KishuZandaka3.OutputFormat")
        Me.KishuZandaka3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KishuZandaka3.Text = "△1,234,567,890,123"
        Me.KishuZandaka3.Top = 0.7111465!
        Me.KishuZandaka3.Width = 1.421676!
        '
        'KishuZandaka4
        '
        Me.KishuZandaka4.CanGrow = False
        Me.KishuZandaka4.Height = 0.2!
        Me.KishuZandaka4.Left = 3.568076!
        Me.KishuZandaka4.Name = "KishuZandaka4"
        Me.KishuZandaka4.OutputFormat = resources.GetString("KishuZandaka4.OutputFormat")
        Me.KishuZandaka4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KishuZandaka4.Text = "△1,234,567,890,123"
        Me.KishuZandaka4.Top = 1.026107!
        Me.KishuZandaka4.Width = 1.421676!
        '
        'KishuZandaka5
        '
        Me.KishuZandaka5.CanGrow = False
        Me.KishuZandaka5.Height = 0.2!
        Me.KishuZandaka5.Left = 3.568076!
        Me.KishuZandaka5.Name = "KishuZandaka5"
        Me.KishuZandaka5.OutputFormat = resources.GetString("KishuZandaka5.OutputFormat")
        Me.KishuZandaka5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KishuZandaka5.Text = "△1,234,567,890,123"
        Me.KishuZandaka5.Top = 1.419808!
        Me.KishuZandaka5.Width = 1.421676!
        '
        'KimatsuZandaka2
        '
        Me.KimatsuZandaka2.CanGrow = False
        Me.KimatsuZandaka2.Height = 0.2!
        Me.KimatsuZandaka2.Left = 5.329888!
        Me.KimatsuZandaka2.Name = "KimatsuZandaka2"
        Me.KimatsuZandaka2.OutputFormat = resources.GetString("KimatsuZandaka2.OutputFormat")
        Me.KimatsuZandaka2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KimatsuZandaka2.Text = "△1,234,567,890,123"
        Me.KimatsuZandaka2.Top = 0.396186!
        Me.KimatsuZandaka2.Width = 1.421676!
        '
        'KimatsuZandaka3
        '
        Me.KimatsuZandaka3.CanGrow = False
        Me.KimatsuZandaka3.Height = 0.2!
        Me.KimatsuZandaka3.Left = 5.329888!
        Me.KimatsuZandaka3.Name = "KimatsuZandaka3"
        Me.KimatsuZandaka3.OutputFormat = resources.GetString("KimatsuZandaka3.OutputFormat")
        Me.KimatsuZandaka3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KimatsuZandaka3.Text = "△1,234,567,890,123"
        Me.KimatsuZandaka3.Top = 0.7111465!
        Me.KimatsuZandaka3.Width = 1.421676!
        '
        'KimatsuZandaka4
        '
        Me.KimatsuZandaka4.CanGrow = False
        Me.KimatsuZandaka4.Height = 0.2!
        Me.KimatsuZandaka4.Left = 5.329888!
        Me.KimatsuZandaka4.Name = "KimatsuZandaka4"
        Me.KimatsuZandaka4.OutputFormat = resources.GetString("KimatsuZandaka4.OutputFormat")
        Me.KimatsuZandaka4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KimatsuZandaka4.Text = "△1,234,567,890,123"
        Me.KimatsuZandaka4.Top = 1.026107!
        Me.KimatsuZandaka4.Width = 1.421676!
        '
        'KimatsuZandaka5
        '
        Me.KimatsuZandaka5.CanGrow = False
        Me.KimatsuZandaka5.Height = 0.2!
        Me.KimatsuZandaka5.Left = 5.329888!
        Me.KimatsuZandaka5.Name = "KimatsuZandaka5"
        Me.KimatsuZandaka5.OutputFormat = resources.GetString("KimatsuZandaka5.OutputFormat")
        Me.KimatsuZandaka5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
        Me.KimatsuZandaka5.Text = "△1,234,567,890,123"
        Me.KimatsuZandaka5.Top = 1.419808!
        Me.KimatsuZandaka5.Width = 1.421676!
        '
        'Line15_c1
        '
        Me.Line15_c1.Height = 0.0!
        Me.Line15_c1.Left = 0.003937008!
        Me.Line15_c1.LineWeight = 1.0!
        Me.Line15_c1.Name = "Line15_c1"
        Me.Line15_c1.Top = 1.677288!
        Me.Line15_c1.Width = 6.96457!
        Me.Line15_c1.X1 = 0.003937008!
        Me.Line15_c1.X2 = 6.968507!
        Me.Line15_c1.Y1 = 1.677288!
        Me.Line15_c1.Y2 = 1.677288!
        '
        'Line10_c1
        '
        Me.Line10_c1.Height = 0.0!
        Me.Line10_c1.Left = 0.003937008!
        Me.Line10_c1.LineWeight = 1.0!
        Me.Line10_c1.Name = "Line10_c1"
        Me.Line10_c1.Top = 0.9686271!
        Me.Line10_c1.Width = 6.96457!
        Me.Line10_c1.X1 = 0.003937008!
        Me.Line10_c1.X2 = 6.968507!
        Me.Line10_c1.Y1 = 0.9686271!
        Me.Line10_c1.Y2 = 0.9686271!
        '
        'ZaiCfGenkinDotobutsuNaiyoOutputEdit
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; text-align: center; vertical-align: middle", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblPage_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeisankikan_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHi2_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKishuzandaka_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKimatsuzandaka_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingakuTanni_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTitle52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTitle51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTitle42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTitle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTitle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTitle41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KishuZandaka1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KimatsuZandaka1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KishuZandaka2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KishuZandaka3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KishuZandaka4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KishuZandaka5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KimatsuZandaka2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KimatsuZandaka3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KimatsuZandaka4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KimatsuZandaka5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private Shape_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private lblPage_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKeisankikan_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNen1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNen2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHi1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHi2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKishuzandaka_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKimatsuzandaka_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line21_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line22_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKingakuTanni_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DataTitle52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DataTitle51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DataTitle42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line5_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line8_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line14_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private DataTitle1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DataTitle2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DataTitle3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line16_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line18_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line19_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line20_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private DataTitle41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KishuZandaka1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KimatsuZandaka1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KishuZandaka2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KishuZandaka3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KishuZandaka4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KishuZandaka5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KimatsuZandaka2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KimatsuZandaka3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KimatsuZandaka4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KimatsuZandaka5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line15_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line10_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
