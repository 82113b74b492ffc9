' Builds a narrow ActiveReports sub-report that prints one detail row per record of the
' C_ZaiHiduke table, with a grey header band above the rows. ReportStart takes the result data
' from OutputInfo.Customize, binds the table as the data source and records its row count.
' DataInitialize binds the three text boxes to their columns. For each record, FetchData stores
' the row kind in m_GyoKbn, and Detail.Format then reads it to style that row. Detail.Format also
' keeps a running row counter so it can give the second-to-last row a double bottom border.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Hj.Data

''' <summary>
''' Narrow sub-report listing each row's date and weekday, or its row title, with per-row bottom
''' borders set in Detail_Format.
''' </summary>
Public Class ZaiHjHibetsuShukeiOutputEditHeaderSub

    Inherits ZaiFwAREditBase

    ''' <summary>
    ''' Replaced in ReportStart by a CType cast of OutputInfo.Customize, which throws
    ''' InvalidCastException if Customize holds another type.
    ''' </summary>
    Private m_CustomInfo As New ZaiHjHibetsuShukeiOutputResultData
    ''' <summary>
    ''' Row kind of the record fetched most recently. FetchData writes it and Detail_Format reads
    ''' it, so it is only meaningful between those two events.
    ''' </summary>
    Private m_GyoKbn As Integer

    ''' <summary>
    ''' Row count of C_ZaiHiduke, taken in ReportStart. It is compared with m_HibetsuRowCount to
    ''' find the second-to-last row and to reset the counter.
    ''' </summary>
    Private m_HibetsuRowMax As Integer
    ''' <summary>
    ''' 1-based position of the next detail row to format, so it can be compared with
    ''' m_HibetsuRowMax.
    ''' </summary>
    Private m_HibetsuRowCount As Integer = 1

    ''' <summary>
    ''' Runs InitializeComponent first so that the designer layout exists before Category is
    ''' assigned.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Category = ZaiFwConst.Category.ZaiTa

    End Sub

    ' この呼び出しは、デザイナーで必要です。
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiHjHibetsuShukeiOutputEditHeaderSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape1_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblYo_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHiduke_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblBi_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVersion_1_0_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape_b1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblDate_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Hi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GyoTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line31_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Yobi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblYo_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHiduke_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBi_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDate_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GyoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yobi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b1, Me.lblDate_c1, Me.Hi, Me.GyoTitle, Me.Line31_c1, Me.Yobi, Me.Line10_c1, Me.Line20_c1, Me.Line9_c1})
        Me.Detail.Height = 0.26875!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1_b3, Me.lblYo_c3, Me.lblHiduke_c3, Me.Line1_c1, Me.lblBi_c3, Me.Line_c1, Me.Line2_c1, Me.Line4_c1, Me.Line3_c1})
        Me.ReportHeader.Height = 0.3958333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line8_c1})
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVersion_1_0_4})
        Me.PageHeader.Height = 0.2291667!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'Shape1_b3
        '
        Me.Shape1_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1_b3.Height = 0.383!
        Me.Shape1_b3.Left = 0.016!
        Me.Shape1_b3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
        Me.Shape1_b3.LineWeight = 0.0!
        Me.Shape1_b3.Name = "Shape1_b3"
        Me.Shape1_b3.RoundingRadius = 9.999999!
        Me.Shape1_b3.Top = 0.012!
        Me.Shape1_b3.Width = 0.5759999!
        '
        'lblYo_c3
        '
        Me.lblYo_c3.Height = 0.1732283!
        Me.lblYo_c3.HyperLink = Nothing
        Me.lblYo_c3.Left = 0.393!
        Me.lblYo_c3.Name = "lblYo_c3"
        Me.lblYo_c3.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-a" &
    "lign: middle; white-space: nowrap"
        Me.lblYo_c3.Text = "曜"
        Me.lblYo_c3.Top = 0.051!
        Me.lblYo_c3.Width = 0.1732283!
        '
        'lblHiduke_c3
        '
        Me.lblHiduke_c3.Height = 0.1732283!
        Me.lblHiduke_c3.HyperLink = Nothing
        Me.lblHiduke_c3.Left = 0.034!
        Me.lblHiduke_c3.Name = "lblHiduke_c3"
        Me.lblHiduke_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; white-space: nowrap"
        Me.lblHiduke_c3.Text = "日付"
        Me.lblHiduke_c3.Top = 0.181!
        Me.lblHiduke_c3.Width = 0.3149606!
        '
        'Line1_c1
        '
        Me.Line1_c1.AnchorBottom = True
        Me.Line1_c1.Height = 0.379625!
        Me.Line1_c1.Left = 0.009!
        Me.Line1_c1.LineWeight = 3.0!
        Me.Line1_c1.Name = "Line1_c1"
        Me.Line1_c1.Top = 0.009!
        Me.Line1_c1.Width = 0.0!
        Me.Line1_c1.X1 = 0.009!
        Me.Line1_c1.X2 = 0.009!
        Me.Line1_c1.Y1 = 0.009!
        Me.Line1_c1.Y2 = 0.388625!
        '
        'lblBi_c3
        '
        Me.lblBi_c3.Height = 0.1732283!
        Me.lblBi_c3.HyperLink = Nothing
        Me.lblBi_c3.Left = 0.393!
        Me.lblBi_c3.Name = "lblBi_c3"
        Me.lblBi_c3.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-a" &
    "lign: middle; white-space: nowrap"
        Me.lblBi_c3.Text = "日"
        Me.lblBi_c3.Top = 0.181!
        Me.lblBi_c3.Width = 0.1732283!
        '
        'Line_c1
        '
        Me.Line_c1.Height = 0.387!
        Me.Line_c1.Left = 0.374!
        Me.Line_c1.LineWeight = 2.0!
        Me.Line_c1.Name = "Line_c1"
        Me.Line_c1.Top = 0.009!
        Me.Line_c1.Width = 0.0!
        Me.Line_c1.X1 = 0.374!
        Me.Line_c1.X2 = 0.374!
        Me.Line_c1.Y1 = 0.009!
        Me.Line_c1.Y2 = 0.396!
        '
        'Line2_c1
        '
        Me.Line2_c1.Height = 0.0!
        Me.Line2_c1.Left = 0.016!
        Me.Line2_c1.LineWeight = 3.0!
        Me.Line2_c1.Name = "Line2_c1"
        Me.Line2_c1.Top = 0.387!
        Me.Line2_c1.Width = 0.5699998!
        Me.Line2_c1.X1 = 0.016!
        Me.Line2_c1.X2 = 0.5859997!
        Me.Line2_c1.Y1 = 0.387!
        Me.Line2_c1.Y2 = 0.387!
        '
        'Line4_c1
        '
        Me.Line4_c1.AnchorBottom = True
        Me.Line4_c1.Height = 0.386!
        Me.Line4_c1.Left = 0.586!
        Me.Line4_c1.LineWeight = 2.0!
        Me.Line4_c1.Name = "Line4_c1"
        Me.Line4_c1.Top = 0.009!
        Me.Line4_c1.Width = 0.0!
        Me.Line4_c1.X1 = 0.586!
        Me.Line4_c1.X2 = 0.586!
        Me.Line4_c1.Y1 = 0.009!
        Me.Line4_c1.Y2 = 0.395!
        '
        'Line3_c1
        '
        Me.Line3_c1.Height = 0.0!
        Me.Line3_c1.Left = 0.0!
        Me.Line3_c1.LineWeight = 3.0!
        Me.Line3_c1.Name = "Line3_c1"
        Me.Line3_c1.Top = 0.012!
        Me.Line3_c1.Width = 0.5970001!
        Me.Line3_c1.X1 = 0.0!
        Me.Line3_c1.X2 = 0.5970001!
        Me.Line3_c1.Y1 = 0.012!
        Me.Line3_c1.Y2 = 0.012!
        '
        'lblVersion_1_0_4
        '
        Me.lblVersion_1_0_4.Height = 0.2!
        Me.lblVersion_1_0_4.HyperLink = Nothing
        Me.lblVersion_1_0_4.Left = 0.0!
        Me.lblVersion_1_0_4.Name = "lblVersion_1_0_4"
        Me.lblVersion_1_0_4.Style = ""
        Me.lblVersion_1_0_4.Text = "Label1"
        Me.lblVersion_1_0_4.Top = 0.0!
        Me.lblVersion_1_0_4.Visible = False
        Me.lblVersion_1_0_4.Width = 0.2!
        '
        'Shape_b1
        '
        Me.Shape_b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape_b1.Height = 0.269!
        Me.Shape_b1.Left = 0.01!
        Me.Shape_b1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape_b1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
        Me.Shape_b1.LineWeight = 0.0!
        Me.Shape_b1.Name = "Shape_b1"
        Me.Shape_b1.RoundingRadius = 9.999999!
        Me.Shape_b1.Top = 0.0!
        Me.Shape_b1.Width = 0.5760001!
        '
        'lblDate_c1
        '
        Me.lblDate_c1.Height = 0.197!
        Me.lblDate_c1.HyperLink = Nothing
        Me.lblDate_c1.Left = 0.186!
        Me.lblDate_c1.Name = "lblDate_c1"
        Me.lblDate_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblDate_c1.Text = "日"
        Me.lblDate_c1.Top = 0.035!
        Me.lblDate_c1.Width = 0.173!
        '
        'Hi
        '
        Me.Hi.CanGrow = False
        Me.Hi.Height = 0.1968504!
        Me.Hi.Left = 0.007!
        Me.Hi.Name = "Hi"
        Me.Hi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: midd" &
    "le"
        Me.Hi.Text = "XX"
        Me.Hi.Top = 0.035!
        Me.Hi.Width = 0.1812254!
        '
        'GyoTitle
        '
        Me.GyoTitle.Height = 0.1968504!
        Me.GyoTitle.Left = 0.0625!
        Me.GyoTitle.Name = "GyoTitle"
        Me.GyoTitle.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.GyoTitle.Text = "繰  越"
        Me.GyoTitle.Top = 0.03125!
        Me.GyoTitle.Width = 0.46875!
        '
        'Line31_c1
        '
        Me.Line31_c1.Height = 0.269!
        Me.Line31_c1.Left = 0.374!
        Me.Line31_c1.LineWeight = 2.0!
        Me.Line31_c1.Name = "Line31_c1"
        Me.Line31_c1.Top = 0.0!
        Me.Line31_c1.Width = 0.0!
        Me.Line31_c1.X1 = 0.374!
        Me.Line31_c1.X2 = 0.374!
        Me.Line31_c1.Y1 = 0.0!
        Me.Line31_c1.Y2 = 0.269!
        '
        'Yobi
        '
        Me.Yobi.CanGrow = False
        Me.Yobi.Height = 0.197!
        Me.Yobi.Left = 0.393!
        Me.Yobi.Name = "Yobi"
        Me.Yobi.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Yobi.Text = "日"
        Me.Yobi.Top = 0.035!
        Me.Yobi.Width = 0.173!
        '
        'Line10_c1
        '
        Me.Line10_c1.Height = 0.0!
        Me.Line10_c1.Left = 0.016!
        Me.Line10_c1.LineWeight = 1.0!
        Me.Line10_c1.Name = "Line10_c1"
        Me.Line10_c1.Top = 0.263!
        Me.Line10_c1.Width = 0.576!
        Me.Line10_c1.X1 = 0.016!
        Me.Line10_c1.X2 = 0.592!
        Me.Line10_c1.Y1 = 0.263!
        Me.Line10_c1.Y2 = 0.263!
        '
        'Line20_c1
        '
        Me.Line20_c1.AnchorBottom = True
        Me.Line20_c1.Height = 0.264!
        Me.Line20_c1.Left = 0.009!
        Me.Line20_c1.LineWeight = 3.0!
        Me.Line20_c1.Name = "Line20_c1"
        Me.Line20_c1.Top = 0.0!
        Me.Line20_c1.Width = 0.0!
        Me.Line20_c1.X1 = 0.009!
        Me.Line20_c1.X2 = 0.009!
        Me.Line20_c1.Y1 = 0.0!
        Me.Line20_c1.Y2 = 0.264!
        '
        'Line9_c1
        '
        Me.Line9_c1.Height = 0.269!
        Me.Line9_c1.Left = 0.586!
        Me.Line9_c1.LineWeight = 2.0!
        Me.Line9_c1.Name = "Line9_c1"
        Me.Line9_c1.Top = 0.0!
        Me.Line9_c1.Width = 0.0!
        Me.Line9_c1.X1 = 0.586!
        Me.Line9_c1.X2 = 0.586!
        Me.Line9_c1.Y1 = 0.0!
        Me.Line9_c1.Y2 = 0.269!
        '
        'Line8_c1
        '
        Me.Line8_c1.AnchorBottom = True
        Me.Line8_c1.Height = 0.28125!
        Me.Line8_c1.Left = 0.598625!
        Me.Line8_c1.LineWeight = 2.0!
        Me.Line8_c1.Name = "Line8_c1"
        Me.Line8_c1.Top = 0.0!
        Me.Line8_c1.Width = 0.0!
        Me.Line8_c1.X1 = 0.598625!
        Me.Line8_c1.X2 = 0.598625!
        Me.Line8_c1.Y1 = 0.0!
        Me.Line8_c1.Y2 = 0.28125!
        '
        'ZaiHjHibetsuShukeiOutputEditHeaderSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 0.592!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" &
            "ize: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-s" &
            "tretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" &
            "ize: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblYo_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHiduke_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBi_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDate_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GyoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yobi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region "ユーザープロパティ（コントロール（ラベル、テキストボックス等)取得用）"
    ''' <summary>
    ''' Declared WithEvents so that Detail_Format can attach to the Detail section with Handles
    ''' Detail.Format.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private Shape1_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private lblYo_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHiduke_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblBi_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblVersion_1_0_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Shape_b1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private lblDate_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Hi, GyoTitle and Yobi get their values from data fields set in DataInitialize. The shapes,
    ''' lines and labels are fixed layout, shown or hidden only through Detail_Format.
    ''' </summary>
    Private Hi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private GyoTitle As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line31_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Yobi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line10_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line20_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line8_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
