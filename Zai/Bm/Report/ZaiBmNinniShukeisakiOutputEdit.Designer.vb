Partial Public Class ZaiBmNinniShukeisakiOutputEdit
#Region "Designer generated code"

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiBmNinniShukeisakiOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKyoutuhiBumonMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNiniSyuukeisakiBumon = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNiniSyuukeisakiCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSyuukeiKoBumon = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSyuukeiKoBumonuCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSyuukeiKoBumonMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NiniShukeisakiBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NiniShukeisakiBumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NiniShukeisakiFurigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShukeiKoBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShukeiKoBumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKyoutuhiBumonMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNiniSyuukeisakiBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNiniSyuukeisakiCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuukeiKoBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuukeiKoBumonuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuukeiKoBumonMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NiniShukeisakiBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NiniShukeisakiBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NiniShukeisakiFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShukeiKoBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShukeiKoBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ShukeiKoBumonCode, Me.ShukeiKoBumonName, Me.Line4})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.lblKyoutuhiBumonMeisyou, Me.lblFurigana, Me.lblVersion_1_0_18, Me.Line2, Me.Line3, Me.lblNiniSyuukeisakiBumon, Me.Line, Me.lblNiniSyuukeisakiCode, Me.lblSyuukeiKoBumon, Me.lblSyuukeiKoBumonuCode, Me.lblSyuukeiKoBumonMeisyou})
        Me.PageHeader.Height = 1.369444!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.NiniShukeisakiBumonCode, Me.NiniShukeisakiBumonName, Me.NiniShukeisakiFurigana})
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
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.452363!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "部 門 別 任 意 集 計 先 一 覧 表"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 4.095275!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle;" &
    " ddo-char-set: 1"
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
        Me.Page.Left = 6.535432!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle;" &
    " ddo-char-set: 1"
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
        'lblKyoutuhiBumonMeisyou
        '
        Me.lblKyoutuhiBumonMeisyou.Height = 0.1968504!
        Me.lblKyoutuhiBumonMeisyou.HyperLink = Nothing
        Me.lblKyoutuhiBumonMeisyou.Left = 1.200788!
        Me.lblKyoutuhiBumonMeisyou.Name = "lblKyoutuhiBumonMeisyou"
        Me.lblKyoutuhiBumonMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
    "e"
        Me.lblKyoutuhiBumonMeisyou.Text = "任意集計先名称"
        Me.lblKyoutuhiBumonMeisyou.Top = 1.11063!
        Me.lblKyoutuhiBumonMeisyou.Width = 1.023622!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.1968504!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 3.157972!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
    "e"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.11063!
        Me.lblFurigana.Width = 0.3937007!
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
        Me.Line2.Left = 1.334646!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 4.330709!
        Me.Line2.X1 = 1.334646!
        Me.Line2.X2 = 5.665354!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.334646!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314961!
        Me.Line3.Width = 4.330709!
        Me.Line3.X1 = 1.334646!
        Me.Line3.X2 = 5.665354!
        Me.Line3.Y1 = 0.5314961!
        Me.Line3.Y2 = 0.5314961!
        '
        'lblNiniSyuukeisakiBumon
        '
        Me.lblNiniSyuukeisakiBumon.Height = 0.1771653!
        Me.lblNiniSyuukeisakiBumon.HyperLink = Nothing
        Me.lblNiniSyuukeisakiBumon.Left = 0.2665355!
        Me.lblNiniSyuukeisakiBumon.Name = "lblNiniSyuukeisakiBumon"
        Me.lblNiniSyuukeisakiBumon.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblNiniSyuukeisakiBumon.Text = "任意集計先部門"
        Me.lblNiniSyuukeisakiBumon.Top = 0.9645674!
        Me.lblNiniSyuukeisakiBumon.Width = 1.003936!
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
        'lblNiniSyuukeisakiCode
        '
        Me.lblNiniSyuukeisakiCode.Height = 0.1771653!
        Me.lblNiniSyuukeisakiCode.HyperLink = Nothing
        Me.lblNiniSyuukeisakiCode.Left = 0.2665355!
        Me.lblNiniSyuukeisakiCode.Name = "lblNiniSyuukeisakiCode"
        Me.lblNiniSyuukeisakiCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblNiniSyuukeisakiCode.Text = "ｺｰﾄﾞ"
        Me.lblNiniSyuukeisakiCode.Top = 1.130315!
        Me.lblNiniSyuukeisakiCode.Width = 0.3346457!
        '
        'lblSyuukeiKoBumon
        '
        Me.lblSyuukeiKoBumon.Height = 0.1771653!
        Me.lblSyuukeiKoBumon.HyperLink = Nothing
        Me.lblSyuukeiKoBumon.Left = 4.258695!
        Me.lblSyuukeiKoBumon.Name = "lblSyuukeiKoBumon"
        Me.lblSyuukeiKoBumon.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSyuukeiKoBumon.Text = "集計子部門"
        Me.lblSyuukeiKoBumon.Top = 0.9645674!
        Me.lblSyuukeiKoBumon.Width = 0.7086611!
        '
        'lblSyuukeiKoBumonuCode
        '
        Me.lblSyuukeiKoBumonuCode.Height = 0.1771653!
        Me.lblSyuukeiKoBumonuCode.HyperLink = Nothing
        Me.lblSyuukeiKoBumonuCode.Left = 4.258695!
        Me.lblSyuukeiKoBumonuCode.Name = "lblSyuukeiKoBumonuCode"
        Me.lblSyuukeiKoBumonuCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSyuukeiKoBumonuCode.Text = "ｺｰﾄﾞ"
        Me.lblSyuukeiKoBumonuCode.Top = 1.130315!
        Me.lblSyuukeiKoBumonuCode.Width = 0.3346457!
        '
        'lblSyuukeiKoBumonMeisyou
        '
        Me.lblSyuukeiKoBumonMeisyou.Height = 0.1968504!
        Me.lblSyuukeiKoBumonMeisyou.HyperLink = Nothing
        Me.lblSyuukeiKoBumonMeisyou.Left = 5.183104!
        Me.lblSyuukeiKoBumonMeisyou.Name = "lblSyuukeiKoBumonMeisyou"
        Me.lblSyuukeiKoBumonMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
    "e"
        Me.lblSyuukeiKoBumonMeisyou.Text = "部　門　名　称"
        Me.lblSyuukeiKoBumonMeisyou.Top = 1.11063!
        Me.lblSyuukeiKoBumonMeisyou.Width = 1.023622!
        '
        'NiniShukeisakiBumonCode
        '
        Me.NiniShukeisakiBumonCode.CanGrow = False
        Me.NiniShukeisakiBumonCode.Height = 0.1968504!
        Me.NiniShukeisakiBumonCode.Left = 0.2324803!
        Me.NiniShukeisakiBumonCode.Name = "NiniShukeisakiBumonCode"
        Me.NiniShukeisakiBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.NiniShukeisakiBumonCode.Text = "XXXX"
        Me.NiniShukeisakiBumonCode.Top = 0.0!
        Me.NiniShukeisakiBumonCode.Width = 0.3346457!
        '
        'NiniShukeisakiBumonName
        '
        Me.NiniShukeisakiBumonName.CanGrow = False
        Me.NiniShukeisakiBumonName.Height = 0.1968504!
        Me.NiniShukeisakiBumonName.Left = 1.044291!
        Me.NiniShukeisakiBumonName.Name = "NiniShukeisakiBumonName"
        Me.NiniShukeisakiBumonName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.NiniShukeisakiBumonName.Text = "任意集計先部門名称Ｘ"
        Me.NiniShukeisakiBumonName.Top = 0.0!
        Me.NiniShukeisakiBumonName.Width = 1.486959!
        '
        'NiniShukeisakiFurigana
        '
        Me.NiniShukeisakiFurigana.CanGrow = False
        Me.NiniShukeisakiFurigana.Height = 0.1968504!
        Me.NiniShukeisakiFurigana.Left = 2.990649!
        Me.NiniShukeisakiFurigana.Name = "NiniShukeisakiFurigana"
        Me.NiniShukeisakiFurigana.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.NiniShukeisakiFurigana.Text = "1234567890"
        Me.NiniShukeisakiFurigana.Top = 0.0!
        Me.NiniShukeisakiFurigana.Width = 0.7283465!
        '
        'ShukeiKoBumonCode
        '
        Me.ShukeiKoBumonCode.CanGrow = False
        Me.ShukeiKoBumonCode.Height = 0.1968504!
        Me.ShukeiKoBumonCode.Left = 4.214796!
        Me.ShukeiKoBumonCode.Name = "ShukeiKoBumonCode"
        Me.ShukeiKoBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.ShukeiKoBumonCode.Text = "XXXX"
        Me.ShukeiKoBumonCode.Top = 0.0!
        Me.ShukeiKoBumonCode.Width = 0.3346457!
        '
        'ShukeiKoBumonName
        '
        Me.ShukeiKoBumonName.CanGrow = False
        Me.ShukeiKoBumonName.Height = 0.197!
        Me.ShukeiKoBumonName.Left = 5.026608!
        Me.ShukeiKoBumonName.Name = "ShukeiKoBumonName"
        Me.ShukeiKoBumonName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.ShukeiKoBumonName.Text = "集計子部門名称ＸＸＸ"
        Me.ShukeiKoBumonName.Top = 0.0!
        Me.ShukeiKoBumonName.Width = 1.48675!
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
        'ZaiBmNinniShukeisakiOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-" &
                    "size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKyoutuhiBumonMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNiniSyuukeisakiBumon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNiniSyuukeisakiCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuukeiKoBumon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuukeiKoBumonuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuukeiKoBumonMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NiniShukeisakiBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NiniShukeisakiBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NiniShukeisakiFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShukeiKoBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShukeiKoBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKyoutuhiBumonMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblNiniSyuukeisakiBumon As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblNiniSyuukeisakiCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSyuukeiKoBumon As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSyuukeiKoBumonuCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSyuukeiKoBumonMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private NiniShukeisakiBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private NiniShukeisakiBumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private NiniShukeisakiFurigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ShukeiKoBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ShukeiKoBumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
#End Region

End Class
