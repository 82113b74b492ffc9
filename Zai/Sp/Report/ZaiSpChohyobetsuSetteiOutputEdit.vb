' Prints a landscape A3 list of per-form settings, one detail line per row of the
' C_ZaiChohyobetsuSetteiOutput table held by customInfo. ReportStart takes the output data, sets
' up justification and binds the table as the data source. DataInitialize maps the detail boxes to
' columns, and PageHeader_Format fills the form title and client fields on each page.
' Detail_Format justifies the name boxes, works out the printed line number from state kept across
' rows, and shows or hides the underline. The fields customInfo, hyoKbnFlag, renban,
' chohyoGyoRenban and meisaiCount carry state between these events, and customInfo must be set
' before any Format event runs.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' ZaiSpChohyobetsuSetteiOutputEdit の概要の説明です。
''' </summary>
Public Class ZaiSpChohyobetsuSetteiOutputEdit

	Inherits ZaiFwAREditBase

    Private Dim customInfo As ZaiSpChohyobetsuSetteiOutputResultData
    ''' <summary>
    ''' Starts at 0, so the first row with a non-zero HyoKbn restarts numbering at 1. If the first
    ''' row's HyoKbn is 0, that branch is skipped and the number goes from 0 to 1 only when that
    ''' row's Renban is non-zero.
    ''' </summary>
    Private Dim hyoKbnFlag As Integer = 0
	''' <summary>
	''' Value printed in GyoRenban, kept across rows. It starts at 0, so a form number outside both
	''' case lists prints 0 on every line.
	''' </summary>
	Private Dim chohyoGyoRenban As Integer = 0
	''' <summary>
	''' Last Renban seen within the current HyoKbn group. Only forms 1 and 5 to 9 read it.
	''' </summary>
	Private Dim renban As Integer = 0
	''' <summary>
	''' Zero-based index into the data table. Nothing shown resets it, so one instance formats a
	''' single pass over the rows.
	''' </summary>
	Private Dim meisaiCount As Integer = 0

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' デザイナー サポートに必要なメソッドです。コード エディタで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSpChohyobetsuSetteiOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHyouKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGyouNo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBunnrui = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSiteiMeisyouSei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUtiwakeKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblSeiHuKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSiteiMeisyouHu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblMeisyouKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMeisyouKakko = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingakuKakko = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKasennKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHasseiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZeroyenKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKamokuCodeKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingakuKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHaitiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblInyouKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ShoTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSiteiMeisyouHyojun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.OutputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HaichiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuOutputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShiteiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HyoKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GyoRenban = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.UchiwakeNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InyoKamokuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InyoKamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NameKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShiteiNameP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShiteiNameM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SeifuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NameKakkoKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuKakkoKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KasenKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiHyogenKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZeroOutputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CodeOutputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHyouKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGyouNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBunnrui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSiteiMeisyouSei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUtiwakeKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeiHuKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSiteiMeisyouHu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMeisyouKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMeisyouKakko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingakuKakko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKasennKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHasseiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeroyenKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamokuCodeKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingakuKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaitiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInyouKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSiteiMeisyouHyojun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaichiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiteiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyoKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GyoRenban, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UchiwakeNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InyoKamokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InyoKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiteiNameP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiteiNameM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeifuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameKakkoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuKakkoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KasenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HasseiHyogenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZeroOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.OutputKbn, Me.HaichiKbn, Me.KingakuOutputKbn, Me.ShiteiName, Me.HyoKbnName, Me.GyoRenban, Me.UchiwakeNumber, Me.InyoKamokuKbn, Me.InyoKamokuCode, Me.KamokuName, Me.NameKbn, Me.ShiteiNameP, Me.ShiteiNameM, Me.SeifuKbn, Me.NameKakkoKbn, Me.KingakuKakkoKbn, Me.KasenKbn, Me.HasseiHyogenKbn, Me.ZeroOutputKbn, Me.CodeOutputKbn, Me.Line4})
        Me.Detail.Height = 0.1798611!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName, Me.lblHyouKubun, Me.lblGyouNo, Me.lblBunnrui, Me.lblSiteiMeisyouSei, Me.lblCode, Me.lblUtiwakeKubun, Me.lblMeisyou, Me.KomonsakiID, Me.lblPage, Me.Line, Me.lblSeiHuKubun, Me.lblSiteiMeisyouHu, Me.lblVersion_1_0_19, Me.Line3, Me.lblMeisyouKubun, Me.Page, Me.lblMeisyouKakko, Me.lblKingakuKakko, Me.lblKasennKubun, Me.lblHasseiKubun, Me.lblZeroyenKubun, Me.lblKamokuCodeKubun, Me.lblKingakuKubun, Me.lblHaitiKubun, Me.lblTitle1, Me.lblInyouKamoku, Me.Line1, Me.ShoTitle, Me.lblSiteiMeisyouHyojun, Me.Label, Me.Line2})
        Me.PageHeader.Height = 1.436806!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.8661417!
        Me.KomonsakiName.Width = 3.542077!
        '
        'lblHyouKubun
        '
        Me.lblHyouKubun.Height = 0.1968504!
        Me.lblHyouKubun.HyperLink = Nothing
        Me.lblHyouKubun.Left = 0.403543!
        Me.lblHyouKubun.Name = "lblHyouKubun"
        Me.lblHyouKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblHyouKubun.Text = "帳 表 No."
        Me.lblHyouKubun.Top = 1.151574!
        Me.lblHyouKubun.Width = 0.7283465!
        '
        'lblGyouNo
        '
        Me.lblGyouNo.Height = 0.1968504!
        Me.lblGyouNo.HyperLink = Nothing
        Me.lblGyouNo.Left = 1.625!
        Me.lblGyouNo.Name = "lblGyouNo"
        Me.lblGyouNo.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblGyouNo.Text = "行No."
        Me.lblGyouNo.Top = 1.151574!
        Me.lblGyouNo.Width = 0.4375!
        '
        'lblBunnrui
        '
        Me.lblBunnrui.Height = 0.1968504!
        Me.lblBunnrui.HyperLink = Nothing
        Me.lblBunnrui.Left = 2.561369!
        Me.lblBunnrui.Name = "lblBunnrui"
        Me.lblBunnrui.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblBunnrui.Text = "分類"
        Me.lblBunnrui.Top = 1.151574!
        Me.lblBunnrui.Width = 0.3149606!
        '
        'lblSiteiMeisyouSei
        '
        Me.lblSiteiMeisyouSei.Height = 0.1968504!
        Me.lblSiteiMeisyouSei.HyperLink = Nothing
        Me.lblSiteiMeisyouSei.Left = 6.928396!
        Me.lblSiteiMeisyouSei.Name = "lblSiteiMeisyouSei"
        Me.lblSiteiMeisyouSei.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblSiteiMeisyouSei.Text = "指 定 名 称（正）"
        Me.lblSiteiMeisyouSei.Top = 1.149606!
        Me.lblSiteiMeisyouSei.Width = 1.243602!
        '
        'lblCode
        '
        Me.lblCode.Height = 0.1968504!
        Me.lblCode.HyperLink = Nothing
        Me.lblCode.Left = 3.102362!
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblCode.Text = "ｺｰﾄﾞ"
        Me.lblCode.Top = 1.220472!
        Me.lblCode.Width = 0.3149606!
        '
        'lblUtiwakeKubun
        '
        Me.lblUtiwakeKubun.Height = 0.3149606!
        Me.lblUtiwakeKubun.HyperLink = Nothing
        Me.lblUtiwakeKubun.Left = 2.119325!
        Me.lblUtiwakeKubun.Name = "lblUtiwakeKubun"
        Me.lblUtiwakeKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblUtiwakeKubun.Text = "内訳区分"
        Me.lblUtiwakeKubun.Top = 1.09252!
        Me.lblUtiwakeKubun.Width = 0.3051181!
        '
        'lblMeisyou
        '
        Me.lblMeisyou.Height = 0.1968504!
        Me.lblMeisyou.HyperLink = Nothing
        Me.lblMeisyou.Left = 3.858268!
        Me.lblMeisyou.Name = "lblMeisyou"
        Me.lblMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblMeisyou.Text = "名　       称"
        Me.lblMeisyou.Top = 1.220472!
        Me.lblMeisyou.Width = 0.9448813!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 0.8858271!
        Me.KomonsakiID.Width = 0.472441!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1968504!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 15.098!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.886!
        Me.lblPage.Width = 0.1968504!
        '
        'Line
        '
        Me.Line.Height = 0!
        Me.Line.Left = 0.007874014!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.397637!
        Me.Line.Width = 15.311!
        Me.Line.X1 = 0.007874014!
        Me.Line.X2 = 15.31887!
        Me.Line.Y1 = 1.397637!
        Me.Line.Y2 = 1.397637!
        '
        'lblSeiHuKubun
        '
        Me.lblSeiHuKubun.Height = 0.3149606!
        Me.lblSeiHuKubun.HyperLink = Nothing
        Me.lblSeiHuKubun.Left = 9.6195!
        Me.lblSeiHuKubun.Name = "lblSeiHuKubun"
        Me.lblSeiHuKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblSeiHuKubun.Text = "正負区分"
        Me.lblSeiHuKubun.Top = 1.093!
        Me.lblSeiHuKubun.Width = 0.3051181!
        '
        'lblSiteiMeisyouHu
        '
        Me.lblSiteiMeisyouHu.Height = 0.1968504!
        Me.lblSiteiMeisyouHu.HyperLink = Nothing
        Me.lblSiteiMeisyouHu.Left = 8.267965!
        Me.lblSiteiMeisyouHu.Name = "lblSiteiMeisyouHu"
        Me.lblSiteiMeisyouHu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblSiteiMeisyouHu.Text = "指 定 名 称（負）"
        Me.lblSiteiMeisyouHu.Top = 1.149606!
        Me.lblSiteiMeisyouHu.Width = 1.243602!
        '
        'lblVersion_1_0_19
        '
        Me.lblVersion_1_0_19.Height = 0.2!
        Me.lblVersion_1_0_19.HyperLink = Nothing
        Me.lblVersion_1_0_19.Left = 0!
        Me.lblVersion_1_0_19.Name = "lblVersion_1_0_19"
        Me.lblVersion_1_0_19.Style = ""
        Me.lblVersion_1_0_19.Text = "Label"
        Me.lblVersion_1_0_19.Top = 0!
        Me.lblVersion_1_0_19.Visible = False
        Me.lblVersion_1_0_19.Width = 0.2!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 5.700788!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314962!
        Me.Line3.Width = 3.937011!
        Me.Line3.X1 = 5.700788!
        Me.Line3.X2 = 9.637798!
        Me.Line3.Y1 = 0.5314962!
        Me.Line3.Y2 = 0.5314962!
        '
        'lblMeisyouKubun
        '
        Me.lblMeisyouKubun.Height = 0.3149606!
        Me.lblMeisyouKubun.HyperLink = Nothing
        Me.lblMeisyouKubun.Left = 5.115158!
        Me.lblMeisyouKubun.Name = "lblMeisyouKubun"
        Me.lblMeisyouKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblMeisyouKubun.Text = "名称区分"
        Me.lblMeisyouKubun.Top = 1.094488!
        Me.lblMeisyouKubun.Width = 0.3051181!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1968504!
        Me.Page.Left = 14.881!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.886!
        Me.Page.Width = 0.2362205!
        '
        'lblMeisyouKakko
        '
        Me.lblMeisyouKakko.Height = 0.3149606!
        Me.lblMeisyouKakko.HyperLink = Nothing
        Me.lblMeisyouKakko.Left = 9.9875!
        Me.lblMeisyouKakko.Name = "lblMeisyouKakko"
        Me.lblMeisyouKakko.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblMeisyouKakko.Text = "名称括弧"
        Me.lblMeisyouKakko.Top = 1.093!
        Me.lblMeisyouKakko.Width = 0.3051181!
        '
        'lblKingakuKakko
        '
        Me.lblKingakuKakko.Height = 0.3149606!
        Me.lblKingakuKakko.HyperLink = Nothing
        Me.lblKingakuKakko.Left = 10.3755!
        Me.lblKingakuKakko.Name = "lblKingakuKakko"
        Me.lblKingakuKakko.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKingakuKakko.Text = "金額括弧"
        Me.lblKingakuKakko.Top = 1.093!
        Me.lblKingakuKakko.Width = 0.3051181!
        '
        'lblKasennKubun
        '
        Me.lblKasennKubun.Height = 0.3149606!
        Me.lblKasennKubun.HyperLink = Nothing
        Me.lblKasennKubun.Left = 10.77!
        Me.lblKasennKubun.Name = "lblKasennKubun"
        Me.lblKasennKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKasennKubun.Text = "下線区分"
        Me.lblKasennKubun.Top = 1.093!
        Me.lblKasennKubun.Width = 0.3051181!
        '
        'lblHasseiKubun
        '
        Me.lblHasseiKubun.Height = 0.3149606!
        Me.lblHasseiKubun.HyperLink = Nothing
        Me.lblHasseiKubun.Left = 11.389!
        Me.lblHasseiKubun.Name = "lblHasseiKubun"
        Me.lblHasseiKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblHasseiKubun.Text = "発生表現区　　分"
        Me.lblHasseiKubun.Top = 1.093!
        Me.lblHasseiKubun.Width = 0.6177409!
        '
        'lblZeroyenKubun
        '
        Me.lblZeroyenKubun.Height = 0.3149606!
        Me.lblZeroyenKubun.HyperLink = Nothing
        Me.lblZeroyenKubun.Left = 12.2555!
        Me.lblZeroyenKubun.Name = "lblZeroyenKubun"
        Me.lblZeroyenKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblZeroyenKubun.Text = "０円出力区　　分"
        Me.lblZeroyenKubun.Top = 1.093!
        Me.lblZeroyenKubun.Width = 0.6177409!
        '
        'lblKamokuCodeKubun
        '
        Me.lblKamokuCodeKubun.Height = 0.3149606!
        Me.lblKamokuCodeKubun.HyperLink = Nothing
        Me.lblKamokuCodeKubun.Left = 12.952!
        Me.lblKamokuCodeKubun.Name = "lblKamokuCodeKubun"
        Me.lblKamokuCodeKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKamokuCodeKubun.Text = "科目ｺｰﾄﾞ区　　分"
        Me.lblKamokuCodeKubun.Top = 1.093!
        Me.lblKamokuCodeKubun.Width = 0.6177409!
        '
        'lblKingakuKubun
        '
        Me.lblKingakuKubun.Height = 0.3149606!
        Me.lblKingakuKubun.HyperLink = Nothing
        Me.lblKingakuKubun.Left = 13.6485!
        Me.lblKingakuKubun.Name = "lblKingakuKubun"
        Me.lblKingakuKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblKingakuKubun.Text = "金額出力区　　分"
        Me.lblKingakuKubun.Top = 1.093!
        Me.lblKingakuKubun.Width = 0.6177409!
        '
        'lblHaitiKubun
        '
        Me.lblHaitiKubun.Height = 0.3149606!
        Me.lblHaitiKubun.HyperLink = Nothing
        Me.lblHaitiKubun.Left = 14.3365!
        Me.lblHaitiKubun.Name = "lblHaitiKubun"
        Me.lblHaitiKubun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.lblHaitiKubun.Text = "配置区分"
        Me.lblHaitiKubun.Top = 1.093!
        Me.lblHaitiKubun.Width = 0.3051181!
        '
        'lblTitle1
        '
        Me.lblTitle1.CanGrow = False
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.Left = 5.768896!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "帳  表  別  設  定  一  覧  表"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 3.800792!
        '
        'lblInyouKamoku
        '
        Me.lblInyouKamoku.Height = 0.1968504!
        Me.lblInyouKamoku.HyperLink = Nothing
        Me.lblInyouKamoku.Left = 3.102362!
        Me.lblInyouKamoku.Name = "lblInyouKamoku"
        Me.lblInyouKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblInyouKamoku.Text = "引　  用　  科　  目"
        Me.lblInyouKamoku.Top = 1.07874!
        Me.lblInyouKamoku.Width = 1.574803!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.007874014!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.082677!
        Me.Line1.Width = 15.311!
        Me.Line1.X1 = 0.007874014!
        Me.Line1.X2 = 15.31887!
        Me.Line1.Y1 = 1.082677!
        Me.Line1.Y2 = 1.082677!
        '
        'ShoTitle
        '
        Me.ShoTitle.CanGrow = False
        Me.ShoTitle.Height = 0.1968504!
        Me.ShoTitle.Left = 6.401576!
        Me.ShoTitle.Name = "ShoTitle"
        Me.ShoTitle.Style = "font-size: 12pt; text-align: center; vertical-align: middle"
        Me.ShoTitle.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.ShoTitle.Top = 0.5787404!
        Me.ShoTitle.Width = 2.539366!
        '
        'lblSiteiMeisyouHyojun
        '
        Me.lblSiteiMeisyouHyojun.Height = 0.1968504!
        Me.lblSiteiMeisyouHyojun.HyperLink = Nothing
        Me.lblSiteiMeisyouHyojun.Left = 5.620079!
        Me.lblSiteiMeisyouHyojun.Name = "lblSiteiMeisyouHyojun"
        Me.lblSiteiMeisyouHyojun.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblSiteiMeisyouHyojun.Text = "指定名称（標準）"
        Me.lblSiteiMeisyouHyojun.Top = 1.149606!
        Me.lblSiteiMeisyouHyojun.Width = 1.181102!
        '
        'Label
        '
        Me.Label.Height = 0.3149606!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 14.72399!
        Me.Label.Name = "Label"
        Me.Label.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label.Text = "出力位置区　　分"
        Me.Label.Top = 1.093!
        Me.Label.Width = 0.6177409!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 5.700788!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 3.937011!
        Me.Line2.X1 = 5.700788!
        Me.Line2.X2 = 9.637798!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'OutputKbn
        '
        Me.OutputKbn.CanGrow = False
        Me.OutputKbn.Height = 0.1771653!
        Me.OutputKbn.Left = 14.85194!
        Me.OutputKbn.Name = "OutputKbn"
        Me.OutputKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.OutputKbn.Text = "ＸＸ"
        Me.OutputKbn.Top = 0!
        Me.OutputKbn.Width = 0.3149606!
        '
        'HaichiKbn
        '
        Me.HaichiKbn.CanGrow = False
        Me.HaichiKbn.Height = 0.1771653!
        Me.HaichiKbn.Left = 14.4105!
        Me.HaichiKbn.Name = "HaichiKbn"
        Me.HaichiKbn.Style = "font-size: 9pt; text-align: right; vertical-align: middle; white-space: inherit"
        Me.HaichiKbn.Text = "Ｘ"
        Me.HaichiKbn.Top = 0!
        Me.HaichiKbn.Width = 0.1574803!
        '
        'KingakuOutputKbn
        '
        Me.KingakuOutputKbn.CanGrow = False
        Me.KingakuOutputKbn.Height = 0.1771653!
        Me.KingakuOutputKbn.Left = 13.5995!
        Me.KingakuOutputKbn.Name = "KingakuOutputKbn"
        Me.KingakuOutputKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.KingakuOutputKbn.Text = "ＸＸＸＸＸ"
        Me.KingakuOutputKbn.Top = 0!
        Me.KingakuOutputKbn.Width = 0.6692915!
        '
        'ShiteiName
        '
        Me.ShiteiName.CanGrow = False
        Me.ShiteiName.Height = 0.1771653!
        Me.ShiteiName.Left = 5.694882!
        Me.ShiteiName.Name = "ShiteiName"
        Me.ShiteiName.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: inherit"
        Me.ShiteiName.Text = "ＸＸＸＸＸＸＸＸ"
        Me.ShiteiName.Top = 0!
        Me.ShiteiName.Width = 1.031496!
        '
        'HyoKbnName
        '
        Me.HyoKbnName.CanGrow = False
        Me.HyoKbnName.Height = 0.1771653!
        Me.HyoKbnName.Left = -8.799896E-09!
        Me.HyoKbnName.Name = "HyoKbnName"
        Me.HyoKbnName.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: inherit"
        Me.HyoKbnName.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.HyoKbnName.Top = -3.813289E-08!
        Me.HyoKbnName.Width = 1.535433!
        '
        'GyoRenban
        '
        Me.GyoRenban.CanGrow = False
        Me.GyoRenban.Height = 0.177!
        Me.GyoRenban.Left = 1.687!
        Me.GyoRenban.Name = "GyoRenban"
        Me.GyoRenban.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle" &
    "; white-space: inherit; ddo-char-set: 1"
        Me.GyoRenban.Text = "XXX"
        Me.GyoRenban.Top = 0!
        Me.GyoRenban.Width = 0.275!
        '
        'UchiwakeNumber
        '
        Me.UchiwakeNumber.CanGrow = False
        Me.UchiwakeNumber.Height = 0.1771653!
        Me.UchiwakeNumber.Left = 2.193144!
        Me.UchiwakeNumber.Name = "UchiwakeNumber"
        Me.UchiwakeNumber.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle" &
    "; white-space: inherit; ddo-char-set: 1"
        Me.UchiwakeNumber.Text = "XX"
        Me.UchiwakeNumber.Top = -3.813289E-08!
        Me.UchiwakeNumber.Width = 0.1574803!
        '
        'InyoKamokuKbn
        '
        Me.InyoKamokuKbn.CanGrow = False
        Me.InyoKamokuKbn.Height = 0.1771653!
        Me.InyoKamokuKbn.Left = 2.561369!
        Me.InyoKamokuKbn.Name = "InyoKamokuKbn"
        Me.InyoKamokuKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.InyoKamokuKbn.Text = "ＸＸ"
        Me.InyoKamokuKbn.Top = -3.813289E-08!
        Me.InyoKamokuKbn.Width = 0.3149606!
        '
        'InyoKamokuCode
        '
        Me.InyoKamokuCode.CanGrow = False
        Me.InyoKamokuCode.Height = 0.1771653!
        Me.InyoKamokuCode.Left = 3.102362!
        Me.InyoKamokuCode.Name = "InyoKamokuCode"
        Me.InyoKamokuCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" &
    " white-space: inherit; ddo-char-set: 1"
        Me.InyoKamokuCode.Text = "XXXX"
        Me.InyoKamokuCode.Top = 0!
        Me.InyoKamokuCode.Width = 0.3149606!
        '
        'KamokuName
        '
        Me.KamokuName.CanGrow = False
        Me.KamokuName.Height = 0.1771653!
        Me.KamokuName.Left = 3.811024!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: inherit"
        Me.KamokuName.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KamokuName.Top = 0!
        Me.KamokuName.Width = 1.032888!
        '
        'NameKbn
        '
        Me.NameKbn.CanGrow = False
        Me.NameKbn.Height = 0.1771653!
        Me.NameKbn.Left = 5.111221!
        Me.NameKbn.Name = "NameKbn"
        Me.NameKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.NameKbn.Text = "ＸＸ"
        Me.NameKbn.Top = 0!
        Me.NameKbn.Width = 0.3149606!
        '
        'ShiteiNameP
        '
        Me.ShiteiNameP.CanGrow = False
        Me.ShiteiNameP.Height = 0.1771653!
        Me.ShiteiNameP.Left = 7.034451!
        Me.ShiteiNameP.Name = "ShiteiNameP"
        Me.ShiteiNameP.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: inherit"
        Me.ShiteiNameP.Text = "ＸＸＸＸＸＸＸＸ"
        Me.ShiteiNameP.Top = 0!
        Me.ShiteiNameP.Width = 1.031496!
        '
        'ShiteiNameM
        '
        Me.ShiteiNameM.CanGrow = False
        Me.ShiteiNameM.Height = 0.1771653!
        Me.ShiteiNameM.Left = 8.374014!
        Me.ShiteiNameM.Name = "ShiteiNameM"
        Me.ShiteiNameM.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: inherit"
        Me.ShiteiNameM.Text = "ＸＸＸＸＸＸＸＸ"
        Me.ShiteiNameM.Top = 0!
        Me.ShiteiNameM.Width = 1.031496!
        '
        'SeifuKbn
        '
        Me.SeifuKbn.CanGrow = False
        Me.SeifuKbn.Height = 0.1771653!
        Me.SeifuKbn.Left = 9.6935!
        Me.SeifuKbn.Name = "SeifuKbn"
        Me.SeifuKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.SeifuKbn.Text = "Ｘ"
        Me.SeifuKbn.Top = 0!
        Me.SeifuKbn.Width = 0.1574803!
        '
        'NameKakkoKbn
        '
        Me.NameKakkoKbn.CanGrow = False
        Me.NameKakkoKbn.Height = 0.1771653!
        Me.NameKakkoKbn.Left = 9.9825!
        Me.NameKakkoKbn.Name = "NameKakkoKbn"
        Me.NameKakkoKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.NameKakkoKbn.Text = "【】"
        Me.NameKakkoKbn.Top = 0!
        Me.NameKakkoKbn.Width = 0.3149606!
        '
        'KingakuKakkoKbn
        '
        Me.KingakuKakkoKbn.CanGrow = False
        Me.KingakuKakkoKbn.Height = 0.1771653!
        Me.KingakuKakkoKbn.Left = 10.3705!
        Me.KingakuKakkoKbn.Name = "KingakuKakkoKbn"
        Me.KingakuKakkoKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.KingakuKakkoKbn.Text = "【】"
        Me.KingakuKakkoKbn.Top = 0!
        Me.KingakuKakkoKbn.Width = 0.3149606!
        '
        'KasenKbn
        '
        Me.KasenKbn.CanGrow = False
        Me.KasenKbn.Height = 0.1771653!
        Me.KasenKbn.Left = 10.765!
        Me.KasenKbn.Name = "KasenKbn"
        Me.KasenKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.KasenKbn.Text = "ＸＸ"
        Me.KasenKbn.Top = 0!
        Me.KasenKbn.Width = 0.3149606!
        '
        'HasseiHyogenKbn
        '
        Me.HasseiHyogenKbn.CanGrow = False
        Me.HasseiHyogenKbn.Height = 0.1771653!
        Me.HasseiHyogenKbn.Left = 11.222!
        Me.HasseiHyogenKbn.Name = "HasseiHyogenKbn"
        Me.HasseiHyogenKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.HasseiHyogenKbn.Text = "ＸＸＸＸＸＸＸ"
        Me.HasseiHyogenKbn.Top = 0!
        Me.HasseiHyogenKbn.Width = 0.9055118!
        '
        'ZeroOutputKbn
        '
        Me.ZeroOutputKbn.CanGrow = False
        Me.ZeroOutputKbn.Height = 0.1771653!
        Me.ZeroOutputKbn.Left = 12.2065!
        Me.ZeroOutputKbn.Name = "ZeroOutputKbn"
        Me.ZeroOutputKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.ZeroOutputKbn.Text = "ＸＸＸＸＸ"
        Me.ZeroOutputKbn.Top = 0!
        Me.ZeroOutputKbn.Width = 0.6692915!
        '
        'CodeOutputKbn
        '
        Me.CodeOutputKbn.CanGrow = False
        Me.CodeOutputKbn.Height = 0.177!
        Me.CodeOutputKbn.Left = 12.9375!
        Me.CodeOutputKbn.Name = "CodeOutputKbn"
        Me.CodeOutputKbn.Style = "font-size: 9pt; text-align: center; vertical-align: middle; white-space: inherit"
        Me.CodeOutputKbn.Text = "********"
        Me.CodeOutputKbn.Top = 0!
        Me.CodeOutputKbn.Width = 0.5939999!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.1732283!
        Me.Line4.Width = 15.33071!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 15.33071!
        Me.Line4.Y1 = 0.1732283!
        Me.Line4.Y2 = 0.1732283!
        '
        'ZaiSpChohyobetsuSetteiOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7215278!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 15.319!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-siz" &
            "e-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHyouKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGyouNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBunnrui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSiteiMeisyouSei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUtiwakeKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeiHuKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSiteiMeisyouHu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeisyouKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeisyouKakko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingakuKakko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKasennKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHasseiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeroyenKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamokuCodeKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingakuKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaitiKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInyouKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSiteiMeisyouHyojun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaichiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiteiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyoKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GyoRenban, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UchiwakeNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InyoKamokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InyoKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiteiNameP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiteiNameM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeifuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameKakkoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuKakkoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KasenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HasseiHyogenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZeroOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private KomonsakiName As TextBox
    Private lblHyouKubun As Label
    Private lblGyouNo As Label
    Private lblBunnrui As Label
    Private lblSiteiMeisyouSei As Label
    Private lblCode As Label
    Private lblUtiwakeKubun As Label
    Private lblMeisyou As Label
    Private KomonsakiID As TextBox
    Private lblPage As Label
    Private Line As Line
    Private lblSeiHuKubun As Label
    Private lblSiteiMeisyouHu As Label
    Private lblVersion_1_0_19 As Label
    Private Line3 As Line
    Private lblMeisyouKubun As Label
    Private Page As TextBox
    Private lblMeisyouKakko As Label
    Private lblKingakuKakko As Label
    Private lblKasennKubun As Label
    Private lblHasseiKubun As Label
    Private lblZeroyenKubun As Label
    Private lblKamokuCodeKubun As Label
    Private lblKingakuKubun As Label
    Private lblHaitiKubun As Label
    Private lblTitle1 As TextBox
    Private lblInyouKamoku As Label
    Private Line1 As Line
    Private ShoTitle As TextBox
    Private lblSiteiMeisyouHyojun As Label
    Private Label As Label
    Private Line2 As Line
    Private OutputKbn As TextBox
    Private HaichiKbn As TextBox
    Private KingakuOutputKbn As TextBox
    Private ShiteiName As TextBox
    Private HyoKbnName As TextBox
    Private GyoRenban As TextBox
    Private UchiwakeNumber As TextBox
    Private InyoKamokuKbn As TextBox
    Private InyoKamokuCode As TextBox
    Private KamokuName As TextBox
    Private NameKbn As TextBox
    Private ShiteiNameP As TextBox
    Private ShiteiNameM As TextBox
    Private SeifuKbn As TextBox
    Private NameKakkoKbn As TextBox
    Private KingakuKakkoKbn As TextBox
    Private KasenKbn As TextBox
    Private HasseiHyogenKbn As TextBox
    Private ZeroOutputKbn As TextBox
    Private CodeOutputKbn As TextBox
    Private Line4 As Line

    ''' <summary>
    ''' Runs before any section is formatted. CType throws InvalidCastException if
    ''' OutputInfo.Customize holds a different type, so the report cannot start without this data.
    ''' </summary>
    Private Sub ZaiSpChohyobetsuSetteiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

        ' 出力データの取得
        customInfo = CType(OutputInfo.Customize, ZaiSpChohyobetsuSetteiOutputResultData)

        ' Set both values before JustifyFieldInit. The count matches the four JustifyFull calls in
        ' Detail_Format.
        JustifyFieldCount = 4
        JustifyLength = 30

        JustifyFieldInit(Detail)

        ' 帳票のデータソースを設定
        Me.DataSource = customInfo.ChohyobetsuSetteiOutputDs.C_ZaiChohyobetsuSetteiOutput

		' The page box counts pages across the whole report.
		Page.SummaryRunning = SummaryRunning.All
		Page.SummaryType = SummaryType.PageCount

    End Sub

    ''' <summary>
    ''' Each detail box is bound to a column by name. GyoRenban is not bound because Detail_Format
    ''' computes its value.
    ''' </summary>
    Private Sub ZaiSpChohyobetsuSetteiOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.DataInitialize
        ' データフィールドの割り当て
        HyoKbnName.DataField = "HyoKbnName"
        UchiwakeNumber.DataField = "UchiwakeNumber"
        InyoKamokuKbn.DataField = "InyoKamokuKbn"
        InyoKamokuCode.DataField = "InyoKamokuCode"
        KamokuName.DataField = "KamokuName"
        NameKbn.DataField = "NameKbn"
        ' The ShiteiName box shows the ShiteiNameH column.
        ShiteiName.DataField = "ShiteiNameH"
        ShiteiNameP.DataField = "ShiteiNameP"
        ShiteiNameM.DataField = "ShiteiNameM"
        SeifuKbn.DataField = "SeifuKbn"
        NameKakkoKbn.DataField = "NameKakkoKbn"
        KingakuKakkoKbn.DataField = "KingakuKakkoKbn"
        ' The KasenKbn box prints KasenKbnName, while the underline is driven by the row's
        ' KasenKbn code.
        KasenKbn.DataField = "KasenKbnName"
        HasseiHyogenKbn.DataField = "HasseiHyogenKbn"
        ZeroOutputKbn.DataField = "ZeroOutputKbn"
        CodeOutputKbn.DataField = "CodeOutputKbn"
        KingakuOutputKbn.DataField = "KingakuOutputKbn"
        HaichiKbn.DataField = "HaichiKbn"
        OutputKbn.DataField = "OutputKbn"
    End Sub

    ''' <summary>
    ''' Runs for every page, so each page header repeats the same form title and client ID and name.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format

		' 帳票名称
		ShoTitle.Value = customInfo.ChohyoName

		KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
		KomonsakiName.Value = UserContext.Komonsaki.Name

	End Sub

	''' <summary>
	''' Order matters here. The base DetailFormat runs first, then the four name boxes are
	''' justified, and only then is the current row read for numbering and the underline.
	''' </summary>
	Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format

        ' 基本クラスを呼び出す
        DetailFormat(sender, e)

		' 科目名称、指定名称（標準・正・負）を両端揃え
		JustifyFull(KamokuName, True, 5, 0, 0)
        JustifyFull(ShiteiName, True, 5, 0, 0)
        JustifyFull(ShiteiNameP, True, 5, 0, 0)
        JustifyFull(ShiteiNameM, True, 5, 0, 0)

		Dim MeisaiRow As CZaiChohyobetsuSetteiOutputResultData.C_ZaiChohyobetsuSetteiOutputRow = customInfo.ChohyobetsuSetteiOutputDs.C_ZaiChohyobetsuSetteiOutput.NewC_ZaiChohyobetsuSetteiOutputRow()

		' meisaiCount must advance exactly once per Detail.Format, so row N of the data source is
		' read for the Nth detail line.
		MeisaiRow = customInfo.ChohyobetsuSetteiOutputDs.C_ZaiChohyobetsuSetteiOutput(meisaiCount)

		With MeisaiRow

			' For forms 2, 3, 4 and 10 to 14 the stored Renban is printed as is. Any other form
			' number keeps the previous row's value.
			Select Case customInfo.ChohyoNumber

                Case 2, 3, 4, 10, 11, 12, 13, 14
					chohyoGyoRenban = .Renban
                Case 1, 5, 6, 7, 8, 9

					' For forms 1 and 5 to 9 numbering restarts at 1 when HyoKbn changes, and rows
					' sharing a Renban share a number. Example: HyoKbn 1 with Renban 10, 10, 12
					' gives 1, 1, 2, then HyoKbn 2 with Renban 3 gives 1.
					If hyoKbnFlag <> .HyoKbn Then
						chohyoGyoRenban = 1
						renban = .Renban
						hyoKbnFlag = .HyoKbn
					Else
						If renban <> .Renban Then
							renban = .Renban
							chohyoGyoRenban = chohyoGyoRenban + 1
						End If
					End If

			End Select

			' Set after both numbering branches, so every form number assigns a value, even one
			' that only repeats the previous row's.
			GyoRenban.Value = chohyoGyoRenban

			' 下線区分が設定されている場合
			If Not .IsKasenKbnNull Then

				' "1" draws a normal underline and "2" a double one. Any other code hides it.
				Select Case .KasenKbn

					Case "1"

						Line4.Visible = True
						SetLineWeight(Line4, FwkConst.LineWeight.Normal)

					Case "2"

						Line4.Visible = True
						SetLineWeight(Line4, FwkConst.LineWeight.Double)

					' The same Line4 control is reused for every detail line. This branch and the
					' Else below hide it, so an underline from an earlier row does not carry over
					' to this one.
					Case Else
						Line4.Visible = False
				End Select

			Else
				Line4.Visible = False
			End If

		End With

		' Advance only after this row is fully formatted.
		meisaiCount += 1

	End Sub

	Private Sub ZaiSpChohyobetsuSetteiOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportEnd
        Try
            ' Drop the reference to the output data when the report ends.
            customInfo = Nothing

        Catch ex As Exception
			' The exception is rethrown unchanged, so a failure while clearing the data still
			' reaches the caller.
			Throw
		End Try
	End Sub

End Class