#End Region

    Private Sub ZaiHjHibetsuShukeiOutputEditHeaderSub_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Try

            ' ////////////////////////////////////////////////////////////////////////////////////
            ' ' 日付計（日別）で、日付が未設定
            ' ////////////////////////////////////////////////////////////////////////////////////
            Me.GyoTitle.DataField = "GyoName"
            ' Bound here, so the columns GyoName, Hi and Yobi must exist in C_ZaiHiduke.
            Me.Hi.DataField = "Hi"
            Me.Yobi.DataField = "Yobi"

        Catch ex As Exception

            ' Rethrows with the original stack trace, so any error reaches the caller of the
            ' report run unchanged.
            Throw

        End Try

    End Sub

    Private Sub ZaiHjHibetsuShukeiOutputEditHeaderSub_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The cast must come before the binding and the count, because both read HidukeDs from
        ' m_CustomInfo.
        Try

            '/////////////////////////////////////////////////////////////////////////
            ' 出力区分を取得
            '/////////////////////////////////////////////////////////////////////////
            m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiHjHibetsuShukeiOutputResultData)

            '//////////////////////////////////////////////////
            ' データセットとの接続
            '//////////////////////////////////////////////////
            Me.DataSource = m_CustomInfo.HidukeDs.C_ZaiHiduke

            ' Taken from the same table bound as DataSource, so it is the number of detail rows;
            ' Detail_Format uses it to find the second-to-last row.
            m_HibetsuRowMax = m_CustomInfo.HidukeDs.C_ZaiHiduke.Rows.Count

        Catch ex As Exception

            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Keeps the row kind so Detail_Format can style the row just fetched.
    ''' </summary>
    Private Sub ZaiHjHibetsuShukeiOutputEditHeaderSub_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' The field value is converted implicitly to Integer, so a DBNull or non-numeric GyoKbn
        ' throws here, before the row is formatted.
        Try
            '行区分の取得
            m_GyoKbn = Me.Fields("GyoKbn").Value

        Catch ex As Exception

            Throw

        End Try

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Try
            ' Each branch sets the visibility of the day label and the divider and the weight of
            ' the bottom line, because these controls are reused for every row. A value left over
            ' from the previous row would otherwise carry forward.
            Select Case m_GyoKbn
                ' Date rows show the day label and the column divider.
                Case ExpressKbn.ExpHiduke
                    Me.lblDate_c1.Visible = True
                    Me.Line31_c1.Visible = True
                    Me.SetLineWeight(Me.Line10_c1, FwkConst.LineWeight.Bold)

                ' Subtotal rows hide the day label and divider and get a double bottom border.
                Case ExpressKbn.ExpHiShukei
                    Me.lblDate_c1.Visible = False
                    Me.Line31_c1.Visible = False
                    Me.SetLineWeight(Me.Line10_c1, FwkConst.LineWeight.Double)

                ' Any other row kind is styled like a date row, but without the day label and
                ' divider.
                Case Else
                    Me.lblDate_c1.Visible = False
                    Me.Line31_c1.Visible = False
                    Me.SetLineWeight(Me.Line10_c1, FwkConst.LineWeight.Bold)
            End Select

            ' Second-to-last row always gets a double border, whatever its kind. With 5 rows, the
            ' 4th row is formatted while the count is 4. With one row, 0 never matches, so nothing
            ' is doubled.
            If m_HibetsuRowMax - 1 = m_HibetsuRowCount Then
                ' Runs after the Select Case, so it overrides the weight set there.
                Me.SetLineWeight(Me.Line10_c1, FwkConst.LineWeight.Double)
            End If

            '表示行数
            m_HibetsuRowCount = m_HibetsuRowCount + 1
            ' Wraps back to 1 after the last row, so formatting the rows again starts from the
            ' top.
            If m_HibetsuRowCount = m_HibetsuRowMax + 1 Then
                ' With 3 rows, the counter reads 1, 2 and 3 during formatting. It becomes 4 after
                ' the third row and is set back to 1 here. With 0 rows it becomes 2 at the first
                ' Format call, never equals 1, and is not reset.
                m_HibetsuRowCount = 1
            End If

        Catch ex As Exception
            Throw

        End Try

    End Sub

End Class
