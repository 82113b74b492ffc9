' Prints the body of a balance sheet as an ActiveReports section report. It has a header with
' title, client name, date and unit, one detail row per record of C_ZaiKessanshoZandaka grouped by
' HyoKbn, and a footer that embeds a footnote sub-report. ReportStart must run first: it loads the
' result data from OutputInfo.Customize into m_CustomInfo, sets up justification, simulates
' pagination in GetGyoKan to pick a row spacing, fixes the Detail layout with that spacing, and
' only then binds the data source. For each row, FetchData copies the record's columns into the m_
' fields, and GroupHeader1_Format and Detail_Format read those fields to choose a section title,
' the name and bracket boxes that get text, and the rule lines that show. GetGyoKan and
' ReportFooter_Format both test KessanChukiBesshiKbn, so the footer height reserved in the
' simulation matches what actually prints.
Imports GrapeCity.ActiveReports.Document.Section
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>ZaiKsKessanshoHokokuBsOutputEditSubの定義を行うクラス</summary>
''' <remarks></remarks>
Public Class ZaiKsKessanshoHokokuBsOutputEditSub
    Inherits ZaiFwAREditBase

    ''' <summary>
    ''' Declared WithEvents so that Detail_Format can handle its Format event; the controls below it
    ''' are the per-row boxes and lines placed in InitializeComponent and rewritten for every row.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' KamokuNameL1, L2 and L3 are alternative boxes for the left-hand name at different indents
    ''' and widths; Detail_Format clears all three and writes the name into at most one of them.
    ''' </summary>
    Private KamokuNameL1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Boxes ending in KakkoF hold an opening bracket and those ending in KakkoR a closing one;
    ''' their designer text is only sample text, because Detail_Format blanks each of them and fills
    ''' only the ones the row needs.
    ''' </summary>
    Private KamokuNameL1KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameR1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameR2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL2KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' KingakuL, KingakuC and KingakuR are bound in DataInitialize to ZandakaL, ZandakaC and
    ''' ZandakaR, and are formatted by OutputFormat strings loaded from resources.
    ''' </summary>
    Private KingakuR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each column has a pair of rule lines, the first at 0.171 and the second at 0.188 inches
    ''' down, so that showing both draws a double rule under the amount.
    ''' </summary>
    Private LineL1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineR2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuNameL1KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineC1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineR1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuNameL2KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineC2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineL2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuNameL3KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameR1KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameR1KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameR2KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Declared WithEvents so that PageHeader_Format can handle the report header's Format event.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' KomonsakiName2 is the wider, shrink-to-fit alternative to KomonsakiName, used only for long
    ''' client names.
    ''' </summary>
    Private WithEvents KomonsakiName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Genzaibi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' The embedded report is built and attached in ReportFooter_Format, not in the designer, where
    ''' Report is Nothing.
    ''' </summary>
    Private SubReportU As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private lblChui As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Grouped on the HyoKbn column (set in DataInitialize), so a new header prints whenever the
    ''' table type changes between rows.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private Title2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

#Region " 定数定義 "
    ''' <summary>行間隔Lv1の定数</summary>
    ''' <remarks></remarks>
    Private Const GyoKanLv1 As Single = 0.44F
    ''' <summary>行間隔Lv2の定数</summary>
    ''' <remarks></remarks>
    Private Const GyoKanLv2 As Single = 0.29F
    ''' <summary>行間隔Lv3の定数</summary>
    ''' <remarks></remarks>
    Private Const GyoKanLv3 As Single = 0.22F
    ''' <summary>行間隔Lv4の定数</summary>
    ''' <remarks></remarks>
    Private Const GyoKanLv4 As Single = 0.205F
    ''' <summary>均等割付の出力数</summary>
    ''' <remarks></remarks>
    Private Const KintouWaritukeCount As Integer = 1
    ''' <summary>均等割付の文字数</summary>
    ''' <remarks></remarks>
    Private Const KintouWaritukeLength As Integer = 30
    ''' <summary>均等割付のフォントサイズ</summary>
    ''' <remarks></remarks>
    Private Const KintouWaritukeFontSize As Single = 5
    ''' <summary>顧問先名の文字長定数</summary>
    ''' <remarks></remarks>
    Private Const KomonsakimeiByte As Integer = 34
    ''' <summary>科目名の文字長定数20</summary>
    ''' <remarks></remarks>
    Private Const KamokumeiByte20 As Integer = 20
    ''' <summary>科目名の文字長定数21</summary>
    ''' <remarks></remarks>
    Private Const KamokumeiByte21 As Integer = 21
    ''' <summary>科目名の文字長定数23</summary>
    ''' <remarks></remarks>
    Private Const KamokumeiByte23 As Integer = 23
    ''' <summary>カッコ区分の定数1</summary>
    ''' <remarks></remarks>
    Private Const KubunIti As Integer = 1
    ''' <summary>カッコ区分の定数2</summary>
    ''' <remarks></remarks>
    Private Const KubunNi As Integer = 2
    ''' <summary>カッコ区分の定数3</summary>
    ''' <remarks></remarks>
    Private Const KubunSan As Integer = 3
    ''' <summary>カッコ区分</summary>
    ''' <remarks></remarks>
    Private Const KakkoKubunIti As String = "1"
    ''' <summary>カッコ区分</summary>
    ''' <remarks></remarks>
    Private Const KakkoKubunNi As String = "2"
    ''' <summary>カッコ区分</summary>
    ''' <remarks></remarks>
    Private Const KakkoKubunSan As String = "3"
    ''' <summary>科目名の出力位置定数0</summary>
    ''' <remarks></remarks>
    Private Const MeisyouOutputPosZero As Integer = 0
    ''' <summary>科目名の出力位置定数1</summary>
    ''' <remarks></remarks>
    Private Const MeisyouOutputPosIti As Integer = 1
    ''' <summary>科目名の出力位置定数2</summary>
    ''' <remarks></remarks>
    Private Const MeisyouOutputPosNi As Integer = 2
    ''' <summary>科目名の出力位置定数3</summary>
    ''' <remarks></remarks>
    Private Const MeisyouOutputPosSan As Integer = 3
    ''' <summary>括線区分 実線</summary>
    ''' <remarks></remarks>
    Private Const KasenKbnJissen As String = "1"
    ''' <summary>括線区分 太線</summary>
    ''' <remarks></remarks>
    Private Const KasenKbnFutosen As String = "2"
    ''' <summary>配置区分R</summary>
    ''' <remarks></remarks>
    Private Const HaichiKbnR As String = "R"
