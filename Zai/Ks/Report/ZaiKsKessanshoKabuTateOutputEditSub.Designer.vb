Partial Class ZaiKsKessanshoKabuTateOutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents KomonsakiName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKabuTateOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.KingakuR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineL1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineR2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineItemName3Kakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName6S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName3Kakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineC1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineR1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineC2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineL2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineItemName5S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName5S2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName6S2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LineItemName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineOverR = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LineItemName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName2Kakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName2Kakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.KomonsakiName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName3Kakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName6S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName3Kakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName5S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName5S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName6S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName2Kakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName2Kakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KingakuR, Me.KingakuL, Me.KingakuC, Me.LineItemName3, Me.LineItemName6, Me.LineL1, Me.LineR2, Me.LineItemName3Kakko1, Me.LineItemName6S, Me.LineItemName3Kakko2, Me.LineC1, Me.LineR1, Me.LineC2, Me.LineL2, Me.LineItemName5S, Me.LineItemName5, Me.LineItemName4, Me.LineItemName5S2, Me.LineItemName6S2})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'KingakuR
        '
        Me.KingakuR.CanGrow = False
        Me.KingakuR.Height = 0.185!
        Me.KingakuR.Left = 5.46!
        Me.KingakuR.Name = "KingakuR"
        Me.KingakuR.OutputFormat = resources.GetString("KingakuR.OutputFormat")
        Me.KingakuR.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bot" & _
    "tom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuR.Text = "△901,234,567,890"
        Me.KingakuR.Top = 0.0!
        Me.KingakuR.Width = 1.5!
        '
        'KingakuL
        '
        Me.KingakuL.CanGrow = False
        Me.KingakuL.Height = 0.185!
        Me.KingakuL.Left = 2.814!
        Me.KingakuL.Name = "KingakuL"
        Me.KingakuL.OutputFormat = resources.GetString("KingakuL.OutputFormat")
        Me.KingakuL.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bot" & _
    "tom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuL.Text = "△901,234,567,890"
        Me.KingakuL.Top = 0.0!
        Me.KingakuL.Width = 1.5!
        '
        'KingakuC
        '
        Me.KingakuC.CanGrow = False
        Me.KingakuC.Height = 0.185!
        Me.KingakuC.Left = 4.135999!
        Me.KingakuC.Name = "KingakuC"
        Me.KingakuC.OutputFormat = resources.GetString("KingakuC.OutputFormat")
        Me.KingakuC.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bot" & _
    "tom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuC.Text = "△901,234,567,890"
        Me.KingakuC.Top = 0.0!
        Me.KingakuC.Width = 1.5!
        '
        'LineItemName3
        '
        Me.LineItemName3.CanGrow = False
        Me.LineItemName3.Height = 0.185!
        Me.LineItemName3.Left = 0.67!
        Me.LineItemName3.Name = "LineItemName3"
        Me.LineItemName3.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.LineItemName3.Text = "＠＠３４５６７８９０１＠"
        Me.LineItemName3.Top = 0.0!
        Me.LineItemName3.Width = 1.82!
        '
        'LineItemName6
        '
        Me.LineItemName6.CanGrow = False
        Me.LineItemName6.Height = 0.185!
        Me.LineItemName6.Left = 1.11!
        Me.LineItemName6.Name = "LineItemName6"
        Me.LineItemName6.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.LineItemName6.Text = "＠２３４５６７８９０１＠"
        Me.LineItemName6.Top = 0.0!
        Me.LineItemName6.Width = 1.82!
        '
        'LineL1
        '
        Me.LineL1.Height = 0.0!
        Me.LineL1.Left = 3.014!
        Me.LineL1.LineWeight = 1.0!
        Me.LineL1.Name = "LineL1"
        Me.LineL1.Top = 0.171!
        Me.LineL1.Width = 1.3!
        Me.LineL1.X1 = 3.014!
        Me.LineL1.X2 = 4.314!
        Me.LineL1.Y1 = 0.171!
        Me.LineL1.Y2 = 0.171!
        '
        'LineR2
        '
        Me.LineR2.Height = 0.0!
        Me.LineR2.Left = 5.66!
        Me.LineR2.LineWeight = 1.0!
        Me.LineR2.Name = "LineR2"
        Me.LineR2.Top = 0.188!
        Me.LineR2.Width = 1.3!
        Me.LineR2.X1 = 5.66!
        Me.LineR2.X2 = 6.96!
        Me.LineR2.Y1 = 0.188!
        Me.LineR2.Y2 = 0.188!
        '
        'LineItemName3Kakko1
        '
        Me.LineItemName3Kakko1.CanGrow = False
        Me.LineItemName3Kakko1.Height = 0.185!
        Me.LineItemName3Kakko1.Left = 0.49!
        Me.LineItemName3Kakko1.Name = "LineItemName3Kakko1"
        Me.LineItemName3Kakko1.Style = "font-size: 10.8pt; text-align: right; vertical-align: bottom; ddo-char-set: 1"
        Me.LineItemName3Kakko1.Text = "（"
        Me.LineItemName3Kakko1.Top = 0.0!
        Me.LineItemName3Kakko1.Width = 0.172!
        '
        'LineItemName6S
        '
        Me.LineItemName6S.CanShrink = True
        Me.LineItemName6S.Height = 0.185!
        Me.LineItemName6S.Left = 1.11!
        Me.LineItemName6S.Name = "LineItemName6S"
        Me.LineItemName6S.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: inherit" & _
    "; ddo-char-set: 1"
        Me.LineItemName6S.Text = "＠２３４５６７８９"
        Me.LineItemName6S.Top = 0.0!
        Me.LineItemName6S.Width = 1.68!
        '
        'LineItemName3Kakko2
        '
        Me.LineItemName3Kakko2.CanGrow = False
        Me.LineItemName3Kakko2.Height = 0.185!
        Me.LineItemName3Kakko2.Left = 2.502!
        Me.LineItemName3Kakko2.Name = "LineItemName3Kakko2"
        Me.LineItemName3Kakko2.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; ddo-char-set: 1"
        Me.LineItemName3Kakko2.Text = "）"
        Me.LineItemName3Kakko2.Top = 0.0!
        Me.LineItemName3Kakko2.Width = 0.1715!
        '
        'LineC1
        '
        Me.LineC1.Height = 0.0!
        Me.LineC1.Left = 4.336!
        Me.LineC1.LineWeight = 1.0!
        Me.LineC1.Name = "LineC1"
        Me.LineC1.Top = 0.171!
        Me.LineC1.Width = 1.299999!
        Me.LineC1.X1 = 4.336!
        Me.LineC1.X2 = 5.635999!
        Me.LineC1.Y1 = 0.171!
        Me.LineC1.Y2 = 0.171!
        '
        'LineR1
        '
        Me.LineR1.Height = 0.0!
        Me.LineR1.Left = 5.66!
        Me.LineR1.LineWeight = 1.0!
        Me.LineR1.Name = "LineR1"
        Me.LineR1.Top = 0.171!
        Me.LineR1.Width = 1.3!
        Me.LineR1.X1 = 5.66!
        Me.LineR1.X2 = 6.96!
        Me.LineR1.Y1 = 0.171!
        Me.LineR1.Y2 = 0.171!
        '
        'LineC2
        '
        Me.LineC2.Height = 0.0!
        Me.LineC2.Left = 4.336!
        Me.LineC2.LineWeight = 1.0!
        Me.LineC2.Name = "LineC2"
        Me.LineC2.Top = 0.188!
        Me.LineC2.Width = 1.299999!
        Me.LineC2.X1 = 4.336!
        Me.LineC2.X2 = 5.635999!
        Me.LineC2.Y1 = 0.188!
        Me.LineC2.Y2 = 0.188!
        '
        'LineL2
        '
        Me.LineL2.Height = 0.0!
        Me.LineL2.Left = 3.014!
        Me.LineL2.LineWeight = 1.0!
        Me.LineL2.Name = "LineL2"
        Me.LineL2.Top = 0.188!
        Me.LineL2.Width = 1.3!
        Me.LineL2.X1 = 3.014!
        Me.LineL2.X2 = 4.314!
        Me.LineL2.Y1 = 0.188!
        Me.LineL2.Y2 = 0.188!
        '
        'LineItemName5S
        '
        Me.LineItemName5S.Height = 0.185!
        Me.LineItemName5S.Left = 0.97!
        Me.LineItemName5S.Name = "LineItemName5S"
        Me.LineItemName5S.Style = "font-size: 10.8pt; text-align: left; vertical-align: top; white-space: inherit; " & _
    "ddo-char-set: 1"
        Me.LineItemName5S.Text = "＠２３４５６７８９"
        Me.LineItemName5S.Top = 0.0!
        Me.LineItemName5S.Width = 1.67!
        '
        'LineItemName5
        '
        Me.LineItemName5.CanGrow = False
        Me.LineItemName5.Height = 0.185!
        Me.LineItemName5.Left = 0.97!
        Me.LineItemName5.Name = "LineItemName5"
        Me.LineItemName5.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.LineItemName5.Text = "＠２３４５６７８９０１＠"
        Me.LineItemName5.Top = 0.0!
        Me.LineItemName5.Width = 1.82!
        '
        'LineItemName4
        '
        Me.LineItemName4.CanGrow = False
        Me.LineItemName4.Height = 0.185!
        Me.LineItemName4.Left = 0.8200001!
        Me.LineItemName4.Name = "LineItemName4"
        Me.LineItemName4.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.LineItemName4.Text = "＠＠３４５６７８９０１＠"
        Me.LineItemName4.Top = 0.0!
        Me.LineItemName4.Width = 1.82!
        '
        'LineItemName5S2
        '
        Me.LineItemName5S2.Height = 0.185!
        Me.LineItemName5S2.Left = 0.97!
        Me.LineItemName5S2.Name = "LineItemName5S2"
        Me.LineItemName5S2.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: inheri" & _
    "t; ddo-char-set: 1"
        Me.LineItemName5S2.Text = "＠２３４５６７８９"
        Me.LineItemName5S2.Top = 0.15!
        Me.LineItemName5S2.Width = 1.67!
        '
        'LineItemName6S2
        '
        Me.LineItemName6S2.CanShrink = True
        Me.LineItemName6S2.Height = 0.185!
        Me.LineItemName6S2.Left = 1.11!
        Me.LineItemName6S2.Name = "LineItemName6S2"
        Me.LineItemName6S2.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: inherit" & _
    "; ddo-char-set: 1"
        Me.LineItemName6S2.Text = "＠２３４５６７８９"
        Me.LineItemName6S2.Top = 0.15!
        Me.LineItemName6S2.Width = 1.68!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Tanni, Me.KomonsakiName, Me.lblVersion_1_0_8, Me.Line16, Me.Line17, Me.Title, Me.FromJigyoNendo, Me.ToJigyoNendo, Me.KomonsakiName2})
        Me.ReportHeader.Height = 0.8631945!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.1968504!
        Me.Tanni.Left = 5.75!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.Tanni.Text = "（単位：千円）"
        Me.Tanni.Top = 0.6665355!
        Me.Tanni.Width = 1.125!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.2551181!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社　サンプルＸ１２３４＠"
        Me.KomonsakiName.Top = 0.5984252!
        Me.KomonsakiName.Width = 2.559055!
        '
        'lblVersion_1_0_8
        '
        Me.lblVersion_1_0_8.Height = 0.2!
        Me.lblVersion_1_0_8.HyperLink = Nothing
        Me.lblVersion_1_0_8.Left = 0.0!
        Me.lblVersion_1_0_8.Name = "lblVersion_1_0_8"
        Me.lblVersion_1_0_8.Style = ""
        Me.lblVersion_1_0_8.Text = "Label1"
        Me.lblVersion_1_0_8.Top = 0.0!
        Me.lblVersion_1_0_8.Visible = False
        Me.lblVersion_1_0_8.Width = 0.2!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 2.0!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.296!
        Me.Line16.Width = 3.44!
        Me.Line16.X1 = 2.0!
        Me.Line16.X2 = 5.44!
        Me.Line16.Y1 = 0.296!
        Me.Line16.Y2 = 0.296!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 2.0!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.319375!
        Me.Line17.Width = 3.44!
        Me.Line17.X1 = 2.0!
        Me.Line17.X2 = 5.44!
        Me.Line17.Y1 = 0.319375!
        Me.Line17.Y2 = 0.319375!
        '
        'Title
        '
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 2.0!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title.Text = "株 主 資 本 等 変 動 計 算 書"
        Me.Title.Top = 0.0!
        Me.Title.Width = 3.44!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.197!
        Me.FromJigyoNendo.Left = 2.7125!
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-size: 10.8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日"
        Me.FromJigyoNendo.Top = 0.5!
        Me.FromJigyoNendo.Width = 2.0!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.197!
        Me.ToJigyoNendo.Left = 2.7125!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 10.8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.67!
        Me.ToJigyoNendo.Width = 2.0!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.LineItemName1, Me.Line3, Me.LineOverR})
        Me.GroupHeader1.Height = 0.4375!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'LineItemName1
        '
        Me.LineItemName1.CanGrow = False
        Me.LineItemName1.Height = 0.188!
        Me.LineItemName1.Left = 2.81!
        Me.LineItemName1.Name = "LineItemName1"
        Me.LineItemName1.Style = "font-size: 10.8pt; text-align: center; vertical-align: bottom; white-space: nowra" & _
    "p; ddo-char-set: 1"
        Me.LineItemName1.Text = "＠＠３４５６７８９０１＠"
        Me.LineItemName1.Top = 0.22!
        Me.LineItemName1.Width = 1.82!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 2.8!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.416!
        Me.Line3.Width = 1.84!
        Me.Line3.X1 = 2.8!
        Me.Line3.X2 = 4.64!
        Me.Line3.Y1 = 0.416!
        Me.Line3.Y2 = 0.416!
        '
        'LineOverR
        '
        Me.LineOverR.Height = 0.0!
        Me.LineOverR.Left = 5.64!
        Me.LineOverR.LineWeight = 1.0!
        Me.LineOverR.Name = "LineOverR"
        Me.LineOverR.Top = 0.434!
        Me.LineOverR.Visible = False
        Me.LineOverR.Width = 1.32!
        Me.LineOverR.X1 = 5.64!
        Me.LineOverR.X2 = 6.96!
        Me.LineOverR.Y1 = 0.434!
        Me.LineOverR.Y2 = 0.434!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.LineItemName2, Me.LineItemName2Kakko1, Me.LineItemName2Kakko2})
        Me.GroupHeader2.Height = 0.4381945!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'LineItemName2
        '
        Me.LineItemName2.CanGrow = False
        Me.LineItemName2.Height = 0.188!
        Me.LineItemName2.Left = 0.53!
        Me.LineItemName2.Name = "LineItemName2"
        Me.LineItemName2.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.LineItemName2.Text = "＠＠３４５６７８９０１＠"
        Me.LineItemName2.Top = 0.13!
        Me.LineItemName2.Width = 1.82!
        '
        'LineItemName2Kakko1
        '
        Me.LineItemName2Kakko1.CanGrow = False
        Me.LineItemName2Kakko1.Height = 0.188!
        Me.LineItemName2Kakko1.Left = 0.35!
        Me.LineItemName2Kakko1.Name = "LineItemName2Kakko1"
        Me.LineItemName2Kakko1.Style = "font-size: 10.8pt; text-align: right; vertical-align: bottom; ddo-char-set: 1"
        Me.LineItemName2Kakko1.Text = "【"
        Me.LineItemName2Kakko1.Top = 0.13!
        Me.LineItemName2Kakko1.Width = 0.1715!
        '
        'LineItemName2Kakko2
        '
        Me.LineItemName2Kakko2.CanGrow = False
        Me.LineItemName2Kakko2.Height = 0.188!
        Me.LineItemName2Kakko2.Left = 2.36!
        Me.LineItemName2Kakko2.Name = "LineItemName2Kakko2"
        Me.LineItemName2Kakko2.Style = "font-size: 10.8pt; text-align: left; vertical-align: bottom; ddo-char-set: 1"
        Me.LineItemName2Kakko2.Text = "】"
        Me.LineItemName2Kakko2.Top = 0.13!
        Me.LineItemName2Kakko2.Width = 0.1715!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'KomonsakiName2
        '
        Me.KomonsakiName2.CanGrow = False
        Me.KomonsakiName2.Height = 0.1968504!
        Me.KomonsakiName2.Left = 0.09448819!
        Me.KomonsakiName2.MultiLine = False
        Me.KomonsakiName2.Name = "KomonsakiName2"
        Me.KomonsakiName2.ShrinkToFit = True
        Me.KomonsakiName2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
    " ddo-char-set: 1; ddo-shrink-to-fit: true"
        Me.KomonsakiName2.Text = "株式会社　サンプルＸ１２３４＠"
        Me.KomonsakiName2.Top = 0.5984252!
        Me.KomonsakiName2.Width = 2.775591!
        '
        'ZaiKsKessanshoKabuTateOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-s" & _
                "ize-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName3Kakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName6S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName3Kakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName5S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName5S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName6S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName2Kakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName2Kakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineOverR As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineItemName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName2Kakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName2Kakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineL1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineR2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineItemName3Kakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName6S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName3Kakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineC1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineR1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineC2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineL2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineItemName5S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName5S2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName6S2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
