Imports System.Drawing.Printing
'''<summary>C_ZaiPjHaifusakiOutput</summary>
Partial Public Class ZaiPjHaifusakiOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    #Region " Windows フォーム デザイナの生成したコード "
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiPjHaifusakiOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKansetsuhi = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCode1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHaifusaki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCode2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHaifusakiMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHaifuKizyun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KansetsuhiCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KansetsuhiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HaifuKijunCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HaifusakiBumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HaifusakiBumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PjName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKansetsuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifusaki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifusakiMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaifuKizyun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KansetsuhiCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KansetsuhiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifuKijunCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifusakiBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaifusakiBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PjName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PjCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = false
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PjName, Me.PjCode, Me.Line4})
        Me.Detail.Height = 0.2!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = false
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.lblName, Me.lblFurigana, Me.lblVersion_1_0_4, Me.Line2, Me.Line3, Me.lblKansetsuhi, Me.Line, Me.lblCode1, Me.lblHaifusaki, Me.lblCode2, Me.lblHaifusakiMeisyou, Me.lblHaifuKizyun})
        Me.PageHeader.Height = 1.364583!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = false
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = false
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KansetsuhiCode, Me.KansetsuhiName, Me.Furigana, Me.HaifuKijunCode, Me.HaifusakiBumonCode, Me.HaifusakiBumonName, Me.Line5})
        Me.GroupHeader1.Height = 0.2!
        Me.GroupHeader1.KeepTogether = true
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = false
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = false
        '
        'Title
        '
        Me.Title.Height = 0.3457185!
        Me.Title.Left = 1.703124!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 18pt"
        Me.Title.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.Title.Top = 0.1489912!
        Me.Title.Width = 3.609375!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = false
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: midd"& _ 
    "le; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.7480313!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = false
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
        Me.Page.CanGrow = false
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.535432!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
    "le; ddo-char-set: 1"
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
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl"& _ 
    "e"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.7874014!
        Me.lblPage.Width = 0.1574803!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.944882!
        Me.Line1.Width = 7!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7!
        Me.Line1.Y1 = 0.944882!
        Me.Line1.Y2 = 0.944882!
        '
        'lblName
        '
        Me.lblName.Height = 0.1968504!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 1.003444!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.lblName.Text = "名　     称"
        Me.lblName.Top = 1.11063!
        Me.lblName.Width = 1.043307!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.1968504!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 2.657972!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.11063!
        Me.lblFurigana.Width = 0.3937007!
        '
        'lblVersion_1_0_4
        '
        Me.lblVersion_1_0_4.Height = 0.2!
        Me.lblVersion_1_0_4.HyperLink = Nothing
        Me.lblVersion_1_0_4.Left = 0!
        Me.lblVersion_1_0_4.Name = "lblVersion_1_0_4"
        Me.lblVersion_1_0_4.Style = ""
        Me.lblVersion_1_0_4.Text = "Label"
        Me.lblVersion_1_0_4.Top = 0!
        Me.lblVersion_1_0_4.Visible = false
        Me.lblVersion_1_0_4.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 1.640624!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 3.734376!
        Me.Line2.X1 = 1.640624!
        Me.Line2.X2 = 5.375!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 1.640624!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314962!
        Me.Line3.Width = 3.734376!
        Me.Line3.X1 = 1.640624!
        Me.Line3.X2 = 5.375!
        Me.Line3.Y1 = 0.5314962!
        Me.Line3.Y2 = 0.5314962!
        '
        'lblKansetsuhi
        '
        Me.lblKansetsuhi.Height = 0.1771653!
        Me.lblKansetsuhi.HyperLink = Nothing
        Me.lblKansetsuhi.Left = 0.1884105!
        Me.lblKansetsuhi.Name = "lblKansetsuhi"
        Me.lblKansetsuhi.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd"& _ 
    "le"
        Me.lblKansetsuhi.Text = "間接費"
        Me.lblKansetsuhi.Top = 0.9645674!
        Me.lblKansetsuhi.Width = 0.4834645!
        '
        'Line
        '
        Me.Line.Height = 0!
        Me.Line.Left = 0!
        Me.Line.LineWeight = 2!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.299212!
        Me.Line.Width = 7!
        Me.Line.X1 = 0!
        Me.Line.X2 = 7!
        Me.Line.Y1 = 1.299212!
        Me.Line.Y2 = 1.299212!
        '
        'lblCode1
        '
        Me.lblCode1.Height = 0.1771653!
        Me.lblCode1.HyperLink = Nothing
        Me.lblCode1.Left = 0.1884105!
        Me.lblCode1.Name = "lblCode1"
        Me.lblCode1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd"& _ 
    "le"
        Me.lblCode1.Text = "ｺｰﾄﾞ"
        Me.lblCode1.Top = 1.130315!
        Me.lblCode1.Width = 0.3346457!
        '
        'lblHaifusaki
        '
        Me.lblHaifusaki.Height = 0.1771653!
        Me.lblHaifusaki.HyperLink = Nothing
        Me.lblHaifusaki.Left = 4.633695!
        Me.lblHaifusaki.Name = "lblHaifusaki"
        Me.lblHaifusaki.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd"& _ 
    "le"
        Me.lblHaifusaki.Text = "配賦先"
        Me.lblHaifusaki.Top = 0.9645674!
        Me.lblHaifusaki.Width = 0.4913049!
        '
        'lblCode2
        '
        Me.lblCode2.Height = 0.1771653!
        Me.lblCode2.HyperLink = Nothing
        Me.lblCode2.Left = 4.633695!
        Me.lblCode2.Name = "lblCode2"
        Me.lblCode2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: midd"& _ 
    "le"
        Me.lblCode2.Text = "ｺｰﾄﾞ"
        Me.lblCode2.Top = 1.130315!
        Me.lblCode2.Width = 0.3346457!
        '
        'lblHaifusakiMeisyou
        '
        Me.lblHaifusakiMeisyou.Height = 0.1968504!
        Me.lblHaifusakiMeisyou.HyperLink = Nothing
        Me.lblHaifusakiMeisyou.Left = 5.470136!
        Me.lblHaifusakiMeisyou.Name = "lblHaifusakiMeisyou"
        Me.lblHaifusakiMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: m"& _ 
    "iddle"
        Me.lblHaifusakiMeisyou.Text = "名　     称"
        Me.lblHaifusakiMeisyou.Top = 1.11063!
        Me.lblHaifusakiMeisyou.Width = 1.043307!
        '
        'lblHaifuKizyun
        '
        Me.lblHaifuKizyun.Height = 0.1968504!
        Me.lblHaifuKizyun.HyperLink = Nothing
        Me.lblHaifuKizyun.Left = 3.559!
        Me.lblHaifuKizyun.Name = "lblHaifuKizyun"
        Me.lblHaifuKizyun.Style = "font-size: 9.75pt; text-align: center"
        Me.lblHaifuKizyun.Text = "配賦基準"
        Me.lblHaifuKizyun.Top = 1.11063!
        Me.lblHaifuKizyun.Width = 0.748!
        '
        'KansetsuhiCode
        '
        Me.KansetsuhiCode.CanGrow = false
        Me.KansetsuhiCode.Height = 0.1968504!
        Me.KansetsuhiCode.Left = 0.2324803!
        Me.KansetsuhiCode.Name = "KansetsuhiCode"
        Me.KansetsuhiCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: mi"& _ 
    "ddle; ddo-char-set: 1"
        Me.KansetsuhiCode.Text = "XXXX"
        Me.KansetsuhiCode.Top = 0!
        Me.KansetsuhiCode.Width = 0.3346457!
        '
        'KansetsuhiName
        '
        Me.KansetsuhiName.CanGrow = false
        Me.KansetsuhiName.Height = 0.197!
        Me.KansetsuhiName.Left = 0.856791!
        Me.KansetsuhiName.Name = "KansetsuhiName"
        Me.KansetsuhiName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KansetsuhiName.Text = "間接費部門名称ＸＸＸ"
        Me.KansetsuhiName.Top = 0!
        Me.KansetsuhiName.Width = 1.471125!
        '
        'Furigana
        '
        Me.Furigana.CanGrow = false
        Me.Furigana.Height = 0.1968504!
        Me.Furigana.Left = 2.490649!
        Me.Furigana.Name = "Furigana"
        Me.Furigana.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Furigana.Text = "1234567890"
        Me.Furigana.Top = 0!
        Me.Furigana.Width = 0.7283465!
        '
        'HaifuKijunCode
        '
        Me.HaifuKijunCode.CanGrow = false
        Me.HaifuKijunCode.Height = 0.1968504!
        Me.HaifuKijunCode.Left = 3.5!
        Me.HaifuKijunCode.Name = "HaifuKijunCode"
        Me.HaifuKijunCode.Style = "font-size: 9.75pt; text-align: left"
        Me.HaifuKijunCode.Text = "ＸＸＸＸＸＸ"
        Me.HaifuKijunCode.Top = 0!
        Me.HaifuKijunCode.Width = 0.8660001!
        '
        'HaifusakiBumonCode
        '
        Me.HaifusakiBumonCode.CanGrow = false
        Me.HaifusakiBumonCode.Height = 0.1968504!
        Me.HaifusakiBumonCode.Left = 4.633695!
        Me.HaifusakiBumonCode.Name = "HaifusakiBumonCode"
        Me.HaifusakiBumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: mi"& _ 
    "ddle; ddo-char-set: 1"
        Me.HaifusakiBumonCode.Text = "XXXX"
        Me.HaifusakiBumonCode.Top = 0!
        Me.HaifusakiBumonCode.Width = 0.3346457!
        '
        'HaifusakiBumonName
        '
        Me.HaifusakiBumonName.CanGrow = false
        Me.HaifusakiBumonName.Height = 0.197!
        Me.HaifusakiBumonName.Left = 5.323483!
        Me.HaifusakiBumonName.Name = "HaifusakiBumonName"
        Me.HaifusakiBumonName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.HaifusakiBumonName.Text = "配賦先部門名称ＸＸＸ"
        Me.HaifusakiBumonName.Top = 0!
        Me.HaifusakiBumonName.Width = 1.471125!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.19!
        Me.Line5.Visible = false
        Me.Line5.Width = 7!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7!
        Me.Line5.Y1 = 0.19!
        Me.Line5.Y2 = 0.19!
        '
        'PjName
        '
        Me.PjName.CanGrow = false
        Me.PjName.Height = 0.197!
        Me.PjName.Left = 5.464108!
        Me.PjName.Name = "PjName"
        Me.PjName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.PjName.Text = "賦先部門名称ＸＸＸ配"
        Me.PjName.Top = 0!
        Me.PjName.Width = 1.471125!
        '
        'PjCode
        '
        Me.PjCode.CanGrow = false
        Me.PjCode.Height = 0.1968504!
        Me.PjCode.Left = 4.77432!
        Me.PjCode.Name = "PjCode"
        Me.PjCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
        Me.PjCode.Text = "XXXX"
        Me.PjCode.Top = 0!
        Me.PjCode.Width = 0.3346457!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.19!
        Me.Line4.Visible = false
        Me.Line4.Width = 7!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7!
        Me.Line4.Y1 = 0.19!
        Me.Line4.Y2 = 0.19!
        '
        'ZaiPjHaifusakiOutputEdit
        '
        Me.MasterReport = false
        Me.PageSettings.DefaultPaperSize = false
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.03125!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-"& _ 
            "size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adju"& _ 
            "st: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-"& _ 
            "size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKansetsuhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifusaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifusakiMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaifuKizyun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KansetsuhiCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KansetsuhiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifuKijunCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifusakiBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaifusakiBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PjName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PjCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    #End Region 

End Class