#End Region

#Region " メンバ変数 "
    ''' <summary>決算書結果データ</summary>
    ''' <remarks></remarks>
    Private m_CustomInfo As ZaiKsKessanshoResultData
    ''' <summary>表区分</summary>
    ''' <remarks></remarks>
    Private m_HyoKbn As Integer
    ''' <summary>名称区分</summary>
    ''' <remarks></remarks>
    Private m_MeishoKakkoKbn As String
    ''' <summary>名称出力位置</summary>
    ''' <remarks></remarks>
    Private m_MeisyouOutputPosition As Integer
    ''' <summary>括線種別L</summary>
    ''' <remarks></remarks>
    Private m_KasenKbnL As String
    ''' <summary>括線種別C</summary>
    ''' <remarks></remarks>
    Private m_KasenKbnC As String
    ''' <summary>括線種別R</summary>
    ''' <remarks></remarks>
    Private m_KasenKbnR As String
    ''' <summary>科目名L</summary>
    ''' <remarks></remarks>
    Private m_KamokuNameL As String
    ''' <summary>科目名R</summary>
    ''' <remarks></remarks>
    Private m_KamokuNameR As String
    ''' <summary>配置区分</summary>
    ''' <remarks></remarks>
    Private m_HaichiKbn As String
#End Region

