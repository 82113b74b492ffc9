Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Public Class ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'Section(Report Header) definition
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader

    'Section(Group Header) definition
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    'Section(Group Header) definition
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    'Section(Detail) definition
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    'Section(Group Footer) definition
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    'Section(Group Footer) definition
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    'Section(Report Footer) definition
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter

    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lineRHeaderV1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineRHeaderV3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineRHeaderOver As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineRHeaderUnder_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineRHeaderV2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Tani As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineItemNameLeft As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemNameKinto As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineUnderCenter_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineUnderLeft_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineUnderRight_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineDV1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineDV4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineDV3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineDV2 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private m_CustomInfo As ZaiKsKessanshoResultData
    Private KasenKbnL As String
    Private KasenKbnC As String
    Private KasenKbnR As String
    Private KomokuID As Integer
    Private ItemName As String
    Private Kingaku As Decimal

    Private gyoKanLv As Single
    'ページヘッダーの高さ(固定)
    Const MainReportPageHeaderHeight As Single = 0.197F
    'ページフッターの高さ(固定)
    Const MainReportPageFooterHeight As Single = 0.197F

    '行間レベル（広）
    Const GyoKanLv1 As Single = 0.44F
    '行間レベル２
    Const GyoKanLv2 As Single = 0.29F
    '行間レベル（標準）
    Const GyoKanLv3 As Single = 0.219F
    '行間レベル（狭）
    Const GyoKanLv4 As Single = 0.21F

    '均等割り付け時のフォントサイズ
    Const KintouWaritukeFontSize As Single = 5

