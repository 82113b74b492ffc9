Partial Public Class ZaiBmOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiBmOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKaisou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBumonCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblBumonMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.BumonName0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kaiso = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KaisoLine7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KaisoLine6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KaisoLine5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KaisoLine4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KaisoLine3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KaisoLine2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KaisoLine1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KaisoLine0 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKaisou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBumonMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kaiso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BumonName0, Me.Furigana, Me.BumonName8, Me.Kaiso, Me.BumonCode, Me.BumonName7, Me.BumonName6, Me.BumonName5, Me.BumonName4, Me.BumonName3, Me.BumonName2, Me.BumonName1, Me.KaisoLine7, Me.KaisoLine6, Me.KaisoLine5, Me.KaisoLine4, Me.KaisoLine3, Me.KaisoLine2, Me.KaisoLine1, Me.KaisoLine0})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.Line, Me.lblKaisou, Me.lblBumonCode, Me.lblFurigana, Me.lblVersion_1_0_18, Me.Line2, Me.Line3, Me.lblBumonMeisyou})
        Me.PageHeader.Height = 1.377778!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.3457185!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 2.023622!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "部　 門　 一　 覧　 表"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 2.952756!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.7480313!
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
        Me.KomonsakiName.Top = 0.7480313!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.496063!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.7874014!
        Me.Page.Width = 0.2362205!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1574803!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 6.771654!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.7874014!
        Me.lblPage.Width = 0.1574803!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.944882!
        Me.Line1.Width = 7.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.0!
        Me.Line1.Y1 = 0.944882!
        Me.Line1.Y2 = 0.944882!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.299212!
        Me.Line.Width = 7.0!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 7.0!
        Me.Line.Y1 = 1.299212!
        Me.Line.Y2 = 1.299212!
        '
        'lblKaisou
        '
        Me.lblKaisou.Height = 0.1968504!
        Me.lblKaisou.HyperLink = Nothing
        Me.lblKaisou.Left = 0.2846462!
        Me.lblKaisou.Name = "lblKaisou"
        Me.lblKaisou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKaisou.Text = "階層"
        Me.lblKaisou.Top = 1.023622!
        Me.lblKaisou.Width = 0.3543307!
        '
        'lblBumonCode
        '
        Me.lblBumonCode.Height = 0.1968504!
        Me.lblBumonCode.HyperLink = Nothing
        Me.lblBumonCode.Left = 0.9561188!
        Me.lblBumonCode.Name = "lblBumonCode"
        Me.lblBumonCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblBumonCode.Text = "部門ｺｰﾄﾞ"
        Me.lblBumonCode.Top = 1.023622!
        Me.lblBumonCode.Width = 0.5905511!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.1968504!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 5.990146!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.023622!
        Me.lblFurigana.Width = 0.4330709!
        '
        'lblVersion_1_0_18
        '
        Me.lblVersion_1_0_18.Height = 0.2!
        Me.lblVersion_1_0_18.HyperLink = Nothing
        Me.lblVersion_1_0_18.Left = 0.0!
        Me.lblVersion_1_0_18.Name = "lblVersion_1_0_18"
        Me.lblVersion_1_0_18.Style = ""
        Me.lblVersion_1_0_18.Text = "Label"
        Me.lblVersion_1_0_18.Top = 0.0!
        Me.lblVersion_1_0_18.Visible = False
        Me.lblVersion_1_0_18.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 3.188976!
        Me.Line2.X1 = 1.905512!
        Me.Line2.X2 = 5.094488!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.905512!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314961!
        Me.Line3.Width = 3.188976!
        Me.Line3.X1 = 1.905512!
        Me.Line3.X2 = 5.094488!
        Me.Line3.Y1 = 0.5314961!
        Me.Line3.Y2 = 0.5314961!
        '
        'lblBumonMeisyou
        '
        Me.lblBumonMeisyou.Height = 0.1968504!
        Me.lblBumonMeisyou.HyperLink = Nothing
        Me.lblBumonMeisyou.Left = 3.022273!
        Me.lblBumonMeisyou.Name = "lblBumonMeisyou"
        Me.lblBumonMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblBumonMeisyou.Text = "部　門　名　称"
        Me.lblBumonMeisyou.Top = 1.023622!
        Me.lblBumonMeisyou.Width = 1.140502!
        '
        'BumonName0
        '
        Me.BumonName0.CanGrow = False
        Me.BumonName0.Height = 0.1968504!
        Me.BumonName0.Left = 3.7475!
        Me.BumonName0.Name = "BumonName0"
        Me.BumonName0.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName0.Text = "部門名称ＸＸＸＸＸ０"
        Me.BumonName0.Top = 0.0!
        Me.BumonName0.Width = 1.4498!
        '
        'Furigana
        '
        Me.Furigana.CanGrow = False
        Me.Furigana.Height = 0.2!
        Me.Furigana.Left = 5.837783!
        Me.Furigana.Name = "Furigana"
        Me.Furigana.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Furigana.Text = "1234567890"
        Me.Furigana.Top = 0.0!
        Me.Furigana.Width = 0.7377952!
        '
        'BumonName8
        '
        Me.BumonName8.CanGrow = False
        Me.BumonName8.Height = 0.197!
        Me.BumonName8.Left = 2.172246!
        Me.BumonName8.Name = "BumonName8"
        Me.BumonName8.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName8.Text = "部門名称ＸＸＸＸＸ８"
        Me.BumonName8.Top = 0.0!
        Me.BumonName8.Width = 1.4495!
        '
        'Kaiso
        '
        Me.Kaiso.CanGrow = False
        Me.Kaiso.Height = 0.1968504!
        Me.Kaiso.Left = 0.412599!
        Me.Kaiso.Name = "Kaiso"
        Me.Kaiso.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Kaiso.Text = "X"
        Me.Kaiso.Top = 0.0!
        Me.Kaiso.Width = 0.09842521!
        '
        'BumonCode
        '
        Me.BumonCode.CanGrow = False
        Me.BumonCode.Height = 0.1968504!
        Me.BumonCode.Left = 1.074229!
        Me.BumonCode.Name = "BumonCode"
        Me.BumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.BumonCode.Text = "XXXX"
        Me.BumonCode.Top = 0.0!
        Me.BumonCode.Width = 0.3149607!
        '
        'BumonName7
        '
        Me.BumonName7.CanGrow = False
        Me.BumonName7.Height = 0.197!
        Me.BumonName7.Left = 2.369096!
        Me.BumonName7.Name = "BumonName7"
        Me.BumonName7.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName7.Text = "部門名称ＸＸＸＸＸ７"
        Me.BumonName7.Top = 0.0!
        Me.BumonName7.Width = 1.4495!
        '
        'BumonName6
        '
        Me.BumonName6.CanGrow = False
        Me.BumonName6.Height = 0.197!
        Me.BumonName6.Left = 2.565946!
        Me.BumonName6.Name = "BumonName6"
        Me.BumonName6.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName6.Text = "部門名称ＸＸＸＸＸ６"
        Me.BumonName6.Top = 0.0!
        Me.BumonName6.Width = 1.4495!
        '
        'BumonName5
        '
        Me.BumonName5.CanGrow = False
        Me.BumonName5.Height = 0.197!
        Me.BumonName5.Left = 2.762797!
        Me.BumonName5.Name = "BumonName5"
        Me.BumonName5.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName5.Text = "部門名称ＸＸＸＸＸ５"
        Me.BumonName5.Top = 0.0!
        Me.BumonName5.Width = 1.4495!
        '
        'BumonName4
        '
        Me.BumonName4.CanGrow = False
        Me.BumonName4.Height = 0.197!
        Me.BumonName4.Left = 2.959647!
        Me.BumonName4.Name = "BumonName4"
        Me.BumonName4.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName4.Text = "部門名称ＸＸＸＸＸ４"
        Me.BumonName4.Top = 0.0!
        Me.BumonName4.Width = 1.4495!
        '
        'BumonName3
        '
        Me.BumonName3.CanGrow = False
        Me.BumonName3.Height = 0.197!
        Me.BumonName3.Left = 3.156497!
        Me.BumonName3.Name = "BumonName3"
        Me.BumonName3.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName3.Text = "部門名称ＸＸＸＸＸ３"
        Me.BumonName3.Top = 0.0!
        Me.BumonName3.Width = 1.4495!
        '
        'BumonName2
        '
        Me.BumonName2.CanGrow = False
        Me.BumonName2.Height = 0.197!
        Me.BumonName2.Left = 3.353348!
        Me.BumonName2.Name = "BumonName2"
        Me.BumonName2.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName2.Text = "部門名称ＸＸＸＸＸ２"
        Me.BumonName2.Top = 0.0!
        Me.BumonName2.Width = 1.4495!
        '
        'BumonName1
        '
        Me.BumonName1.CanGrow = False
        Me.BumonName1.Height = 0.1968504!
        Me.BumonName1.Left = 3.5502!
        Me.BumonName1.Name = "BumonName1"
        Me.BumonName1.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.BumonName1.Text = "部門名称ＸＸＸＸＸ１"
        Me.BumonName1.Top = 0.0!
        Me.BumonName1.Width = 1.4498!
        '
        'KaisoLine7
        '
        Me.KaisoLine7.Height = 0.1968504!
        Me.KaisoLine7.Left = 2.329726!
        Me.KaisoLine7.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine7.LineWeight = 0.5!
        Me.KaisoLine7.Name = "KaisoLine7"
        Me.KaisoLine7.Top = 0.0!
        Me.KaisoLine7.Width = 0.0!
        Me.KaisoLine7.X1 = 2.329726!
        Me.KaisoLine7.X2 = 2.329726!
        Me.KaisoLine7.Y1 = 0.0!
        Me.KaisoLine7.Y2 = 0.1968504!
        '
        'KaisoLine6
        '
        Me.KaisoLine6.Height = 0.1968504!
        Me.KaisoLine6.Left = 2.526577!
        Me.KaisoLine6.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine6.LineWeight = 0.5!
        Me.KaisoLine6.Name = "KaisoLine6"
        Me.KaisoLine6.Top = 0.0!
        Me.KaisoLine6.Width = 0.0!
        Me.KaisoLine6.X1 = 2.526577!
        Me.KaisoLine6.X2 = 2.526577!
        Me.KaisoLine6.Y1 = 0.0!
        Me.KaisoLine6.Y2 = 0.1968504!
        '
        'KaisoLine5
        '
        Me.KaisoLine5.Height = 0.1968504!
        Me.KaisoLine5.Left = 2.723427!
        Me.KaisoLine5.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine5.LineWeight = 0.5!
        Me.KaisoLine5.Name = "KaisoLine5"
        Me.KaisoLine5.Top = 0.0!
        Me.KaisoLine5.Width = 0.0!
        Me.KaisoLine5.X1 = 2.723427!
        Me.KaisoLine5.X2 = 2.723427!
        Me.KaisoLine5.Y1 = 0.0!
        Me.KaisoLine5.Y2 = 0.1968504!
        '
        'KaisoLine4
        '
        Me.KaisoLine4.Height = 0.1968504!
        Me.KaisoLine4.Left = 2.920277!
        Me.KaisoLine4.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine4.LineWeight = 0.5!
        Me.KaisoLine4.Name = "KaisoLine4"
        Me.KaisoLine4.Top = 0.0!
        Me.KaisoLine4.Width = 0.0!
        Me.KaisoLine4.X1 = 2.920277!
        Me.KaisoLine4.X2 = 2.920277!
        Me.KaisoLine4.Y1 = 0.0!
        Me.KaisoLine4.Y2 = 0.1968504!
        '
        'KaisoLine3
        '
        Me.KaisoLine3.Height = 0.1968504!
        Me.KaisoLine3.Left = 3.117128!
        Me.KaisoLine3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine3.LineWeight = 0.5!
        Me.KaisoLine3.Name = "KaisoLine3"
        Me.KaisoLine3.Top = 0.0!
        Me.KaisoLine3.Width = 0.0!
        Me.KaisoLine3.X1 = 3.117128!
        Me.KaisoLine3.X2 = 3.117128!
        Me.KaisoLine3.Y1 = 0.0!
        Me.KaisoLine3.Y2 = 0.1968504!
        '
        'KaisoLine2
        '
        Me.KaisoLine2.Height = 0.1968504!
        Me.KaisoLine2.Left = 3.313978!
        Me.KaisoLine2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine2.LineWeight = 0.5!
        Me.KaisoLine2.Name = "KaisoLine2"
        Me.KaisoLine2.Top = 0.0!
        Me.KaisoLine2.Width = 0.0!
        Me.KaisoLine2.X1 = 3.313978!
        Me.KaisoLine2.X2 = 3.313978!
        Me.KaisoLine2.Y1 = 0.0!
        Me.KaisoLine2.Y2 = 0.1968504!
        '
        'KaisoLine1
        '
        Me.KaisoLine1.Height = 0.1968504!
        Me.KaisoLine1.Left = 3.51083!
        Me.KaisoLine1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine1.LineWeight = 0.5!
        Me.KaisoLine1.Name = "KaisoLine1"
        Me.KaisoLine1.Top = 0.0!
        Me.KaisoLine1.Width = 0.0!
        Me.KaisoLine1.X1 = 3.51083!
        Me.KaisoLine1.X2 = 3.51083!
        Me.KaisoLine1.Y1 = 0.0!
        Me.KaisoLine1.Y2 = 0.1968504!
        '
        'KaisoLine0
        '
        Me.KaisoLine0.Height = 0.1968504!
        Me.KaisoLine0.Left = 3.7075!
        Me.KaisoLine0.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.KaisoLine0.LineWeight = 0.5!
        Me.KaisoLine0.Name = "KaisoLine0"
        Me.KaisoLine0.Top = 0.0!
        Me.KaisoLine0.Width = 0.0!
        Me.KaisoLine0.X1 = 3.7075!
        Me.KaisoLine0.X2 = 3.7075!
        Me.KaisoLine0.Y1 = 0.0!
        Me.KaisoLine0.Y2 = 0.1968504!
        '
        'ZaiBmOutputEdit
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKaisou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBumonMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kaiso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKaisou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblBumonCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblBumonMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private BumonName0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Furigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kaiso As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KaisoLine7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KaisoLine6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KaisoLine5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KaisoLine4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KaisoLine3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KaisoLine2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KaisoLine1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KaisoLine0 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