#Region " コンストラクタ "
    ''' <summary>コンストラクタ</summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        ' Creates every section and control; all event handlers below assume these fields are
        ' already assigned.
        Me.InitializeComponent()
        Me.BoldOutputPermit = False
    End Sub
#End Region

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoHokokuBsOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.KamokuNameL1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL1KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameR1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameR2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL2KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineL1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineR2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuNameL1KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineC1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineR1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuNameL2KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineC2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineL2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuNameL3KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameR1KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameR1KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameR2KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.KomonsakiName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Genzaibi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.SubReportU = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblChui = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Title2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.KamokuNameL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL3KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameR1KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameR1KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameR2KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Genzaibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuNameL1, Me.KamokuNameL1KakkoR, Me.KamokuNameR1, Me.KamokuNameR2, Me.KamokuNameL3, Me.KamokuNameL2KakkoR, Me.KamokuNameL2, Me.KingakuR, Me.KingakuL, Me.LineL1, Me.LineR2, Me.KamokuNameL1KakkoF, Me.KingakuC, Me.LineC1, Me.LineR1, Me.KamokuNameL2KakkoF, Me.LineC2, Me.LineL2, Me.KamokuNameL3KakkoR, Me.KamokuNameR1KakkoF, Me.KamokuNameR1KakkoR, Me.KamokuNameR2KakkoF})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        'KamokuNameL1
        Me.KamokuNameL1.CanGrow = False
        Me.KamokuNameL1.Height = 0.185!
        Me.KamokuNameL1.Left = 0.5625!
        Me.KamokuNameL1.Name = "KamokuNameL1"
        Me.KamokuNameL1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuNameL1.Text = "＠＠３４５６７８９０１２"
        Me.KamokuNameL1.Top = 0!
        Me.KamokuNameL1.Width = 1.8!
        'KamokuNameL1KakkoR
        Me.KamokuNameL1KakkoR.CanGrow = False
        Me.KamokuNameL1KakkoR.Height = 0.185!
        Me.KamokuNameL1KakkoR.Left = 2.363125!
        Me.KamokuNameL1KakkoR.Name = "KamokuNameL1KakkoR"
        Me.KamokuNameL1KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL1KakkoR.Text = "】"
        Me.KamokuNameL1KakkoR.Top = 0!
        Me.KamokuNameL1KakkoR.Width = 0.1715!
        'KamokuNameR1
        Me.KamokuNameR1.CanGrow = False
        Me.KamokuNameR1.Height = 0.185!
        Me.KamokuNameR1.Left = 1.421875!
        Me.KamokuNameR1.Name = "KamokuNameR1"
        Me.KamokuNameR1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuNameR1.Text = "＠＠３４５６７８９０"
        Me.KamokuNameR1.Top = 0!
        Me.KamokuNameR1.Width = 1.52!
        'KamokuNameR2
        Me.KamokuNameR2.CanGrow = False
        Me.KamokuNameR2.Height = 0.185!
        Me.KamokuNameR2.Left = 1.140875!
        Me.KamokuNameR2.Name = "KamokuNameR2"
        Me.KamokuNameR2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuNameR2.Text = "＠＠１２３４５６７８９０"
        Me.KamokuNameR2.Top = 0!
        Me.KamokuNameR2.Width = 1.8!
        'KamokuNameL3
        Me.KamokuNameL3.CanGrow = False
        Me.KamokuNameL3.Height = 0.185!
        Me.KamokuNameL3.Left = 0.766!
        Me.KamokuNameL3.Name = "KamokuNameL3"
        Me.KamokuNameL3.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuNameL3.Text = "＠＠３４５６７８９０１２"
        Me.KamokuNameL3.Top = 0!
        Me.KamokuNameL3.Width = 1.8!
        'KamokuNameL2KakkoR
        Me.KamokuNameL2KakkoR.CanGrow = False
        Me.KamokuNameL2KakkoR.Height = 0.185!
        Me.KamokuNameL2KakkoR.Left = 2.285375!
        Me.KamokuNameL2KakkoR.Name = "KamokuNameL2KakkoR"
        Me.KamokuNameL2KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL2KakkoR.Text = "】"
        Me.KamokuNameL2KakkoR.Top = 0!
        Me.KamokuNameL2KakkoR.Width = 0.1715!
        'KamokuNameL2
        Me.KamokuNameL2.CanGrow = False
        Me.KamokuNameL2.Height = 0.185!
        Me.KamokuNameL2.Left = 0.766!
        Me.KamokuNameL2.Name = "KamokuNameL2"
        Me.KamokuNameL2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuNameL2.Text = "＠＠３４５６７８９０"
        Me.KamokuNameL2.Top = 0!
        Me.KamokuNameL2.Width = 1.52!
        'KingakuR
        Me.KingakuR.CanGrow = False
        Me.KingakuR.Height = 0.185!
        Me.KingakuR.Left = 5.46!
        Me.KingakuR.Name = "KingakuR"
        Me.KingakuR.OutputFormat = resources.GetString("KingakuR.OutputFormat")
        Me.KingakuR.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuR.Text = "△901,234,567,890"
        Me.KingakuR.Top = 0!
        Me.KingakuR.Width = 1.5!
        'KingakuL
        Me.KingakuL.CanGrow = False
        Me.KingakuL.Height = 0.185!
        Me.KingakuL.Left = 2.814!
        Me.KingakuL.Name = "KingakuL"
        Me.KingakuL.OutputFormat = resources.GetString("KingakuL.OutputFormat")
        Me.KingakuL.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuL.Text = "△901,234,567,890"
        Me.KingakuL.Top = 0!
        Me.KingakuL.Width = 1.5!
        'LineL1
        Me.LineL1.Height = 0!
        Me.LineL1.Left = 3.014!
        Me.LineL1.LineWeight = 1.0!
        Me.LineL1.Name = "LineL1"
        Me.LineL1.Top = 0.171!
        Me.LineL1.Width = 1.3!
        Me.LineL1.X1 = 3.014!
        Me.LineL1.X2 = 4.314!
        Me.LineL1.Y1 = 0.171!
        Me.LineL1.Y2 = 0.171!
        'LineR2
        Me.LineR2.Height = 0!
        Me.LineR2.Left = 5.66!
        Me.LineR2.LineWeight = 1.0!
        Me.LineR2.Name = "LineR2"
        Me.LineR2.Top = 0.188!
        Me.LineR2.Width = 1.3!
        Me.LineR2.X1 = 5.66!
        Me.LineR2.X2 = 6.96!
        Me.LineR2.Y1 = 0.188!
        Me.LineR2.Y2 = 0.188!
        'KamokuNameL1KakkoF
        Me.KamokuNameL1KakkoF.CanGrow = False
        Me.KamokuNameL1KakkoF.Height = 0.185!
        Me.KamokuNameL1KakkoF.Left = 0.375!
        Me.KamokuNameL1KakkoF.Name = "KamokuNameL1KakkoF"
        Me.KamokuNameL1KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL1KakkoF.Text = "【"
        Me.KamokuNameL1KakkoF.Top = 0!
        Me.KamokuNameL1KakkoF.Width = 0.1715!
        'KingakuC
        Me.KingakuC.CanGrow = False
        Me.KingakuC.Height = 0.185!
        Me.KingakuC.Left = 4.135999!
        Me.KingakuC.Name = "KingakuC"
        Me.KingakuC.OutputFormat = resources.GetString("KingakuC.OutputFormat")
        Me.KingakuC.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1"
        Me.KingakuC.Text = "△901,234,567,890"
        Me.KingakuC.Top = 0!
        Me.KingakuC.Width = 1.5!
        'LineC1
        Me.LineC1.Height = 0!
        Me.LineC1.Left = 4.336!
        Me.LineC1.LineWeight = 1.0!
        Me.LineC1.Name = "LineC1"
        Me.LineC1.Top = 0.171!
        Me.LineC1.Width = 1.299999!
        Me.LineC1.X1 = 4.336!
        Me.LineC1.X2 = 5.635999!
        Me.LineC1.Y1 = 0.171!
        Me.LineC1.Y2 = 0.171!
        'LineR1
        Me.LineR1.Height = 0!
        Me.LineR1.Left = 5.66!
        Me.LineR1.LineWeight = 1.0!
        Me.LineR1.Name = "LineR1"
        Me.LineR1.Top = 0.171!
        Me.LineR1.Width = 1.3!
        Me.LineR1.X1 = 5.66!
        Me.LineR1.X2 = 6.96!
        Me.LineR1.Y1 = 0.171!
        Me.LineR1.Y2 = 0.171!
        'KamokuNameL2KakkoF
        Me.KamokuNameL2KakkoF.CanGrow = False
        Me.KamokuNameL2KakkoF.Height = 0.185!
        Me.KamokuNameL2KakkoF.Left = 0.5687501!
        Me.KamokuNameL2KakkoF.Name = "KamokuNameL2KakkoF"
        Me.KamokuNameL2KakkoF.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL2KakkoF.Text = "【"
        Me.KamokuNameL2KakkoF.Top = 0!
        Me.KamokuNameL2KakkoF.Width = 0.86!
        'LineC2
        Me.LineC2.Height = 0!
        Me.LineC2.Left = 4.336!
        Me.LineC2.LineWeight = 1.0!
        Me.LineC2.Name = "LineC2"
        Me.LineC2.Top = 0.188!
        Me.LineC2.Width = 1.299999!
        Me.LineC2.X1 = 4.336!
        Me.LineC2.X2 = 5.635999!
        Me.LineC2.Y1 = 0.188!
        Me.LineC2.Y2 = 0.188!
        'LineL2
        Me.LineL2.Height = 0!
        Me.LineL2.Left = 3.014!
        Me.LineL2.LineWeight = 1.0!
        Me.LineL2.Name = "LineL2"
        Me.LineL2.Top = 0.188!
        Me.LineL2.Width = 1.3!
        Me.LineL2.X1 = 3.014!
        Me.LineL2.X2 = 4.314!
        Me.LineL2.Y1 = 0.188!
        Me.LineL2.Y2 = 0.188!
        'KamokuNameL3KakkoR
        Me.KamokuNameL3KakkoR.CanGrow = False
        Me.KamokuNameL3KakkoR.Height = 0.185!
        Me.KamokuNameL3KakkoR.Left = 2.582!
        Me.KamokuNameL3KakkoR.Name = "KamokuNameL3KakkoR"
        Me.KamokuNameL3KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL3KakkoR.Text = "】"
        Me.KamokuNameL3KakkoR.Top = 0!
        Me.KamokuNameL3KakkoR.Width = 0.1715!
        'KamokuNameR1KakkoF
        Me.KamokuNameR1KakkoF.CanGrow = False
        Me.KamokuNameR1KakkoF.Height = 0.185!
        Me.KamokuNameR1KakkoF.Left = 1.249875!
        Me.KamokuNameR1KakkoF.Name = "KamokuNameR1KakkoF"
        Me.KamokuNameR1KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameR1KakkoF.Text = "【"
        Me.KamokuNameR1KakkoF.Top = 0!
        Me.KamokuNameR1KakkoF.Width = 0.1715!
        'KamokuNameR1KakkoR
        Me.KamokuNameR1KakkoR.CanGrow = False
        Me.KamokuNameR1KakkoR.Height = 0.185!
        Me.KamokuNameR1KakkoR.Left = 2.940875!
        Me.KamokuNameR1KakkoR.Name = "KamokuNameR1KakkoR"
        Me.KamokuNameR1KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameR1KakkoR.Text = "】"
        Me.KamokuNameR1KakkoR.Top = 0!
        Me.KamokuNameR1KakkoR.Width = 0.1715!
        'KamokuNameR2KakkoF
        Me.KamokuNameR2KakkoF.CanGrow = False
        Me.KamokuNameR2KakkoF.Height = 0.185!
        Me.KamokuNameR2KakkoF.Left = 0.9688751!
        Me.KamokuNameR2KakkoF.Name = "KamokuNameR2KakkoF"
        Me.KamokuNameR2KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameR2KakkoF.Text = "【"
        Me.KamokuNameR2KakkoF.Top = 0!
        Me.KamokuNameR2KakkoF.Width = 0.1715!
        'ReportHeader
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName2, Me.Tanni, Me.KomonsakiName, Me.lblVersion_1_0_10, Me.Line16, Me.Line17, Me.Title, Me.Genzaibi})
        Me.ReportHeader.Height = 0.6875!
        Me.ReportHeader.Name = "ReportHeader"
        'KomonsakiName2
        Me.KomonsakiName2.CanGrow = False
        Me.KomonsakiName2.Height = 0.1968504!
        Me.KomonsakiName2.Left = 0.09448819!
        Me.KomonsakiName2.MultiLine = False
        Me.KomonsakiName2.Name = "KomonsakiName2"
        Me.KomonsakiName2.ShrinkToFit = True
        Me.KomonsakiName2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true"
        Me.KomonsakiName2.Text = "株式会社　サンプルＸ１２３４＠６７８"
        Me.KomonsakiName2.Top = 0.5!
        Me.KomonsakiName2.Width = 2.775591!
        'Tanni
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.1968504!
        Me.Tanni.Left = 5.75!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1"
        Me.Tanni.Text = "（単位：千円）"
        Me.Tanni.Top = 0.5!
        Me.Tanni.Width = 1.125!
        'KomonsakiName
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.225!
        Me.KomonsakiName.MultiLine = False
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: none"
        Me.KomonsakiName.Text = "株式会社　サンプルＸ１２３４＠６＠"
        Me.KomonsakiName.Top = 0.5!
        Me.KomonsakiName.Width = 2.559055!
        'lblVersion_1_0_10
        Me.lblVersion_1_0_10.Height = 0.2!
        Me.lblVersion_1_0_10.HyperLink = Nothing
        Me.lblVersion_1_0_10.Left = 0!
        Me.lblVersion_1_0_10.Name = "lblVersion_1_0_10"
        Me.lblVersion_1_0_10.Style = ""
        Me.lblVersion_1_0_10.Text = "Label1"
        Me.lblVersion_1_0_10.Top = 0!
        Me.lblVersion_1_0_10.Visible = False
        Me.lblVersion_1_0_10.Width = 0.2!
        'Line16
        Me.Line16.Height = 0!
        Me.Line16.Left = 2.1875!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.296!
        Me.Line16.Width = 3.0!
        Me.Line16.X1 = 2.1875!
        Me.Line16.X2 = 5.1875!
        Me.Line16.Y1 = 0.296!
        Me.Line16.Y2 = 0.296!
        'Line17
        Me.Line17.Height = 0!
        Me.Line17.Left = 2.1875!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.319375!
        Me.Line17.Width = 3.0!
        Me.Line17.X1 = 2.1875!
        Me.Line17.X2 = 5.1875!
        Me.Line17.Y1 = 0.319375!
        Me.Line17.Y2 = 0.319375!
        'Title
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 2.25!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title.Text = "貸　借　対　照　表"
        Me.Title.Top = 0!
        Me.Title.Width = 2.9!
        'Genzaibi
        Me.Genzaibi.CanGrow = False
        Me.Genzaibi.Height = 0.197!
        Me.Genzaibi.Left = 2.699606!
        Me.Genzaibi.Name = "Genzaibi"
        Me.Genzaibi.Style = "font-size: 10.8pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 1"
        Me.Genzaibi.Text = "平成20年12月31日現在"
        Me.Genzaibi.Top = 0.5000001!
        Me.Genzaibi.Width = 2.0!
        'ReportFooter
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReportU, Me.lblChui})
        Me.ReportFooter.Height = 0.4!
        Me.ReportFooter.Name = "ReportFooter"
        'SubReportU
        Me.SubReportU.CloseBorder = False
        Me.SubReportU.Height = 0.188!
        Me.SubReportU.Left = 0.29!
        Me.SubReportU.Name = "SubReportU"
        Me.SubReportU.Report = Nothing
        Me.SubReportU.ReportName = "ZaiKsKessanshoKanjoBSOutputEditSub3"
        Me.SubReportU.Top = 0.1875!
        Me.SubReportU.Width = 6.9!
        'lblChui
        Me.lblChui.Height = 0.188!
        Me.lblChui.HyperLink = Nothing
        Me.lblChui.Left = 0.1965!
        Me.lblChui.Name = "lblChui"
        Me.lblChui.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
        Me.lblChui.Text = "(注)"
        Me.lblChui.Top = 0.1875!
        Me.lblChui.Width = 3.813!
        'GroupHeader1
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title2, Me.Line3})
        Me.GroupHeader1.Height = 0.6493056!
        Me.GroupHeader1.Name = "GroupHeader1"
        'Title2
        Me.Title2.Height = 0.197!
        Me.Title2.Left = 2.922!
        Me.Title2.Name = "Title2"
        Me.Title2.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.Title2.Text = "資　 産　 の　 部"
        Me.Title2.Top = 0.188!
        Me.Title2.Width = 1.625!
        'Line3
        Me.Line3.Height = 0!
        Me.Line3.Left = 2.90625!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.375!
        Me.Line3.Width = 1.65!
        Me.Line3.X1 = 2.90625!
        Me.Line3.X2 = 4.55625!
        Me.Line3.Y1 = 0.375!
        Me.Line3.Y2 = 0.375!
        'GroupFooter1
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        'ZaiKsKessanshoHokokuBsOutputEditSub
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KamokuNameL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL3KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameR1KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameR1KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameR2KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Genzaibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>レポート開始時</summary>
    ''' <remarks></remarks>
    Private Sub ZaiKsKessanshoHokokuBsOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Try
            ' DirectCast throws InvalidCastException if Customize holds another type, and the
            ' Throw in the Catch passes that on unchanged to the caller.
            m_CustomInfo = DirectCast(OutputInfo.Customize, ZaiKsKessanshoResultData)

            'フィールド名を設定し、均等割付の初期化
            JustifyFieldCount = KintouWaritukeCount
            JustifyLength = KintouWaritukeLength
            ' Justification must be initialised for both sections before their Format events run,
            ' because JustifyFull is called from them.
            JustifyFieldInit(ReportHeader)
            JustifyFieldInit(Detail)

            '詳細の行間隔・高さをあらかじめ設定
            Dim lngGyoKanLv As Single
            ' The spacing is worked out from the row count before DataSource is set. The Detail
            ' height has to be fixed before any row is formatted.
            Dim intZandakaCnt As Integer = m_CustomInfo.TaishakuDs.C_ZaiKessanshoZandaka.Count

            '表ごとの行間隔変更有無も考慮して行間隔を設定する
            lngGyoKanLv = GetGyoKan(intZandakaCnt)

            '詳細セクションの行間隔設定
            SetSectionHeightAndArrangement(Detail, lngGyoKanLv)

            'データソースを設定する
            DataSource = m_CustomInfo.TaishakuDs.C_ZaiKessanshoZandaka
        Catch exp As Exception
            ' Rethrowing with a bare Throw keeps the original stack trace; none of the Try blocks
            ' in this class add handling of their own.
            Throw
        End Try
    End Sub

    ''' <summary>初期処理時</summary>
    ''' <remarks></remarks>
    Private Sub ZaiKsKessanshoHokokuBsOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        Try
            ' The columns are bound by name at run time, so these strings must match the column
            ' names of the table set as DataSource in ReportStart.
            Me.KingakuL.DataField = "ZandakaL"
            Me.KingakuC.DataField = "ZandakaC"
            Me.KingakuR.DataField = "ZandakaR"
            '表区分でグループ化する
            Me.GroupHeader1.DataField = "HyoKbn"
        Catch exp As Exception
            Throw
        End Try
    End Sub

    ''' <summary>データフェッチ時</summary>
    ''' <remarks></remarks>
    Private Sub ZaiKsKessanshoHokokuBsOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        '各変数にレコード値を設定
        m_HyoKbn = NullReplace.NInt(Me.Fields("HyoKbn").Value)
        ' Values are copied to member fields because the Format handlers read these fields rather
        ' than Fields; each row's values replace the previous row's.
        m_KamokuNameL = NullReplace.NStr(Me.Fields("NameL").Value)
        m_KamokuNameR = NullReplace.NStr(Me.Fields("NameR").Value)
        m_MeishoKakkoKbn = NullReplace.NStr(Me.Fields("NameKakkoKbn").Value)
        m_KasenKbnL = NullReplace.NStr(Me.Fields("KasenKbnL").Value)
        m_KasenKbnC = NullReplace.NStr(Me.Fields("KasenKbnC").Value)
        m_KasenKbnR = NullReplace.NStr(Me.Fields("KasenKbnR").Value)
        m_HaichiKbn = NullReplace.NStr(Me.Fields("HaichiKbn").Value)
        ' NameOutPutPos drives both the byte limit and the indent that Detail_Format uses for the
        ' left-hand name.
        m_MeisyouOutputPosition = NullReplace.NInt(Me.Fields("NameOutPutPos").Value)
    End Sub

    ''' <summary>ヘッダー時</summary>
    ''' <remarks></remarks>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ReportHeader.Format
        ' Runs once, after ReportStart, so m_CustomInfo is already set; the first row of
        ' M_ZaiKessansho is read, so that table must not be empty.
        Try
            '基底のレポートヘッダーフォーマット呼び出し
            MyBase.ReportHeaderFormat(sender, e)

            'タイトル出力制御
            Title.Value = "貸借対照表"

            'タイトルの均等割付を行う
            JustifyFull(Title, False, KintouWaritukeFontSize, 0, 0)

            '顧問先名のバイト数により出力先を切り替え、もう一方は空にする
            If GetByte(m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName) > KomonsakimeiByte Then
                ' The limit is 34 Shift_JIS bytes; for example, 17 full-width characters make 34
                ' bytes and stay in KomonsakiName, while 18 make 36 and go to the shrink-to-fit
                ' KomonsakiName2. The unused box is blanked so that its sample text does not
                ' print.
                KomonsakiName.Value = ""
                KomonsakiName2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            Else
                KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                KomonsakiName2.Value = ""
            End If
            '現在を表示する
            Genzaibi.Value = ChangeGannen(m_CustomInfo.ToNendo & "現在")
            ' The unit text comes from m_CustomInfo.Tanni and is wrapped in full-width
            ' parentheses.
            Dim wkstr As String = "（単位：" & m_CustomInfo.Tanni & "）"
            Tanni.Value = wkstr
        Catch exp As Exception
            Throw
        End Try
    End Sub

    ''' <summary>表区分変更時</summary>
    ''' <remarks></remarks>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader1.Format
        ' m_HyoKbn has already been set by FetchData from the first row of the new group, which is
        ' the same HyoKbn value the group is keyed on.
        Try
            ' Any HyoKbn other than 1, 2 or 3 leaves Title2 with its current text.
            If m_HyoKbn = 1 Then
                Title2.Value = "資　産　の　部"
            ElseIf m_HyoKbn = 2 Then
                Title2.Value = "負　債　の　部"
            ElseIf m_HyoKbn = 3 Then
                Title2.Value = "純　資　産　の　部"
            End If
        Catch exp As Exception
            Throw
        End Try
    End Sub

    ''' <summary>明細時</summary>
    ''' <remarks></remarks>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' Every box is blanked before filling, because the controls keep the previous row's text
        ' and the designer sample text.
        Try
            '基底クラスの詳細フォーマットの呼び出し
            MyBase.DetailFormat(sender, e)

            'それぞれの科目名を空とする
            KamokuNameL1.Text = ""
            KamokuNameL2.Text = ""
            KamokuNameL3.Text = ""
            'それぞれのカッコに空を設定
            KamokuNameL1KakkoF.Text = ""
            KamokuNameL1KakkoR.Text = ""
            KamokuNameL2KakkoF.Text = ""
            KamokuNameL2KakkoR.Text = ""
            KamokuNameL3KakkoR.Text = ""
            KamokuNameR1.Text = ""
            KamokuNameR2.Text = ""
            KamokuNameR1KakkoF.Text = ""
            KamokuNameR1KakkoR.Text = ""
            KamokuNameR2KakkoF.Text = ""

            '科目名Lを出力する。その際、科目名出力位置とバイト数から出力先を判断する
            If m_MeisyouOutputPosition = MeisyouOutputPosZero Then
                ' Position 0 uses the outermost box L1, whose brackets sit in L1KakkoF and
                ' L1KakkoR.
                KamokuNameL1.Text = m_KamokuNameL
            ElseIf GetByte(m_KamokuNameL) < KamokumeiByte23 - (m_MeisyouOutputPosition * 2) Then
                ' The byte limit shrinks by 2 per position step. At position 1 the limit is 21, so
                ' a 20-byte name (10 full-width characters) goes to the narrower L2 and a 21-byte
                ' name to the wider L3; at position 3 the limit is 17. For any non-zero position
                ' exactly one of these two branches applies.
                KamokuNameL2.Text = m_KamokuNameL
            ElseIf GetByte(m_KamokuNameL) >= KamokumeiByte23 - (m_MeisyouOutputPosition * 2) Then
                KamokuNameL3.Text = m_KamokuNameL
            End If

            '配置区分が"R"以外の時は、科目名Lの各カッコに値を設定する
            '科目名出力位置で出力するControlが異なる
            If m_HaichiKbn.Equals(HaichiKbnR) = False And _
               m_MeisyouOutputPosition = MeisyouOutputPosZero Then
                KamokuNameL1KakkoF.Text = GetMeishoKakkoF(m_MeishoKakkoKbn)
                KamokuNameL1KakkoR.Text = GetMeishoKakkoR(m_MeishoKakkoKbn)
            ElseIf m_HaichiKbn.Equals(HaichiKbnR) = False And _
                   m_MeisyouOutputPosition <> MeisyouOutputPosZero Then
                ' For a non-zero position, the opening bracket always goes in L2KakkoF, whether
                ' the name is in L2 or L3; it is justified with the same indent below.
                KamokuNameL2KakkoF.Text = GetMeishoKakkoF(m_MeishoKakkoKbn)
                ' The closing bracket follows the same byte test as the name, so it lands after
                ' whichever box the name was written to.
                If GetByte(m_KamokuNameL) < KamokumeiByte23 - (m_MeisyouOutputPosition * 2) Then
                    KamokuNameL2KakkoR.Text = GetMeishoKakkoR(m_MeishoKakkoKbn)
                ElseIf GetByte(m_KamokuNameL) >= KamokumeiByte23 - (m_MeisyouOutputPosition * 2) Then
                    KamokuNameL3KakkoR.Text = GetMeishoKakkoR(m_MeishoKakkoKbn)
                End If
            End If

            '科目名Rのバイト数で出力するControlを判断する
            If GetByte(m_KamokuNameR) < KamokumeiByte21 Then
                ' The two tests are complementary. A name of up to 20 bytes goes to R1 (width
                ' 1.52), and 21 bytes or more goes to the wider R2 (width 1.8).
                KamokuNameR1.Text = m_KamokuNameR
            ElseIf GetByte(m_KamokuNameR) > KamokumeiByte20 Then
                KamokuNameR2.Text = m_KamokuNameR
            End If

            '配置区分が"R"の時は、科目名Rのカッコを設定する
            If m_HaichiKbn.Equals(HaichiKbnR) Then
                If GetByte(m_KamokuNameR) < KamokumeiByte21 Then
                    ' The opening bracket follows the same 20/21-byte split, so it sits just
                    ' before whichever right-hand box holds the name.
                    KamokuNameR1KakkoF.Text = GetMeishoKakkoF(m_MeishoKakkoKbn)
                ElseIf GetByte(m_KamokuNameR) > KamokumeiByte20 Then
                    KamokuNameR2KakkoF.Text = GetMeishoKakkoF(m_MeishoKakkoKbn)
                End If
                ' The closing bracket for the right-hand name is always placed in
                ' KamokuNameR1KakkoR, whichever box holds the name.
                KamokuNameR1KakkoR.Text = GetMeishoKakkoR(m_MeishoKakkoKbn)
            End If

            '左の括線（LineL1・LineL2）
            If m_KasenKbnL.Equals(KasenKbnJissen) OrElse m_KasenKbnL.Equals(KasenKbnFutosen) Then
                ' Code "1" shows only the upper line and code "2" shows both lines as a double
                ' rule; any other value, including an empty one, hides both. The centre and right
                ' pairs below follow the same rule.
                LineL1.Visible = True
            Else
                LineL1.Visible = False
            End If
            ' Visibility is set on both branches every row, because a line shown for one row would
            ' otherwise stay visible for the following rows.
            If m_KasenKbnL.Equals(KasenKbnFutosen) Then
                LineL2.Visible = True
            Else
                LineL2.Visible = False
            End If

            '中央の括線（LineC1・LineC2）
            If m_KasenKbnC.Equals(KasenKbnJissen) OrElse m_KasenKbnC.Equals(KasenKbnFutosen) Then
                LineC1.Visible = True
            Else
                LineC1.Visible = False
            End If
            If m_KasenKbnC.Equals(KasenKbnFutosen) Then
                LineC2.Visible = True
            Else
                LineC2.Visible = False
            End If

            '右の括線（LineR1・LineR2）
            If m_KasenKbnR.Equals(KasenKbnJissen) OrElse m_KasenKbnR.Equals(KasenKbnFutosen) Then
                LineR1.Visible = True
            Else
                LineR1.Visible = False
            End If
            If m_KasenKbnR.Equals(KasenKbnFutosen) Then
                LineR2.Visible = True
            Else
                LineR2.Visible = False
            End If

            ' Indent for the second and third name boxes, growing by 0.2 per position step. For
            ' example, position 1 gives 0 and position 3 gives ((3 - 1) / 10) × 2 = 0.4. The "/"
            ' operator divides in floating point, so no fraction is lost.
            Dim diffIndent As Single = ((m_MeisyouOutputPosition - 1) / 10) * 2

            '科目名Lを均等割付する
            JustifyFull(KamokuNameL1, True, KintouWaritukeFontSize, 0, 0)
            '科目名L2を均等割付する
            JustifyFull(KamokuNameL2, True, KintouWaritukeFontSize, diffIndent, 0)
            '科目名L3を均等割付する
            JustifyFull(KamokuNameL3, True, KintouWaritukeFontSize, diffIndent, 0)
            '科目名R1を均等割付する
            JustifyFull(KamokuNameR1, False, KintouWaritukeFontSize, 0, 0)
            '科目名R2を均等割付する
            JustifyFull(KamokuNameR2, True, KintouWaritukeFontSize, 0, 0)

            '科目名L2KakkoFを均等割付する
            JustifyFull(KamokuNameL2KakkoF, False, KintouWaritukeFontSize, diffIndent, 0)

        Catch exp As Exception
            Throw
        End Try
    End Sub

    ''' <summary>フッター時</summary>
    ''' <remarks></remarks>
    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ReportFooter.Format
        ' Runs once at the end of the report; it reads the first row of M_ZaiOutputStyle, so that
        ' table must hold at least one row.
        Try
            ' When KessanChukiBesshiKbn is set, the footnotes are not printed in this report and
            ' the footer is hidden. GetGyoKan reserves no footer height in that case either.
            If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then
                ' With no footnote records, the "(注)" label is hidden, but the footer and the
                ' empty sub-report are still attached.
                If m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Count = 0 Then
                    lblChui.Visible = False
                Else
                    lblChui.Visible = True

                    '当期金額が0以外のデータがあれば左寄せ、なければ中央寄せ
                    If m_CustomInfo.ZaiKessanshoKyakuchuDs. _
                            C_ZaiKessanshoKyakuchu.Select("KyakuchuKanjoToukiKingaku <> 0").Length > 0 Then

                        ' DataTable.Select with the filter "KyakuchuKanjoToukiKingaku <> 0"
                        ' returns the matching rows, so one non-zero current-period amount is
                        ' enough to left-align the label.
                        lblChui.Alignment = TextAlignment.Left
                    Else
                        lblChui.Alignment = TextAlignment.Center
                    End If

                End If

                'サブレポートセット
                Dim subRepSheet3 As New ZaiKsKessanshoKanjoBSOutputEditSub3

                'フッターを表示する
                ReportFooter.Visible = True

                'コンテキスト情報をセットする
                subRepSheet3.UserContext = Me.UserContext
                'データ設定
                subRepSheet3.DataSource = m_CustomInfo.ZaiKessanshoKyakuchuDs. _
                              C_ZaiKessanshoKyakuchu

                'カスタムデータの受け渡し
                subRepSheet3.OutputInfo.Customize = m_CustomInfo

                'スクリプトを無効にする
                subRepSheet3.Script = ""

                'サブレポートにサブシート3を設定する
                Me.SubReportU.Report = subRepSheet3

            Else
                ' Hiding the footer also skips creating the sub-report, which matches GetGyoKan
                ' setting reportHB to 0 for this case.
                ReportFooter.Visible = False 'フッターを出力しない
            End If
        Catch exp As Exception
            Throw
        End Try
    End Sub

