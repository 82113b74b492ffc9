Imports System.Drawing
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library

Imports System.Text

Partial Public Class ZaiKcErrorCheckListOutputEdit

	Public Sub New()
		MyBase.New()
		'This call is required by the ActiveReports Designer
		InitializeComponent()
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer. 
	'Do not modify it using the code editor.
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private Shape1 As Shape
	Private lblDenpyoNo As Label
	Private lblKashiKubun As Label
	Private lblHi2 As Label
	Private lblKariKubun As Label
	Private TimeStampDateMiMi As TextBox
	Private lblPage As Label
	Private lblTitle1 As Label
	Private lblTitle2 As Label
	Private KomonsakiID As TextBox
	Private KomonsakiName As TextBox
	Private Line3 As Line
	Private Line4 As Line
	Private Page As TextBox
	Private lblVersion_1_0_30 As Label
	Private Line21 As Line
	Private Line22 As Line
	Private Maisu As TextBox
	Private lblMai As Label
	Private lblNen1 As Label
	Private FromJigyoNendoGGG As TextBox
	Private FromJigyoNendoMM As TextBox
	Private FromJigyoNendoYY As TextBox
	Private lblTsuki1 As Label
	Private lblHi1 As Label
	Private FromJigyoNendoDD As TextBox
	Private lblJKara As Label
	Private lblNen2 As Label
	Private ToJigyoNendoGGG As TextBox
	Private ToJigyoNendoMM As TextBox
	Private ToJigyoNendoYY As TextBox
	Private lblTsuki2 As Label
	Private ToJigyoNendoDD As TextBox
	Private lblUserMei As Label
	Private lblJisshiNichiji As Label
	Private TantoshaName As TextBox
	Private TimeStampDateMM As TextBox
	Private TimeStampDateDD As TextBox
	Private TimeStampDateYYYY As TextBox
	Private Slash1 As TextBox
	Private Slash2 As TextBox
	Private TimeStampDateHH As TextBox
	Private Colon As TextBox
	Private Line2 As Line
	Private Line1 As Line
	Private HLine1_h As Line
	Private HLine2_h As Line
	Private Line23 As Line
	Private Line24 As Line
	Private Line17 As Line
	Private Line18 As Line
	Private Line19 As Line
	Private Line20 As Line
	Private Line25 As Line
	Private Line26 As Line
	Private Line27 As Line
	Private lblGappi As Label
	Private lblKariKamoku As Label
	Private lblKashiKamoku As Label
	Private lblKingaku As Label
	Private lblTekiyo As Label
	Private lblKakko1 As Label
	Private SearchPatternName As TextBox
	Private lblKakko2 As Label
	Private HLine3_h As Line
	Private Line6 As Line
	Private Line7 As Line
	Private KashiHojoCode2 As TextBox
	Private KashiKamokuCode2 As TextBox
	Private KariKamokuCode2 As TextBox
	Private KariHojoCode2 As TextBox
	Private lblTen As Label
	Private KashiKamokuName3 As TextBox
	Private KashiKamokuName4 As TextBox
	Private KashiHojoName2 As TextBox
	Private KariKamokuName4 As TextBox
	Private KariKamokuName3 As TextBox
	Private KariHojoName2 As TextBox
	Private lblGaito As Label
	Private DenpyoNumber As TextBox
	Private Line_k0 As Line
	Private Line_k8 As Line
	Private Tekiyo As TextBox
	Private KashiZeiritsuKbn As TextBox
	Private KariJodan As TextBox
	Private KariZeiritsuKbn As TextBox
	Private DenpyoDateMM As TextBox
	Private DenpyoDateDD As TextBox
	Private Line_k1 As Line
	Private Line_k2 As Line
	Private Line_k6 As Line
	Private KariKamokuCode1 As TextBox
	Private KashiJodan As TextBox
	Private Line5 As Line
	Private Line_k3 As Line
	Private Line_k5 As Line
	Private KashiKamokuCode1 As TextBox
	Private Line_k4 As Line
	Private Kingaku As TextBox
	Private Line_k7 As Line

	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKcErrorCheckListOutputEdit))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.KashiHojoCode2 = New TextBox()
		Me.KashiKamokuCode2 = New TextBox()
		Me.KariKamokuCode2 = New TextBox()
		Me.KariHojoCode2 = New TextBox()
		Me.lblTen = New Label()
		Me.KashiKamokuName3 = New TextBox()
		Me.KashiKamokuName4 = New TextBox()
		Me.KashiHojoName2 = New TextBox()
		Me.KariKamokuName4 = New TextBox()
		Me.KariKamokuName3 = New TextBox()
		Me.KariHojoName2 = New TextBox()
		Me.lblGaito = New Label()
		Me.DenpyoNumber = New TextBox()
		Me.Line_k0 = New Line()
		Me.Line_k8 = New Line()
		Me.Tekiyo = New TextBox()
		Me.KashiZeiritsuKbn = New TextBox()
		Me.KariJodan = New TextBox()
		Me.KariZeiritsuKbn = New TextBox()
		Me.DenpyoDateMM = New TextBox()
		Me.DenpyoDateDD = New TextBox()
		Me.Line_k1 = New Line()
		Me.Line_k2 = New Line()
		Me.Line_k6 = New Line()
		Me.KariKamokuCode1 = New TextBox()
		Me.KashiJodan = New TextBox()
		Me.Line5 = New Line()
		Me.Line_k3 = New Line()
		Me.Line_k5 = New Line()
		Me.KashiKamokuCode1 = New TextBox()
		Me.Line_k4 = New Line()
		Me.Kingaku = New TextBox()
		Me.Line_k7 = New Line()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Shape1 = New Shape()
		Me.lblDenpyoNo = New Label()
		Me.lblKashiKubun = New Label()
		Me.lblHi2 = New Label()
		Me.lblKariKubun = New Label()
		Me.TimeStampDateMiMi = New TextBox()
		Me.lblPage = New Label()
		Me.lblTitle1 = New Label()
		Me.lblTitle2 = New Label()
		Me.KomonsakiID = New TextBox()
		Me.KomonsakiName = New TextBox()
		Me.Line3 = New Line()
		Me.Line4 = New Line()
		Me.Page = New TextBox()
		Me.lblVersion_1_0_30 = New Label()
		Me.Line21 = New Line()
		Me.Line22 = New Line()
		Me.Maisu = New TextBox()
		Me.lblMai = New Label()
		Me.lblNen1 = New Label()
		Me.FromJigyoNendoGGG = New TextBox()
		Me.FromJigyoNendoMM = New TextBox()
		Me.FromJigyoNendoYY = New TextBox()
		Me.lblTsuki1 = New Label()
		Me.lblHi1 = New Label()
		Me.FromJigyoNendoDD = New TextBox()
		Me.lblJKara = New Label()
		Me.lblNen2 = New Label()
		Me.ToJigyoNendoGGG = New TextBox()
		Me.ToJigyoNendoMM = New TextBox()
		Me.ToJigyoNendoYY = New TextBox()
		Me.lblTsuki2 = New Label()
		Me.ToJigyoNendoDD = New TextBox()
		Me.lblUserMei = New Label()
		Me.lblJisshiNichiji = New Label()
		Me.TantoshaName = New TextBox()
		Me.TimeStampDateMM = New TextBox()
		Me.TimeStampDateDD = New TextBox()
		Me.TimeStampDateYYYY = New TextBox()
		Me.Slash1 = New TextBox()
		Me.Slash2 = New TextBox()
		Me.TimeStampDateHH = New TextBox()
		Me.Colon = New TextBox()
		Me.Line2 = New Line()
		Me.Line1 = New Line()
		Me.HLine1_h = New Line()
		Me.HLine2_h = New Line()
		Me.Line23 = New Line()
		Me.Line24 = New Line()
		Me.Line17 = New Line()
		Me.Line18 = New Line()
		Me.Line19 = New Line()
		Me.Line20 = New Line()
		Me.Line25 = New Line()
		Me.Line26 = New Line()
		Me.Line27 = New Line()
		Me.lblGappi = New Label()
		Me.lblKariKamoku = New Label()
		Me.lblKashiKamoku = New Label()
		Me.lblKingaku = New Label()
		Me.lblTekiyo = New Label()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.lblKakko1 = New Label()
		Me.SearchPatternName = New TextBox()
		Me.lblKakko2 = New Label()
		Me.HLine3_h = New Line()
		Me.Line6 = New Line()
		Me.Line7 = New Line()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		CType(Me.KashiHojoCode2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariHojoCode2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiKamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiKamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariKamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariKamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblGaito, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariJodan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DenpyoDateDD, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDenpyoNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKashiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblHi2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKariKubun, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TimeStampDateMiMi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblVersion_1_0_30, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.lblGappi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Detail.CanGrow = False
		Me.Detail.Controls.AddRange(New ARControl() {Me.KashiHojoCode2, Me.KashiKamokuCode2, Me.KariKamokuCode2, Me.KariHojoCode2, Me.lblTen, Me.KashiKamokuName3, Me.KashiKamokuName4, Me.KashiHojoName2, Me.KariKamokuName4, Me.KariKamokuName3, Me.KariHojoName2, Me.lblGaito, Me.DenpyoNumber, Me.Line_k0, Me.Line_k8, Me.Tekiyo, Me.KashiZeiritsuKbn, Me.KariJodan, Me.KariZeiritsuKbn, Me.DenpyoDateMM, Me.DenpyoDateDD, Me.Line_k1, Me.Line_k2, Me.Line_k6, Me.KariKamokuCode1, Me.KashiJodan, Me.Line5, Me.Line_k3, Me.Line_k5, Me.KashiKamokuCode1, Me.Line_k4, Me.Kingaku, Me.Line_k7})
		Me.Detail.Height = 0.3597222!
		Me.Detail.Name = "Detail"
		Me.KashiHojoCode2.CanGrow = False
		Me.KashiHojoCode2.Height = 0.1574803!
		Me.KashiHojoCode2.Left = 2.32!
		Me.KashiHojoCode2.Name = "KashiHojoCode2"
		Me.KashiHojoCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
		Me.KashiHojoCode2.Text = "XXXX"
		Me.KashiHojoCode2.Top = 0.167!
		Me.KashiHojoCode2.Width = 0.2755906!
		Me.KashiKamokuCode2.CanGrow = False
		Me.KashiKamokuCode2.Height = 0.1574803!
		Me.KashiKamokuCode2.Left = 2.32!
		Me.KashiKamokuCode2.Name = "KashiKamokuCode2"
		Me.KashiKamokuCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
		Me.KashiKamokuCode2.Text = "XXXX"
		Me.KashiKamokuCode2.Top = 0.039!
		Me.KashiKamokuCode2.Width = 0.2755906!
		Me.KariKamokuCode2.CanGrow = False
		Me.KariKamokuCode2.Height = 0.1574803!
		Me.KariKamokuCode2.Left = 0.723125!
		Me.KariKamokuCode2.Name = "KariKamokuCode2"
		Me.KariKamokuCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
		Me.KariKamokuCode2.Text = "XXXX"
		Me.KariKamokuCode2.Top = 0.039!
		Me.KariKamokuCode2.Width = 0.2755906!
		Me.KariHojoCode2.CanGrow = False
		Me.KariHojoCode2.Height = 0.1574803!
		Me.KariHojoCode2.Left = 0.723125!
		Me.KariHojoCode2.Name = "KariHojoCode2"
		Me.KariHojoCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
		Me.KariHojoCode2.Text = "XXXX"
		Me.KariHojoCode2.Top = 0.167!
		Me.KariHojoCode2.Width = 0.2755906!
		Me.lblTen.Height = 0.1574803!
		Me.lblTen.HyperLink = Nothing
		Me.lblTen.Left = 0.5165!
		Me.lblTen.Name = "lblTen"
		Me.lblTen.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
		Me.lblTen.Text = "."
		Me.lblTen.Top = 0.098!
		Me.lblTen.Width = 0.1181103!
		Me.KashiKamokuName3.CanGrow = False
		Me.KashiKamokuName3.Height = 0.157!
		Me.KashiKamokuName3.Left = 2.564375!
		Me.KashiKamokuName3.Name = "KashiKamokuName3"
		Me.KashiKamokuName3.Style = "font-size: 8.25pt; text-align: left"
		Me.KashiKamokuName3.Text = "ＸＸＸＸＸＸＸＸ"
		Me.KashiKamokuName3.Top = 0.098!
		Me.KashiKamokuName3.Width = 0.9762501!
		Me.KashiKamokuName4.CanGrow = False
		Me.KashiKamokuName4.Height = 0.157!
		Me.KashiKamokuName4.Left = 2.564375!
		Me.KashiKamokuName4.Name = "KashiKamokuName4"
		Me.KashiKamokuName4.Style = "font-size: 8.25pt; text-align: left"
		Me.KashiKamokuName4.Text = "ＸＸＸＸＸＸＸＸ"
		Me.KashiKamokuName4.Top = 0.039!
		Me.KashiKamokuName4.Width = 0.9762501!
		Me.KashiHojoName2.CanGrow = False
		Me.KashiHojoName2.Height = 0.157!
		Me.KashiHojoName2.Left = 2.564375!
		Me.KashiHojoName2.Name = "KashiHojoName2"
		Me.KashiHojoName2.Style = "font-size: 8.25pt; text-align: left"
		Me.KashiHojoName2.Text = "ＸＸＸＸＸＸＸＸ"
		Me.KashiHojoName2.Top = 0.167!
		Me.KashiHojoName2.Width = 0.9762501!
		Me.KariKamokuName4.CanGrow = False
		Me.KariKamokuName4.Height = 0.157!
		Me.KariKamokuName4.Left = 0.9675!
		Me.KariKamokuName4.Name = "KariKamokuName4"
		Me.KariKamokuName4.Style = "font-size: 8.25pt; text-align: left"
		Me.KariKamokuName4.Text = "ＸＸＸＸＸＸＸＸ"
		Me.KariKamokuName4.Top = 0.039!
		Me.KariKamokuName4.Width = 0.9762501!
		Me.KariKamokuName3.CanGrow = False
		Me.KariKamokuName3.Height = 0.157!
		Me.KariKamokuName3.Left = 0.9675!
		Me.KariKamokuName3.Name = "KariKamokuName3"
		Me.KariKamokuName3.Style = "font-size: 8.25pt; text-align: left"
		Me.KariKamokuName3.Text = "ＸＸＸＸＸＸＸＸ"
		Me.KariKamokuName3.Top = 0.098!
		Me.KariKamokuName3.Width = 0.9762501!
		Me.KariHojoName2.CanGrow = False
		Me.KariHojoName2.Height = 0.157!
		Me.KariHojoName2.Left = 0.9675!
		Me.KariHojoName2.Name = "KariHojoName2"
		Me.KariHojoName2.Style = "font-size: 8.25pt; text-align: left"
		Me.KariHojoName2.Text = "ＸＸＸＸＸＸＸＸ"
		Me.KariHojoName2.Top = 0.167!
		Me.KariHojoName2.Width = 0.9762501!
		Me.lblGaito.Height = 0.1771653!
		Me.lblGaito.HyperLink = Nothing
		Me.lblGaito.Left = 0.315!
		Me.lblGaito.Name = "lblGaito"
		Me.lblGaito.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
		Me.lblGaito.Text = "該当データはありません。"
		Me.lblGaito.Top = 0.098!
		Me.lblGaito.Width = 1.811475!
		Me.DenpyoNumber.CanGrow = False
		Me.DenpyoNumber.Height = 0.1574803!
		Me.DenpyoNumber.Left = 0.01289816!
		Me.DenpyoNumber.Name = "DenpyoNumber"
		Me.DenpyoNumber.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
		Me.DenpyoNumber.Text = "XXXXXX"
		Me.DenpyoNumber.Top = 0.098!
		Me.DenpyoNumber.Width = 0.3740157!
		Me.Line_k0.AnchorBottom = True
		Me.Line_k0.Height = 0.359!
		Me.Line_k0.Left = 0.003937006!
		Me.Line_k0.LineWeight = 2.0!
		Me.Line_k0.Name = "Line_k0"
		Me.Line_k0.Top = 0.0!
		Me.Line_k0.Width = 0.0!
		Me.Line_k0.X1 = 0.003937006!
		Me.Line_k0.X2 = 0.003937006!
		Me.Line_k0.Y1 = 0.0!
		Me.Line_k0.Y2 = 0.359!
		Me.Line_k8.AnchorBottom = True
		Me.Line_k8.Height = 0.359!
		Me.Line_k8.Left = 6.988194!
		Me.Line_k8.LineWeight = 2.0!
		Me.Line_k8.Name = "Line_k8"
		Me.Line_k8.Top = 0.0!
		Me.Line_k8.Width = 0.0!
		Me.Line_k8.X1 = 6.988194!
		Me.Line_k8.X2 = 6.988194!
		Me.Line_k8.Y1 = 0.0!
		Me.Line_k8.Y2 = 0.359!
		Me.Tekiyo.CanGrow = False
		Me.Tekiyo.Height = 0.2952756!
		Me.Tekiyo.Left = 4.79589!
		Me.Tekiyo.Name = "Tekiyo"
		Me.Tekiyo.Style = "font-size: 8.25pt; text-align: left; white-space: nowrap"
		Me.Tekiyo.Text = "摘要上段ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ摘要下段ＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
		Me.Tekiyo.Top = 0.02952773!
		Me.Tekiyo.Width = 2.184301!
		Me.KashiZeiritsuKbn.CanGrow = False
		Me.KashiZeiritsuKbn.Height = 0.157!
		Me.KashiZeiritsuKbn.Left = 3.511875!
		Me.KashiZeiritsuKbn.Name = "KashiZeiritsuKbn"
		Me.KashiZeiritsuKbn.OutputFormat = resources.GetString("KashiZeiritsuKbn.OutputFormat")
		Me.KashiZeiritsuKbn.Style = "font-size: 8.25pt; text-align: center"
		Me.KashiZeiritsuKbn.Text = "XXXXXX"
		Me.KashiZeiritsuKbn.Top = 0.167!
		Me.KashiZeiritsuKbn.Width = 0.4355!
		Me.KariJodan.CanGrow = False
		Me.KariJodan.Height = 0.157!
		Me.KariJodan.Left = 1.96775!
		Me.KariJodan.Name = "KariJodan"
		Me.KariJodan.Style = "font-size: 8.25pt; text-align: left"
		Me.KariJodan.Text = "XXXXX"
		Me.KariJodan.Top = 0.03937024!
		Me.KariJodan.Width = 0.34625!
		Me.KariZeiritsuKbn.CanGrow = False
		Me.KariZeiritsuKbn.Height = 0.157!
		Me.KariZeiritsuKbn.Left = 1.914875!
		Me.KariZeiritsuKbn.Name = "KariZeiritsuKbn"
		Me.KariZeiritsuKbn.OutputFormat = resources.GetString("KariZeiritsuKbn.OutputFormat")
		Me.KariZeiritsuKbn.Style = "font-size: 8.25pt; text-align: center"
		Me.KariZeiritsuKbn.Text = "XXXXXX"
		Me.KariZeiritsuKbn.Top = 0.167!
		Me.KariZeiritsuKbn.Width = 0.4355!
		Me.DenpyoDateMM.CanGrow = False
		Me.DenpyoDateMM.Height = 0.1574803!
		Me.DenpyoDateMM.Left = 0.391875!
		Me.DenpyoDateMM.Name = "DenpyoDateMM"
		Me.DenpyoDateMM.OutputFormat = resources.GetString("DenpyoDateMM.OutputFormat")
		Me.DenpyoDateMM.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 0"
		Me.DenpyoDateMM.Text = "XX"
		Me.DenpyoDateMM.Top = 0.098!
		Me.DenpyoDateMM.Width = 0.1583417!
		Me.DenpyoDateDD.CanGrow = False
		Me.DenpyoDateDD.Height = 0.1574803!
		Me.DenpyoDateDD.Left = 0.5562499!
		Me.DenpyoDateDD.Name = "DenpyoDateDD"
		Me.DenpyoDateDD.OutputFormat = resources.GetString("DenpyoDateDD.OutputFormat")
		Me.DenpyoDateDD.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right"
		Me.DenpyoDateDD.Text = "XX"
		Me.DenpyoDateDD.Top = 0.098!
		Me.DenpyoDateDD.Width = 0.1583417!
		Me.Line_k1.AnchorBottom = True
		Me.Line_k1.Height = 0.356!
		Me.Line_k1.Left = 0.395875!
		Me.Line_k1.LineWeight = 1.0!
		Me.Line_k1.Name = "Line_k1"
		Me.Line_k1.Top = 0.0!
		Me.Line_k1.Width = 0.0!
		Me.Line_k1.X1 = 0.395875!
		Me.Line_k1.X2 = 0.395875!
		Me.Line_k1.Y1 = 0.0!
		Me.Line_k1.Y2 = 0.356!
		Me.Line_k2.AnchorBottom = True
		Me.Line_k2.Height = 0.356!
		Me.Line_k2.Left = 0.7250257!
		Me.Line_k2.LineWeight = 1.0!
		Me.Line_k2.Name = "Line_k2"
		Me.Line_k2.Top = 2.933299E-09!
		Me.Line_k2.Width = 0.0!
		Me.Line_k2.X1 = 0.7250257!
		Me.Line_k2.X2 = 0.7250257!
		Me.Line_k2.Y1 = 2.933299E-09!
		Me.Line_k2.Y2 = 0.356!
		Me.Line_k6.AnchorBottom = True
		Me.Line_k6.Height = 0.356!
		Me.Line_k6.Left = 3.919168!
		Me.Line_k6.LineWeight = 1.0!
		Me.Line_k6.Name = "Line_k6"
		Me.Line_k6.Top = 2.933299E-09!
		Me.Line_k6.Width = 0.0!
		Me.Line_k6.X1 = 3.919168!
		Me.Line_k6.X2 = 3.919168!
		Me.Line_k6.Y1 = 2.933299E-09!
		Me.Line_k6.Y2 = 0.356!
		Me.KariKamokuCode1.CanGrow = False
		Me.KariKamokuCode1.Height = 0.157!
		Me.KariKamokuCode1.Left = 0.723125!
		Me.KariKamokuCode1.Name = "KariKamokuCode1"
		Me.KariKamokuCode1.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
		Me.KariKamokuCode1.Text = "XXXX"
		Me.KariKamokuCode1.Top = 0.098!
		Me.KariKamokuCode1.Width = 0.2755906!
		Me.KashiJodan.CanGrow = False
		Me.KashiJodan.Height = 0.157!
		Me.KashiJodan.Left = 3.564625!
		Me.KashiJodan.Name = "KashiJodan"
		Me.KashiJodan.Style = "font-size: 8.25pt; text-align: left"
		Me.KashiJodan.Text = "XXXXX"
		Me.KashiJodan.Top = 0.03937024!
		Me.KashiJodan.Width = 0.34625!
		Me.Line5.Height = 0.0!
		Me.Line5.Left = 0.0!
		Me.Line5.LineWeight = 1.0!
		Me.Line5.Name = "Line5"
		Me.Line5.Top = 0.355!
		Me.Line5.Width = 6.988188!
		Me.Line5.X1 = 0.0!
		Me.Line5.X2 = 6.988188!
		Me.Line5.Y1 = 0.355!
		Me.Line5.Y2 = 0.355!
		Me.Line_k3.AnchorBottom = True
		Me.Line_k3.Height = 0.356!
		Me.Line_k3.Left = 1.928396!
		Me.Line_k3.LineWeight = 1.0!
		Me.Line_k3.Name = "Line_k3"
		Me.Line_k3.Top = 0.0!
		Me.Line_k3.Width = 0.0!
		Me.Line_k3.X1 = 1.928396!
		Me.Line_k3.X2 = 1.928396!
		Me.Line_k3.Y1 = 0.0!
		Me.Line_k3.Y2 = 0.356!
		Me.Line_k5.AnchorBottom = True
		Me.Line_k5.Height = 0.356!
		Me.Line_k5.Left = 3.525467!
		Me.Line_k5.LineWeight = 1.0!
		Me.Line_k5.Name = "Line_k5"
		Me.Line_k5.Top = 2.933299E-09!
		Me.Line_k5.Width = 0.0!
		Me.Line_k5.X1 = 3.525467!
		Me.Line_k5.X2 = 3.525467!
		Me.Line_k5.Y1 = 2.933299E-09!
		Me.Line_k5.Y2 = 0.356!
		Me.KashiKamokuCode1.CanGrow = False
		Me.KashiKamokuCode1.Height = 0.157!
		Me.KashiKamokuCode1.Left = 2.32!
		Me.KashiKamokuCode1.Name = "KashiKamokuCode1"
		Me.KashiKamokuCode1.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
		Me.KashiKamokuCode1.Text = "XXXX"
		Me.KashiKamokuCode1.Top = 0.098!
		Me.KashiKamokuCode1.Width = 0.2755906!
		Me.Line_k4.AnchorBottom = True
		Me.Line_k4.Height = 0.356!
		Me.Line_k4.Left = 2.322097!
		Me.Line_k4.LineWeight = 1.0!
		Me.Line_k4.Name = "Line_k4"
		Me.Line_k4.Top = 2.933299E-09!
		Me.Line_k4.Width = 0.0!
		Me.Line_k4.X1 = 2.322097!
		Me.Line_k4.X2 = 2.322097!
		Me.Line_k4.Y1 = 2.933299E-09!
		Me.Line_k4.Y2 = 0.356!
		Me.Kingaku.CanGrow = False
		Me.Kingaku.Height = 0.157!
		Me.Kingaku.Left = 3.931874!
		Me.Kingaku.Name = "Kingaku"
		Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
		Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
		Me.Kingaku.Text = "△12,345,678,908"
		Me.Kingaku.Top = 0.167!
		Me.Kingaku.Width = 0.8359993!
		Me.Line_k7.AnchorBottom = True
		Me.Line_k7.Height = 0.356!
		Me.Line_k7.Left = 4.768331!
		Me.Line_k7.LineWeight = 1.0!
		Me.Line_k7.Name = "Line_k7"
		Me.Line_k7.Top = 2.933299E-09!
		Me.Line_k7.Width = 0.0!
		Me.Line_k7.X1 = 4.768331!
		Me.Line_k7.X2 = 4.768331!
		Me.Line_k7.Y1 = 2.933299E-09!
		Me.Line_k7.Y2 = 0.356!
		Me.PageHeader.CanGrow = False
		Me.PageHeader.Controls.AddRange(New ARControl() {Me.Shape1, Me.lblDenpyoNo, Me.lblKashiKubun, Me.lblHi2, Me.lblKariKubun, Me.TimeStampDateMiMi, Me.lblPage, Me.lblTitle1, Me.lblTitle2, Me.KomonsakiID, Me.KomonsakiName, Me.Line3, Me.Line4, Me.Page, Me.lblVersion_1_0_30, Me.Line21, Me.Line22, Me.Maisu, Me.lblMai, Me.lblNen1, Me.FromJigyoNendoGGG, Me.FromJigyoNendoMM, Me.FromJigyoNendoYY, Me.lblTsuki1, Me.lblHi1, Me.FromJigyoNendoDD, Me.lblJKara, Me.lblNen2, Me.ToJigyoNendoGGG, Me.ToJigyoNendoMM, Me.ToJigyoNendoYY, Me.lblTsuki2, Me.ToJigyoNendoDD, Me.lblUserMei, Me.lblJisshiNichiji, Me.TantoshaName, Me.TimeStampDateMM, Me.TimeStampDateDD, Me.TimeStampDateYYYY, Me.Slash1, Me.Slash2, Me.TimeStampDateHH, Me.Colon, Me.Line2, Me.Line1, Me.HLine1_h, Me.HLine2_h, Me.Line23, Me.Line24, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line25, Me.Line26, Me.Line27, Me.lblGappi, Me.lblKariKamoku, Me.lblKashiKamoku, Me.lblKingaku, Me.lblTekiyo})
		Me.PageHeader.Height = 1.785417!
		Me.PageHeader.Name = "PageHeader"
		Me.Shape1.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
		Me.Shape1.Height = 0.376!
		Me.Shape1.Left = 0.0!
		Me.Shape1.LineColor = System.Drawing.Color.FromArgb(255, 255, 255)
		Me.Shape1.LineWeight = 0.0!
		Me.Shape1.Name = "Shape1"
		Me.Shape1.RoundingRadius = 9.999999!
		Me.Shape1.Top = 1.398!
		Me.Shape1.Width = 6.988!
		Me.lblDenpyoNo.Height = 0.3264999!
		Me.lblDenpyoNo.HyperLink = Nothing
		Me.lblDenpyoNo.Left = 0.07!
		Me.lblDenpyoNo.Name = "lblDenpyoNo"
		Me.lblDenpyoNo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.lblDenpyoNo.Text = "伝票 No."
		Me.lblDenpyoNo.Top = 1.424!
		Me.lblDenpyoNo.Width = 0.296875!
		Me.lblKashiKubun.Height = 0.2755906!
		Me.lblKashiKubun.HyperLink = Nothing
		Me.lblKashiKubun.Left = 3.539625!
		Me.lblKashiKubun.Name = "lblKashiKubun"
		Me.lblKashiKubun.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle"
		Me.lblKashiKubun.Text = "消費税区分等"
		Me.lblKashiKubun.Top = 1.437!
		Me.lblKashiKubun.Width = 0.4052656!
		Me.lblHi2.Height = 0.1771653!
		Me.lblHi2.HyperLink = Nothing
		Me.lblHi2.Left = 6.354!
		Me.lblHi2.Name = "lblHi2"
		Me.lblHi2.Style = "font-size: 9.75pt"
		Me.lblHi2.Text = "日"
		Me.lblHi2.Top = 0.9268507!
		Me.lblHi2.Width = 0.1771653!
		Me.lblKariKubun.Height = 0.2755906!
		Me.lblKariKubun.HyperLink = Nothing
		Me.lblKariKubun.Left = 1.94075!
		Me.lblKariKubun.Name = "lblKariKubun"
		Me.lblKariKubun.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle"
		Me.lblKariKubun.Text = "消費税区分等"
		Me.lblKariKubun.Top = 1.437!
		Me.lblKariKubun.Width = 0.4052656!
		Me.TimeStampDateMiMi.CanGrow = False
		Me.TimeStampDateMiMi.Height = 0.1771653!
		Me.TimeStampDateMiMi.Left = 6.791339!
		Me.TimeStampDateMiMi.Name = "TimeStampDateMiMi"
		Me.TimeStampDateMiMi.OutputFormat = resources.GetString("TimeStampDateMiMi.OutputFormat")
		Me.TimeStampDateMiMi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.TimeStampDateMiMi.Text = "XX"
		Me.TimeStampDateMiMi.Top = 1.114764!
		Me.TimeStampDateMiMi.Width = 0.1692913!
		Me.lblPage.Height = 0.1771653!
		Me.lblPage.HyperLink = Nothing
		Me.lblPage.Left = 6.771654!
		Me.lblPage.Name = "lblPage"
		Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
		Me.lblPage.Text = "頁"
		Me.lblPage.Top = 0.9269687!
		Me.lblPage.Width = 0.1771653!
		Me.lblTitle1.Height = 0.34375!
		Me.lblTitle1.HyperLink = Nothing
		Me.lblTitle1.Left = 1.968307!
		Me.lblTitle1.Name = "lblTitle1"
		Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
		Me.lblTitle1.Text = "仕訳エラーチェックリスト"
		Me.lblTitle1.Top = 0.1499754!
		Me.lblTitle1.Width = 3.063386!
		Me.lblTitle2.Height = 0.1968504!
		Me.lblTitle2.HyperLink = Nothing
		Me.lblTitle2.Left = 2.541637!
		Me.lblTitle2.Name = "lblTitle2"
		Me.lblTitle2.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middle"
		Me.lblTitle2.Text = "エラー仕訳："
		Me.lblTitle2.Top = 0.5768504!
		Me.lblTitle2.Width = 1.043307!
		Me.KomonsakiID.Height = 0.1968504!
		Me.KomonsakiID.Left = 7.450583E-09!
		Me.KomonsakiID.Name = "KomonsakiID"
		Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
		Me.KomonsakiID.Text = "XXXXX"
		Me.KomonsakiID.Top = 0.907284!
		Me.KomonsakiID.Width = 0.472441!
		Me.KomonsakiName.Height = 0.1968504!
		Me.KomonsakiName.Left = 0.5!
		Me.KomonsakiName.Name = "KomonsakiName"
		Me.KomonsakiName.Style = "font-size: 12pt; text-align: left"
		Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
		Me.KomonsakiName.Top = 0.907284!
		Me.KomonsakiName.Width = 3.542077!
		Me.Line3.Height = 0.182086!
		Me.Line3.Left = 0.003937008!
		Me.Line3.LineWeight = 2.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 1.104922!
		Me.Line3.Width = 0.0!
		Me.Line3.X1 = 0.003937008!
		Me.Line3.X2 = 0.003937008!
		Me.Line3.Y1 = 1.104922!
		Me.Line3.Y2 = 1.287008!
		Me.Line4.Height = 0.182086!
		Me.Line4.Left = 6.988194!
		Me.Line4.LineWeight = 2.0!
		Me.Line4.Name = "Line4"
		Me.Line4.Top = 1.104922!
		Me.Line4.Width = 0.0!
		Me.Line4.X1 = 6.988194!
		Me.Line4.X2 = 6.988194!
		Me.Line4.Y1 = 1.104922!
		Me.Line4.Y2 = 1.287008!
		Me.Page.CanGrow = False
		Me.Page.Height = 0.1771653!
		Me.Page.Left = 6.555118!
		Me.Page.Name = "Page"
		Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: center; ddo-char-set: 1"
		Me.Page.Text = "XXX"
		Me.Page.Top = 0.9269687!
		Me.Page.Width = 0.2362205!
		Me.lblVersion_1_0_30.Height = 0.2!
		Me.lblVersion_1_0_30.HyperLink = Nothing
		Me.lblVersion_1_0_30.Left = 0.0!
		Me.lblVersion_1_0_30.Name = "lblVersion_1_0_30"
		Me.lblVersion_1_0_30.Style = ""
		Me.lblVersion_1_0_30.Text = "Label"
		Me.lblVersion_1_0_30.Top = 0.0!
		Me.lblVersion_1_0_30.Visible = False
		Me.lblVersion_1_0_30.Width = 0.2!
		Me.Line21.Height = 0.0!
		Me.Line21.Left = 1.813189!
		Me.Line21.LineWeight = 1.0!
		Me.Line21.Name = "Line21"
		Me.Line21.Top = 0.4918504!
		Me.Line21.Width = 3.373622!
		Me.Line21.X1 = 1.813189!
		Me.Line21.X2 = 5.186811!
		Me.Line21.Y1 = 0.4918504!
		Me.Line21.Y2 = 0.4918504!
		Me.Line22.Height = 0.0!
		Me.Line22.Left = 1.813!
		Me.Line22.LineWeight = 1.0!
		Me.Line22.Name = "Line22"
		Me.Line22.Top = 0.52!
		Me.Line22.Width = 3.373622!
		Me.Line22.X1 = 1.813!
		Me.Line22.X2 = 5.186622!
		Me.Line22.Y1 = 0.52!
		Me.Line22.Y2 = 0.52!
		Me.Maisu.CanGrow = False
		Me.Maisu.Height = 0.1968504!
		Me.Maisu.Left = 3.583909!
		Me.Maisu.Name = "Maisu"
		Me.Maisu.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: right; ddo-char-set: 1"
		Me.Maisu.Text = "XXXXXX"
		Me.Maisu.Top = 0.5768504!
		Me.Maisu.Width = 0.5765256!
		Me.lblMai.Height = 0.1968504!
		Me.lblMai.HyperLink = Nothing
		Me.lblMai.Left = 4.18012!
		Me.lblMai.Name = "lblMai"
		Me.lblMai.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middle"
		Me.lblMai.Text = "枚"
		Me.lblMai.Top = 0.5768504!
		Me.lblMai.Width = 0.1968504!
		Me.lblNen1.Height = 0.1771653!
		Me.lblNen1.HyperLink = Nothing
		Me.lblNen1.Left = 4.552916!
		Me.lblNen1.Name = "lblNen1"
		Me.lblNen1.Style = "font-size: 9.75pt"
		Me.lblNen1.Text = "年"
		Me.lblNen1.Top = 0.9269687!
		Me.lblNen1.Width = 0.1771653!
		Me.FromJigyoNendoGGG.CanGrow = False
		Me.FromJigyoNendoGGG.Height = 0.1771653!
		Me.FromJigyoNendoGGG.Left = 4.137878!
		Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
		Me.FromJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
		Me.FromJigyoNendoGGG.Text = "平成"
		Me.FromJigyoNendoGGG.Top = 0.9269687!
		Me.FromJigyoNendoGGG.Width = 0.3149606!
		Me.FromJigyoNendoMM.CanGrow = False
		Me.FromJigyoNendoMM.Height = 0.1771653!
		Me.FromJigyoNendoMM.Left = 4.691537!
		Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
		Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.FromJigyoNendoMM.Text = "XX"
		Me.FromJigyoNendoMM.Top = 0.9269687!
		Me.FromJigyoNendoMM.Width = 0.1771653!
		Me.FromJigyoNendoYY.CanGrow = False
		Me.FromJigyoNendoYY.Height = 0.1771653!
		Me.FromJigyoNendoYY.Left = 4.414295!
		Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
		Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.FromJigyoNendoYY.Text = "XX"
		Me.FromJigyoNendoYY.Top = 0.9269687!
		Me.FromJigyoNendoYY.Width = 0.1771653!
		Me.lblTsuki1.Height = 0.1771653!
		Me.lblTsuki1.HyperLink = Nothing
		Me.lblTsuki1.Left = 4.830157!
		Me.lblTsuki1.Name = "lblTsuki1"
		Me.lblTsuki1.Style = "font-size: 9.75pt"
		Me.lblTsuki1.Text = "月"
		Me.lblTsuki1.Top = 0.9269687!
		Me.lblTsuki1.Width = 0.1771653!
		Me.lblHi1.Height = 0.1771653!
		Me.lblHi1.HyperLink = Nothing
		Me.lblHi1.Left = 5.107399!
		Me.lblHi1.Name = "lblHi1"
		Me.lblHi1.Style = "font-size: 9.75pt"
		Me.lblHi1.Text = "日"
		Me.lblHi1.Top = 0.9269687!
		Me.lblHi1.Width = 0.1771653!
		Me.FromJigyoNendoDD.CanGrow = False
		Me.FromJigyoNendoDD.Height = 0.1771653!
		Me.FromJigyoNendoDD.Left = 4.968779!
		Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
		Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.FromJigyoNendoDD.Text = "XX"
		Me.FromJigyoNendoDD.Top = 0.9269687!
		Me.FromJigyoNendoDD.Width = 0.1771653!
		Me.lblJKara.Height = 0.1771653!
		Me.lblJKara.HyperLink = Nothing
		Me.lblJKara.Left = 5.24602!
		Me.lblJKara.Name = "lblJKara"
		Me.lblJKara.Style = "font-size: 9.75pt"
		Me.lblJKara.Text = "～"
		Me.lblJKara.Top = 0.9269687!
		Me.lblJKara.Width = 0.1771653!
		Me.lblNen2.Height = 0.1771653!
		Me.lblNen2.HyperLink = Nothing
		Me.lblNen2.Left = 5.799678!
		Me.lblNen2.Name = "lblNen2"
		Me.lblNen2.Style = "font-size: 9.75pt"
		Me.lblNen2.Text = "年"
		Me.lblNen2.Top = 0.9269687!
		Me.lblNen2.Width = 0.1771653!
		Me.ToJigyoNendoGGG.CanGrow = False
		Me.ToJigyoNendoGGG.Height = 0.1771653!
		Me.ToJigyoNendoGGG.Left = 5.384641!
		Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
		Me.ToJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
		Me.ToJigyoNendoGGG.Text = "平成"
		Me.ToJigyoNendoGGG.Top = 0.9269687!
		Me.ToJigyoNendoGGG.Width = 0.3149606!
		Me.ToJigyoNendoMM.CanGrow = False
		Me.ToJigyoNendoMM.Height = 0.1771653!
		Me.ToJigyoNendoMM.Left = 5.938299!
		Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
		Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.ToJigyoNendoMM.Text = "XX"
		Me.ToJigyoNendoMM.Top = 0.9269687!
		Me.ToJigyoNendoMM.Width = 0.1771653!
		Me.ToJigyoNendoYY.CanGrow = False
		Me.ToJigyoNendoYY.Height = 0.1771653!
		Me.ToJigyoNendoYY.Left = 5.661057!
		Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
		Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.ToJigyoNendoYY.Text = "XX"
		Me.ToJigyoNendoYY.Top = 0.9269687!
		Me.ToJigyoNendoYY.Width = 0.1771653!
		Me.lblTsuki2.Height = 0.1771653!
		Me.lblTsuki2.HyperLink = Nothing
		Me.lblTsuki2.Left = 6.076919!
		Me.lblTsuki2.Name = "lblTsuki2"
		Me.lblTsuki2.Style = "font-size: 9.75pt"
		Me.lblTsuki2.Text = "月"
		Me.lblTsuki2.Top = 0.9269687!
		Me.lblTsuki2.Width = 0.1771653!
		Me.ToJigyoNendoDD.CanGrow = False
		Me.ToJigyoNendoDD.Height = 0.1771653!
		Me.ToJigyoNendoDD.Left = 6.215538!
		Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
		Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.ToJigyoNendoDD.Text = "XX"
		Me.ToJigyoNendoDD.Top = 0.9269687!
		Me.ToJigyoNendoDD.Width = 0.1771653!
		Me.lblUserMei.Height = 0.1771653!
		Me.lblUserMei.HyperLink = Nothing
		Me.lblUserMei.Left = 0.05511811!
		Me.lblUserMei.Name = "lblUserMei"
		Me.lblUserMei.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
		Me.lblUserMei.Text = "ユーザ名"
		Me.lblUserMei.Top = 1.114961!
		Me.lblUserMei.Width = 0.6011318!
		Me.lblJisshiNichiji.Height = 0.1771653!
		Me.lblJisshiNichiji.HyperLink = Nothing
		Me.lblJisshiNichiji.Left = 5.250309!
		Me.lblJisshiNichiji.Name = "lblJisshiNichiji"
		Me.lblJisshiNichiji.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
		Me.lblJisshiNichiji.Text = "実施日時"
		Me.lblJisshiNichiji.Top = 1.114764!
		Me.lblJisshiNichiji.Width = 0.6011318!
		Me.TantoshaName.CanGrow = False
		Me.TantoshaName.Height = 0.1771653!
		Me.TantoshaName.Left = 0.6692914!
		Me.TantoshaName.Name = "TantoshaName"
		Me.TantoshaName.Style = "font-size: 9.75pt; text-align: left"
		Me.TantoshaName.Text = "ＸＸＸＸＸＸＸＸＸ０ＸＸＸＸ５"
		Me.TantoshaName.Top = 1.114961!
		Me.TantoshaName.Width = 2.145054!
		Me.TimeStampDateMM.CanGrow = False
		Me.TimeStampDateMM.Height = 0.1771653!
		Me.TimeStampDateMM.Left = 6.181104!
		Me.TimeStampDateMM.Name = "TimeStampDateMM"
		Me.TimeStampDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.TimeStampDateMM.Text = "XX"
		Me.TimeStampDateMM.Top = 1.114764!
		Me.TimeStampDateMM.Width = 0.1673228!
		Me.TimeStampDateDD.CanGrow = False
		Me.TimeStampDateDD.Height = 0.1771653!
		Me.TimeStampDateDD.Left = 6.377954!
		Me.TimeStampDateDD.Name = "TimeStampDateDD"
		Me.TimeStampDateDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.TimeStampDateDD.Text = "XX"
		Me.TimeStampDateDD.Top = 1.114764!
		Me.TimeStampDateDD.Width = 0.1692913!
		Me.TimeStampDateYYYY.CanGrow = False
		Me.TimeStampDateYYYY.Height = 0.1771653!
		Me.TimeStampDateYYYY.Left = 5.805364!
		Me.TimeStampDateYYYY.Name = "TimeStampDateYYYY"
		Me.TimeStampDateYYYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.TimeStampDateYYYY.Text = "XXXX"
		Me.TimeStampDateYYYY.Top = 1.114764!
		Me.TimeStampDateYYYY.Width = 0.3304626!
		Me.Slash1.CanGrow = False
		Me.Slash1.Height = 0.1771653!
		Me.Slash1.Left = 6.117126!
		Me.Slash1.Name = "Slash1"
		Me.Slash1.Style = "font-size: 9.75pt; text-align: center"
		Me.Slash1.Text = "/"
		Me.Slash1.Top = 1.114764!
		Me.Slash1.Width = 0.09842521!
		Me.Slash2.CanGrow = False
		Me.Slash2.Height = 0.1771653!
		Me.Slash2.Left = 6.323817!
		Me.Slash2.Name = "Slash2"
		Me.Slash2.Style = "font-size: 9.75pt; text-align: center"
		Me.Slash2.Text = "/"
		Me.Slash2.Top = 1.114764!
		Me.Slash2.Width = 0.09842521!
		Me.TimeStampDateHH.CanGrow = False
		Me.TimeStampDateHH.Height = 0.1771653!
		Me.TimeStampDateHH.Left = 6.589569!
		Me.TimeStampDateHH.Name = "TimeStampDateHH"
		Me.TimeStampDateHH.OutputFormat = resources.GetString("TimeStampDateHH.OutputFormat")
		Me.TimeStampDateHH.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
		Me.TimeStampDateHH.Text = "XX"
		Me.TimeStampDateHH.Top = 1.114764!
		Me.TimeStampDateHH.Width = 0.1692913!
		Me.Colon.CanGrow = False
		Me.Colon.Height = 0.1771653!
		Me.Colon.Left = 6.736!
		Me.Colon.Name = "Colon"
		Me.Colon.Style = "font-size: 9.75pt; text-align: center"
		Me.Colon.Text = ":"
		Me.Colon.Top = 1.115!
		Me.Colon.Width = 0.09842521!
		Me.Line2.Height = 0.0!
		Me.Line2.Left = 0.003937008!
		Me.Line2.LineWeight = 2.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 1.29193!
		Me.Line2.Width = 6.988188!
		Me.Line2.X1 = 0.003937008!
		Me.Line2.X2 = 6.992125!
		Me.Line2.Y1 = 1.29193!
		Me.Line2.Y2 = 1.29193!
		Me.Line1.Height = 0.0!
		Me.Line1.Left = 0.003937008!
		Me.Line1.LineWeight = 2.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 1.104133!
		Me.Line1.Width = 6.988188!
		Me.Line1.X1 = 0.003937008!
		Me.Line1.X2 = 6.992125!
		Me.Line1.Y1 = 1.104133!
		Me.Line1.Y2 = 1.104133!
		Me.HLine1_h.Height = 0.0!
		Me.HLine1_h.Left = 0.0!
		Me.HLine1_h.LineWeight = 2.0!
		Me.HLine1_h.Name = "HLine1_h"
		Me.HLine1_h.Top = 1.397637!
		Me.HLine1_h.Width = 6.988188!
		Me.HLine1_h.X1 = 0.0!
		Me.HLine1_h.X2 = 6.988188!
		Me.HLine1_h.Y1 = 1.397637!
		Me.HLine1_h.Y2 = 1.397637!
		Me.HLine2_h.Height = 0.0!
		Me.HLine2_h.Left = 0.0!
		Me.HLine2_h.LineWeight = 2.0!
		Me.HLine2_h.Name = "HLine2_h"
		Me.HLine2_h.Top = 1.78!
		Me.HLine2_h.Width = 6.988188!
		Me.HLine2_h.X1 = 0.0!
		Me.HLine2_h.X2 = 6.988188!
		Me.HLine2_h.Y1 = 1.78!
		Me.HLine2_h.Y2 = 1.78!
		Me.Line23.AnchorBottom = True
		Me.Line23.Height = 0.3779531!
		Me.Line23.Left = 0.003937006!
		Me.Line23.LineWeight = 2.0!
		Me.Line23.Name = "Line23"
		Me.Line23.Top = 1.397638!
		Me.Line23.Width = 0.0!
		Me.Line23.X1 = 0.003937006!
		Me.Line23.X2 = 0.003937006!
		Me.Line23.Y1 = 1.397638!
		Me.Line23.Y2 = 1.775591!
		Me.Line24.AnchorBottom = True
		Me.Line24.Height = 0.3779531!
		Me.Line24.Left = 6.988194!
		Me.Line24.LineWeight = 2.0!
		Me.Line24.Name = "Line24"
		Me.Line24.Top = 1.397638!
		Me.Line24.Width = 0.0!
		Me.Line24.X1 = 6.988194!
		Me.Line24.X2 = 6.988194!
		Me.Line24.Y1 = 1.397638!
		Me.Line24.Y2 = 1.775591!
		Me.Line17.AnchorBottom = True
		Me.Line17.Height = 0.376!
		Me.Line17.Left = 3.525467!
		Me.Line17.LineWeight = 1.0!
		Me.Line17.Name = "Line17"
		Me.Line17.Top = 1.397638!
		Me.Line17.Width = 0.0!
		Me.Line17.X1 = 3.525467!
		Me.Line17.X2 = 3.525467!
		Me.Line17.Y1 = 1.397638!
		Me.Line17.Y2 = 1.773638!
		Me.Line18.AnchorBottom = True
		Me.Line18.Height = 0.376!
		Me.Line18.Left = 4.768331!
		Me.Line18.LineWeight = 1.0!
		Me.Line18.Name = "Line18"
		Me.Line18.Top = 1.397638!
		Me.Line18.Width = 0.0!
		Me.Line18.X1 = 4.768331!
		Me.Line18.X2 = 4.768331!
		Me.Line18.Y1 = 1.397638!
		Me.Line18.Y2 = 1.773638!
		Me.Line19.AnchorBottom = True
		Me.Line19.Height = 0.376!
		Me.Line19.Left = 0.395875!
		Me.Line19.LineWeight = 1.0!
		Me.Line19.Name = "Line19"
		Me.Line19.Top = 1.398!
		Me.Line19.Width = 0.0!
		Me.Line19.X1 = 0.395875!
		Me.Line19.X2 = 0.395875!
		Me.Line19.Y1 = 1.398!
		Me.Line19.Y2 = 1.774!
		Me.Line20.AnchorBottom = True
		Me.Line20.Height = 0.376!
		Me.Line20.Left = 0.7250257!
		Me.Line20.LineWeight = 1.0!
		Me.Line20.Name = "Line20"
		Me.Line20.Top = 1.397638!
		Me.Line20.Width = 0.0!
		Me.Line20.X1 = 0.7250257!
		Me.Line20.X2 = 0.7250257!
		Me.Line20.Y1 = 1.397638!
		Me.Line20.Y2 = 1.773638!
		Me.Line25.AnchorBottom = True
		Me.Line25.Height = 0.376!
		Me.Line25.Left = 1.928396!
		Me.Line25.LineWeight = 1.0!
		Me.Line25.Name = "Line25"
		Me.Line25.Top = 1.397638!
		Me.Line25.Width = 0.0!
		Me.Line25.X1 = 1.928396!
		Me.Line25.X2 = 1.928396!
		Me.Line25.Y1 = 1.397638!
		Me.Line25.Y2 = 1.773638!
		Me.Line26.AnchorBottom = True
		Me.Line26.Height = 0.376!
		Me.Line26.Left = 2.322097!
		Me.Line26.LineWeight = 1.0!
		Me.Line26.Name = "Line26"
		Me.Line26.Top = 1.397638!
		Me.Line26.Width = 0.0!
		Me.Line26.X1 = 2.322097!
		Me.Line26.X2 = 2.322097!
		Me.Line26.Y1 = 1.397638!
		Me.Line26.Y2 = 1.773638!
		Me.Line27.AnchorBottom = True
		Me.Line27.Height = 0.376!
		Me.Line27.Left = 3.919168!
		Me.Line27.LineWeight = 1.0!
		Me.Line27.Name = "Line27"
		Me.Line27.Top = 1.397638!
		Me.Line27.Width = 0.0!
		Me.Line27.X1 = 3.919168!
		Me.Line27.X2 = 3.919168!
		Me.Line27.Y1 = 1.397638!
		Me.Line27.Y2 = 1.773638!
		Me.lblGappi.Height = 0.1771653!
		Me.lblGappi.HyperLink = Nothing
		Me.lblGappi.Left = 0.436875!
		Me.lblGappi.Name = "lblGappi"
		Me.lblGappi.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.lblGappi.Text = "月日"
		Me.lblGappi.Top = 1.486!
		Me.lblGappi.Width = 0.2805117!
		Me.lblKariKamoku.Height = 0.1771653!
		Me.lblKariKamoku.HyperLink = Nothing
		Me.lblKariKamoku.Left = 0.8270798!
		Me.lblKariKamoku.Name = "lblKariKamoku"
		Me.lblKariKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.lblKariKamoku.Text = "借　方　科　目"
		Me.lblKariKamoku.Top = 1.48622!
		Me.lblKariKamoku.Width = 0.9992618!
		Me.lblKashiKamoku.Height = 0.1771653!
		Me.lblKashiKamoku.HyperLink = Nothing
		Me.lblKashiKamoku.Left = 2.424151!
		Me.lblKashiKamoku.Name = "lblKashiKamoku"
		Me.lblKashiKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.lblKashiKamoku.Text = "貸　方　科　目"
		Me.lblKashiKamoku.Top = 1.48622!
		Me.lblKashiKamoku.Width = 0.9992618!
		Me.lblKingaku.Height = 0.1771653!
		Me.lblKingaku.HyperLink = Nothing
		Me.lblKingaku.Left = 4.001598!
		Me.lblKingaku.Name = "lblKingaku"
		Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.lblKingaku.Text = "金　  額"
		Me.lblKingaku.Top = 1.48622!
		Me.lblKingaku.Width = 0.6843011!
		Me.lblTekiyo.Height = 0.1771653!
		Me.lblTekiyo.HyperLink = Nothing
		Me.lblTekiyo.Left = 5.378631!
		Me.lblTekiyo.Name = "lblTekiyo"
		Me.lblTekiyo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.lblTekiyo.Text = "摘　       要"
		Me.lblTekiyo.Top = 1.48622!
		Me.lblTekiyo.Width = 0.9992618!
		Me.PageFooter.Height = 0.2!
		Me.PageFooter.Name = "PageFooter"
		Me.GroupHeader1.CanGrow = False
		Me.GroupHeader1.Controls.AddRange(New ARControl() {Me.lblKakko1, Me.SearchPatternName, Me.lblKakko2, Me.HLine3_h, Me.Line6, Me.Line7})
		Me.GroupHeader1.Height = 0.1798611!
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.lblKakko1.Height = 0.1771653!
		Me.lblKakko1.HyperLink = Nothing
		Me.lblKakko1.Left = 0.0!
		Me.lblKakko1.Name = "lblKakko1"
		Me.lblKakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
		Me.lblKakko1.Text = "≪"
		Me.lblKakko1.Top = 4.656613E-10!
		Me.lblKakko1.Width = 0.1771653!
		Me.SearchPatternName.CanGrow = False
		Me.SearchPatternName.Height = 0.1771653!
		Me.SearchPatternName.Left = 0.1377943!
		Me.SearchPatternName.Name = "SearchPatternName"
		Me.SearchPatternName.Style = "font-size: 9.75pt; text-align: left"
		Me.SearchPatternName.Text = "検索パターン名称ＸＸＸＸＸＸＸＸＸＸＸＸ"
		Me.SearchPatternName.Top = 4.656613E-10!
		Me.SearchPatternName.Width = 2.783097!
		Me.lblKakko2.Height = 0.1771653!
		Me.lblKakko2.HyperLink = Nothing
		Me.lblKakko2.Left = 2.834645!
		Me.lblKakko2.Name = "lblKakko2"
		Me.lblKakko2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
		Me.lblKakko2.Text = "≫"
		Me.lblKakko2.Top = 0.0!
		Me.lblKakko2.Width = 0.1771653!
		Me.HLine3_h.Height = 0.0!
		Me.HLine3_h.Left = 0.0!
		Me.HLine3_h.LineWeight = 1.0!
		Me.HLine3_h.Name = "HLine3_h"
		Me.HLine3_h.Top = 0.175!
		Me.HLine3_h.Width = 6.988188!
		Me.HLine3_h.X1 = 0.0!
		Me.HLine3_h.X2 = 6.988188!
		Me.HLine3_h.Y1 = 0.175!
		Me.HLine3_h.Y2 = 0.175!
		Me.Line6.AnchorBottom = True
		Me.Line6.Height = 0.18!
		Me.Line6.Left = 0.003937006!
		Me.Line6.LineWeight = 2.0!
		Me.Line6.Name = "Line6"
		Me.Line6.Top = 0.0!
		Me.Line6.Width = 0.0!
		Me.Line6.X1 = 0.003937006!
		Me.Line6.X2 = 0.003937006!
		Me.Line6.Y1 = 0.0!
		Me.Line6.Y2 = 0.18!
		Me.Line7.AnchorBottom = True
		Me.Line7.Height = 0.18!
		Me.Line7.Left = 6.988194!
		Me.Line7.LineWeight = 2.0!
		Me.Line7.Name = "Line7"
		Me.Line7.Top = 0.0!
		Me.Line7.Width = 0.0!
		Me.Line7.X1 = 6.988194!
		Me.Line7.X2 = 6.988194!
		Me.Line7.Y1 = 0.0!
		Me.Line7.Y2 = 0.18!
		Me.GroupFooter1.CanGrow = False
		Me.GroupFooter1.Height = 0.0!
		Me.GroupFooter1.Name = "GroupFooter1"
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
		CType(Me.KashiHojoCode2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariHojoCode2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiKamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiKamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariKamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariKamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblGaito, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariJodan, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DenpyoDateMM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DenpyoDateDD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiJodan, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblDenpyoNo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKashiKubun, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblHi2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKariKubun, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TimeStampDateMiMi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTitle2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblVersion_1_0_30, System.ComponentModel.ISupportInitialize).EndInit()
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
		CType(Me.lblGappi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub

End Class
