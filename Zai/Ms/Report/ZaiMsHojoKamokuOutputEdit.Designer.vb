Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ZaiMsHojoKamokuOutputEdit

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "デザイナで設定した変数宣言"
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
	Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private lblHojyoCode As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblHojyoKamokuMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblZeirituKubun As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblZeirituHenkou As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblNyuryokuKubun As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblSeikyuuKubun As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblKazeiKubun As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblVersion_1_0_22 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private lblHyoujiHojyoKamokuMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
	Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private Kakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private Kakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private ZeirituKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private HyojiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private InputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private ZeiritsuHenkoKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private SeikyuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private HojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private HojoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private Furigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ZeirituKbnJido As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
#End Region

	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiMsHojoKamokuOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ZeirituKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HyojiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZeiritsuHenkoKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SeikyuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HojoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblHojyoCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHojyoKamokuMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZeirituKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFurigana = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZeirituHenkou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNyuryokuKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSeikyuuKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKazeiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblHyoujiHojyoKamokuMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ZeirituKbnJido = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.ZeirituKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZeiritsuHenkoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHojyoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHojyoKamokuMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeirituKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeirituHenkou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNyuryokuKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeikyuuKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKazeiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHyoujiHojyoKamokuMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZeirituKbnJido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ZeirituKbn, Me.HyojiName, Me.InputKbn, Me.ZeiritsuHenkoKbn, Me.SeikyuKbn, Me.HojoName, Me.HojoCode, Me.KazeiKbn, Me.Furigana, Me.Line4, Me.ZeirituKbnJido})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'ZeirituKbn
        '
        Me.ZeirituKbn.CanGrow = False
        Me.ZeirituKbn.Height = 0.193!
        Me.ZeirituKbn.Left = 4.987!
        Me.ZeirituKbn.Name = "ZeirituKbn"
        Me.ZeirituKbn.OutputFormat = resources.GetString("ZeirituKbn.OutputFormat")
        Me.ZeirituKbn.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle" &
    "; ddo-char-set: 128"
        Me.ZeirituKbn.Text = "自動設定"
        Me.ZeirituKbn.Top = 0.0!
        Me.ZeirituKbn.Width = 0.577!
        '
        'HyojiName
        '
        Me.HyojiName.CanGrow = False
        Me.HyojiName.Height = 0.1929134!
        Me.HyojiName.Left = 2.671929!
        Me.HyojiName.Name = "HyojiName"
        Me.HyojiName.Style = "font-size: 9pt; text-align: left"
        Me.HyojiName.Text = "ＸＸＸＸＸＸＸＸ"
        Me.HyojiName.Top = 0.0!
        Me.HyojiName.Width = 1.043307!
        '
        'InputKbn
        '
        Me.InputKbn.CanGrow = False
        Me.InputKbn.Height = 0.1929134!
        Me.InputKbn.Left = 6.086399!
        Me.InputKbn.Name = "InputKbn"
        Me.InputKbn.Style = "font-size: 9pt; text-align: center"
        Me.InputKbn.Text = "ＸＸＸ"
        Me.InputKbn.Top = 0.0!
        Me.InputKbn.Width = 0.4330709!
        '
        'ZeiritsuHenkoKbn
        '
        Me.ZeiritsuHenkoKbn.CanGrow = False
        Me.ZeiritsuHenkoKbn.Height = 0.1929134!
        Me.ZeiritsuHenkoKbn.Left = 5.646616!
        Me.ZeiritsuHenkoKbn.Name = "ZeiritsuHenkoKbn"
        Me.ZeiritsuHenkoKbn.Style = "font-size: 9pt; text-align: center"
        Me.ZeiritsuHenkoKbn.Text = "ＸＸ"
        Me.ZeiritsuHenkoKbn.Top = 0.0!
        Me.ZeiritsuHenkoKbn.Width = 0.2952756!
        '
        'SeikyuKbn
        '
        Me.SeikyuKbn.CanGrow = False
        Me.SeikyuKbn.Height = 0.1929134!
        Me.SeikyuKbn.Left = 6.639371!
        Me.SeikyuKbn.Name = "SeikyuKbn"
        Me.SeikyuKbn.Style = "font-size: 9pt; text-align: center"
        Me.SeikyuKbn.Text = "ＸＸ"
        Me.SeikyuKbn.Top = 0.0!
        Me.SeikyuKbn.Width = 0.2952756!
        '
        'HojoName
        '
        Me.HojoName.CanGrow = False
        Me.HojoName.Height = 0.1929134!
        Me.HojoName.Left = 0.5196849!
        Me.HojoName.Name = "HojoName"
        Me.HojoName.Style = "font-size: 9pt; text-align: left"
        Me.HojoName.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.HojoName.Top = 0.0!
        Me.HojoName.Width = 2.007259!
        '
        'HojoCode
        '
        Me.HojoCode.CanGrow = False
        Me.HojoCode.Height = 0.1929134!
        Me.HojoCode.Left = 0.1681102!
        Me.HojoCode.Name = "HojoCode"
        Me.HojoCode.Style = "font-family: JalnorexFont; text-align: left; ddo-char-set: 1"
        Me.HojoCode.Text = "XXXX"
        Me.HojoCode.Top = 0.0!
        Me.HojoCode.Width = 0.2952756!
        '
        'KazeiKbn
        '
        Me.KazeiKbn.CanGrow = False
        Me.KazeiKbn.Height = 0.1929134!
        Me.KazeiKbn.Left = 4.722756!
        Me.KazeiKbn.Name = "KazeiKbn"
        Me.KazeiKbn.OutputFormat = resources.GetString("KazeiKbn.OutputFormat")
        Me.KazeiKbn.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.KazeiKbn.Text = "XX"
        Me.KazeiKbn.Top = 0.0!
        Me.KazeiKbn.Width = 0.1574803!
        '
        'Furigana
        '
        Me.Furigana.CanGrow = False
        Me.Furigana.Height = 0.1929134!
        Me.Furigana.Left = 3.88435!
        Me.Furigana.Name = "Furigana"
        Me.Furigana.Style = "font-size: 9pt; text-align: left"
        Me.Furigana.Text = "XXXXXXXXXX"
        Me.Furigana.Top = 0.0!
        Me.Furigana.Width = 0.6692915!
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.Line, Me.lblHojyoCode, Me.lblHojyoKamokuMeisyou, Me.lblZeirituKubun, Me.lblFurigana, Me.lblZeirituHenkou, Me.lblNyuryokuKubun, Me.lblSeikyuuKubun, Me.lblKazeiKubun, Me.lblVersion_1_0_22, Me.Line2, Me.Line3, Me.lblHyoujiHojyoKamokuMeisyou})
        Me.PageHeader.Height = 1.345139!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.3457185!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.826771!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "補　助　科　目　一　覧　表"
        Me.lblTitle1.Top = 0.1745817!
        Me.lblTitle1.Width = 3.346457!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.7726375!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.7726375!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 6.535432!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.8120077!
        Me.Page.Width = 0.2362205!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1574803!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 6.771654!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.8120077!
        Me.lblPage.Width = 0.1574803!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.9694882!
        Me.Line1.Width = 7.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.0!
        Me.Line1.Y1 = 0.9694882!
        Me.Line1.Y2 = 0.9694882!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.323818!
        Me.Line.Width = 7.0!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 7.0!
        Me.Line.Y1 = 1.323818!
        Me.Line.Y2 = 1.323818!
        '
        'lblHojyoCode
        '
        Me.lblHojyoCode.Height = 0.1968504!
        Me.lblHojyoCode.HyperLink = Nothing
        Me.lblHojyoCode.Left = -0.009055112!
        Me.lblHojyoCode.Name = "lblHojyoCode"
        Me.lblHojyoCode.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblHojyoCode.Text = "補助ｺｰﾄﾞ"
        Me.lblHojyoCode.Top = 1.048229!
        Me.lblHojyoCode.Width = 0.6496062!
        '
        'lblHojyoKamokuMeisyou
        '
        Me.lblHojyoKamokuMeisyou.Height = 0.1968504!
        Me.lblHojyoKamokuMeisyou.HyperLink = Nothing
        Me.lblHojyoKamokuMeisyou.Left = 1.057087!
        Me.lblHojyoKamokuMeisyou.Name = "lblHojyoKamokuMeisyou"
        Me.lblHojyoKamokuMeisyou.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblHojyoKamokuMeisyou.Text = "補助科目名称"
        Me.lblHojyoKamokuMeisyou.Top = 1.048229!
        Me.lblHojyoKamokuMeisyou.Width = 0.8543305!
        '
        'lblZeirituKubun
        '
        Me.lblZeirituKubun.Height = 0.3031496!
        Me.lblZeirituKubun.HyperLink = Nothing
        Me.lblZeirituKubun.Left = 5.114312!
        Me.lblZeirituKubun.Name = "lblZeirituKubun"
        Me.lblZeirituKubun.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblZeirituKubun.Text = "税率区分"
        Me.lblZeirituKubun.Top = 0.9950784!
        Me.lblZeirituKubun.Width = 0.3031496!
        '
        'lblFurigana
        '
        Me.lblFurigana.Height = 0.1968504!
        Me.lblFurigana.HyperLink = Nothing
        Me.lblFurigana.Left = 4.022146!
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblFurigana.Text = "ﾌﾘｶﾞﾅ"
        Me.lblFurigana.Top = 1.048229!
        Me.lblFurigana.Width = 0.3937007!
        '
        'lblZeirituHenkou
        '
        Me.lblZeirituHenkou.Height = 0.3031496!
        Me.lblZeirituHenkou.HyperLink = Nothing
        Me.lblZeirituHenkou.Left = 5.642679!
        Me.lblZeirituHenkou.Name = "lblZeirituHenkou"
        Me.lblZeirituHenkou.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblZeirituHenkou.Text = "税率変更"
        Me.lblZeirituHenkou.Top = 0.9950784!
        Me.lblZeirituHenkou.Width = 0.3031496!
        '
        'lblNyuryokuKubun
        '
        Me.lblNyuryokuKubun.Height = 0.3031496!
        Me.lblNyuryokuKubun.HyperLink = Nothing
        Me.lblNyuryokuKubun.Left = 6.15136!
        Me.lblNyuryokuKubun.Name = "lblNyuryokuKubun"
        Me.lblNyuryokuKubun.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblNyuryokuKubun.Text = "入力区分"
        Me.lblNyuryokuKubun.Top = 0.9950784!
        Me.lblNyuryokuKubun.Width = 0.3031496!
        '
        'lblSeikyuuKubun
        '
        Me.lblSeikyuuKubun.Height = 0.3031496!
        Me.lblSeikyuuKubun.HyperLink = Nothing
        Me.lblSeikyuuKubun.Left = 6.635434!
        Me.lblSeikyuuKubun.Name = "lblSeikyuuKubun"
        Me.lblSeikyuuKubun.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSeikyuuKubun.Text = "請求区分"
        Me.lblSeikyuuKubun.Top = 0.9950784!
        Me.lblSeikyuuKubun.Width = 0.3031496!
        '
        'lblKazeiKubun
        '
        Me.lblKazeiKubun.Height = 0.3031496!
        Me.lblKazeiKubun.HyperLink = Nothing
        Me.lblKazeiKubun.Left = 4.649922!
        Me.lblKazeiKubun.Name = "lblKazeiKubun"
        Me.lblKazeiKubun.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKazeiKubun.Text = "課税区分"
        Me.lblKazeiKubun.Top = 0.9950784!
        Me.lblKazeiKubun.Width = 0.3031496!
        '
        'lblVersion_1_0_22
        '
        Me.lblVersion_1_0_22.Height = 0.2!
        Me.lblVersion_1_0_22.HyperLink = Nothing
        Me.lblVersion_1_0_22.Left = 0.0!
        Me.lblVersion_1_0_22.Name = "lblVersion_1_0_22"
        Me.lblVersion_1_0_22.Style = ""
        Me.lblVersion_1_0_22.Text = "Label"
        Me.lblVersion_1_0_22.Top = 0.0!
        Me.lblVersion_1_0_22.Visible = False
        Me.lblVersion_1_0_22.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.713189!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5167323!
        Me.Line2.Width = 3.573622!
        Me.Line2.X1 = 1.713189!
        Me.Line2.X2 = 5.286811!
        Me.Line2.Y1 = 0.5167323!
        Me.Line2.Y2 = 0.5167323!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.713189!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5561024!
        Me.Line3.Width = 3.573622!
        Me.Line3.X1 = 1.713189!
        Me.Line3.X2 = 5.286811!
        Me.Line3.Y1 = 0.5561024!
        Me.Line3.Y2 = 0.5561024!
        '
        'lblHyoujiHojyoKamokuMeisyou
        '
        Me.lblHyoujiHojyoKamokuMeisyou.Height = 0.1968504!
        Me.lblHyoujiHojyoKamokuMeisyou.HyperLink = Nothing
        Me.lblHyoujiHojyoKamokuMeisyou.Left = 2.632559!
        Me.lblHyoujiHojyoKamokuMeisyou.Name = "lblHyoujiHojyoKamokuMeisyou"
        Me.lblHyoujiHojyoKamokuMeisyou.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblHyoujiHojyoKamokuMeisyou.Text = "表示補助科目名称"
        Me.lblHyoujiHojyoKamokuMeisyou.Top = 1.048229!
        Me.lblHyoujiHojyoKamokuMeisyou.Width = 1.122046!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuName, Me.KamokuCode, Me.Kakko1, Me.Kakko2})
        Me.GroupHeader1.Height = 0.2!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'KamokuName
        '
        Me.KamokuName.CanGrow = False
        Me.KamokuName.Height = 0.1929134!
        Me.KamokuName.Left = 0.5196849!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-size: 9pt; text-align: left"
        Me.KamokuName.Text = "現金ＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KamokuName.Top = 0.0!
        Me.KamokuName.Width = 2.00726!
        '
        'KamokuCode
        '
        Me.KamokuCode.CanGrow = False
        Me.KamokuCode.Height = 0.1929134!
        Me.KamokuCode.Left = 0.1681102!
        Me.KamokuCode.Name = "KamokuCode"
        Me.KamokuCode.Style = "font-family: JalnorexFont; text-align: left; ddo-char-set: 1"
        Me.KamokuCode.Text = "XXXX"
        Me.KamokuCode.Top = 0.0!
        Me.KamokuCode.Width = 0.2952756!
        '
        'Kakko1
        '
        Me.Kakko1.CanGrow = False
        Me.Kakko1.Height = 0.1929134!
        Me.Kakko1.Left = 0.0!
        Me.Kakko1.Name = "Kakko1"
        Me.Kakko1.Style = "font-size: 9pt; text-align: right"
        Me.Kakko1.Text = "【"
        Me.Kakko1.Top = 0.0!
        Me.Kakko1.Width = 0.1574803!
        '
        'Kakko2
        '
        Me.Kakko2.CanGrow = False
        Me.Kakko2.Height = 0.1929134!
        Me.Kakko2.Left = 2.48782!
        Me.Kakko2.Name = "Kakko2"
        Me.Kakko2.Style = "font-size: 9pt; text-align: right"
        Me.Kakko2.Text = "】"
        Me.Kakko2.Top = 0.0!
        Me.Kakko2.Width = 0.1574803!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ZeirituKbnJido
        '
        Me.ZeirituKbnJido.CanGrow = False
        Me.ZeirituKbnJido.Height = 0.193!
        Me.ZeirituKbnJido.Left = 4.987008!
        Me.ZeirituKbnJido.Name = "ZeirituKbnJido"
        Me.ZeirituKbnJido.OutputFormat = resources.GetString("ZeirituKbnJido.OutputFormat")
        Me.ZeirituKbnJido.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ZeirituKbnJido.Text = "自動設定"
        Me.ZeirituKbnJido.Top = 0.0!
        Me.ZeirituKbnJido.Width = 0.577!
        '
        'ZaiMsHojoKamokuOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7083333!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
    "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-" &
    "adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.ZeirituKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZeiritsuHenkoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHojyoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHojyoKamokuMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeirituKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeirituHenkou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNyuryokuKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeikyuuKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKazeiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHyoujiHojyoKamokuMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZeirituKbnJido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
