' Builds a printed list of preset entry descriptions on an A4 portrait page, one detail row per
' record, under a heading for each KamokuCode group. ReportStart takes the result data from
' OutputInfo.Customize, binds the report to its C_ZaiRensoTekiyoOutput table and resets the
' counters. DataInitialize then binds each box to its column and sets up grouping.
' PageHeader_Format fills in the client heading, and Detail_Format decides row by row which tax
' rate box shows and whether the rule under the row is drawn. The counters are kept across
' Detail_Format calls for this decision, and ReportEnd drops the data reference.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' Report of preset entry descriptions grouped by KamokuCode, with a rule under the last row of
''' each account.
''' </summary>
Public Class ZaiMsRensoTekiyoOutputEdit

  Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

  Dim customInfo As ZaiMsRensoTekiyoOutputResultData  '帳票出力に関するデータをすべて含んだもの
  ''' <summary>
  ''' Number of rows in the whole table with the current row's KamokuCode; Detail_Format recomputes
  ''' it when the code changes.
  ''' </summary>
  Dim detailCount As Integer
  ''' <summary>
  ''' Rows printed so far for the current code. A value of 0 also marks the first detail row of a
  ''' run.
  ''' </summary>
  Dim outputCount As Integer
  ''' <summary>
  ''' KamokuCode of the last printed row, compared with the next row to spot a change of account.
  ''' </summary>
  Dim prevRensoKamokuCode As Integer
  ''' <summary>
  ''' Same dataset the report is bound to, kept so Detail_Format can count rows with Select.
  ''' </summary>
  Dim outputData As CZaiRensoTekiyoOutputData


  Public Sub New()
    MyBase.New()

    InitializeComponent()
  End Sub

  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  ''' <summary>
  ''' Repeats on every page (RepeatStyle.OnPage), so an account split across pages keeps its
  ''' heading.
  ''' </summary>
  Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  ''' <summary>
  ''' This footer has zero height and no controls, so the rule under an account's last row comes
  ''' from Line4 in the detail section.
  ''' </summary>
  Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

  Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
  Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblRensouTekiyou As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblNyuuryoku As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblZeiritu As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblKazei As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblSeikyuu As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblVersion_1_0_21 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private ZeiRituKbnName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Furigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private InputKbnName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private SeikyuKbnName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private RensoTekiyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ZeiRituKbnNameJido As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' Sits at the bottom of the 0.2-high detail row and starts hidden; Detail_Format turns it on per
  ''' row.
  ''' </summary>
  Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiMsRensoTekiyoOutputEdit))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.ZeiRituKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Furigana = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.InputKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.KazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.SeikyuKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.RensoTekiyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblRensouTekiyou = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblNyuuryoku = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblZeiritu = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblKazei = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblSeikyuu = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblVersion_1_0_21 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.ZeiRituKbnNameJido = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    CType(Me.ZeiRituKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Furigana, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InputKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SeikyuKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RensoTekiyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblRensouTekiyou, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVersion_1_0_21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ZeiRituKbnNameJido, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ZeiRituKbnName, Me.Furigana, Me.InputKbnName, Me.KazeiKbn, Me.SeikyuKbnName, Me.Tekiyo, Me.RensoTekiyoNumber, Me.Line4, Me.ZeiRituKbnNameJido})
    Me.Detail.Height = 0.2!
    Me.Detail.Name = "Detail"
    '
    'ZeiRituKbnName
    '
    Me.ZeiRituKbnName.CanGrow = False
    Me.ZeiRituKbnName.Height = 0.201!
    Me.ZeiRituKbnName.Left = 5.528!
    Me.ZeiRituKbnName.Name = "ZeiRituKbnName"
    Me.ZeiRituKbnName.OutputFormat = resources.GetString("ZeiRituKbnName.OutputFormat")
    Me.ZeiRituKbnName.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
        "ddle; ddo-char-set: 128"
    Me.ZeiRituKbnName.Text = "自動設定"
    Me.ZeiRituKbnName.Top = 0!
    Me.ZeiRituKbnName.Width = 0.577!
    '
    'Furigana
    '
    Me.Furigana.CanGrow = False
    Me.Furigana.Height = 0.2!
    Me.Furigana.Left = 4.426871!
    Me.Furigana.Name = "Furigana"
    Me.Furigana.Style = "font-size: 9.75pt; text-align: left"
    Me.Furigana.Text = "1234567890"
    Me.Furigana.Top = 0!
    Me.Furigana.Width = 0.7377952!
    '
    'InputKbnName
    '
    Me.InputKbnName.CanGrow = False
    Me.InputKbnName.Height = 0.2!
    Me.InputKbnName.Left = 6.133!
    Me.InputKbnName.Name = "InputKbnName"
    Me.InputKbnName.Style = "font-size: 9.75pt; text-align: center"
    Me.InputKbnName.Text = "税込み"
    Me.InputKbnName.Top = 0!
    Me.InputKbnName.Width = 0.4787401!
    '
    'KazeiKbn
    '
    Me.KazeiKbn.CanGrow = False
    Me.KazeiKbn.Height = 0.2!
    Me.KazeiKbn.Left = 5.225!
    Me.KazeiKbn.Name = "KazeiKbn"
    Me.KazeiKbn.OutputFormat = resources.GetString("KazeiKbn.OutputFormat")
    Me.KazeiKbn.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.KazeiKbn.Text = "99"
    Me.KazeiKbn.Top = 0!
    Me.KazeiKbn.Width = 0.1850393!
    '
    'SeikyuKbnName
    '
    Me.SeikyuKbnName.CanGrow = False
    Me.SeikyuKbnName.Height = 0.2!
    Me.SeikyuKbnName.Left = 6.650001!
    Me.SeikyuKbnName.Name = "SeikyuKbnName"
    Me.SeikyuKbnName.Style = "font-size: 9.75pt; text-align: center"
    Me.SeikyuKbnName.Text = "無し"
    Me.SeikyuKbnName.Top = 0!
    Me.SeikyuKbnName.Width = 0.3287401!
    '
    'Tekiyo
    '
    Me.Tekiyo.CanGrow = False
    Me.Tekiyo.Height = 0.2!
    Me.Tekiyo.Left = 1.83969!
    Me.Tekiyo.Name = "Tekiyo"
    Me.Tekiyo.Style = "font-size: 9.75pt; text-align: left"
    Me.Tekiyo.Text = "壱弐参四五六七八九零壱弐参四五六七八"
    Me.Tekiyo.Top = 0!
    Me.Tekiyo.Width = 2.654035!
    '
    'RensoTekiyoNumber
    '
    Me.RensoTekiyoNumber.CanGrow = False
    Me.RensoTekiyoNumber.Height = 0.2!
    Me.RensoTekiyoNumber.Left = 1.52!
    Me.RensoTekiyoNumber.Name = "RensoTekiyoNumber"
    Me.RensoTekiyoNumber.OutputFormat = resources.GetString("RensoTekiyoNumber.OutputFormat")
    Me.RensoTekiyoNumber.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.RensoTekiyoNumber.Text = "00"
    Me.RensoTekiyoNumber.Top = 0!
    Me.RensoTekiyoNumber.Width = 0.27874!
    '
    'Line4
    '
    Me.Line4.Height = 0!
    Me.Line4.Left = 0!
    Me.Line4.LineWeight = 1.0!
    Me.Line4.Name = "Line4"
    Me.Line4.Top = 0.195!
    Me.Line4.Visible = False
    Me.Line4.Width = 7.0!
    Me.Line4.X1 = 0!
    Me.Line4.X2 = 7.0!
    Me.Line4.Y1 = 0.195!
    Me.Line4.Y2 = 0.195!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.Line1, Me.Line, Me.lblKamoku, Me.lblRensouTekiyou, Me.lblNyuuryoku, Me.Label, Me.lblZeiritu, Me.lblKazei, Me.lblSeikyuu, Me.lblVersion_1_0_21, Me.Line2, Me.Line3})
    Me.PageHeader.Height = 1.377778!
    Me.PageHeader.Name = "PageHeader"
    '
    'lblTitle1
    '
    Me.lblTitle1.Height = 0.34375!
    Me.lblTitle1.HyperLink = Nothing
    Me.lblTitle1.Left = 1.820669!
    Me.lblTitle1.Name = "lblTitle1"
    Me.lblTitle1.Style = "font-size: 18pt; text-align: center; vertical-align: middle"
    Me.lblTitle1.Text = "連　想　摘　要　一　覧　表"
    Me.lblTitle1.Top = 0.1745817!
    Me.lblTitle1.Width = 3.358663!
    '
    'KomonsakiID
    '
    Me.KomonsakiID.CanGrow = False
    Me.KomonsakiID.Height = 0.1968504!
    Me.KomonsakiID.Left = 0!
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
    Me.Line1.Height = 0!
    Me.Line1.Left = 0!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.9694882!
    Me.Line1.Width = 7.0!
    Me.Line1.X1 = 0!
    Me.Line1.X2 = 7.0!
    Me.Line1.Y1 = 0.9694882!
    Me.Line1.Y2 = 0.9694882!
    '
    'Line
    '
    Me.Line.Height = 0!
    Me.Line.Left = 0!
    Me.Line.LineWeight = 2.0!
    Me.Line.Name = "Line"
    Me.Line.Top = 1.323818!
    Me.Line.Width = 7.0!
    Me.Line.X1 = 0!
    Me.Line.X2 = 7.0!
    Me.Line.Y1 = 1.323818!
    Me.Line.Y2 = 1.323818!
    '
    'lblKamoku
    '
    Me.lblKamoku.Height = 0.2!
    Me.lblKamoku.HyperLink = Nothing
    Me.lblKamoku.Left = 0.3!
    Me.lblKamoku.Name = "lblKamoku"
    Me.lblKamoku.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
    Me.lblKamoku.Text = "科　       目"
    Me.lblKamoku.Top = 1.046654!
    Me.lblKamoku.Width = 1.05!
    '
    'lblRensouTekiyou
    '
    Me.lblRensouTekiyou.Height = 0.2!
    Me.lblRensouTekiyou.HyperLink = Nothing
    Me.lblRensouTekiyou.Left = 2.314369!
    Me.lblRensouTekiyou.Name = "lblRensouTekiyou"
    Me.lblRensouTekiyou.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
    Me.lblRensouTekiyou.Text = "摘　        要"
    Me.lblRensouTekiyou.Top = 1.046654!
    Me.lblRensouTekiyou.Width = 1.05!
    '
    'lblNyuuryoku
    '
    Me.lblNyuuryoku.Height = 0.3!
    Me.lblNyuuryoku.HyperLink = Nothing
    Me.lblNyuuryoku.Left = 6.213!
    Me.lblNyuuryoku.Name = "lblNyuuryoku"
    Me.lblNyuuryoku.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
    Me.lblNyuuryoku.Text = "入力区分"
    Me.lblNyuuryoku.Top = 0.997!
    Me.lblNyuuryoku.Width = 0.319685!
    '
    'Label
    '
    Me.Label.Height = 0.2!
    Me.Label.HyperLink = Nothing
    Me.Label.Left = 4.570768!
    Me.Label.Name = "Label"
    Me.Label.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
    Me.Label.Text = "ﾌﾘｶﾞﾅ"
    Me.Label.Top = 1.046654!
    Me.Label.Width = 0.4499999!
    '
    'lblZeiritu
    '
    Me.lblZeiritu.Height = 0.3!
    Me.lblZeiritu.HyperLink = Nothing
    Me.lblZeiritu.Left = 5.660827!
    Me.lblZeiritu.Name = "lblZeiritu"
    Me.lblZeiritu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
    Me.lblZeiritu.Text = "税率区分"
    Me.lblZeiritu.Top = 0.9966535!
    Me.lblZeiritu.Width = 0.2999999!
    '
    'lblKazei
    '
    Me.lblKazei.Height = 0.3!
    Me.lblKazei.HyperLink = Nothing
    Me.lblKazei.Left = 5.175!
    Me.lblKazei.Name = "lblKazei"
    Me.lblKazei.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
    Me.lblKazei.Text = "課税区分"
    Me.lblKazei.Top = 0.997!
    Me.lblKazei.Width = 0.2999999!
    '
    'lblSeikyuu
    '
    Me.lblSeikyuu.Height = 0.3!
    Me.lblSeikyuu.HyperLink = Nothing
    Me.lblSeikyuu.Left = 6.664371!
    Me.lblSeikyuu.Name = "lblSeikyuu"
    Me.lblSeikyuu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
    Me.lblSeikyuu.Text = "請求区分"
    Me.lblSeikyuu.Top = 0.9966535!
    Me.lblSeikyuu.Width = 0.2999999!
    '
    'lblVersion_1_0_21
    '
    Me.lblVersion_1_0_21.Height = 0.2!
    Me.lblVersion_1_0_21.HyperLink = Nothing
    Me.lblVersion_1_0_21.Left = 0!
    Me.lblVersion_1_0_21.Name = "lblVersion_1_0_21"
    Me.lblVersion_1_0_21.Style = ""
    Me.lblVersion_1_0_21.Text = "Label"
    Me.lblVersion_1_0_21.Top = 0!
    Me.lblVersion_1_0_21.Visible = False
    Me.lblVersion_1_0_21.Width = 0.2!
    '
    'Line2
    '
    Me.Line2.Height = 0!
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
    Me.Line3.Height = 0!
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
    'PageFooter
    '
    Me.PageFooter.Height = 0.2!
    Me.PageFooter.Name = "PageFooter"
    '
    'GroupHeader1
    '
    Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuName, Me.KamokuCode})
    Me.GroupHeader1.Height = 0.2!
    Me.GroupHeader1.Name = "GroupHeader1"
    Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
    Me.GroupHeader1.UnderlayNext = True
    '
    'KamokuName
    '
    Me.KamokuName.CanGrow = False
    Me.KamokuName.Height = 0.2!
    Me.KamokuName.Left = 0.411!
    Me.KamokuName.Name = "KamokuName"
    Me.KamokuName.Style = "font-size: 9.75pt; text-align: left"
    Me.KamokuName.Text = "壱弐参四五六七八"
    Me.KamokuName.Top = 0!
    Me.KamokuName.Width = 1.294045!
    '
    'KamokuCode
    '
    Me.KamokuCode.CanGrow = False
    Me.KamokuCode.Height = 0.2!
    Me.KamokuCode.Left = 0.03031497!
    Me.KamokuCode.Name = "KamokuCode"
    Me.KamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
    Me.KamokuCode.Text = "0123"
    Me.KamokuCode.Top = 0!
    Me.KamokuCode.Width = 0.32874!
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Height = 0!
    Me.GroupFooter1.Name = "GroupFooter1"
    '
    'ZeiRituKbnNameJido
    '
    Me.ZeiRituKbnNameJido.CanGrow = False
    Me.ZeiRituKbnNameJido.Height = 0.201!
    Me.ZeiRituKbnNameJido.Left = 5.527953!
    Me.ZeiRituKbnNameJido.Name = "ZeiRituKbnNameJido"
    Me.ZeiRituKbnNameJido.OutputFormat = resources.GetString("ZeiRituKbnNameJido.OutputFormat")
    Me.ZeiRituKbnNameJido.Style = "font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
    Me.ZeiRituKbnNameJido.Text = "自動設定"
    Me.ZeiRituKbnNameJido.Top = 0!
    Me.ZeiRituKbnNameJido.Width = 0.577!
    '
    'ZaiMsRensoTekiyoOutputEdit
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
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
            "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-siz" & _
            "e-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fon" & _
            "t-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
    CType(Me.ZeiRituKbnName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Furigana, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InputKbnName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SeikyuKbnName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RensoTekiyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblRensouTekiyou, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNyuuryoku, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKazei, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVersion_1_0_21, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ZeiRituKbnNameJido, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub

  '[レポート全体に１度の処理]
  '  開始時の処理
  Private Sub ZaiMsRensoTekiyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
    ' Throws InvalidCastException unless Customize holds this result type.
    customInfo = CType(OutputInfo.Customize, ZaiMsRensoTekiyoOutputResultData)
    JustifyFieldCount = 1
    JustifyLength = 16
    JustifyFieldInit(GroupHeader1)

    ' Kept separately from DataSource because the row counts query the table directly.
    outputData = customInfo.RensoTekiyoOutputDs

    'コントロールソース設定
    DataSource = customInfo.RensoTekiyoOutputDs.C_ZaiRensoTekiyoOutput

    ' A running page count makes this box show the current page number.
    Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
    Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount

    ' Resetting here keeps counts from a previous run from carrying into the next.
    detailCount = 0
    outputCount = 0
    ' Zero needs no special meaning here, since the first detail row is caught by the outputCount
    ' = 0 test.
    prevRensoKamokuCode = 0

  End Sub


  ' フィールドの初期化
  Private Sub ZaiMsRensoTekiyoOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

    ' The group breaks whenever KamokuCode changes, so the data must already be ordered by it.
    GroupHeader1.DataField = "KamokuCode"

    ' The heading text comes from HyojiName, not from a column with the box's own name.
    KamokuCode.DataField = "KamokuCode"
    KamokuName.DataField = "HyojiName"

    RensoTekiyoNumber.DataField = "RensoTekiyoNumber"
    Tekiyo.DataField = "Tekiyo"
    Furigana.DataField = "Furigana"
    KazeiKbn.DataField = "KazeiKbn"
    ZeiRituKbnName.DataField = "ZeiRituKbn"
    InputKbnName.DataField = "InputKbnName"
    SeikyuKbnName.DataField = "SeikyuKbnName"

    ' Both rate boxes read the same ZeiRituKbn column; Detail_Format chooses which one is visible.
    ZeiRituKbnNameJido.DataField = "ZeiRituKbn"

  End Sub

  '[ページヘッダーの制御]
  'フォーマット時の処理
  Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
    '顧問先の表示
    KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
    ' Taken from UserContext, not from the bound data, and set again on each page header.
    KomonsakiName.Value = UserContext.Komonsaki.Name

  End Sub

  '[明細の制御]
  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    ' 税率（自動設定を表示するかどうか）
    If "自動設定".Equals(NullReplace.NStr(Fields(ZeiRituKbnNameJido.DataField).Value)) Then
      ' Only text exactly equal to "自動設定" selects this box; any other value shows ZeiRituKbnName
      ' instead.
      ZeiRituKbnNameJido.Visible = True
    Else
      ZeiRituKbnNameJido.Visible = False
    End If
    ' The two rate boxes sit in the same place, so exactly one must show: the raw "自動設定" text, or
    ' the formatted rate.
    ZeiRituKbnName.Visible = Not ZeiRituKbnNameJido.Visible

    ' 現在表示している連想の連想コードが前の連想コードと異なる場合、
    ' 再びdetailCountを取得して、Detail-outputCountも初期化する
    If outputCount = 0 OrElse (prevRensoKamokuCode) <> NullReplace.NInt(Fields("KamokuCode").Value) Then
      ' Counts this account's rows across the whole table, so the rule lands right only if each
      ' account's rows are contiguous. If a code came back later, its count would restart.
      detailCount = outputData.C_ZaiRensoTekiyoOutput.Select("KamokuCode = " & NullReplace.NInt(Fields("KamokuCode").Value)).Length
      ' Reset so that the increment below gives the first row of the new account a count of 1.
      outputCount = 0
    End If

    ' 現在連想の各科目が持つ摘要数とDetailの回数から、線を表示するかどうかを決める
    outputCount += 1
    ' A count of 0 draws the rule on every row. This happens only if no row in the table matches
    ' the current code.
    If detailCount = 0 OrElse detailCount = outputCount Then
      ' Example: three rows with KamokuCode 100 give detailCount 3. outputCount then reaches 1, 2
      ' and 3, so only the third row draws the rule. A following row with code 200 triggers a
      ' recount.
      Me.Line4.Visible = True
    Else
      ' Hidden explicitly because the Visible setting would otherwise stay as the previous row
      ' left it.
      Me.Line4.Visible = False
    End If

    ' 比較用に現在表示している連想コードを保存
    prevRensoKamokuCode = NullReplace.NInt(Fields("KamokuCode").Value)
  End Sub

  '[レポート全体に１度の処理]
  '  終了時の処理
  Private Sub ZaiMsRensoTekiyoOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
    ' Releases the result data. ReportStart reads it again from OutputInfo.Customize on the next
    ' run.
    customInfo = Nothing
  End Sub

End Class
