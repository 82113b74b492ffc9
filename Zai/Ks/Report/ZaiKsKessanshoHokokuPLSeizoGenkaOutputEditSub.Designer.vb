Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents KomonsakiName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim lblVersion_1_0_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Dim Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Dim Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Dim FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameL3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KingakuR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameL1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameL2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KingakuL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim LineL1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Dim LineR1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Dim KamokuNameL1KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameL1KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim LineL2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Dim LineR2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Dim KamokuNameL2KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameL2KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameL3KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameRKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KamokuNameRKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KingakuLKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KingakuLKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KingakuRKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim KingakuRKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Dim Biko As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.KamokuNameL3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineL1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineR1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuNameL1KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL1KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineL2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineR2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuNameL2KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL2KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL3KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameRKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameRKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuLKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuLKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuRKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuRKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Biko = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.KamokuNameL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL3KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameRKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameRKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuLKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuLKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuRKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuRKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Biko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuNameL3, Me.KamokuNameR, Me.KingakuR, Me.KamokuNameL1, Me.KamokuNameL2, Me.KingakuL, Me.LineL1, Me.LineR1, Me.KamokuNameL1KakkoF, Me.KamokuNameL1KakkoR, Me.LineL2, Me.LineR2, Me.KamokuNameL2KakkoF, Me.KamokuNameL2KakkoR, Me.KamokuNameL3KakkoR, Me.KamokuNameRKakkoR, Me.KamokuNameRKakkoF, Me.KingakuLKakkoF, Me.KingakuLKakkoR, Me.KingakuRKakkoF, Me.KingakuRKakkoR})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'KamokuNameL3
        '
        Me.KamokuNameL3.CanGrow = False
        Me.KamokuNameL3.Height = 0.185!
        Me.KamokuNameL3.Left = 0.718125!
        Me.KamokuNameL3.Name = "KamokuNameL3"
        Me.KamokuNameL3.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; " &
"ddo-char-set: 1"
        Me.KamokuNameL3.Text = "＠２３４５６７８９０１２"
        Me.KamokuNameL3.Top = 0!
        Me.KamokuNameL3.Width = 1.8!
        '
        'KamokuNameR
        '
        Me.KamokuNameR.CanGrow = False
        Me.KamokuNameR.Height = 0.185!
        Me.KamokuNameR.Left = 1.125!
        Me.KamokuNameR.Name = "KamokuNameR"
        Me.KamokuNameR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; " &
"ddo-char-set: 1"
        Me.KamokuNameR.Text = "１２＠２３４５６７８９０"
        Me.KamokuNameR.Top = 0!
        Me.KamokuNameR.Width = 1.8!
        '
        'KingakuR
        '
        Me.KingakuR.CanGrow = False
        Me.KingakuR.Height = 0.185!
        Me.KingakuR.Left = 5.065!
        Me.KingakuR.Name = "KingakuR"
        Me.KingakuR.OutputFormat = resources.GetString("KingakuR.OutputFormat")
        Me.KingakuR.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bot" &
"tom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuR.Text = "△1,234,567,890,123"
        Me.KingakuR.Top = 0!
        Me.KingakuR.Width = 1.5!
        '
        'KamokuNameL1
        '
        Me.KamokuNameL1.CanGrow = False
        Me.KamokuNameL1.Height = 0.185!
        Me.KamokuNameL1.Left = 0.515625!
        Me.KamokuNameL1.Name = "KamokuNameL1"
        Me.KamokuNameL1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; " &
"ddo-char-set: 1"
        Me.KamokuNameL1.Text = "＠２３４５６７８９０１２"
        Me.KamokuNameL1.Top = 0!
        Me.KamokuNameL1.Width = 1.8!
        '
        'KamokuNameL2
        '
        Me.KamokuNameL2.CanGrow = False
        Me.KamokuNameL2.Height = 0.185!
        Me.KamokuNameL2.Left = 0.718125!
        Me.KamokuNameL2.Name = "KamokuNameL2"
        Me.KamokuNameL2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; " &
