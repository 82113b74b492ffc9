Option Strict On
Option Explicit On

Partial Public Class ZaiSpKaikeiDataOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSpKaikeiDataOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblBumonCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKomoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShubetsu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNenKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTsukisu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZenKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Hyodai = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FileName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKakko7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DataKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKessanKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KessanKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblGokeiKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKakko6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDataKbn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GokeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ColumnKomoku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ColumnNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DataShubetsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NendoKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsukisu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZengetsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hyodai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KessanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGokeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakko6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GokeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColumnKomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColumnNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataShubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NendoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZengetsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ColumnKomoku, Me.ColumnNumber, Me.BumonCode, Me.DataShubetsu, Me.NendoKbn, Me.Tsukisu, Me.ZengetsuKbn})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.Line, Me.lblBumonCode, Me.lblKomoku, Me.lblShubetsu, Me.lblVersion_1_0_6, Me.Line2, Me.Line3, Me.lblNenKbn, Me.lblTsukisu, Me.lblZenKbn, Me.Hyodai, Me.FileName, Me.lblKakko7, Me.lblKakko8, Me.lblKakko1, Me.lblKakko2, Me.DataKbn, Me.lblKessanKbn, Me.lblKakko4, Me.lblKakko3, Me.KessanKbn, Me.lblGokeiKbn, Me.lblKakko5, Me.lblKakko6, Me.lblName, Me.lblDataKbn, Me.GokeiKbn, Me.KomonsakiID, Me.KomonsakiName, Me.Line1})
        Me.PageHeader.Height = 1.78125!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.31125!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 1.898375!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middl" &
    "e"
        Me.lblTitle1.Text = "会計データ抽出指示一覧表"
        Me.lblTitle1.Top = 0.2124754!
        Me.lblTitle1.Width = 3.20325!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.7615!
        Me.Line.Width = 7.0!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 7.0!
        Me.Line.Y1 = 1.7615!
        Me.Line.Y2 = 1.7615!
        '
        'lblBumonCode
        '
        Me.lblBumonCode.Height = 0.197!
        Me.lblBumonCode.HyperLink = Nothing
        Me.lblBumonCode.Left = 1.710923!
        Me.lblBumonCode.Name = "lblBumonCode"
        Me.lblBumonCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblBumonCode.Text = "部門"
        Me.lblBumonCode.Top = 1.485575!
        Me.lblBumonCode.Width = 0.3149606!
        '
        'lblKomoku
        '
        Me.lblKomoku.Height = 0.1968504!
        Me.lblKomoku.HyperLink = Nothing
        Me.lblKomoku.Left = 0.4416508!
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblKomoku.Text = "列項目名"
        Me.lblKomoku.Top = 1.485575!
        Me.lblKomoku.Width = 0.6783957!
        '
        'lblShubetsu
        '
        Me.lblShubetsu.Height = 0.1968504!
        Me.lblShubetsu.HyperLink = Nothing
        Me.lblShubetsu.Left = 2.492353!
        Me.lblShubetsu.Name = "lblShubetsu"
        Me.lblShubetsu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblShubetsu.Text = "データ種別"
        Me.lblShubetsu.Top = 1.485575!
        Me.lblShubetsu.Width = 0.8070868!
        '
        'lblVersion_1_0_6
        '
        Me.lblVersion_1_0_6.Height = 0.2!
        Me.lblVersion_1_0_6.HyperLink = Nothing
        Me.lblVersion_1_0_6.Left = 0.0!
        Me.lblVersion_1_0_6.Name = "lblVersion_1_0_6"
        Me.lblVersion_1_0_6.Style = ""
        Me.lblVersion_1_0_6.Text = "Label"
        Me.lblVersion_1_0_6.Top = 0.0!
        Me.lblVersion_1_0_6.Visible = False
        Me.lblVersion_1_0_6.Width = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.929625!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.517!
        Me.Line2.Width = 3.14075!
        Me.Line2.X1 = 1.929625!
        Me.Line2.X2 = 5.070375!
        Me.Line2.Y1 = 0.517!
        Me.Line2.Y2 = 0.517!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.929625!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.557!
        Me.Line3.Width = 3.14075!
        Me.Line3.X1 = 1.929625!
        Me.Line3.X2 = 5.070375!
        Me.Line3.Y1 = 0.557!
        Me.Line3.Y2 = 0.557!
        '
        'lblNenKbn
        '
        Me.lblNenKbn.Height = 0.1968504!
        Me.lblNenKbn.HyperLink = Nothing
        Me.lblNenKbn.Left = 3.608614!
        Me.lblNenKbn.Name = "lblNenKbn"
        Me.lblNenKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblNenKbn.Text = "年度区分"
        Me.lblNenKbn.Top = 1.485575!
        Me.lblNenKbn.Width = 0.8070868!
        '
        'lblTsukisu
        '
        Me.lblTsukisu.Height = 0.1968504!
        Me.lblTsukisu.HyperLink = Nothing
        Me.lblTsukisu.Left = 4.594315!
        Me.lblTsukisu.Name = "lblTsukisu"
        Me.lblTsukisu.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblTsukisu.Text = "月　数"
        Me.lblTsukisu.Top = 1.485575!
        Me.lblTsukisu.Width = 0.8070868!
        '
        'lblZenKbn
        '
        Me.lblZenKbn.Height = 0.1968504!
        Me.lblZenKbn.HyperLink = Nothing
        Me.lblZenKbn.Left = 5.838077!
        Me.lblZenKbn.Name = "lblZenKbn"
        Me.lblZenKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.lblZenKbn.Text = "前月区分"
        Me.lblZenKbn.Top = 1.485575!
        Me.lblZenKbn.Width = 0.8070868!
        '
        'Hyodai
        '
        Me.Hyodai.CanGrow = False
        Me.Hyodai.Height = 0.1968504!
        Me.Hyodai.Left = 0.05208333!
        Me.Hyodai.Name = "Hyodai"
        Me.Hyodai.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Hyodai.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.Hyodai.Top = 1.004142!
        Me.Hyodai.Width = 2.364378!
        '
        'FileName
        '
        Me.FileName.CanGrow = False
        Me.FileName.Height = 0.1968504!
        Me.FileName.Left = 4.494792!
        Me.FileName.Name = "FileName"
        Me.FileName.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.FileName.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.FileName.Top = 1.004142!
        Me.FileName.Width = 2.364378!
        '
        'lblKakko7
        '
        Me.lblKakko7.Height = 0.1968504!
        Me.lblKakko7.HyperLink = Nothing
        Me.lblKakko7.Left = 4.317708!
        Me.lblKakko7.Name = "lblKakko7"
        Me.lblKakko7.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko7.Text = "【"
        Me.lblKakko7.Top = 1.004142!
        Me.lblKakko7.Width = 0.1820868!
        '
        'lblKakko8
        '
        Me.lblKakko8.Height = 0.1968504!
        Me.lblKakko8.HyperLink = Nothing
        Me.lblKakko8.Left = 6.854167!
        Me.lblKakko8.Name = "lblKakko8"
        Me.lblKakko8.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko8.Text = "】"
        Me.lblKakko8.Top = 1.004142!
        Me.lblKakko8.Width = 0.1820868!
        '
        'lblKakko1
        '
        Me.lblKakko1.Height = 0.1968504!
        Me.lblKakko1.HyperLink = Nothing
        Me.lblKakko1.Left = 2.708333!
        Me.lblKakko1.Name = "lblKakko1"
        Me.lblKakko1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko1.Text = "【"
        Me.lblKakko1.Top = 0.7595749!
        Me.lblKakko1.Width = 0.1820868!
        '
        'lblKakko2
        '
        Me.lblKakko2.Height = 0.1968504!
        Me.lblKakko2.HyperLink = Nothing
        Me.lblKakko2.Left = 3.463542!
        Me.lblKakko2.Name = "lblKakko2"
        Me.lblKakko2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko2.Text = "】"
        Me.lblKakko2.Top = 0.7595749!
        Me.lblKakko2.Width = 0.1820868!
        '
        'DataKbn
        '
        Me.DataKbn.CanGrow = False
        Me.DataKbn.Height = 0.197!
        Me.DataKbn.Left = 2.885417!
        Me.DataKbn.Name = "DataKbn"
        Me.DataKbn.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.DataKbn.Text = "XXXXXXXX"
        Me.DataKbn.Top = 0.759425!
        Me.DataKbn.Width = 0.6175!
        '
        'lblKessanKbn
        '
        Me.lblKessanKbn.Height = 0.1968504!
        Me.lblKessanKbn.HyperLink = Nothing
        Me.lblKessanKbn.Left = 3.609375!
        Me.lblKessanKbn.Name = "lblKessanKbn"
        Me.lblKessanKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKessanKbn.Text = "決算仕訳"
        Me.lblKessanKbn.Top = 0.7595749!
        Me.lblKessanKbn.Width = 0.5987535!
        '
        'lblKakko4
        '
        Me.lblKakko4.Height = 0.1968504!
        Me.lblKakko4.HyperLink = Nothing
        Me.lblKakko4.Left = 4.927083!
        Me.lblKakko4.Name = "lblKakko4"
        Me.lblKakko4.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko4.Text = "】"
        Me.lblKakko4.Top = 0.7595749!
        Me.lblKakko4.Width = 0.1820868!
        '
        'lblKakko3
        '
        Me.lblKakko3.Height = 0.1968504!
        Me.lblKakko3.HyperLink = Nothing
        Me.lblKakko3.Left = 4.15625!
        Me.lblKakko3.Name = "lblKakko3"
        Me.lblKakko3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko3.Text = "【"
        Me.lblKakko3.Top = 0.7595749!
        Me.lblKakko3.Width = 0.1820868!
        '
        'KessanKbn
        '
        Me.KessanKbn.CanGrow = False
        Me.KessanKbn.Height = 0.197!
        Me.KessanKbn.Left = 4.338542!
        Me.KessanKbn.Name = "KessanKbn"
        Me.KessanKbn.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KessanKbn.Text = "XXXXXXXX"
        Me.KessanKbn.Top = 0.759425!
        Me.KessanKbn.Width = 0.58625!
        '
        'lblGokeiKbn
        '
        Me.lblGokeiKbn.Height = 0.1968504!
        Me.lblGokeiKbn.HyperLink = Nothing
        Me.lblGokeiKbn.Left = 5.078125!
        Me.lblGokeiKbn.Name = "lblGokeiKbn"
        Me.lblGokeiKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblGokeiKbn.Text = "明細/合計区分"
        Me.lblGokeiKbn.Top = 0.7595749!
        Me.lblGokeiKbn.Width = 0.9268785!
        '
        'lblKakko5
        '
        Me.lblKakko5.Height = 0.1968504!
        Me.lblKakko5.HyperLink = Nothing
        Me.lblKakko5.Left = 5.958333!
        Me.lblKakko5.Name = "lblKakko5"
        Me.lblKakko5.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko5.Text = "【"
        Me.lblKakko5.Top = 0.7595749!
        Me.lblKakko5.Width = 0.1820868!
        '
        'lblKakko6
        '
        Me.lblKakko6.Height = 0.1968504!
        Me.lblKakko6.HyperLink = Nothing
        Me.lblKakko6.Left = 6.854167!
        Me.lblKakko6.Name = "lblKakko6"
        Me.lblKakko6.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblKakko6.Text = "】"
        Me.lblKakko6.Top = 0.7595749!
        Me.lblKakko6.Width = 0.1820868!
        '
        'lblName
        '
        Me.lblName.Height = 0.1968504!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 3.661458!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblName.Text = "ファイル名"
        Me.lblName.Top = 1.004142!
        Me.lblName.Width = 0.7133368!
        '
        'lblDataKbn
        '
        Me.lblDataKbn.Height = 0.1968504!
        Me.lblDataKbn.HyperLink = Nothing
        Me.lblDataKbn.Left = 2.052083!
        Me.lblDataKbn.Name = "lblDataKbn"
        Me.lblDataKbn.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" &
    "e"
        Me.lblDataKbn.Text = "データ区分"
        Me.lblDataKbn.Top = 0.7595749!
        Me.lblDataKbn.Width = 0.7133368!
        '
        'GokeiKbn
        '
        Me.GokeiKbn.CanGrow = False
        Me.GokeiKbn.Height = 0.197!
        Me.GokeiKbn.Left = 6.130209!
        Me.GokeiKbn.Name = "GokeiKbn"
        Me.GokeiKbn.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.GokeiKbn.Text = "XXXXXXXXXX"
        Me.GokeiKbn.Top = 0.759425!
        Me.GokeiKbn.Width = 0.7268749!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0.0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 1.209649!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.591!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 1.209649!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.4065!
        Me.Line1.Width = 7.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.0!
        Me.Line1.Y1 = 1.4065!
        Me.Line1.Y2 = 1.4065!
        '
        'ColumnKomoku
        '
        Me.ColumnKomoku.CanGrow = False
        Me.ColumnKomoku.Height = 0.197!
        Me.ColumnKomoku.Left = 0.2164736!
        Me.ColumnKomoku.Name = "ColumnKomoku"
        Me.ColumnKomoku.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.ColumnKomoku.Text = "XXXXXXXXXXXXXXXXXXXX"
        Me.ColumnKomoku.Top = 0.0!
        Me.ColumnKomoku.Width = 1.41!
        '
        'ColumnNumber
        '
        Me.ColumnNumber.CanGrow = False
        Me.ColumnNumber.Height = 0.197!
        Me.ColumnNumber.Left = 0.03!
        Me.ColumnNumber.Name = "ColumnNumber"
        Me.ColumnNumber.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le"
        Me.ColumnNumber.Text = "XX"
        Me.ColumnNumber.Top = 0.0!
        Me.ColumnNumber.Width = 0.17!
        '
        'BumonCode
        '
        Me.BumonCode.CanGrow = False
        Me.BumonCode.Height = 0.1968504!
        Me.BumonCode.Left = 1.710923!
        Me.BumonCode.Name = "BumonCode"
        Me.BumonCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.BumonCode.Text = "XXXX"
        Me.BumonCode.Top = 0.0!
        Me.BumonCode.Width = 0.3149606!
        '
        'DataShubetsu
        '
        Me.DataShubetsu.CanGrow = False
        Me.DataShubetsu.Height = 0.1968504!
        Me.DataShubetsu.Left = 2.196272!
        Me.DataShubetsu.Name = "DataShubetsu"
        Me.DataShubetsu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.DataShubetsu.Text = "XXXXXXXXXXXXXXXXXXXX"
        Me.DataShubetsu.Top = 0.0!
        Me.DataShubetsu.Width = 1.39925!
        '
        'NendoKbn
        '
        Me.NendoKbn.CanGrow = False
        Me.NendoKbn.Height = 0.197!
        Me.NendoKbn.Left = 3.789346!
        Me.NendoKbn.Name = "NendoKbn"
        Me.NendoKbn.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.NendoKbn.Text = "XXXXXX"
        Me.NendoKbn.Top = 0.0!
        Me.NendoKbn.Width = 0.445625!
        '
        'Tsukisu
        '
        Me.Tsukisu.CanGrow = False
        Me.Tsukisu.Height = 0.197!
        Me.Tsukisu.Left = 4.56942!
        Me.Tsukisu.Name = "Tsukisu"
        Me.Tsukisu.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Tsukisu.Text = "XXXXXXXXXXXX"
        Me.Tsukisu.Top = 0.0!
        Me.Tsukisu.Width = 0.856875!
        '
        'ZengetsuKbn
        '
        Me.ZengetsuKbn.CanGrow = False
        Me.ZengetsuKbn.Height = 0.1968504!
        Me.ZengetsuKbn.Left = 5.565432!
        Me.ZengetsuKbn.Name = "ZengetsuKbn"
        Me.ZengetsuKbn.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.ZengetsuKbn.Text = "XXXXXXXXXXXXXXXXXXXX"
        Me.ZengetsuKbn.Top = 0.0!
        Me.ZengetsuKbn.Width = 1.414875!
        '
        'ZaiSpKaikeiDataOutputEdit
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font" &
            "-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKomoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hyodai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KessanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGokeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakko6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GokeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColumnKomoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColumnNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataShubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NendoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZengetsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblBumonCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKomoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblShubetsu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblNenKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTsukisu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblZenKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Hyodai As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FileName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKakko7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private DataKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKessanKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KessanKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblGokeiKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKakko6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblDataKbn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private GokeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private ColumnKomoku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ColumnNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private DataShubetsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private NendoKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsukisu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZengetsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
