' Lays out and fills one report section listing line items with their current and previous
' amounts, the change between them and a ratio, under a header that carries a title, a name and a
' from/to period. ReportStart takes the result data from OutputInfo.Customize and binds its row
' collection as the data source. It also picks a single spacing value from the row count through
' GetGyoKan, which the group headers and every detail row then reuse. For each row, FetchData
' copies the ID, name and both amounts into fields. Detail_Format then uses those copies to choose
' one of four name boxes, hide rules, flip signs and set the underline. ReportHeader_Format fills
' the header once from the same data object.
Option Strict Off
Option Explicit On 

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports System.Text
Imports System.Drawing.Printing

Public Class ZaiKsHikakuKessanshoRiekikinShobunOutputEditSub
    Inherits ZaiFwAREditBase

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更可能です。  
    'コード エディタを使って変更しないでください。
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' The sections print in the order they are added near the end of InitializeComponent:
    ''' ReportHeader, GroupHeader1, GroupHeader2, Detail, then the two group footers and the report
    ''' footer, and all three footers have zero height.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private ZenkiLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The vertical rules in GroupHeader1, GroupHeader2 and Detail share the same x positions
    ''' (outer ones at 0.016 and 6.984 with weight 3, inner ones at 2.406, 3.744, 5.082 and 6.42
    ''' with weight 2), so moving a column means moving all three sets together or the rules will
    ''' not join across sections.
    ''' </summary>
    Private lineRHeaderV1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineRHeaderV3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineRHeaderOver As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineRHeaderV2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lineRHeaderUnder_u As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These three boxes sit in GroupHeader2 above the current, previous and change columns, and
    ''' their design text is replaced in ReportHeader_Format, while the ratio column gets the fixed
    ''' ％ of Label3.
    ''' </summary>
    Private TokiTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkiTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkihiTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ZogenGaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The four name boxes overlap in the first column and only one is shown per row:
    ''' LineItemNameLeft starts at 0.094, the others at 0.234, with widths of 2.125 for the left and
    ''' normal boxes, 1.25 for the evenly spread box and 3.08 for the long box.
    ''' </summary>
    Private LineItemNameLeft As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemNameKinto As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineItemNameLong As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Kingaku1, Kingaku2, ZogenGaku and Zenkihi fill the current, previous, change and ratio
    ''' columns, and their number formats are loaded from resources rather than set in code.
    ''' </summary>
    Private Kingaku2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineUnder_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineDV1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lineDV4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineVertical4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineVertical3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineVertical2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Zenkihi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineVertical5 As GrapeCity.ActiveReports.SectionReportModel.Line

    'この処理は、Windows フォーム デザイナで必要です。  
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsHikakuKessanshoRiekikinShobunOutputEditSub))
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
        Me.lblVersion_1_0_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ZenkiLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lineRHeaderV1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineRHeaderV3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineRHeaderOver = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineRHeaderV2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lineRHeaderUnder_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TokiTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkiTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkihiTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ZogenGaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemNameLeft = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemNameKinto = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineItemNameLong = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineUnder_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineDV1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lineDV4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineVertical4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineVertical3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineVertical2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Zenkihi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineVertical5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokiTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkihiTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZogenGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemNameLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemNameKinto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemNameLong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ZogenGaku, Me.LineItemNameLeft, Me.LineItemName, Me.LineItemNameKinto, Me.LineItemNameLong, Me.Kingaku2, Me.Kingaku1, Me.LineUnder_u, Me.lineDV1, Me.lineDV4, Me.LineVertical4, Me.LineVertical3, Me.LineVertical2, Me.Zenkihi, Me.LineVertical5})
        Me.Detail.Height = 0.21875!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title, Me.lblVersion_1_0_6, Me.KomonsakiName, Me.Line4, Me.Line1})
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
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ZenkiLabel, Me.Label2, Me.lblKingaku, Me.lblKamoku, Me.lineRHeaderV1, Me.lineRHeaderV3, Me.lineRHeaderOver, Me.lineRHeaderV2, Me.Line8, Me.Line9, Me.Line10, Me.Label1, Me.lineRHeaderUnder_u})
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
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TokiTanni, Me.ZenkiTanni, Me.ZenkihiTanni, Me.Line, Me.Line2, Me.Line3, Me.Line5, Me.Line6, Me.Line7, Me.Label3})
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
        Me.FromJigyoNendo.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: middle; wh" &
    "ite-space: nowrap; ddo-char-set: 1"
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
        Me.ToJigyoNendo.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: middle; wh" &
    "ite-space: nowrap; ddo-char-set: 1"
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
        Me.Title.Style = "font-family: ＭＳ 明朝; font-size: 16pt; text-align: center; vertical-align: middle; whit" &
    "e-space: nowrap; ddo-char-set: 1"
        Me.Title.Text = "比較利益金処分計算書"
        Me.Title.Top = 0.0!
        Me.Title.Width = 3.44!
        '
        'lblVersion_1_0_6
        '
        Me.lblVersion_1_0_6.Height = 0.2!
        Me.lblVersion_1_0_6.HyperLink = Nothing
        Me.lblVersion_1_0_6.Left = 0.0!
        Me.lblVersion_1_0_6.Name = "lblVersion_1_0_6"
        Me.lblVersion_1_0_6.Style = "text-align: center"
        Me.lblVersion_1_0_6.Text = "Label1"
        Me.lblVersion_1_0_6.Top = 0.0!
        Me.lblVersion_1_0_6.Visible = False
        Me.lblVersion_1_0_6.Width = 0.2!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.197!
        Me.KomonsakiName.Left = 0.151!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: middle; wh" &
    "ite-space: nowrap; ddo-char-set: 1"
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
        'ZenkiLabel
        '
        Me.ZenkiLabel.CanGrow = False
        Me.ZenkiLabel.Height = 0.2!
        Me.ZenkiLabel.Left = 3.846626!
        Me.ZenkiLabel.Name = "ZenkiLabel"
        Me.ZenkiLabel.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.ZenkiLabel.Text = "前　期　同　月"
        Me.ZenkiLabel.Top = 0.02!
        Me.ZenkiLabel.Width = 1.133!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.392!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.Label2.Text = "前期比"
        Me.Label2.Top = 0.02!
        Me.Label2.Width = 0.62!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.2!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 2.508708!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.lblKingaku.Text = "当　　　　　期"
        Me.lblKingaku.Top = 0.02!
        Me.lblKingaku.Width = 1.133!
        '
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.2!
        Me.lblKamoku.HyperLink = Nothing
        Me.lblKamoku.Left = 0.277625!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.lblKamoku.Text = "科　　　　　　目"
        Me.lblKamoku.Top = 0.02!
        Me.lblKamoku.Width = 1.867!
        '
        'lineRHeaderV1
        '
        Me.lineRHeaderV1.AnchorBottom = True
        Me.lineRHeaderV1.Height = 0.219!
        Me.lineRHeaderV1.Left = 0.016!
        Me.lineRHeaderV1.LineWeight = 3.0!
        Me.lineRHeaderV1.Name = "lineRHeaderV1"
        Me.lineRHeaderV1.Top = 0.0004999638!
        Me.lineRHeaderV1.Width = 0.0!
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
        Me.lineRHeaderV3.Width = 0.0!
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
        Me.lineRHeaderOver.Width = 6.983!
        Me.lineRHeaderOver.X1 = 0.01!
        Me.lineRHeaderOver.X2 = 6.993!
        Me.lineRHeaderOver.Y1 = 0.01!
        Me.lineRHeaderOver.Y2 = 0.01!
        '
        'lineRHeaderV2
        '
        Me.lineRHeaderV2.AnchorBottom = True
        Me.lineRHeaderV2.Height = 0.217!
        Me.lineRHeaderV2.Left = 2.40625!
        Me.lineRHeaderV2.LineWeight = 2.0!
        Me.lineRHeaderV2.Name = "lineRHeaderV2"
        Me.lineRHeaderV2.Top = 0.0!
        Me.lineRHeaderV2.Width = 0.0!
        Me.lineRHeaderV2.X1 = 2.40625!
        Me.lineRHeaderV2.X2 = 2.40625!
        Me.lineRHeaderV2.Y1 = 0.0!
        Me.lineRHeaderV2.Y2 = 0.217!
        '
        'Line8
        '
        Me.Line8.AnchorBottom = True
        Me.Line8.Height = 0.217!
        Me.Line8.Left = 3.744167!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.744167!
        Me.Line8.X2 = 3.744167!
        Me.Line8.Y1 = 0.0!
        Me.Line8.Y2 = 0.217!
        '
        'Line9
        '
        Me.Line9.AnchorBottom = True
        Me.Line9.Height = 0.217!
        Me.Line9.Left = 5.082084!
        Me.Line9.LineWeight = 2.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 5.082084!
        Me.Line9.X2 = 5.082084!
        Me.Line9.Y1 = 0.0!
        Me.Line9.Y2 = 0.217!
        '
        'Line10
        '
        Me.Line10.AnchorBottom = True
        Me.Line10.Height = 0.217!
        Me.Line10.Left = 6.42!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 6.42!
        Me.Line10.X2 = 6.42!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.217!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.184542!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.Label1.Text = "前期比増減額"
        Me.Label1.Top = 0.02!
        Me.Label1.Width = 1.133!
        '
        'lineRHeaderUnder_u
        '
        Me.lineRHeaderUnder_u.Height = 0.0!
        Me.lineRHeaderUnder_u.Left = 0.016!
        Me.lineRHeaderUnder_u.LineWeight = 2.0!
        Me.lineRHeaderUnder_u.Name = "lineRHeaderUnder_u"
        Me.lineRHeaderUnder_u.Top = 0.21!
        Me.lineRHeaderUnder_u.Width = 6.97!
        Me.lineRHeaderUnder_u.X1 = 0.016!
        Me.lineRHeaderUnder_u.X2 = 6.986!
        Me.lineRHeaderUnder_u.Y1 = 0.21!
        Me.lineRHeaderUnder_u.Y2 = 0.21!
        '
        'TokiTanni
        '
        Me.TokiTanni.CanGrow = False
        Me.TokiTanni.Height = 0.188!
        Me.TokiTanni.Left = 3.275417!
        Me.TokiTanni.MultiLine = False
        Me.TokiTanni.Name = "TokiTanni"
        Me.TokiTanni.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.TokiTanni.Text = "XXXX"
        Me.TokiTanni.Top = 0.014!
        Me.TokiTanni.Width = 0.4375!
        '
        'ZenkiTanni
        '
        Me.ZenkiTanni.CanGrow = False
        Me.ZenkiTanni.Height = 0.188!
        Me.ZenkiTanni.Left = 4.613334!
        Me.ZenkiTanni.MultiLine = False
        Me.ZenkiTanni.Name = "ZenkiTanni"
        Me.ZenkiTanni.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.ZenkiTanni.Text = "XXXX"
        Me.ZenkiTanni.Top = 0.014!
        Me.ZenkiTanni.Width = 0.4375!
        '
        'ZenkihiTanni
        '
        Me.ZenkihiTanni.CanGrow = False
        Me.ZenkihiTanni.Height = 0.188!
        Me.ZenkihiTanni.Left = 5.95125!
        Me.ZenkihiTanni.MultiLine = False
        Me.ZenkihiTanni.Name = "ZenkihiTanni"
        Me.ZenkihiTanni.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.ZenkihiTanni.Text = "XXXX"
        Me.ZenkihiTanni.Top = 0.014!
        Me.ZenkihiTanni.Width = 0.4375!
        '
        'Line
        '
        Me.Line.AnchorBottom = True
        Me.Line.Height = 0.219!
        Me.Line.Left = 6.984!
        Me.Line.LineWeight = 3.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.0!
        Me.Line.Width = 0.0!
        Me.Line.X1 = 6.984!
        Me.Line.X2 = 6.984!
        Me.Line.Y1 = 0.0!
        Me.Line.Y2 = 0.219!
        '
        'Line2
        '
        Me.Line2.AnchorBottom = True
        Me.Line2.Height = 0.219!
        Me.Line2.Left = 0.016!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 0.016!
        Me.Line2.X2 = 0.016!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.219!
        '
        'Line3
        '
        Me.Line3.AnchorBottom = True
        Me.Line3.Height = 0.21!
        Me.Line3.Left = 3.744167!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 3.744167!
        Me.Line3.X2 = 3.744167!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.21!
        '
        'Line5
        '
        Me.Line5.AnchorBottom = True
        Me.Line5.Height = 0.21!
        Me.Line5.Left = 5.082084!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 5.082084!
        Me.Line5.X2 = 5.082084!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.21!
        '
        'Line6
        '
        Me.Line6.AnchorBottom = True
        Me.Line6.Height = 0.21!
        Me.Line6.Left = 2.40625!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.0!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 2.40625!
        Me.Line6.X2 = 2.40625!
        Me.Line6.Y1 = 0.0!
        Me.Line6.Y2 = 0.21!
        '
        'Line7
        '
        Me.Line7.AnchorBottom = True
        Me.Line7.Height = 0.21!
        Me.Line7.Left = 6.42!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.0!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 6.42!
        Me.Line7.X2 = 6.42!
        Me.Line7.Y1 = 0.0!
        Me.Line7.Y2 = 0.21!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.687125!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.Label3.Text = "％"
        Me.Label3.Top = 0.014!
        Me.Label3.Width = 0.25!
        '
        'ZogenGaku
        '
        Me.ZogenGaku.CanGrow = False
        Me.ZogenGaku.Height = 0.188!
        Me.ZogenGaku.Left = 4.92!
        Me.ZogenGaku.MultiLine = False
        Me.ZogenGaku.Name = "ZogenGaku"
        Me.ZogenGaku.OutputFormat = resources.GetString("ZogenGaku.OutputFormat")
        Me.ZogenGaku.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap; ddo" &
    "-char-set: 1"
        Me.ZogenGaku.Text = "9,999,999,999,999"
        Me.ZogenGaku.Top = 0.014!
        Me.ZogenGaku.Width = 1.46875!
        '
        'LineItemNameLeft
        '
        Me.LineItemNameLeft.CanGrow = False
        Me.LineItemNameLeft.Height = 0.1875!
        Me.LineItemNameLeft.Left = 0.094125!
        Me.LineItemNameLeft.MultiLine = False
        Me.LineItemNameLeft.Name = "LineItemNameLeft"
        Me.LineItemNameLeft.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; white-space: nowrap; ddo-char-set: 1"
        Me.LineItemNameLeft.Text = "1234567890123456789012345678"
        Me.LineItemNameLeft.Top = 0.01400006!
        Me.LineItemNameLeft.Width = 2.125!
        '
        'LineItemName
        '
        Me.LineItemName.CanGrow = False
        Me.LineItemName.Height = 0.1875!
        Me.LineItemName.Left = 0.234!
        Me.LineItemName.MultiLine = False
        Me.LineItemName.Name = "LineItemName"
        Me.LineItemName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; white-space: nowrap; ddo-char-set: 1"
        Me.LineItemName.Text = "1234567890123456789012345678"
        Me.LineItemName.Top = 0.01400006!
        Me.LineItemName.Width = 2.125!
        '
        'LineItemNameKinto
        '
        Me.LineItemNameKinto.CanGrow = False
        Me.LineItemNameKinto.Height = 0.188!
        Me.LineItemNameKinto.Left = 0.23425!
        Me.LineItemNameKinto.MultiLine = False
        Me.LineItemNameKinto.Name = "LineItemNameKinto"
        Me.LineItemNameKinto.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; white-space: nowrap; ddo-char-set: 1"
        Me.LineItemNameKinto.Text = "1234567890123456"
        Me.LineItemNameKinto.Top = 0.01400006!
        Me.LineItemNameKinto.Width = 1.250125!
        '
        'LineItemNameLong
        '
        Me.LineItemNameLong.CanGrow = False
        Me.LineItemNameLong.Height = 0.1875!
        Me.LineItemNameLong.Left = 0.23425!
        Me.LineItemNameLong.MultiLine = False
        Me.LineItemNameLong.Name = "LineItemNameLong"
        Me.LineItemNameLong.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; white-space: nowrap; ddo-char-set: 1"
        Me.LineItemNameLong.Text = "12345678901234567890"
        Me.LineItemNameLong.Top = 0.01400006!
        Me.LineItemNameLong.Width = 3.078125!
        '
        'Kingaku2
        '
        Me.Kingaku2.CanGrow = False
        Me.Kingaku2.Height = 0.188!
        Me.Kingaku2.Left = 3.582084!
        Me.Kingaku2.MultiLine = False
        Me.Kingaku2.Name = "Kingaku2"
        Me.Kingaku2.OutputFormat = resources.GetString("Kingaku2.OutputFormat")
        Me.Kingaku2.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap; ddo" &
    "-char-set: 1"
        Me.Kingaku2.Text = "9,999,999,999,999"
        Me.Kingaku2.Top = 0.014!
        Me.Kingaku2.Width = 1.46875!
        '
        'Kingaku1
        '
        Me.Kingaku1.CanGrow = False
        Me.Kingaku1.Height = 0.1875!
        Me.Kingaku1.Left = 2.244167!
        Me.Kingaku1.MultiLine = False
        Me.Kingaku1.Name = "Kingaku1"
        Me.Kingaku1.OutputFormat = resources.GetString("Kingaku1.OutputFormat")
        Me.Kingaku1.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap; ddo" &
    "-char-set: 1"
        Me.Kingaku1.Text = "△9,999,999,999,999"
        Me.Kingaku1.Top = 0.014!
        Me.Kingaku1.Width = 1.46875!
        '
        'LineUnder_u
        '
        Me.LineUnder_u.Height = 0.0!
        Me.LineUnder_u.Left = 0.016!
        Me.LineUnder_u.LineWeight = 1.0!
        Me.LineUnder_u.Name = "LineUnder_u"
        Me.LineUnder_u.Top = 0.21!
        Me.LineUnder_u.Width = 6.97!
        Me.LineUnder_u.X1 = 0.016!
        Me.LineUnder_u.X2 = 6.986!
        Me.LineUnder_u.Y1 = 0.21!
        Me.LineUnder_u.Y2 = 0.21!
        '
        'lineDV1
        '
        Me.lineDV1.AnchorBottom = True
        Me.lineDV1.Height = 0.21!
        Me.lineDV1.Left = 0.016!
        Me.lineDV1.LineWeight = 3.0!
        Me.lineDV1.Name = "lineDV1"
        Me.lineDV1.Top = 0.0!
        Me.lineDV1.Width = 0.0!
        Me.lineDV1.X1 = 0.016!
        Me.lineDV1.X2 = 0.016!
        Me.lineDV1.Y1 = 0.0!
        Me.lineDV1.Y2 = 0.21!
        '
        'lineDV4
        '
        Me.lineDV4.AnchorBottom = True
        Me.lineDV4.Height = 0.219!
        Me.lineDV4.Left = 6.984!
        Me.lineDV4.LineWeight = 3.0!
        Me.lineDV4.Name = "lineDV4"
        Me.lineDV4.Top = 0.0!
        Me.lineDV4.Width = 0.0!
        Me.lineDV4.X1 = 6.984!
        Me.lineDV4.X2 = 6.984!
        Me.lineDV4.Y1 = 0.0!
        Me.lineDV4.Y2 = 0.219!
        '
        'LineVertical4
        '
        Me.LineVertical4.AnchorBottom = True
        Me.LineVertical4.Height = 0.203125!
        Me.LineVertical4.Left = 5.082084!
        Me.LineVertical4.LineWeight = 2.0!
        Me.LineVertical4.Name = "LineVertical4"
        Me.LineVertical4.Top = 0.0!
        Me.LineVertical4.Width = 0.0!
        Me.LineVertical4.X1 = 5.082084!
        Me.LineVertical4.X2 = 5.082084!
        Me.LineVertical4.Y1 = 0.0!
        Me.LineVertical4.Y2 = 0.203125!
        '
        'LineVertical3
        '
        Me.LineVertical3.AnchorBottom = True
        Me.LineVertical3.Height = 0.203125!
        Me.LineVertical3.Left = 3.744167!
        Me.LineVertical3.LineWeight = 2.0!
        Me.LineVertical3.Name = "LineVertical3"
        Me.LineVertical3.Top = 0.0!
        Me.LineVertical3.Width = 0.0!
        Me.LineVertical3.X1 = 3.744167!
        Me.LineVertical3.X2 = 3.744167!
        Me.LineVertical3.Y1 = 0.0!
        Me.LineVertical3.Y2 = 0.203125!
        '
        'LineVertical2
        '
        Me.LineVertical2.AnchorBottom = True
        Me.LineVertical2.Height = 0.203125!
        Me.LineVertical2.Left = 2.40625!
        Me.LineVertical2.LineWeight = 2.0!
        Me.LineVertical2.Name = "LineVertical2"
        Me.LineVertical2.Top = 0.0!
        Me.LineVertical2.Width = 0.0!
        Me.LineVertical2.X1 = 2.40625!
        Me.LineVertical2.X2 = 2.40625!
        Me.LineVertical2.Y1 = 0.0!
        Me.LineVertical2.Y2 = 0.203125!
        '
        'Zenkihi
        '
        Me.Zenkihi.CanGrow = False
        Me.Zenkihi.Height = 0.188!
        Me.Zenkihi.Left = 6.442125!
        Me.Zenkihi.Name = "Zenkihi"
        Me.Zenkihi.OutputFormat = resources.GetString("Zenkihi.OutputFormat")
        Me.Zenkihi.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: top; whit" &
    "e-space: nowrap; ddo-char-set: 1"
        Me.Zenkihi.Text = "823456"
        Me.Zenkihi.Top = 0.014!
        Me.Zenkihi.Width = 0.495!
        '
        'LineVertical5
        '
        Me.LineVertical5.AnchorBottom = True
        Me.LineVertical5.Height = 0.203125!
        Me.LineVertical5.Left = 6.42!
        Me.LineVertical5.LineWeight = 2.0!
        Me.LineVertical5.Name = "LineVertical5"
        Me.LineVertical5.Top = 0.0!
        Me.LineVertical5.Width = 0.0!
        Me.LineVertical5.X1 = 6.42!
        Me.LineVertical5.X2 = 6.42!
        Me.LineVertical5.Y1 = 0.0!
        Me.LineVertical5.Y2 = 0.203125!
        '
        'ZaiKsHikakuKessanshoRiekikinShobunOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = CType(0.6!, Single)
        Me.PageSettings.Margins.Left = CType(0.7!, Single)
        Me.PageSettings.Margins.Right = CType(0.5!, Single)
        Me.PageSettings.Margins.Top = CType(0.6!, Single)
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "He" &
            "ading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inh" &
            "erit; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "He" &
            "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size" &
            ": 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokiTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkihiTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZogenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemNameLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemNameKinto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemNameLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

