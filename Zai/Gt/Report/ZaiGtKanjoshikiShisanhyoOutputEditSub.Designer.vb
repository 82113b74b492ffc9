Partial Public Class ZaiGtKanjoshikiShisanhyoOutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'REPORT の dispose はオーバーライドしないでください。
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtKanjoshikiShisanhyoOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line2_c1_u_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SubTitle_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1_c1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineTitle1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineTitle2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblCode_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKamokuMeisyou_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZenzan_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKari_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasi_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTouzan_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14_c1_k4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15_c1_k5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13_c1_k3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11_c1_k1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12_c1_k2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KoseihiTitle_c3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3_c1_u_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27_c1_k0 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26_c1_k7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30_c1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16_c1_k6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1_b2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenZandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHojoHaihun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ZandakaKakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZandakaKakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKingakuKakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKingakuKakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKingakuKakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKingakuKakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenZandakaKakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenZandakaKakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line22_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Koseihi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Zandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4_c1_u_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29_c1_u_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.SubTitle_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamokuMeisyou_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZenzan_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKari_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasi_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTouzan_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KoseihiTitle_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHojoHaihun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZandakaKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZandakaKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKingakuKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKingakuKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKingakuKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKingakuKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenZandakaKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenZandakaKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koseihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1_b2, Me.KamokuCode, Me.HojoName, Me.KamokuName, Me.ZenZandaka, Me.Kakko1, Me.lblHojoHaihun, Me.ZandakaKakko2, Me.ZandakaKakko1, Me.KashiKingakuKakko2, Me.KashiKingakuKakko1, Me.KariKingakuKakko2, Me.KariKingakuKakko1, Me.ZenZandakaKakko2, Me.ZenZandakaKakko1, Me.Kakko2, Me.Line22_c1, Me.Line18_c1, Me.Line23_c1, Me.Line24_c1, Me.Line20_c1, Me.Line21_c1, Me.Line19_c1, Me.Line25_c1, Me.Line28_c1, Me.Koseihi, Me.KariKingaku, Me.KashiKingaku, Me.Zandaka, Me.Line4_c1_u_h, Me.Line29_c1_u_h})
        Me.Detail.Height = 0.1798611!
        Me.Detail.Name = "Detail"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2_c1_u_h, Me.SubTitle_c1, Me.lblVersion_1_0_41, Me.Line1_c1_h, Me.Line10_c1, Me.Line17_c1, Me.LineTitle1_c1, Me.LineTitle2_c1})
        Me.GroupHeader1.Height = 0.3597222!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b3, Me.lblCode_c3, Me.lblKamokuMeisyou_c3, Me.lblZenzan_c3, Me.lblKari_c3, Me.lblKasi_c3, Me.lblTouzan_c3, Me.Line14_c1_k4, Me.Line15_c1_k5, Me.Line13_c1_k3, Me.Line11_c1_k1, Me.Line12_c1_k2, Me.KoseihiTitle_c3, Me.Line3_c1_u_h, Me.Line27_c1_k0, Me.Line26_c1_k7, Me.Line30_c1_h, Me.Line16_c1_k6})
        Me.GroupHeader2.Height = 0.3597222!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Line2_c1_u_h
        '
        Me.Line2_c1_u_h.Height = 0.0!
        Me.Line2_c1_u_h.Left = 0.0!
        Me.Line2_c1_u_h.LineWeight = 2.0!
        Me.Line2_c1_u_h.Name = "Line2_c1_u_h"
        Me.Line2_c1_u_h.Top = 0.358!
        Me.Line2_c1_u_h.Width = 7.54!
        Me.Line2_c1_u_h.X1 = 0.0!
        Me.Line2_c1_u_h.X2 = 7.54!
        Me.Line2_c1_u_h.Y1 = 0.358!
        Me.Line2_c1_u_h.Y2 = 0.358!
        '
        'SubTitle_c1
        '
        Me.SubTitle_c1.CanGrow = False
        Me.SubTitle_c1.Height = 0.28!
        Me.SubTitle_c1.Left = 1.789958!
        Me.SubTitle_c1.Name = "SubTitle_c1"
        Me.SubTitle_c1.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; text-align: center; vertical-align: mi" & _
    "ddle"
        Me.SubTitle_c1.Text = "懸懸ＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.SubTitle_c1.Top = 0.0435!
        Me.SubTitle_c1.Width = 3.969083!
        '
        'lblVersion_1_0_41
        '
        Me.lblVersion_1_0_41.Height = 0.2!
        Me.lblVersion_1_0_41.HyperLink = Nothing
        Me.lblVersion_1_0_41.Left = 0.0!
        Me.lblVersion_1_0_41.Name = "lblVersion_1_0_41"
        Me.lblVersion_1_0_41.Style = ""
        Me.lblVersion_1_0_41.Text = "Label1"
        Me.lblVersion_1_0_41.Top = 0.0!
        Me.lblVersion_1_0_41.Visible = False
        Me.lblVersion_1_0_41.Width = 0.2!
        '
        'Line1_c1_h
        '
        Me.Line1_c1_h.Height = 0.0!
        Me.Line1_c1_h.Left = 0.0!
        Me.Line1_c1_h.LineWeight = 3.0!
        Me.Line1_c1_h.Name = "Line1_c1_h"
        Me.Line1_c1_h.Top = 0.009!
        Me.Line1_c1_h.Width = 7.54!
        Me.Line1_c1_h.X1 = 0.0!
        Me.Line1_c1_h.X2 = 7.54!
        Me.Line1_c1_h.Y1 = 0.009!
        Me.Line1_c1_h.Y2 = 0.009!
        '
        'Line10_c1
        '
        Me.Line10_c1.AnchorBottom = True
        Me.Line10_c1.Height = 0.35!
        Me.Line10_c1.Left = 0.009!
        Me.Line10_c1.LineWeight = 3.0!
        Me.Line10_c1.Name = "Line10_c1"
        Me.Line10_c1.Top = 0.0!
        Me.Line10_c1.Width = 0.0!
        Me.Line10_c1.X1 = 0.009!
        Me.Line10_c1.X2 = 0.009!
        Me.Line10_c1.Y1 = 0.0!
        Me.Line10_c1.Y2 = 0.35!
        '
        'Line17_c1
        '
        Me.Line17_c1.AnchorBottom = True
        Me.Line17_c1.Height = 0.36!
        Me.Line17_c1.Left = 7.54!
        Me.Line17_c1.LineWeight = 3.0!
        Me.Line17_c1.Name = "Line17_c1"
        Me.Line17_c1.Top = 0.0!
        Me.Line17_c1.Width = 0.0!
        Me.Line17_c1.X1 = 7.54!
        Me.Line17_c1.X2 = 7.54!
        Me.Line17_c1.Y1 = 0.0!
        Me.Line17_c1.Y2 = 0.36!
        '
        'LineTitle1_c1
        '
        Me.LineTitle1_c1.Height = 0.0!
        Me.LineTitle1_c1.Left = 2.323!
        Me.LineTitle1_c1.LineWeight = 1.0!
        Me.LineTitle1_c1.Name = "LineTitle1_c1"
        Me.LineTitle1_c1.Top = 0.288!
        Me.LineTitle1_c1.Width = 2.899999!
        Me.LineTitle1_c1.X1 = 2.323!
        Me.LineTitle1_c1.X2 = 5.223!
        Me.LineTitle1_c1.Y1 = 0.288!
        Me.LineTitle1_c1.Y2 = 0.288!
        '
        'LineTitle2_c1
        '
        Me.LineTitle2_c1.Height = 0.0!
        Me.LineTitle2_c1.Left = 2.323!
        Me.LineTitle2_c1.LineWeight = 1.0!
        Me.LineTitle2_c1.Name = "LineTitle2_c1"
        Me.LineTitle2_c1.Top = 0.328!
        Me.LineTitle2_c1.Width = 2.899999!
        Me.LineTitle2_c1.X1 = 2.323!
        Me.LineTitle2_c1.X2 = 5.223!
        Me.LineTitle2_c1.Y1 = 0.328!
        Me.LineTitle2_c1.Y2 = 0.328!
        '
        'Shape_b3
        '
        Me.Shape_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape_b3.Height = 0.36!
        Me.Shape_b3.Left = 0.0!
        Me.Shape_b3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape_b3.LineWeight = 0.0!
        Me.Shape_b3.Name = "Shape_b3"
        Me.Shape_b3.RoundingRadius = 9.999999!
        Me.Shape_b3.Top = 0.0!
        Me.Shape_b3.Width = 7.545!
        '
        'lblCode_c3
        '
        Me.lblCode_c3.Height = 0.2!
        Me.lblCode_c3.HyperLink = Nothing
        Me.lblCode_c3.Left = 1.35!
        Me.lblCode_c3.Name = "lblCode_c3"
        Me.lblCode_c3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: middle"
        Me.lblCode_c3.Text = "ｺｰﾄﾞ"
        Me.lblCode_c3.Top = 0.081!
        Me.lblCode_c3.Width = 0.361875!
        '
        'lblKamokuMeisyou_c3
        '
        Me.lblKamokuMeisyou_c3.Height = 0.2!
        Me.lblKamokuMeisyou_c3.HyperLink = Nothing
        Me.lblKamokuMeisyou_c3.Left = 0.134875!
        Me.lblKamokuMeisyou_c3.Name = "lblKamokuMeisyou_c3"
        Me.lblKamokuMeisyou_c3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: center; vertical-align: middle" & _
    ""
        Me.lblKamokuMeisyou_c3.Text = "勘 定 科 目"
        Me.lblKamokuMeisyou_c3.Top = 0.0805!
        Me.lblKamokuMeisyou_c3.Width = 1.06825!
        '
        'lblZenzan_c3
        '
        Me.lblZenzan_c3.Height = 0.2!
        Me.lblZenzan_c3.HyperLink = Nothing
        Me.lblZenzan_c3.Left = 1.830125!
        Me.lblZenzan_c3.Name = "lblZenzan_c3"
        Me.lblZenzan_c3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: center; vertical-align: middle" & _
    ""
        Me.lblZenzan_c3.Text = "前 月 残 高"
        Me.lblZenzan_c3.Top = 0.0805!
        Me.lblZenzan_c3.Width = 1.16175!
        '
        'lblKari_c3
        '
        Me.lblKari_c3.Height = 0.2!
        Me.lblKari_c3.HyperLink = Nothing
        Me.lblKari_c3.Left = 3.207813!
        Me.lblKari_c3.Name = "lblKari_c3"
        Me.lblKari_c3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: center; vertical-align: middle" & _
    ""
        Me.lblKari_c3.Text = "借 　　方"
        Me.lblKari_c3.Top = 0.0805!
        Me.lblKari_c3.Width = 1.021375!
        '
        'lblKasi_c3
        '
        Me.lblKasi_c3.Height = 0.2!
        Me.lblKasi_c3.HyperLink = Nothing
        Me.lblKasi_c3.Left = 4.368312!
        Me.lblKasi_c3.Name = "lblKasi_c3"
        Me.lblKasi_c3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: center; vertical-align: middle" & _
    ""
        Me.lblKasi_c3.Text = "貸 　　方"
        Me.lblKasi_c3.Top = 0.0805!
        Me.lblKasi_c3.Width = 1.021375!
        '
        'lblTouzan_c3
        '
        Me.lblTouzan_c3.Height = 0.2!
        Me.lblTouzan_c3.HyperLink = Nothing
        Me.lblTouzan_c3.Left = 5.605625!
        Me.lblTouzan_c3.Name = "lblTouzan_c3"
        Me.lblTouzan_c3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: center; vertical-align: middle" & _
    ""
        Me.lblTouzan_c3.Text = "当 月 残 高"
        Me.lblTouzan_c3.Top = 0.0805!
        Me.lblTouzan_c3.Width = 1.16175!
        '
        'Line14_c1_k4
        '
        Me.Line14_c1_k4.AnchorBottom = True
        Me.Line14_c1_k4.Height = 0.35!
        Me.Line14_c1_k4.Left = 4.299001!
        Me.Line14_c1_k4.LineWeight = 2.0!
        Me.Line14_c1_k4.Name = "Line14_c1_k4"
        Me.Line14_c1_k4.Top = 0.003!
        Me.Line14_c1_k4.Width = 0.0!
        Me.Line14_c1_k4.X1 = 4.299001!
        Me.Line14_c1_k4.X2 = 4.299001!
        Me.Line14_c1_k4.Y1 = 0.003!
        Me.Line14_c1_k4.Y2 = 0.353!
        '
        'Line15_c1_k5
        '
        Me.Line15_c1_k5.AnchorBottom = True
        Me.Line15_c1_k5.Height = 0.35!
        Me.Line15_c1_k5.Left = 5.459!
        Me.Line15_c1_k5.LineWeight = 2.0!
        Me.Line15_c1_k5.Name = "Line15_c1_k5"
        Me.Line15_c1_k5.Top = 0.003!
        Me.Line15_c1_k5.Width = 0.0!
        Me.Line15_c1_k5.X1 = 5.459!
        Me.Line15_c1_k5.X2 = 5.459!
        Me.Line15_c1_k5.Y1 = 0.003!
        Me.Line15_c1_k5.Y2 = 0.353!
        '
        'Line13_c1_k3
        '
        Me.Line13_c1_k3.AnchorBottom = True
        Me.Line13_c1_k3.Height = 0.35!
        Me.Line13_c1_k3.Left = 3.138!
        Me.Line13_c1_k3.LineWeight = 2.0!
        Me.Line13_c1_k3.Name = "Line13_c1_k3"
        Me.Line13_c1_k3.Top = 0.003!
        Me.Line13_c1_k3.Width = 0.0!
        Me.Line13_c1_k3.X1 = 3.138!
        Me.Line13_c1_k3.X2 = 3.138!
        Me.Line13_c1_k3.Y1 = 0.003!
        Me.Line13_c1_k3.Y2 = 0.353!
        '
        'Line11_c1_k1
        '
        Me.Line11_c1_k1.AnchorBottom = True
        Me.Line11_c1_k1.Height = 0.35!
        Me.Line11_c1_k1.Left = 1.329!
        Me.Line11_c1_k1.LineWeight = 2.0!
        Me.Line11_c1_k1.Name = "Line11_c1_k1"
        Me.Line11_c1_k1.Top = 0.003!
        Me.Line11_c1_k1.Width = 0.0!
        Me.Line11_c1_k1.X1 = 1.329!
        Me.Line11_c1_k1.X2 = 1.329!
        Me.Line11_c1_k1.Y1 = 0.003!
        Me.Line11_c1_k1.Y2 = 0.353!
        '
        'Line12_c1_k2
        '
        Me.Line12_c1_k2.AnchorBottom = True
        Me.Line12_c1_k2.Height = 0.35!
        Me.Line12_c1_k2.Left = 1.684!
        Me.Line12_c1_k2.LineWeight = 3.0!
        Me.Line12_c1_k2.Name = "Line12_c1_k2"
        Me.Line12_c1_k2.Top = 0.003!
        Me.Line12_c1_k2.Width = 0.0!
        Me.Line12_c1_k2.X1 = 1.684!
        Me.Line12_c1_k2.X2 = 1.684!
        Me.Line12_c1_k2.Y1 = 0.003!
        Me.Line12_c1_k2.Y2 = 0.353!
        '
        'KoseihiTitle_c3
        '
        Me.KoseihiTitle_c3.CanGrow = False
        Me.KoseihiTitle_c3.Height = 0.2!
        Me.KoseihiTitle_c3.Left = 6.916125!
        Me.KoseihiTitle_c3.Name = "KoseihiTitle_c3"
        Me.KoseihiTitle_c3.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middle" & _
    ""
        Me.KoseihiTitle_c3.Text = "ＸＸＸ"
        Me.KoseihiTitle_c3.Top = 0.081!
        Me.KoseihiTitle_c3.Width = 0.62225!
        '
        'Line3_c1_u_h
        '
        Me.Line3_c1_u_h.Height = 0.0!
        Me.Line3_c1_u_h.Left = 0.005!
        Me.Line3_c1_u_h.LineWeight = 3.0!
        Me.Line3_c1_u_h.Name = "Line3_c1_u_h"
        Me.Line3_c1_u_h.Top = 0.35!
        Me.Line3_c1_u_h.Width = 7.54!
        Me.Line3_c1_u_h.X1 = 0.005!
        Me.Line3_c1_u_h.X2 = 7.545!
        Me.Line3_c1_u_h.Y1 = 0.35!
        Me.Line3_c1_u_h.Y2 = 0.35!
        '
        'Line27_c1_k0
        '
        Me.Line27_c1_k0.AnchorBottom = True
        Me.Line27_c1_k0.Height = 0.35!
        Me.Line27_c1_k0.Left = 0.009!
        Me.Line27_c1_k0.LineWeight = 3.0!
        Me.Line27_c1_k0.Name = "Line27_c1_k0"
        Me.Line27_c1_k0.Top = 0.003!
        Me.Line27_c1_k0.Width = 0.0!
        Me.Line27_c1_k0.X1 = 0.009!
        Me.Line27_c1_k0.X2 = 0.009!
        Me.Line27_c1_k0.Y1 = 0.003!
        Me.Line27_c1_k0.Y2 = 0.353!
        '
        'Line26_c1_k7
        '
        Me.Line26_c1_k7.AnchorBottom = True
        Me.Line26_c1_k7.Height = 0.36!
        Me.Line26_c1_k7.Left = 7.54!
        Me.Line26_c1_k7.LineWeight = 3.0!
        Me.Line26_c1_k7.Name = "Line26_c1_k7"
        Me.Line26_c1_k7.Top = 0.0!
        Me.Line26_c1_k7.Width = 0.0!
        Me.Line26_c1_k7.X1 = 7.54!
        Me.Line26_c1_k7.X2 = 7.54!
        Me.Line26_c1_k7.Y1 = 0.0!
        Me.Line26_c1_k7.Y2 = 0.36!
        '
        'Line30_c1_h
        '
        Me.Line30_c1_h.Height = 0.0!
        Me.Line30_c1_h.Left = 0.0!
        Me.Line30_c1_h.LineWeight = 3.0!
        Me.Line30_c1_h.Name = "Line30_c1_h"
        Me.Line30_c1_h.Top = 0.003!
        Me.Line30_c1_h.Width = 7.54!
        Me.Line30_c1_h.X1 = 0.0!
        Me.Line30_c1_h.X2 = 7.54!
        Me.Line30_c1_h.Y1 = 0.003!
        Me.Line30_c1_h.Y2 = 0.003!
        '
        'Line16_c1_k6
        '
        Me.Line16_c1_k6.AnchorBottom = True
        Me.Line16_c1_k6.Height = 0.35!
        Me.Line16_c1_k6.Left = 6.914!
        Me.Line16_c1_k6.LineWeight = 2.0!
        Me.Line16_c1_k6.Name = "Line16_c1_k6"
        Me.Line16_c1_k6.Top = 0.003!
        Me.Line16_c1_k6.Width = 0.0!
        Me.Line16_c1_k6.X1 = 6.914!
        Me.Line16_c1_k6.X2 = 6.914!
        Me.Line16_c1_k6.Y1 = 0.003!
        Me.Line16_c1_k6.Y2 = 0.353!
        '
        'Shape1_b2
        '
        Me.Shape1_b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1_b2.Height = 0.177!
        Me.Shape1_b2.Left = 0.009!
        Me.Shape1_b2.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1_b2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1_b2.LineWeight = 0.0!
        Me.Shape1_b2.Name = "Shape1_b2"
        Me.Shape1_b2.RoundingRadius = 9.999999!
        Me.Shape1_b2.Top = 0.0!
        Me.Shape1_b2.Width = 7.545!
        '
        'KamokuCode
        '
        Me.KamokuCode.CanGrow = False
        Me.KamokuCode.Height = 0.175!
        Me.KamokuCode.Left = 1.33!
        Me.KamokuCode.Name = "KamokuCode"
        Me.KamokuCode.Style = "font-family: JalnorexFont; font-size: 11.25pt; text-align: left; vertical-align: midd" & _
    "le; ddo-char-set: 1"
        Me.KamokuCode.Text = "XXXX"
        Me.KamokuCode.Top = 0.0!
        Me.KamokuCode.Width = 0.361875!
        '
        'HojoName
        '
        Me.HojoName.CanGrow = False
        Me.HojoName.Height = 0.175!
        Me.HojoName.Left = 0.18!
        Me.HojoName.Name = "HojoName"
        Me.HojoName.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.HojoName.Text = "補助科目名称ＸＸ"
        Me.HojoName.Top = 0.0!
        Me.HojoName.Width = 1.158875!
        '
        'KamokuName
        '
        Me.KamokuName.CanGrow = False
        Me.KamokuName.Height = 0.175!
        Me.KamokuName.Left = 0.109!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.KamokuName.Text = "科目名称ＸＸＸＸ"
        Me.KamokuName.Top = 0.0!
        Me.KamokuName.Width = 1.158875!
        '
        'ZenZandaka
        '
        Me.ZenZandaka.CanGrow = False
        Me.ZenZandaka.Height = 0.175!
        Me.ZenZandaka.Left = 1.510126!
        Me.ZenZandaka.Name = "ZenZandaka"
        Me.ZenZandaka.OutputFormat = resources.GetString("ZenZandaka.OutputFormat")
        Me.ZenZandaka.Style = "font-family: JalnorexFont; font-size: 11.5pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.ZenZandaka.Text = "△9,999,999,999,999"
        Me.ZenZandaka.Top = 0.0!
        Me.ZenZandaka.Width = 1.596625!
        '
        'Kakko1
        '
        Me.Kakko1.CanGrow = False
        Me.Kakko1.Height = 0.175!
        Me.Kakko1.Left = 0.001!
        Me.Kakko1.Name = "Kakko1"
        Me.Kakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle"
        Me.Kakko1.Text = "【"
        Me.Kakko1.Top = 0.0!
        Me.Kakko1.Width = 0.098!
        '
        'lblHojoHaihun
        '
        Me.lblHojoHaihun.Height = 0.175!
        Me.lblHojoHaihun.HyperLink = Nothing
        Me.lblHojoHaihun.Left = 0.049!
        Me.lblHojoHaihun.Name = "lblHojoHaihun"
        Me.lblHojoHaihun.Style = "font-size: 9.75pt"
        Me.lblHojoHaihun.Text = "－"
        Me.lblHojoHaihun.Top = 0.0!
        Me.lblHojoHaihun.Width = 0.159!
        '
        'ZandakaKakko2
        '
        Me.ZandakaKakko2.CanGrow = False
        Me.ZandakaKakko2.Height = 0.175!
        Me.ZandakaKakko2.Left = 6.836!
        Me.ZandakaKakko2.Name = "ZandakaKakko2"
        Me.ZandakaKakko2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle"
        Me.ZandakaKakko2.Text = ")"
        Me.ZandakaKakko2.Top = 0.0!
        Me.ZandakaKakko2.Width = 0.098!
        '
        'ZandakaKakko1
        '
        Me.ZandakaKakko1.CanGrow = False
        Me.ZandakaKakko1.Height = 0.175!
        Me.ZandakaKakko1.Left = 5.436!
        Me.ZandakaKakko1.Name = "ZandakaKakko1"
        Me.ZandakaKakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.ZandakaKakko1.Text = "("
        Me.ZandakaKakko1.Top = 0.0!
        Me.ZandakaKakko1.Width = 0.098!
        '
        'KashiKingakuKakko2
        '
        Me.KashiKingakuKakko2.CanGrow = False
        Me.KashiKingakuKakko2.Height = 0.175!
        Me.KashiKingakuKakko2.Left = 5.378!
        Me.KashiKingakuKakko2.Name = "KashiKingakuKakko2"
        Me.KashiKingakuKakko2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle"
        Me.KashiKingakuKakko2.Text = ")"
        Me.KashiKingakuKakko2.Top = 0.0!
        Me.KashiKingakuKakko2.Width = 0.098!
        '
        'KashiKingakuKakko1
        '
        Me.KashiKingakuKakko1.CanGrow = False
        Me.KashiKingakuKakko1.Height = 0.175!
        Me.KashiKingakuKakko1.Left = 4.277!
        Me.KashiKingakuKakko1.Name = "KashiKingakuKakko1"
        Me.KashiKingakuKakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KashiKingakuKakko1.Text = "("
        Me.KashiKingakuKakko1.Top = 0.0!
        Me.KashiKingakuKakko1.Width = 0.098!
        '
        'KariKingakuKakko2
        '
        Me.KariKingakuKakko2.CanGrow = False
        Me.KariKingakuKakko2.Height = 0.175!
        Me.KariKingakuKakko2.Left = 4.218!
        Me.KariKingakuKakko2.Name = "KariKingakuKakko2"
        Me.KariKingakuKakko2.Style = "font-size: 9.75pt; text-align: right; vertical-align: middle"
        Me.KariKingakuKakko2.Text = ")"
        Me.KariKingakuKakko2.Top = 0.0!
        Me.KariKingakuKakko2.Width = 0.098!
        '
        'KariKingakuKakko1
        '
        Me.KariKingakuKakko1.CanGrow = False
        Me.KariKingakuKakko1.Height = 0.175!
        Me.KariKingakuKakko1.Left = 3.116!
        Me.KariKingakuKakko1.Name = "KariKingakuKakko1"
        Me.KariKingakuKakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KariKingakuKakko1.Text = "("
        Me.KariKingakuKakko1.Top = 0.0!
        Me.KariKingakuKakko1.Width = 0.098!
        '
        'ZenZandakaKakko2
        '
        Me.ZenZandakaKakko2.CanGrow = False
        Me.ZenZandakaKakko2.Height = 0.175!
        Me.ZenZandakaKakko2.Left = 3.057!
        Me.ZenZandakaKakko2.Name = "ZenZandakaKakko2"
        Me.ZenZandakaKakko2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle"
        Me.ZenZandakaKakko2.Text = ")"
        Me.ZenZandakaKakko2.Top = 0.0!
        Me.ZenZandakaKakko2.Width = 0.098!
        '
        'ZenZandakaKakko1
        '
        Me.ZenZandakaKakko1.CanGrow = False
        Me.ZenZandakaKakko1.Height = 0.175!
        Me.ZenZandakaKakko1.Left = 1.665!
        Me.ZenZandakaKakko1.Name = "ZenZandakaKakko1"
        Me.ZenZandakaKakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.ZenZandakaKakko1.Text = "("
        Me.ZenZandakaKakko1.Top = 0.0!
        Me.ZenZandakaKakko1.Width = 0.098!
        '
        'Kakko2
        '
        Me.Kakko2.CanGrow = False
        Me.Kakko2.Height = 0.175!
        Me.Kakko2.Left = 1.231!
        Me.Kakko2.Name = "Kakko2"
        Me.Kakko2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Kakko2.Text = "】"
        Me.Kakko2.Top = 0.0!
        Me.Kakko2.Width = 0.098!
        '
        'Line22_c1
        '
        Me.Line22_c1.Height = 0.177!
        Me.Line22_c1.Left = 4.299001!
        Me.Line22_c1.LineWeight = 2.0!
        Me.Line22_c1.Name = "Line22_c1"
        Me.Line22_c1.Top = 0.0!
        Me.Line22_c1.Width = 0.0!
        Me.Line22_c1.X1 = 4.299001!
        Me.Line22_c1.X2 = 4.299001!
        Me.Line22_c1.Y1 = 0.0!
        Me.Line22_c1.Y2 = 0.177!
        '
        'Line18_c1
        '
        Me.Line18_c1.Height = 0.177!
        Me.Line18_c1.Left = 0.009!
        Me.Line18_c1.LineWeight = 3.0!
        Me.Line18_c1.Name = "Line18_c1"
        Me.Line18_c1.Top = 0.0!
        Me.Line18_c1.Width = 0.0!
        Me.Line18_c1.X1 = 0.009!
        Me.Line18_c1.X2 = 0.009!
        Me.Line18_c1.Y1 = 0.0!
        Me.Line18_c1.Y2 = 0.177!
        '
        'Line23_c1
        '
        Me.Line23_c1.Height = 0.177!
        Me.Line23_c1.Left = 5.459!
        Me.Line23_c1.LineWeight = 2.0!
        Me.Line23_c1.Name = "Line23_c1"
        Me.Line23_c1.Top = 0.0!
        Me.Line23_c1.Width = 0.0!
        Me.Line23_c1.X1 = 5.459!
        Me.Line23_c1.X2 = 5.459!
        Me.Line23_c1.Y1 = 0.0!
        Me.Line23_c1.Y2 = 0.177!
        '
        'Line24_c1
        '
        Me.Line24_c1.Height = 0.177!
        Me.Line24_c1.Left = 6.914!
        Me.Line24_c1.LineWeight = 2.0!
        Me.Line24_c1.Name = "Line24_c1"
        Me.Line24_c1.Top = 0.0!
        Me.Line24_c1.Width = 0.0!
        Me.Line24_c1.X1 = 6.914!
        Me.Line24_c1.X2 = 6.914!
        Me.Line24_c1.Y1 = 0.0!
        Me.Line24_c1.Y2 = 0.177!
        '
        'Line20_c1
        '
        Me.Line20_c1.Height = 0.177!
        Me.Line20_c1.Left = 1.684!
        Me.Line20_c1.LineWeight = 3.0!
        Me.Line20_c1.Name = "Line20_c1"
        Me.Line20_c1.Top = 0.0!
        Me.Line20_c1.Width = 0.0!
        Me.Line20_c1.X1 = 1.684!
        Me.Line20_c1.X2 = 1.684!
        Me.Line20_c1.Y1 = 0.0!
        Me.Line20_c1.Y2 = 0.177!
        '
        'Line21_c1
        '
        Me.Line21_c1.Height = 0.177!
        Me.Line21_c1.Left = 3.138!
        Me.Line21_c1.LineWeight = 2.0!
        Me.Line21_c1.Name = "Line21_c1"
        Me.Line21_c1.Top = 0.0!
        Me.Line21_c1.Width = 0.0!
        Me.Line21_c1.X1 = 3.138!
        Me.Line21_c1.X2 = 3.138!
        Me.Line21_c1.Y1 = 0.0!
        Me.Line21_c1.Y2 = 0.177!
        '
        'Line19_c1
        '
        Me.Line19_c1.Height = 0.177!
        Me.Line19_c1.Left = 1.329!
        Me.Line19_c1.LineWeight = 2.0!
        Me.Line19_c1.Name = "Line19_c1"
        Me.Line19_c1.Top = 0.0!
        Me.Line19_c1.Width = 0.0!
        Me.Line19_c1.X1 = 1.329!
        Me.Line19_c1.X2 = 1.329!
        Me.Line19_c1.Y1 = 0.0!
        Me.Line19_c1.Y2 = 0.177!
        '
        'Line25_c1
        '
        Me.Line25_c1.Height = 0.177!
        Me.Line25_c1.Left = 7.54!
        Me.Line25_c1.LineWeight = 3.0!
        Me.Line25_c1.Name = "Line25_c1"
        Me.Line25_c1.Top = 0.0!
        Me.Line25_c1.Width = 0.0!
        Me.Line25_c1.X1 = 7.54!
        Me.Line25_c1.X2 = 7.54!
        Me.Line25_c1.Y1 = 0.0!
        Me.Line25_c1.Y2 = 0.177!
        '
        'Line28_c1
        '
        Me.Line28_c1.Height = 0.177!
        Me.Line28_c1.Left = 0.06!
        Me.Line28_c1.LineWeight = 3.0!
        Me.Line28_c1.Name = "Line28_c1"
        Me.Line28_c1.Top = 0.0!
        Me.Line28_c1.Width = 0.0!
        Me.Line28_c1.X1 = 0.06!
        Me.Line28_c1.X2 = 0.06!
        Me.Line28_c1.Y1 = 0.0!
        Me.Line28_c1.Y2 = 0.177!
        '
        'Koseihi
        '
        Me.Koseihi.CanGrow = False
        Me.Koseihi.Height = 0.175!
        Me.Koseihi.Left = 6.703125!
        Me.Koseihi.Name = "Koseihi"
        Me.Koseihi.OutputFormat = resources.GetString("Koseihi.OutputFormat")
        Me.Koseihi.Style = "font-family: JalnorexFont; font-size: 11.5pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.Koseihi.Text = "△9999.99"
        Me.Koseihi.Top = 0.0!
        Me.Koseihi.Width = 0.8144993!
        '
        'KariKingaku
        '
        Me.KariKingaku.CanGrow = False
        Me.KariKingaku.Height = 0.175!
        Me.KariKingaku.Left = 2.907752!
        Me.KariKingaku.Name = "KariKingaku"
        Me.KariKingaku.OutputFormat = resources.GetString("KariKingaku.OutputFormat")
        Me.KariKingaku.Style = "font-family: JalnorexFont; font-size: 11.5pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.KariKingaku.Text = "△99,999,999,999"
        Me.KariKingaku.Top = 0.0!
        Me.KariKingaku.Width = 1.36!
        '
        'KashiKingaku
        '
        Me.KashiKingaku.CanGrow = False
        Me.KashiKingaku.Height = 0.175!
        Me.KashiKingaku.Left = 4.067751!
        Me.KashiKingaku.Name = "KashiKingaku"
        Me.KashiKingaku.OutputFormat = resources.GetString("KashiKingaku.OutputFormat")
        Me.KashiKingaku.Style = "font-family: JalnorexFont; font-size: 11.5pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.KashiKingaku.Text = "△99,999,999,999"
        Me.KashiKingaku.Top = 0.0!
        Me.KashiKingaku.Width = 1.36!
        '
        'Zandaka
        '
        Me.Zandaka.CanGrow = False
        Me.Zandaka.Height = 0.175!
        Me.Zandaka.Left = 5.286126!
        Me.Zandaka.Name = "Zandaka"
        Me.Zandaka.OutputFormat = resources.GetString("Zandaka.OutputFormat")
        Me.Zandaka.Style = "font-family: JalnorexFont; font-size: 11.5pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.Zandaka.Text = "△9,999,999,999,999"
        Me.Zandaka.Top = 0.0!
        Me.Zandaka.Width = 1.596625!
        '
        'Line4_c1_u_h
        '
        Me.Line4_c1_u_h.Height = 0.0!
        Me.Line4_c1_u_h.Left = 0.005!
        Me.Line4_c1_u_h.LineWeight = 1.0!
        Me.Line4_c1_u_h.Name = "Line4_c1_u_h"
        Me.Line4_c1_u_h.Top = 0.178!
        Me.Line4_c1_u_h.Width = 7.54!
        Me.Line4_c1_u_h.X1 = 0.005!
        Me.Line4_c1_u_h.X2 = 7.545!
        Me.Line4_c1_u_h.Y1 = 0.178!
        Me.Line4_c1_u_h.Y2 = 0.178!
        '
        'Line29_c1_u_h
        '
        Me.Line29_c1_u_h.Height = 0.0!
        Me.Line29_c1_u_h.Left = 0.05!
        Me.Line29_c1_u_h.LineWeight = 3.0!
        Me.Line29_c1_u_h.Name = "Line29_c1_u_h"
        Me.Line29_c1_u_h.Top = 0.178!
        Me.Line29_c1_u_h.Width = 7.495!
        Me.Line29_c1_u_h.X1 = 0.05!
        Me.Line29_c1_u_h.X2 = 7.545!
        Me.Line29_c1_u_h.Y1 = 0.178!
        Me.Line29_c1_u_h.Y2 = 0.178!
        '
        'ZaiGtKanjoshikiShisanhyoOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.552083!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
            "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inheri" & _
            "t; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
            "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.SubTitle_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamokuMeisyou_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZenzan_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKari_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasi_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTouzan_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KoseihiTitle_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHojoHaihun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZandakaKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZandakaKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKingakuKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKingakuKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKingakuKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKingakuKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenZandakaKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenZandakaKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Koseihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private Line2_c1_u_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private SubTitle_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1_c1_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line10_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineTitle1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineTitle2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Shape_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private lblCode_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKamokuMeisyou_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblZenzan_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKari_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKasi_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTouzan_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line14_c1_k4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line15_c1_k5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13_c1_k3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11_c1_k1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12_c1_k2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KoseihiTitle_c3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3_c1_u_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line27_c1_k0 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line26_c1_k7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line30_c1_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line16_c1_k6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Shape1_b2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenZandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblHojoHaihun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ZandakaKakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZandakaKakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKingakuKakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKingakuKakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKingakuKakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKingakuKakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenZandakaKakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenZandakaKakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line22_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line18_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line23_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line24_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line20_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line21_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line19_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line25_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line28_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Koseihi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KariKingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KashiKingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Zandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line4_c1_u_h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line29_c1_u_h As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