"ddo-char-set: 1"
        Me.KamokuNameL2.Text = "＠２３４５６７８９０"
        Me.KamokuNameL2.Top = 0!
        Me.KamokuNameL2.Width = 1.52!
        '
        'KingakuL
        '
        Me.KingakuL.CanGrow = False
        Me.KingakuL.Height = 0.185!
        Me.KingakuL.Left = 3.3905!
        Me.KingakuL.Name = "KingakuL"
        Me.KingakuL.OutputFormat = resources.GetString("KingakuL.OutputFormat")
        Me.KingakuL.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bot" &
"tom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuL.Text = "△1,234,567,890,123"
        Me.KingakuL.Top = 0!
        Me.KingakuL.Width = 1.5!
        '
        'LineL1
        '
        Me.LineL1.Height = 0!
        Me.LineL1.Left = 3.4105!
        Me.LineL1.LineWeight = 1!
        Me.LineL1.Name = "LineL1"
        Me.LineL1.Top = 0.171!
        Me.LineL1.Width = 1.47!
        Me.LineL1.X1 = 3.4105!
        Me.LineL1.X2 = 4.8805!
        Me.LineL1.Y1 = 0.171!
        Me.LineL1.Y2 = 0.171!
        '
        'LineR1
        '
        Me.LineR1.Height = 0!
        Me.LineR1.Left = 5.12625!
        Me.LineR1.LineWeight = 1!
        Me.LineR1.Name = "LineR1"
        Me.LineR1.Top = 0.171!
        Me.LineR1.Width = 1.47!
        Me.LineR1.X1 = 5.12625!
        Me.LineR1.X2 = 6.59625!
        Me.LineR1.Y1 = 0.171!
        Me.LineR1.Y2 = 0.171!
        '
        'KamokuNameL1KakkoF
        '
        Me.KamokuNameL1KakkoF.CanGrow = False
        Me.KamokuNameL1KakkoF.Height = 0.185!
        Me.KamokuNameL1KakkoF.Left = 0.3225!
        Me.KamokuNameL1KakkoF.Name = "KamokuNameL1KakkoF"
        Me.KamokuNameL1KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL1KakkoF.Text = "【"
        Me.KamokuNameL1KakkoF.Top = 0!
        Me.KamokuNameL1KakkoF.Width = 0.1715!
        '
        'KamokuNameL1KakkoR
        '
        Me.KamokuNameL1KakkoR.CanGrow = False
        Me.KamokuNameL1KakkoR.Height = 0.185!
        Me.KamokuNameL1KakkoR.Left = 2.312625!
        Me.KamokuNameL1KakkoR.Name = "KamokuNameL1KakkoR"
        Me.KamokuNameL1KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL1KakkoR.Text = "】"
        Me.KamokuNameL1KakkoR.Top = 0!
        Me.KamokuNameL1KakkoR.Width = 0.1715!
        '
        'LineL2
        '
        Me.LineL2.Height = 0!
        Me.LineL2.Left = 3.4105!
        Me.LineL2.LineWeight = 1!
        Me.LineL2.Name = "LineL2"
        Me.LineL2.Top = 0.188!
        Me.LineL2.Width = 1.47!
        Me.LineL2.X1 = 3.4105!
        Me.LineL2.X2 = 4.8805!
        Me.LineL2.Y1 = 0.188!
        Me.LineL2.Y2 = 0.188!
        '
        'LineR2
        '
        Me.LineR2.Height = 0!
        Me.LineR2.Left = 5.12625!
        Me.LineR2.LineWeight = 1!
        Me.LineR2.Name = "LineR2"
        Me.LineR2.Top = 0.188!
        Me.LineR2.Width = 1.47!
        Me.LineR2.X1 = 5.12625!
        Me.LineR2.X2 = 6.59625!
        Me.LineR2.Y1 = 0.188!
        Me.LineR2.Y2 = 0.188!
        '
        'KamokuNameL2KakkoF
        '
        Me.KamokuNameL2KakkoF.CanGrow = False
        Me.KamokuNameL2KakkoF.Height = 0.185!
        Me.KamokuNameL2KakkoF.Left = 0.5411249!
        Me.KamokuNameL2KakkoF.Name = "KamokuNameL2KakkoF"
        Me.KamokuNameL2KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL2KakkoF.Text = "【"
        Me.KamokuNameL2KakkoF.Top = 0!
        Me.KamokuNameL2KakkoF.Width = 0.1715!
        '
        'KamokuNameL2KakkoR
        '
        Me.KamokuNameL2KakkoR.CanGrow = False
        Me.KamokuNameL2KakkoR.Height = 0.185!
        Me.KamokuNameL2KakkoR.Left = 2.234125!
        Me.KamokuNameL2KakkoR.Name = "KamokuNameL2KakkoR"
        Me.KamokuNameL2KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL2KakkoR.Text = "】"
        Me.KamokuNameL2KakkoR.Top = 0!
        Me.KamokuNameL2KakkoR.Width = 0.1715!
        '
        'KamokuNameL3KakkoR
        '
        Me.KamokuNameL3KakkoR.CanGrow = False
        Me.KamokuNameL3KakkoR.Height = 0.185!
        Me.KamokuNameL3KakkoR.Left = 2.516125!
        Me.KamokuNameL3KakkoR.Name = "KamokuNameL3KakkoR"
        Me.KamokuNameL3KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL3KakkoR.Text = "】"
        Me.KamokuNameL3KakkoR.Top = 0!
        Me.KamokuNameL3KakkoR.Width = 0.1715!
        '
        'KamokuNameRKakkoR
        '
        Me.KamokuNameRKakkoR.CanGrow = False
        Me.KamokuNameRKakkoR.Height = 0.185!
        Me.KamokuNameRKakkoR.Left = 2.938!
        Me.KamokuNameRKakkoR.Name = "KamokuNameRKakkoR"
        Me.KamokuNameRKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameRKakkoR.Text = "】"
        Me.KamokuNameRKakkoR.Top = 0!
        Me.KamokuNameRKakkoR.Width = 0.1715!
        '
        'KamokuNameRKakkoF
        '
        Me.KamokuNameRKakkoF.CanGrow = False
        Me.KamokuNameRKakkoF.Height = 0.185!
        Me.KamokuNameRKakkoF.Left = 0.948!
        Me.KamokuNameRKakkoF.Name = "KamokuNameRKakkoF"
        Me.KamokuNameRKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameRKakkoF.Text = "【"
        Me.KamokuNameRKakkoF.Top = 0!
        Me.KamokuNameRKakkoF.Width = 0.1715!
        '
        'KingakuLKakkoF
        '
        Me.KingakuLKakkoF.CanGrow = False
        Me.KingakuLKakkoF.Height = 0.185!
        Me.KingakuLKakkoF.Left = 3.24425!
        Me.KingakuLKakkoF.Name = "KingakuLKakkoF"
        Me.KingakuLKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuLKakkoF.Text = "【"
        Me.KingakuLKakkoF.Top = 0!
        Me.KingakuLKakkoF.Width = 0.1715!
        '
        'KingakuLKakkoR
        '
        Me.KingakuLKakkoR.CanGrow = False
        Me.KingakuLKakkoR.Height = 0.185!
        Me.KingakuLKakkoR.Left = 4.891!
        Me.KingakuLKakkoR.Name = "KingakuLKakkoR"
        Me.KingakuLKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuLKakkoR.Text = "】"
        Me.KingakuLKakkoR.Top = 0!
        Me.KingakuLKakkoR.Width = 0.1715!
        '
        'KingakuRKakkoF
        '
        Me.KingakuRKakkoF.CanGrow = False
        Me.KingakuRKakkoF.Height = 0.185!
        Me.KingakuRKakkoF.Left = 4.947499!
        Me.KingakuRKakkoF.Name = "KingakuRKakkoF"
        Me.KingakuRKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuRKakkoF.Text = "【"
        Me.KingakuRKakkoF.Top = 0!
        Me.KingakuRKakkoF.Width = 0.1715!
        '
        'KingakuRKakkoR
        '
        Me.KingakuRKakkoR.CanGrow = False
        Me.KingakuRKakkoR.Height = 0.185!
        Me.KingakuRKakkoR.Left = 6.609876!
        Me.KingakuRKakkoR.Name = "KingakuRKakkoR"
        Me.KingakuRKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuRKakkoR.Text = "】"
        Me.KingakuRKakkoR.Top = 0!
        Me.KingakuRKakkoR.Width = 0.1715!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Tanni, Me.KomonsakiName, Me.lblVersion_1_0_6, Me.Line16, Me.Line17, Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title, Me.KomonsakiName2})
        Me.ReportHeader.Height = 1.2!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.197!
        Me.Tanni.Left = 5.625501!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tanni.Text = "（単位：千円）"
        Me.Tanni.Top = 0.666!
        Me.Tanni.Width = 1.125!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.322441!
        Me.KomonsakiName.MultiLine = False
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.ShrinkToFit = True
        Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; text-decoration: none; text-justify: auto; v" &
"ertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-font-vertical" &
": none; ddo-shrink-to-fit: true"
        Me.KomonsakiName.Text = "株式会社" & Global.Microsoft.VisualBasic.ChrW(12288) & "サンプルＸ１２３４＠６７"
        Me.KomonsakiName.Top = 0.5759843!
        Me.KomonsakiName.Width = 2.559055!
        '
        'lblVersion_1_0_6
        '
        Me.lblVersion_1_0_6.Height = 0.2!
        Me.lblVersion_1_0_6.HyperLink = Nothing
        Me.lblVersion_1_0_6.Left = 0!
        Me.lblVersion_1_0_6.Name = "lblVersion_1_0_6"
        Me.lblVersion_1_0_6.Style = ""
        Me.lblVersion_1_0_6.Text = "Label1"
        Me.lblVersion_1_0_6.Top = 0!
        Me.lblVersion_1_0_6.Visible = False
        Me.lblVersion_1_0_6.Width = 0.2!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 2.19375!
        Me.Line16.LineWeight = 1!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.296!
        Me.Line16.Width = 3!
        Me.Line16.X1 = 2.19375!
        Me.Line16.X2 = 5.19375!
        Me.Line16.Y1 = 0.296!
        Me.Line16.Y2 = 0.296!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 2.19375!
        Me.Line17.LineWeight = 1!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.319375!
        Me.Line17.Width = 3!
        Me.Line17.X1 = 2.19375!
        Me.Line17.X2 = 5.19375!
        Me.Line17.Y1 = 0.319375!
        Me.Line17.Y2 = 0.319375!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.197!
        Me.FromJigyoNendo.Left = 2.71875!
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
        Me.ToJigyoNendo.Left = 2.71875!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 10.8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.666!
        Me.ToJigyoNendo.Width = 2.0!
        '
        'Title
        '
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 2.251!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title.Text = "製 造 原 価 報 告 書"
        Me.Title.Top = 0!
        Me.Title.Width = 2.9!
        '
        'KomonsakiName2
        '
        Me.KomonsakiName2.CanGrow = False
        Me.KomonsakiName2.Height = 0.1968504!
        Me.KomonsakiName2.Left = 0.0976378!
        Me.KomonsakiName2.MultiLine = False
        Me.KomonsakiName2.Name = "KomonsakiName2"
        Me.KomonsakiName2.ShrinkToFit = True
        Me.KomonsakiName2.Style = "font-size: 10.8pt; text-align: left; text-decoration: none; text-justify: auto; v" &
"ertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-font-vertical" &
": none; ddo-shrink-to-fit: true"
        Me.KomonsakiName2.Text = "株式会社" & Global.Microsoft.VisualBasic.ChrW(12288) & "サンプルＸ１２３４＠６７８"
        Me.KomonsakiName2.Top = 0.5759843!
        Me.KomonsakiName2.Width = 2.775591!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Biko})
        Me.ReportFooter.Height = 0.3756945!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Biko
        '
        Me.Biko.CanGrow = False
        Me.Biko.Height = 0.188!
        Me.Biko.Left = 0.563!
        Me.Biko.Name = "Biko"
        Me.Biko.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Biko.Text = "１２３４５６７８９０１２３４５６７８"
        Me.Biko.Top = 0.188!
        Me.Biko.Width = 2.797!
        '
        'ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " &
                    "bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "He" &
                    "ading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; fon" &
                    "t-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " &
                    "bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Hea" &
                    "ding3", "Normal"))
        CType(Me.KamokuNameL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL3KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameRKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameRKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuLKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuLKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuRKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuRKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Biko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