#Region "定数定義"

    ''' <summary>
    ''' Set once in ReportStart and read by ReportHeader_Format, so the header handler depends on
    ''' ReportStart having run first.
    ''' </summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData

    '科目ID
    Dim komokuID As Integer

    '科目名
    Dim itemName As String

    '当期金額
    Dim tokiKingaku As Decimal

    '前期金額
    Dim zenkiKingaku As Decimal

    '行間レベル
    Dim gyoKanLv As Single

    ''' <summary>
    ''' Main report page header and footer heights that GetGyoKan subtracts from that report's page
    ''' size; they are fixed here rather than read from that report, so they have to be kept in step
    ''' with it.
    ''' </summary>
    Const MainReportPageHeaderHeight As Single = 0.197
    Const MainReportPageFooterHeight As Single = 0.197

    '行間レベル 最大22行
    Const GyoKanLv1 As Single = 0.44
    '行間レベル 26行から29行
    Const GyoKanLv2 As Single = 0.29
    '行間レベル 30行
    Const GyoKanLv3 As Single = 0.219

    'それ以外
    Const GyoKanLv4 As Single = 0.21

    ''' <summary>
    ''' Passed to JustifyFull for the title only; Detail_Format passes the same value 5 as a
    ''' literal.
    ''' </summary>
    Private Const KintouWaritukeFontSize As Single = 5 '均等割付フォントサイズ

    '前期当期出力モード 前期
    Const OutputZenki As Integer = 0

    '前期当期出力モード 前期同月
    Const OutputZenkiDougetsu As Integer = 1

    ''' <summary>
    ''' Chosen in ReportHeader_Format by the previous-period output mode; the second text equals
    ''' ZenkiLabel's design text, so a mode other than 0 or 1 shows it as well.
    ''' </summary>
    Private Const zenki As String = "前　　　　　期"

    Private Const zenkiDougetsu As String = "前　期　同　月"

#End Region

    Private Sub ZaiKsHikakuKessanshoRiekikinShobunOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

        ' Any failure here is rethrown unchanged, so the report does not go on with a partly set
        ' data source or bindings.
        Try
            '注 ボックス内で 均等割り付けを行なう場合、1回目の引数にカウントを入れない
            JustifyFieldCount = 1
            JustifyLength = 22  '桁数
            JustifyFieldInit(ReportHeader)

            JustifyFieldCount = 1
            JustifyLength = 18  '桁数
            JustifyFieldInit(Detail)

            ' CType throws an InvalidCastException if Customize holds any other type, which stops
            ' the report before the data source is set.
            m_CustomInfo = CType(OutputInfo.Customize, ZaiKsKessanshoResultData)
            DataSource = m_CustomInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun

            ' The spacing depends on the full row count, so it is fixed here, before any row is
            ' formatted.
            Dim ct As Integer = m_CustomInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Count
            gyoKanLv = GetGyoKan(ct)
            ' GetGyoKan reads the current heights of these headers, so it has to run before they
            ' are resized here; swapping the order would feed the resized heights into the row
            ' count test.
            SetSectionHeightAndArrangement(GroupHeader1, gyoKanLv)
            SetSectionHeightAndArrangement(GroupHeader2, gyoKanLv)

            ' All four name boxes bind the same field. Detail_Format decides which one is visible.
            LineItemName.DataField = "LineItemName"
            LineItemNameKinto.DataField = "LineItemName"
            LineItemNameLeft.DataField = "LineItemName"
            LineItemNameLong.DataField = "LineItemName"
            Kingaku1.DataField = "Kingaku1"
            Kingaku2.DataField = "ZenkiKingaku"
            ZogenGaku.DataField = "ZenkihiZogengaku"
            Zenkihi.DataField = "Zenkihi"

        Catch ex As Exception
            Throw
        End Try

    End Sub

#Region "ヘッダーFormatイベントハンドラ"

    '--------------------------------------------------------------------------------
    '　機能：ヘッダーFormatイベントハンドラ
    '　引数：
    '　戻値：
    '　機能：データフィールドをコントロールへ設定する
    '　備考：
    '--------------------------------------------------------------------------------
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ReportHeader.Format
        ' The shared header formatting runs first, and the fields below are filled after it.
        ReportHeaderFormat(sender, e)

        'タイトル
        Title.Text = m_CustomInfo.RiekikinShobunTitle

        ' Justification has to run after the title text is set, because it works on that text.
        JustifyFull(Title, False, KintouWaritukeFontSize, 0, 0)

        '公表先名称
        KomonsakiName.Text = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

        '事業年度
        FromJigyoNendo.Text = "自 " & ChangeGannen(m_CustomInfo.FromNendo)
        ToJigyoNendo.Text = "至 " & ChangeGannen(m_CustomInfo.ToNendo)

        '前期当期出力モードが「前期」の場合、ラベルを「前期」にする
        If m_CustomInfo.KessanshoShiji.ZenkiOutputKingaku = OutputZenki Then
            ZenkiLabel.Value = zenki
            '前期当期出力モードが「前期同月」の場合、ラベルを「前期同月」にする
        ElseIf m_CustomInfo.KessanshoShiji.ZenkiOutputKingaku = OutputZenkiDougetsu Then
            ZenkiLabel.Value = zenkiDougetsu
        End If

        '単位
        TokiTanni.Text = m_CustomInfo.Tanni
        ZenkiTanni.Text = m_CustomInfo.Tanni
        ZenkihiTanni.Text = m_CustomInfo.Tanni

    End Sub

#End Region

#Region "Fetch Dataイベントハンドラ"

    Private Sub ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' These values are read per row before formatting, and Detail_Format branches on them.
        Me.komokuID = NullReplace.NInt(Me.Fields.Item("KomokuID").Value)
        Me.itemName = NullReplace.NStr(Me.Fields.Item("LineItemName").Value)
        Me.tokiKingaku = NullReplace.NDec(Me.Fields.Item("Kingaku1").Value)
        Me.zenkiKingaku = NullReplace.NDec(Me.Fields.Item("ZenkiKingaku").Value)
    End Sub

#End Region

#Region "明細Formatイベントハンドラ"

    '--------------------------------------------------------------------------------
    '　機能：明細_Formatイベントハンドラ
    '　引数：
    '　戻値：
    '　機能：データフィールドをコントロールへ設定する
    '　備考：
    '--------------------------------------------------------------------------------

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        DetailFormat(sender, e)

        ' The encoding is used only to count bytes, so that half-width characters count as 1 and
        ' full-width ones as 2 in the length test below.
        Dim enc As Encoding = Encoding.GetEncoding("Shift_Jis")

        ' Visibility is reset on every row because the same controls are reused for each row, and
        ' otherwise the previous row's choice would carry over.
        LineItemNameLeft.Visible = False        '科目名（13文字まで）
        LineItemNameKinto.Visible = False       '科目名（14文字～16文字）
        LineItemName.Visible = True             '科目名（17文字から表示しきれない時まで）
        LineItemNameLong.Visible = False        '科目名（表示しきれない時から）
        LineVertical2.Visible = True            '縦線２
        LineVertical3.Visible = True            '縦線３
        LineVertical4.Visible = True            '縦線４
        LineVertical5.Visible = True            '縦線５

        ' These items use the name box that starts further left (0.094 against 0.234).
        If komokuID = 1000 OrElse komokuID = 6000 Then
            LineItemNameLeft.Visible = True
            LineItemName.Visible = False
        ElseIf komokuID = 1001 OrElse komokuID = 5000 Then
            ' Shift_JIS counts a full-width character as 2 bytes, so up to 16 bytes means up to 8
            ' full-width characters. Only these are spread evenly in the narrower box; longer
            ' names stay in the normal box.
            If enc.GetByteCount(itemName) <= 16 Then
                LineItemNameKinto.Visible = True
                LineItemName.Visible = False
                JustifyFull(LineItemNameKinto, False, 5, 0, 0)
            End If

            ' Signs are flipped only when both years are negative. If only one is negative, or
            ' either is zero, both keep their signs.
            If tokiKingaku < 0 AndAlso zenkiKingaku < 0 Then
                ' For example, current −300 and previous −200 print as 300 and 200, while current
                ' −300 with previous 200 prints unchanged; the change and ratio columns are never
                ' flipped here.
                Kingaku1.Value = NullReplace.NDec(Kingaku1.Value) * -1
                Kingaku2.Value = NullReplace.NDec(Kingaku2.Value) * -1
            End If

        End If

        ' The wide name box runs across the amount columns, so the inner vertical rules are hidden
        ' to keep them from crossing the text.
        If komokuID = 4000 OrElse komokuID = 7000 Then
            LineItemNameLong.Visible = True
            LineItemName.Visible = False
            LineVertical2.Visible = False
            LineVertical3.Visible = False
            LineVertical4.Visible = False
            LineVertical5.Visible = False
        End If
        ' Any value other than "0", "1" or "2" leaves the underline as the previous row left it.
        SetLine(LineUnder_u, NullReplace.NStr(Me.Fields.Item("KasenKbnL").Value))

        ' Every row uses the spacing chosen once in ReportStart from the total row count.
        SetSectionHeightAndArrangement(Detail, gyoKanLv)

    End Sub

#End Region

#Region "罫線の設定処理"
    '--------------------------------------------------------------------------------
    '機能：罫線の設定処理
    '引数：罫線
    '戻値：なし
    '機能：引き数の罫線に罫線幅を設定する
    '備考：
    '--------------------------------------------------------------------------------
    Private Sub SetLine(ByVal target As GrapeCity.ActiveReports.SectionReportModel.Line, ByVal kasenKbn As String)

        ' Only the detail underline is passed in; its weight is set before it is made visible, and
        ' for "0" it is hidden but keeps whatever weight it had.
        Select Case kasenKbn

            Case "0"
                target.Visible = False

            Case "1"
                SetLineWeight(target, FwkConst.LineWeight.Single)
                target.Visible = True

            Case "2"
                SetLineWeight(target, FwkConst.LineWeight.DoubleTwice)
                target.Visible = True

        End Select

    End Sub

#End Region

#Region " 行間計算 "

    '--------------------------------------------------------------------------------
    '　機能：行間計算
    '　引数：Integer
    '　戻値：Single
    '　機能：
    '　備考：レポート種別毎に必要なプロシージャ
    '--------------------------------------------------------------------------------
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single

        ' Takes the main report's page size minus its page header, page footer and top and bottom
        ' margins as the space available. If the headers plus all rows do not fit in it, the
        ' smallest spacing 0.21 is used. Otherwise the share of the space below the headers that
        ' the rows take picks 0.44, 0.29 or 0.219.
        Dim setGyoKan As Single = 0.0
        Dim detailHeightSum As Single
        Dim ReportHeaderDetailHeight As Single
        Dim tmpMainReportDetailHeight As Single = 0.0
        Dim MainReportDetailHeight As Single

        ' A new instance of the main report class is built here only to read its page settings.
        Dim ZaiKsKessanshoOutputEdit As New ZaiKsKessanshoOutputEdit
        tmpMainReportDetailHeight = ZaiKsKessanshoOutputEdit.PageSettings.PaperWidth

        ' The main report's page header, page footer, and top and bottom margins are subtracted
        ' from the page size it gives.
        MainReportDetailHeight = tmpMainReportDetailHeight _
                                 - MainReportPageHeaderHeight _
                                 - MainReportPageFooterHeight _
                                 - ZaiKsKessanshoOutputEdit.PageSettings.Margins.Top _
                                 - ZaiKsKessanshoOutputEdit.PageSettings.Margins.Bottom

        '明細部の高さを取得
        detailHeightSum = Me.Detail.Height + 0.0001

        'ヘッダー部の高さ加減
        ReportHeaderDetailHeight = Me.ReportHeader.Height + Me.GroupHeader1.Height + Me.GroupHeader2.Height

        'ここで使用する変数は、プロバティの高さを取得し加算したものを
        'セットする必要があります。
        Dim TmpMainReportHeaderFooterHeight As Single
        ' Headers are 0.75 + 0.21875 + 0.21875 = 1.1875. Each row counts as Detail.Height + 0.0001
        ' = 0.21885.
        TmpMainReportHeaderFooterHeight = ReportHeaderDetailHeight + detailHeightSum * dataKensu

        '行間レベル１の行数計算
        'ページ内明細行間が閾値以内だったら行間1
        '　もしくは(ページ内明細行間 <= (閾値 - ヘッダー高)*閾値1以内外)
        '行間レベル２の行数計算
        'ページ内明細行間 <= (閾値 - ヘッダー高)*閾値2以内外
        '行間レベル３の行数計算
        'ページ内明細行間 <= (閾値 - ヘッダー高)*閾値3以内外
        If (MainReportDetailHeight >= TmpMainReportHeaderFooterHeight) Then


            ' Rows fitting in 45% of the space below the headers get the widest spacing; up to 70%
            ' gets the middle spacing; otherwise the next one down. For example, 10 rows use 10 ×
            ' 0.21885 = 2.1885 of that space.
            If ((TmpMainReportHeaderFooterHeight - ReportHeaderDetailHeight) _
                <= (((MainReportDetailHeight - ReportHeaderDetailHeight) * 0.45))) Then
                ' If the space below the headers were 9.0, then 45% is 4.05, so 18 rows (3.9393)
                ' get this level and 19 rows (4.158) do not; 70% is 6.3, so up to 28 rows (6.1278)
                ' take the middle level.
                setGyoKan = GyoKanLv1

            ElseIf (TmpMainReportHeaderFooterHeight - ReportHeaderDetailHeight) _
                <= ((MainReportDetailHeight - ReportHeaderDetailHeight) * 0.7) Then
                setGyoKan = GyoKanLv2
            Else
                ' This 0.219 is used when the rows still fit, while 0.21 is used when they do not
                ' fit at all.
                setGyoKan = GyoKanLv3
            End If

        Else
            ' 行間レベル４の行数計算
            setGyoKan = GyoKanLv4
        End If

        Return setGyoKan
    End Function

#End Region

#Region "文字列変換関数"

    ''' <summary>
    ''' Applied to both ends of the period in ReportHeader_Format, after which the 自 and 至 prefixes
    ''' are added.
    ''' </summary>
    Private Function ChangeGannen(ByVal text As String) As String
        ' A year of 1 is shown as the first era year. For example, " 1年 4月" becomes "元年 4月", while
        ' "11年" is left alone because no space comes before its 1. The text must not be Nothing.
        Return text.Replace(" 1年", "元年")
    End Function

#End Region

End Class