#Region " 行間隔を求める "
    ''' <summary>文字列のバイト数を取得する</summary>
    ''' <param name="stTarget">対象の文字列</param>
    ''' <returns>バイト数</returns>
    ''' <remarks></remarks>
    Private Function GetByte(ByVal stTarget As String) As Integer
        ' Nothing counts as 0 bytes. In Shift_JIS, full-width characters count 2 bytes and
        ' half-width characters count 1, which the byte limits above rely on.
        If stTarget Is Nothing Then
            ' An empty string also gives 0, because GetByteCount returns 0 for it.
            Return 0
        Else
            'バイト数を返す
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
        End If
    End Function

    ''' <summary>行間隔の算出</summary>
    ''' <returns>行間隔</returns>
    ''' <remarks>貸借対照表を計算する</remarks>
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single
        '空白部分の計算のための変数
        Dim reportH As Single 'ヘッダーの高さ用変数
        ' GetGyoKan simulates page filling: it adds heights for the report header, a group header
        ' at each HyoKbn change, one row per record and the footer, starts a new page whenever the
        ' next block would overflow reportHF, and then picks the spacing from the page count and
        ' the last total.
        Dim reportHF As Single '出力中の実頁の高さ
        Dim subReportHF As Single '表区分変更部分の高さ用変数
        Dim reportHB As Single 'フッター部分の高さ用変数
        Dim gyoKan As Single '行間隔
        Dim page As Integer 'ページ数をカウント
        Dim i As Integer 'ループ変数

        ' Holds the height used on the current simulated page; on overflow it is reset to the
        ' block that did not fit.
        Dim total As Single = 0.0 '行間隔による演算結果
        Dim paparhight As Single '用紙の高さ
        ' Holds the previous row's HyoKbn, so a change of table type can be detected.
        Dim overDataKensu As Integer = 0
        Dim pageNumber As Integer

        ' This instance is created only to read the main report's page settings and its page
        ' header and footer heights. The page space is then simulated with those values.
        Dim prepage As New ZaiKsKessanshoOutputEdit
        'ページ高さ
        paparhight = prepage.PageSettings.PaperWidth
        '頁の高さ
        reportHF = paparhight - prepage.Sections("PageHeader").Height - prepage.Sections("PageFooter").Height - prepage.PageSettings.Margins.Top - prepage.PageSettings.Margins.Bottom

        'デフォルトの行間隔
        gyoKan = Detail.Height + 0.0001F

        'ヘッダ・フッタの初期値
        reportH = ReportHeader.Height
        ' The group header height is counted once per change of HyoKbn, not once per row.
        subReportHF = GroupHeader1.Height
        reportHB = ReportFooter.Height
        Dim objWrite As ZaiKsKessanshoKanjoBSOutputEditSub3
        ' The same flag is tested in ReportFooter_Format; if the two tests drifted apart, the
        ' reserved footer height would not match what prints.
        If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then
            Dim ListCnt As Integer
            objWrite = New ZaiKsKessanshoKanjoBSOutputEditSub3
            ListCnt = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Count
            ' The footnote footer is sized as one row more than the number of footnote records.
            ' For example, 3 footnotes give 4 × (sub-report row height + 0.0001). This must stay
            ' in step with ReportFooter_Format, which hides the footer when KessanChukiBesshiKbn
            ' is set; that case counts 0 here.
            reportHB = (objWrite.SubReport3DetailHeight + 0.0001F) * (ListCnt + 1)
        Else
            reportHB = 0
        End If

        'カウンタの初期化
        page = 1
        ' The first page starts already holding the report header.
        total = reportH
        ' Starting from 0 relies on HyoKbn values never being 0; otherwise the first row would not
        ' count a group header.
        overDataKensu = 0

        ' Rows are read by index i - 1, so dataKensu must not exceed the row count of
        ' C_ZaiKessanshoZandaka.
        For i = 1 To dataKensu

            ' overDataKensu holds the previous row's HyoKbn and starts at 0. So the first row
            ' always adds a group-header height, as does every later change of table type. The
            ' header is counted before the row itself, matching the order in which the sections
            ' print.
            If m_CustomInfo.TaishakuDs.C_ZaiKessanshoZandaka((i - 1)).HyoKbn <> overDataKensu Then

                ' Updated before the height checks, so each group header is counted only once even
                ' when it starts a new page.
                overDataKensu = m_CustomInfo.TaishakuDs.C_ZaiKessanshoZandaka((i - 1)).HyoKbn
                '表区分が変わる場合

                '高さの合計をチェック
                If reportHF < total + subReportHF Then
                    'ページ数+1
                    page = page + 1
                    ' On overflow, the new page starts with only the section that did not fit.
                    ' Earlier pages' height is not carried over.
                    total = 0
                    total = total + subReportHF
                Else
                    'ページの高さを加算
                    total = total + subReportHF
                End If

            End If

            '高さの合計をチェック
            If reportHF < total + gyoKan Then
                'ページ数+1
                page = page + 1
                ' The row that did not fit opens the new page, so the new total is one row height.
                total = 0
                total = total + gyoKan

            Else
                'ページの高さを加算
                total = total + gyoKan
            End If

        Next

        '高さの合計をチェック
        If reportHF < total + reportHB Then
            'ページ数+1
            page = page + 1
            ' The footer is added after all rows, so it can push the count onto a new page by
            ' itself.
            total = 0
            ' A footer taller than reportHF still counts as only one extra page here.
            total = total + reportHB

        Else
            'ページの高さを加算
            total = total + reportHB
        End If

        ' page is at least 1, because it starts at 1 and only ever increases.
        pageNumber = page

        'レポート１頁当りの行間隔を再設定する
        If Not pageNumber = 1 Then
            ' A report of more than one page keeps the default spacing. The exception is a last
            ' page holding no more than two rows' worth of height, which gets the slightly tighter
            ' GyoKanLv4.
            If total <= gyoKan * 2 Then
                ' gyoKan is the designer Detail height 0.21875 plus 0.0001, which is 0.21885,
                ' because GetGyoKan runs before SetSectionHeightAndArrangement. A last-page total
                ' of up to 0.4377 therefore selects 0.205.
                Return GyoKanLv4
            Else
                Return gyoKan
            End If
        Else
            ' A one-page report spreads its rows out. The measure is the height used below the
            ' report header as a share of the page height left after that header. Up to 45% gives
            ' GyoKanLv1 (0.44), up to 70% gives GyoKanLv2 (0.29), and anything more keeps the
            ' default spacing. For example, with 6.0 available and 2.5 used (about 42%), the
            ' spacing is 0.44.
            If total - reportH <= (reportHF - reportH) * 0.45 Then
                ' Both percentage tests measure the used height from the report header down, so
                ' the header's own height affects neither side of the test.
                Return GyoKanLv1
            ElseIf total - reportH <= (reportHF - reportH) * 0.7 Then
                Return GyoKanLv2
            Else
                Return gyoKan
            End If
        End If
    End Function

#End Region

#Region " 元号書き換え用 "
    ''' <summary>元号の1年表記を元年に書き換える</summary>
    ''' <param name="text">書き換える文字列</param>
    ''' <returns>書き換えた文字列を返す</returns>
    ''' <remarks></remarks>
    Private Function ChangeGannen(ByVal text As String) As String
        ' Only a half-width space before "1年" matches. For example, "X 1年3月31日現在" becomes
        ' "X元年3月31日現在", while " 11年" and "10年" are left as they are.
        text = text.Replace(" 1年", "元年")
        Return text
    End Function
#End Region

#Region " かっこの取得 "
    ''' <summary>
    ''' Returns the opening bracket for a bracket code; meishoKakkoKbn must not be Nothing, because
    ''' Equals is called on it.
    ''' </summary>
    Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String
        ' Starting from an empty string gives the no-bracket result for any other code.
        Dim meishoKakkoF As String = ""
        ' Any code other than "1", "2" or "3" gives an empty bracket, so the name prints without
        ' one.
        If meishoKakkoKbn.Equals(KakkoKubunIti) Then
            meishoKakkoF = "【"
        ElseIf meishoKakkoKbn.Equals(KakkoKubunNi) Then
            meishoKakkoF = "〔"
        ElseIf meishoKakkoKbn.Equals(KakkoKubunSan) Then
            meishoKakkoF = "（"
        End If
        Return meishoKakkoF
    End Function

    ''' <summary>
    ''' Must use the same codes as GetMeishoKakkoF so the opening and closing brackets always pair.
    ''' </summary>
    Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String
        ' The same empty default as GetMeishoKakkoF keeps an unknown code bracket-free on both
        ' sides.
        Dim meishoKakkoR As String = ""
        If meishoKakkoKbn.Equals(KakkoKubunIti) Then
            meishoKakkoR = "】"
        ElseIf meishoKakkoKbn.Equals(KakkoKubunNi) Then
            meishoKakkoR = "〕"
        ElseIf meishoKakkoKbn.Equals(KakkoKubunSan) Then
            meishoKakkoR = "）"
        End If
        Return meishoKakkoR
    End Function
#End Region

End Class