#Region " Web Form Designer generated code "

    'Required by the ActiveReports Designer
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lineRHeaderV1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineRHeaderV3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineRHeaderOver = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineRHeaderUnder_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineRHeaderV2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Tani = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineItemNameLeft = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemNameKinto = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineUnderCenter_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineUnderLeft_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineUnderRight_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineDV1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineDV4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineDV3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineDV2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemNameLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemNameKinto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.LineItemNameLeft, Me.LineItemName, Me.LineItemNameKinto, Me.Kingaku2, Me.Kingaku1, Me.LineUnderCenter_u, Me.LineUnderLeft_u, Me.LineUnderRight_u, Me.lineDV1, Me.lineDV4, Me.lineDV3, Me.lineDV2})
        Me.Detail.Height = 0.21875!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title, Me.lblVersion_1_0_10, Me.KomonsakiName, Me.Line4, Me.Line1})
        Me.ReportHeader.Height = 0.75!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblKingaku, Me.lblKamoku, Me.lineRHeaderV1, Me.lineRHeaderV3, Me.lineRHeaderOver, Me.lineRHeaderUnder_u, Me.lineRHeaderV2})
        Me.GroupHeader1.Height = 0.21875!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Tani, Me.Line, Me.Line2, Me.Line3, Me.Line5})
        Me.GroupHeader2.Height = 0.21875!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.197!
        Me.FromJigyoNendo.Left = 5.375!
        Me.FromJigyoNendo.MultiLine = False
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: middle;" &
    " white-space: nowrap; ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日"
        Me.FromJigyoNendo.Top = 0.375!
        Me.FromJigyoNendo.Width = 1.609375!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.197!
        Me.ToJigyoNendo.Left = 5.375!
        Me.ToJigyoNendo.MultiLine = False
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: middle;" &
    " white-space: nowrap; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.545!
        Me.ToJigyoNendo.Width = 1.609375!
        '
        'Title
        '
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 1.78!
        Me.Title.MultiLine = False
        Me.Title.Name = "Title"
        Me.Title.Style = "font-family: ＭＳ 明朝; font-size: 16pt; text-align: center; vertical-align: middle" &
    "; white-space: nowrap; ddo-char-set: 1"
        Me.Title.Text = "利益金処分計算書"
        Me.Title.Top = 0!
        Me.Title.Width = 3.44!
        '
        'lblVersion_1_0_10
        '
        Me.lblVersion_1_0_10.Height = 0.2!
        Me.lblVersion_1_0_10.HyperLink = Nothing
        Me.lblVersion_1_0_10.Left = 0!
        Me.lblVersion_1_0_10.Name = "lblVersion_1_0_10"
        Me.lblVersion_1_0_10.Style = "text-align: center"
        Me.lblVersion_1_0_10.Text = "Label1"
        Me.lblVersion_1_0_10.Top = 0!
        Me.lblVersion_1_0_10.Visible = False
        Me.lblVersion_1_0_10.Width = 0.2!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.197!
        Me.KomonsakiName.Left = 0.151!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: middle;" &
    " white-space: nowrap; ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社　サンプルＸ１２３４＠"
        Me.KomonsakiName.Top = 0.46!
        Me.KomonsakiName.Width = 3.412!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 1.71875!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.28!
        Me.Line4.Width = 3.5625!
        Me.Line4.X1 = 1.71875!
        Me.Line4.X2 = 5.28125!
        Me.Line4.Y1 = 0.28!
        Me.Line4.Y2 = 0.28!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.71875!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 3.5625!
        Me.Line1.X1 = 1.71875!
        Me.Line1.X2 = 5.28125!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.25!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.19!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 3.625!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 1"
        Me.lblKingaku.Text = "金　  　 　額"
        Me.lblKingaku.Top = 0.02!
        Me.lblKingaku.Width = 3.25!
        '
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.19!
        Me.lblKamoku.HyperLink = Nothing
        Me.lblKamoku.Left = 0.133!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 1"
        Me.lblKamoku.Text = "科　　　 　     　    　目"
        Me.lblKamoku.Top = 0.02!
        Me.lblKamoku.Width = 3.25!
        '
        'lineRHeaderV1
        '
        Me.lineRHeaderV1.AnchorBottom = True
        Me.lineRHeaderV1.Height = 0.219!
        Me.lineRHeaderV1.Left = 0.016!
        Me.lineRHeaderV1.LineWeight = 3.0!
        Me.lineRHeaderV1.Name = "lineRHeaderV1"
        Me.lineRHeaderV1.Top = 0.0004999638!
        Me.lineRHeaderV1.Width = 0!
        Me.lineRHeaderV1.X1 = 0.016!
        Me.lineRHeaderV1.X2 = 0.016!
        Me.lineRHeaderV1.Y1 = 0.0004999638!
        Me.lineRHeaderV1.Y2 = 0.2195!
        '
        'lineRHeaderV3
        '
        Me.lineRHeaderV3.AnchorBottom = True
        Me.lineRHeaderV3.Height = 0.219!
        Me.lineRHeaderV3.Left = 6.984!
        Me.lineRHeaderV3.LineWeight = 3.0!
        Me.lineRHeaderV3.Name = "lineRHeaderV3"
        Me.lineRHeaderV3.Top = 0.0004999638!
        Me.lineRHeaderV3.Width = 0!
        Me.lineRHeaderV3.X1 = 6.984!
        Me.lineRHeaderV3.X2 = 6.984!
        Me.lineRHeaderV3.Y1 = 0.0004999638!
        Me.lineRHeaderV3.Y2 = 0.2195!
        '
        'lineRHeaderOver
        '
        Me.lineRHeaderOver.Height = 0.0!
        Me.lineRHeaderOver.Left = 0.01!
        Me.lineRHeaderOver.LineWeight = 3.0!
        Me.lineRHeaderOver.Name = "lineRHeaderOver"
        Me.lineRHeaderOver.Top = 0.01!
        Me.lineRHeaderOver.Width = 6.984!
        Me.lineRHeaderOver.X1 = 0.01!
        Me.lineRHeaderOver.X2 = 6.994!
        Me.lineRHeaderOver.Y1 = 0.01!
        Me.lineRHeaderOver.Y2 = 0.01!
        '
        'lineRHeaderUnder_u
        '
        Me.lineRHeaderUnder_u.Height = 0.0!
        Me.lineRHeaderUnder_u.Left = 0.016!
        Me.lineRHeaderUnder_u.LineWeight = 2.0!
        Me.lineRHeaderUnder_u.Name = "lineRHeaderUnder_u"
        Me.lineRHeaderUnder_u.Top = 0.21!
        Me.lineRHeaderUnder_u.Width = 6.975!
        Me.lineRHeaderUnder_u.X1 = 0.016!
        Me.lineRHeaderUnder_u.X2 = 6.991!
        Me.lineRHeaderUnder_u.Y1 = 0.21!
        Me.lineRHeaderUnder_u.Y2 = 0.21!
        '
        'lineRHeaderV2
        '
        Me.lineRHeaderV2.AnchorBottom = True
        Me.lineRHeaderV2.Height = 0.217!
        Me.lineRHeaderV2.Left = 3.5!
        Me.lineRHeaderV2.LineWeight = 2.0!
        Me.lineRHeaderV2.Name = "lineRHeaderV2"
        Me.lineRHeaderV2.Top = 0!
        Me.lineRHeaderV2.Width = 0!
        Me.lineRHeaderV2.X1 = 3.5!
        Me.lineRHeaderV2.X2 = 3.5!
        Me.lineRHeaderV2.Y1 = 0!
        Me.lineRHeaderV2.Y2 = 0.217!
        '
        'Tani
        '
        Me.Tani.CanGrow = False
        Me.Tani.Height = 0.188!
        Me.Tani.Left = 6.499625!
        Me.Tani.MultiLine = False
        Me.Tani.Name = "Tani"
        Me.Tani.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; white-space: nowrap; dd" &
    "o-char-set: 1"
        Me.Tani.Text = "XXXX"
        Me.Tani.Top = 0.014!
        Me.Tani.Width = 0.4375!
        '
        'Line
        '
        Me.Line.AnchorBottom = True
        Me.Line.Height = 0.219!
        Me.Line.Left = 6.984!
        Me.Line.LineWeight = 3.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0!
        Me.Line.Width = 0!
        Me.Line.X1 = 6.984!
        Me.Line.X2 = 6.984!
        Me.Line.Y1 = 0!
        Me.Line.Y2 = 0.219!
        '
        'Line2
        '
        Me.Line2.AnchorBottom = True
        Me.Line2.Height = 0.219!
        Me.Line2.Left = 0.016!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 0.016!
        Me.Line2.X2 = 0.016!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0.219!
        '
        'Line3
        '
        Me.Line3.AnchorBottom = True
        Me.Line3.Height = 0.21!
        Me.Line3.Left = 3.5!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 3.5!
        Me.Line3.X2 = 3.5!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0.21!
        '
        'Line5
        '
        Me.Line5.AnchorBottom = True
        Me.Line5.Height = 0.21!
        Me.Line5.Left = 5.226!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 5.226!
        Me.Line5.X2 = 5.226!
        Me.Line5.Y1 = 0!
        Me.Line5.Y2 = 0.21!
        '
        'LineItemNameLeft
        '
        Me.LineItemNameLeft.CanGrow = False
        Me.LineItemNameLeft.Height = 0.1875!
        Me.LineItemNameLeft.Left = 0.141!
        Me.LineItemNameLeft.MultiLine = False
        Me.LineItemNameLeft.Name = "LineItemNameLeft"
        Me.LineItemNameLeft.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; white-space: nowrap; ddo-char-set: 1"
        Me.LineItemNameLeft.Text = "当34567890"
        Me.LineItemNameLeft.Top = 0.014!
        Me.LineItemNameLeft.Width = 3.078125!
        '
        'LineItemName
        '
        Me.LineItemName.CanGrow = False
        Me.LineItemName.Height = 0.1875!
        Me.LineItemName.Left = 0.28125!
        Me.LineItemName.MultiLine = False
        Me.LineItemName.Name = "LineItemName"
        Me.LineItemName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; white-space: nowrap; ddo-char-set: 1"
        Me.LineItemName.Text = "12345678901234567890"
        Me.LineItemName.Top = 0.01374999!
        Me.LineItemName.Width = 3.078125!
        '
        'LineItemNameKinto
        '
        Me.LineItemNameKinto.CanGrow = False
        Me.LineItemNameKinto.Height = 0.188!
        Me.LineItemNameKinto.Left = 0.281125!
        Me.LineItemNameKinto.MultiLine = False
        Me.LineItemNameKinto.Name = "LineItemNameKinto"
        Me.LineItemNameKinto.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; white-space: nowrap; ddo-char-set: 1"
        Me.LineItemNameKinto.Text = "xxxxxxxxxx"
        Me.LineItemNameKinto.Top = 0.014!
        Me.LineItemNameKinto.Width = 1.250125!
        '
        'Kingaku2
        '
        Me.Kingaku2.CanGrow = False
        Me.Kingaku2.Height = 0.188!
        Me.Kingaku2.Left = 5.3125!
        Me.Kingaku2.MultiLine = False
        Me.Kingaku2.Name = "Kingaku2"
        Me.Kingaku2.OutputFormat = resources.GetString("Kingaku2.OutputFormat")
        Me.Kingaku2.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.Kingaku2.Text = "9,999,999,999,999"
        Me.Kingaku2.Top = 0.01350001!
        Me.Kingaku2.Width = 1.625!
        '
        'Kingaku1
        '
        Me.Kingaku1.CanGrow = False
        Me.Kingaku1.Height = 0.1875!
        Me.Kingaku1.Left = 3.5625!
        Me.Kingaku1.MultiLine = False
        Me.Kingaku1.Name = "Kingaku1"
        Me.Kingaku1.OutputFormat = resources.GetString("Kingaku1.OutputFormat")
        Me.Kingaku1.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.Kingaku1.Text = "9,999,999,999,999"
        Me.Kingaku1.Top = 0.01374999!
        Me.Kingaku1.Width = 1.625!
        '
        'LineUnderCenter_u
        '
        Me.LineUnderCenter_u.Height = 0.0!
        Me.LineUnderCenter_u.Left = 3.5!
        Me.LineUnderCenter_u.LineWeight = 1.0!
        Me.LineUnderCenter_u.Name = "LineUnderCenter_u"
        Me.LineUnderCenter_u.Top = 0.21!
        Me.LineUnderCenter_u.Width = 1.726375!
        Me.LineUnderCenter_u.X1 = 3.5!
        Me.LineUnderCenter_u.X2 = 5.226375!
        Me.LineUnderCenter_u.Y1 = 0.21!
        Me.LineUnderCenter_u.Y2 = 0.21!
        '
        'LineUnderLeft_u
        '
        Me.LineUnderLeft_u.Height = 0.0!
        Me.LineUnderLeft_u.Left = 0.016!
        Me.LineUnderLeft_u.LineWeight = 1.0!
        Me.LineUnderLeft_u.Name = "LineUnderLeft_u"
        Me.LineUnderLeft_u.Top = 0.21!
        Me.LineUnderLeft_u.Width = 3.484!
        Me.LineUnderLeft_u.X1 = 0.016!
        Me.LineUnderLeft_u.X2 = 3.5!
        Me.LineUnderLeft_u.Y1 = 0.21!
        Me.LineUnderLeft_u.Y2 = 0.21!
        '
        'LineUnderRight_u
        '
        Me.LineUnderRight_u.Height = 0.0!
        Me.LineUnderRight_u.Left = 5.226!
        Me.LineUnderRight_u.LineWeight = 1.0!
        Me.LineUnderRight_u.Name = "LineUnderRight_u"
        Me.LineUnderRight_u.Top = 0.21!
        Me.LineUnderRight_u.Width = 1.757625!
        Me.LineUnderRight_u.X1 = 5.226!
        Me.LineUnderRight_u.X2 = 6.983625!
        Me.LineUnderRight_u.Y1 = 0.21!
        Me.LineUnderRight_u.Y2 = 0.21!
        '
        'lineDV1
        '
        Me.lineDV1.AnchorBottom = True
        Me.lineDV1.Height = 0.21!
        Me.lineDV1.Left = 0.016!
        Me.lineDV1.LineWeight = 3.0!
        Me.lineDV1.Name = "lineDV1"
        Me.lineDV1.Top = 0!
        Me.lineDV1.Width = 0!
        Me.lineDV1.X1 = 0.016!
        Me.lineDV1.X2 = 0.016!
        Me.lineDV1.Y1 = 0!
        Me.lineDV1.Y2 = 0.21!
        '
        'lineDV4
        '
        Me.lineDV4.AnchorBottom = True
        Me.lineDV4.Height = 0.219!
        Me.lineDV4.Left = 6.984!
        Me.lineDV4.LineWeight = 3.0!
        Me.lineDV4.Name = "lineDV4"
        Me.lineDV4.Top = 0!
        Me.lineDV4.Width = 0!
        Me.lineDV4.X1 = 6.984!
        Me.lineDV4.X2 = 6.984!
        Me.lineDV4.Y1 = 0!
        Me.lineDV4.Y2 = 0.219!
        '
        'lineDV3
        '
        Me.lineDV3.AnchorBottom = True
        Me.lineDV3.Height = 0.203125!
        Me.lineDV3.Left = 5.226!
        Me.lineDV3.LineWeight = 2.0!
        Me.lineDV3.Name = "lineDV3"
        Me.lineDV3.Top = 0!
        Me.lineDV3.Width = 0!
        Me.lineDV3.X1 = 5.226!
        Me.lineDV3.X2 = 5.226!
        Me.lineDV3.Y1 = 0!
        Me.lineDV3.Y2 = 0.203125!
        '
        'lineDV2
        '
        Me.lineDV2.AnchorBottom = True
        Me.lineDV2.Height = 0.203125!
        Me.lineDV2.Left = 3.5!
        Me.lineDV2.LineWeight = 2.0!
        Me.lineDV2.Name = "lineDV2"
        Me.lineDV2.Top = 0!
        Me.lineDV2.Width = 0!
        Me.lineDV2.X1 = 3.5!
        Me.lineDV2.X2 = 3.5!
        Me.lineDV2.Y1 = 0!
        Me.lineDV2.Y2 = 0.203125!
        '
        'ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; fo" &
            "nt-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemNameLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemNameKinto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 起動時に１度だけ実行
    ''' Format等に予め設定しておくべき処理を記述
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        Try

            '' ''ジャスティファイ設定
            ''Zai01_CommonOutputEditBaseで利用。
            ''Overridableのため、コンストラクタよりも動的に設定できる特定の処理（Handles MyBase.ReportStart）で実行しておく

            ' 桁数初期化
            Me.JustifyFieldCount = 1

            ' 最大長初期化
            Me.JustifyLength = 22

            '改行レスポンスを向上させるために
            'ReportHeader,Detail以外にSectionsが無い場合は
            '必ずここに以下の処理を記述する
            Me.JustifyFieldInit(ReportHeader)

            'Zai01_CommonOutputEditBaseで利用。
            '改行レスポンスを向上させるために
            '必ずここに以下の処理を記述する
            ' 桁数設定前に必ず一度呼び出す
            Me.JustifyFieldCount = 1

            ' 最大長設定
            Me.JustifyLength = 40

            'Detailセクションの場合
            Me.JustifyFieldInit(Detail)

            'カスタムデータクラスの取得
            m_CustomInfo = CType(OutputInfo.Customize, ZaiKsKessanshoResultData)

            'データソース設定
            DataSource = m_CustomInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun

            '行間レベル判定用にデータ件数を取得
            Dim i As Integer = m_CustomInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Count

            '行間レベルを決定する
            gyoKanLv = GetGyoKan(i)

            '縦位置の設定
            SetSectionHeightAndArrangement(GroupHeader1, gyoKanLv)
            SetSectionHeightAndArrangement(GroupHeader2, gyoKanLv)

            'データフィールドの設定
            LineItemName.DataField = "LineItemName"
            LineItemNameKinto.DataField = "LineItemName"
            LineItemNameLeft.DataField = "LineItemName"
            Kingaku1.DataField = "Kingaku1"
            Kingaku2.DataField = "Kingaku2"


        Catch ex As Exception
            Throw

        End Try


    End Sub


    ''' ----------------------------------------------------------------------
    ''' <summary>
    ''' ページヘッダー フォーマット処理
    ''' </summary>
    ''' ----------------------------------------------------------------------
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">フォーマット中のレポート セクション</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format

        '親クラスのページヘッダー フォーマット処理を実行
        ReportHeaderFormat(sender, e)


        Title.Text = m_CustomInfo.RiekikinShobunTitle

        Me.JustifyFull(Title, False, KintouWaritukeFontSize, 0, 0)

        KomonsakiName.Text = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName


        FromJigyoNendo.Text = "自 " + Me.ChangeGannen(m_CustomInfo.FromNendo)

        ToJigyoNendo.Text = "至 " + Me.ChangeGannen(m_CustomInfo.ToNendo)


        Tani.Text = m_CustomInfo.Tanni

    End Sub

    ''' ----------------------------------------------------------------------
    ''' <summary>
    ''' 明細取得処理
    ''' </summary>
    ''' ----------------------------------------------------------------------
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="eArgs">Reportに値を渡すイベントのプロパティ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        Me.KomokuID = NullReplace.NInt(Me.Fields("KomokuID").Value)
        Me.ItemName = NullReplace.NStr(Me.Fields("LineItemName").Value)
        Me.Kingaku = NullReplace.NDec(Me.Fields("Kingaku2").Value)
        Me.KasenKbnL = NullReplace.NStr(Me.Fields("KasenKbnL").Value) '下線テーブル（左）
        Me.KasenKbnC = NullReplace.NStr(Me.Fields("KasenKbnC").Value) '下線テーブル（中央）
        Me.KasenKbnR = NullReplace.NStr(Me.Fields("KasenKbnR").Value) '下線テーブル（右）
    End Sub


    ''' ----------------------------------------------------------------------
    ''' <summary>
    ''' 明細部 フォーマット処理
    ''' </summary>
    ''' ----------------------------------------------------------------------
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">フォーマット中のレポート セクション</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '親クラスの明細部 フォーマット処理を実行
        DetailFormat(sender, e)

        'バイト数判定用のエンコーディングを取得する
        Dim enco As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")

        LineItemNameLeft.Visible = False
        LineItemNameKinto.Visible = False
        LineItemName.Visible = True

        '章
        If Me.KomokuID = 1000 OrElse Me.KomokuID = 6000 Then
            '章
            LineItemNameLeft.Visible = True
            LineItemNameKinto.Visible = False
            LineItemName.Visible = False

        ElseIf Me.KomokuID = 1001 OrElse _
               Me.KomokuID = 5000 Then

            '項目
            If enco.GetByteCount(Me.ItemName) <= 16 Then
                LineItemNameLeft.Visible = False
                LineItemNameKinto.Visible = True
                LineItemName.Visible = False
                Me.JustifyFull(LineItemNameKinto, False, 5, 0, 0)
            End If

            'マイナスの場合は()にする
            If Me.Kingaku < 0 Then
                'マイナスを取り出し
                Kingaku2.Value = (NullReplace.NDec(Kingaku2.Value)) * -1
            End If
        End If

        '下線の設定を行う
        SetLine(LineUnderLeft_u, Me.KasenKbnL)
        SetLine(LineUnderCenter_u, Me.KasenKbnC)
        SetLine(LineUnderRight_u, Me.KasenKbnR)

        '縦位置の設定
        SetSectionHeightAndArrangement(Detail, gyoKanLv)
    End Sub

    ''' ----------------------------------------------------------------------
    ''' <summary>
    ''' 下線の設定を行います。
    ''' </summary>
    ''' ----------------------------------------------------------------------
    ''' <param name="target"></param>
    ''' <param name="kasenKbn"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetLine(ByVal target As GrapeCity.ActiveReports.SectionReportModel.Line, ByVal kasenKbn As String)
        '下線なし
        Select Case kasenKbn
            Case "0"
                target.Visible = False
            Case "1"
                '1重線
                SetLineWeight(target, FwkConst.LineWeight.lw_1)
                target.Visible = True
            Case "2"
                '2重線
                SetLineWeight(target, FwkConst.LineWeight.lw_2)
                target.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' 行間レベルを返します
    ''' </summary>
    ''' <param name="dataKensu">データ件数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single

        'ローカル変数宣言
        Dim resultGyoKan As Single = 0 '行間レベル

        Dim PaperHeight As Single = 0F
        Dim OutputSurPageHeight As Single = 0F
        Dim ReportReport As New ZaiKsKessanshoOutputEdit

        'ページ設定を元に、用紙の大きさを取得する
        PaperHeight = ReportReport.PageSettings.PaperWidth

        '上下マージン・ヘッダー・フッターの合計値を用紙の縦幅より減じ印字可能な縦幅を算出する
        OutputSurPageHeight = PaperHeight - _
                              MainReportPageHeaderHeight - _
                              MainReportPageFooterHeight - _
                              ReportReport.PageSettings.Margins.Top - _
                              ReportReport.PageSettings.Margins.Bottom

        'レポートのデータのデフォルトの行の高さを取得する
        Dim DefaultHeight As Single = Me.Detail.Height + (0.0001F)
        'ヘッダ部の行の高さを取得する
        Dim HeaderHeight As Single = Me.ReportHeader.Height + Me.GroupHeader1.Height + Me.GroupHeader2.Height
        'データ総数を存在する行数に掛け合わせ必要な縦幅を求める
        Dim CaseHeight As Single = HeaderHeight + (DefaultHeight * dataKensu)

        '必要な縦幅が印字可能な縦幅を下回っているか判定する
        If OutputSurPageHeight >= CaseHeight Then
            'データが少ない場合かつ、余白を設ける必要がある場合

            '明細の行間を決定する
            If CaseHeight - HeaderHeight <= (OutputSurPageHeight - HeaderHeight) * 0.45 Then
                resultGyoKan = GyoKanLv1
            ElseIf CaseHeight - HeaderHeight <= (OutputSurPageHeight - HeaderHeight) * 0.7 Then
                resultGyoKan = GyoKanLv2
            Else
                resultGyoKan = GyoKanLv3
            End If
        Else
            'データが多い場合
            resultGyoKan = GyoKanLv4
        End If

        Return resultGyoKan

    End Function

    ''' <summary>
    ''' 年度表示の頭は平成元年となるよう置き換える処理
    ''' </summary>
    ''' <param name="text"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChangeGannen(ByVal text As String) As String
        '平成　1年の場合、平成　元年にする
        text = text.Replace(" 1年", "元年")

        Return text
    End Function
End Class
