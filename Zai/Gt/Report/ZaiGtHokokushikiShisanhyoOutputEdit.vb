' Lays out a landscape A3 report one page per detail record, each page holding a left and a right
' subreport whose data sources are lists of integer codes: 1, 2, 3 and 12 pick tables by HyoKbn
' (12 is tables 1 and 2 stacked on one side), and 101 to 110 pick breakdown groups by
' UchiwakeNumber. ReportStart copies the detail data set twice, collapses breakdown groups into
' their total rows in the first copy until each table fits maxRow, keeps the second copy for
' printing the breakdowns, and may run OutputDemo to simulate pages that are suppressed.
' Detail_Format then steps the reportIndex state (1 or 2 for the HyoKbn 1/2 page, 3 for the HyoKbn
' 3 page, 4 for breakdown-only pages, 9 to stop, which FetchData turns into EOF) and fills space
' left beside each table with pending breakdowns through SetUchiwakeData. The uEndFlag fields,
' False while a breakdown still has to be printed, are read and written at every stage, so the
' calls in ReportStart must keep their order.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("10.0.0")> _
Public Class ZaiGtHokokushikiShisanhyoOutputEdit
    Inherits ZaiFwAREditBase

    Private Const OutputKbnHyonai As Integer = 1 ' 出力区分 ( 1:表内 )
    Private Const OutputKbnUchiwake As Integer = 2 ' 出力区分 ( 2:内訳 )
    Private Const GyokanSizeS As Single = 0.18 ' 行間サイズ：S
    Private Const GyokanSizeM As Single = 0.27 ' 行間サイズ：M
    Private Const GyokanSizeL As Single = 0.36 ' 行間サイズ：L
    Private Const AmikakeChuDaiKei As Integer = 2 ' ※網掛区分：2(中大計)

    ''' <summary>
    ''' True once CheckHyoKbn finds that tables 1 and 2 fit together on one side; the first page
    ''' then puts code 12 (shisanhyoHakushiMeisaiRow12) on the left instead of 1 and 2 side by side,
    ''' and PageHeader_Format leaves the title blank.
    ''' </summary>
    Public isPage1And2 As Boolean = False
    ''' <summary>
    ''' Customization read from OutputInfo in ReportStart; ReportEnd sets it to Nothing, so nothing
    ''' may read it after the report has ended.
    ''' </summary>
    Public customInfo As ZaiGtShisanhyoHakushiOutputResultData
    Public shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow
    ''' <summary>
    ''' Rows of table 1 as they stand in shisanhyoHakushiMeisaiData1 after collapsing; GetHyoKbnData
    ''' reselects this array and its siblings after each round of removals, so the page-fit checks
    ''' see the latest lengths.
    ''' </summary>
    Public shisanhyoHakushiMeisaiRow1 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow2 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    ''' <summary>
    ''' Rows whose HyoKbn is -1, selected once from the source data set rather than a copy;
    ''' Detail_Format and OutputDemo assign it to a side that gets no table, and ReportStart assigns
    ''' it to suppressed tables.
    ''' </summary>
    Public shisanhyoHakushiMeisaiRow As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow12 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    ''' <summary>
    ''' Table 3 rows; AddSeizoGenkaPageList replaces this array with table 3 plus the group 10 rows
    ''' when both are printed together on one side.
    ''' </summary>
    Public shisanhyoHakushiMeisaiRow3 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    ''' <summary>
    ''' Breakdown rows for groups 1 to 10, selected from shisanhyoHakushiMeisaiData2 by
    ''' GetUchiwakeData; their Length is the row count that SetUchiwakeData passes to
    ''' HasUchiwakeOutputEnd. The group 10 array is also reselected by GetHyoKbnData.
    ''' </summary>
    Public shisanhyoHakushiMeisaiRow011 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow012 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow013 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow014 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow015 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow016 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow017 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow018 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow019 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Public shisanhyoHakushiMeisaiRow020 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    ' 枝番抽出後明細
    Dim subRptClassL As New ZaiGtHokokushikiShisanhyoOutputEditSubL
    ''' <summary>
    ''' Left and right subreport instances; ReportStart gives them this report's user context and an
    ''' empty script before attaching them to SubReportL and SubReportR.
    ''' </summary>
    Dim subRptClassR As New ZaiGtHokokushikiShisanhyoOutputEditSubR
    ''' <summary>
    ''' First output-style row; it chooses the line spacing, whether the office name is printed, and
    ''' where breakdowns may be placed (ShisanhyoUchiwakeOutputBashoKbn "0", "1" or "2").
    ''' </summary>
    Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' Two copies of the same detail data set: copy 1 loses collapsed breakdown rows and feeds the
    ''' tables, copy 2 keeps breakdown detail and feeds groups 1 to 10. Removals in copy 2 use the
    ''' index of the matching select on copy 1, which relies on both copies listing rows in the same
    ''' order.
    ''' </summary>
    Public shisanhyoHakushiMeisaiData1 As New CZaiShisanhyoHakushiMeisaiData
    Public shisanhyoHakushiMeisaiData2 As New CZaiShisanhyoHakushiMeisaiData

    ''' <summary>
    ''' Arrays for the left and right of the page being laid out; Detail_Format and OutputDemo reset
    ''' both to the HyoKbn -1 rows before choosing tables.
    ''' </summary>
    Dim shisanhyoHakushiMeisaiRowL As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    Dim shisanhyoHakushiMeisaiRowR As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
    ''' <summary>
    ''' outputFlg1 to outputFlg3 tell whether tables 1, 2 and 3 are printed; outputFlg4 turns False
    ''' at the breakdown-only stage when OutputUchiKbn is 1.
    ''' </summary>
    Dim outputFlg1 As Boolean = True
    Dim outputFlg2 As Boolean = True
    Dim outputFlg3 As Boolean = True
    Dim outputFlg4 As Boolean = True

    ''' <summary>
    ''' Page state: 1 or 2 before the HyoKbn 1/2 page, 3 before the HyoKbn 3 page, 4 for
    ''' breakdown-only pages and 9 to end. OutputDemo moves it as well, so ReportStart recomputes it
    ''' from the output flags before real output.
    ''' </summary>
    Public reportIndex As Integer
    ''' <summary>
    ''' Rows used so far on the left and right of the current page, header and group header rows
    ''' included; HasUchiwakeOutputEnd adds a breakdown's height to both and takes it back from each
    ''' side that does not receive it.
    ''' </summary>
    Public uSumLenL As Integer
    Public uSumLenR As Integer
    ''' <summary>
    ''' Rows the group 10 breakdown adds to table 3's side when merged, i.e. reportHeaderRow +
    ''' GroupHeaderRow + its row count; 0 when not merged.
    ''' </summary>
    Dim u10Len As Integer
    ''' <summary>
    ''' Set once table 1, 2 or 3 has been placed, by Detail_Format and by OutputDemo alike; nothing
    ''' clears them, so the placement rules in IsUchiwakeOutput and the related functions also count
    ''' tables placed on simulated pages.
    ''' </summary>
    Dim hEndFlag1 As Boolean = False
    Dim hEndFlag2 As Boolean = False
    Dim hEndFlag3 As Boolean = False
    ''' <summary>
    ''' True when breakdown group N has nothing left to print, False while it is pending. Groups 1
    ''' to 9 start True and group 10 starts False; SetShisanhyoHakushiData, SetHyoKbnData,
    ''' GetHyoKbnData, GetUchiwakeData, SetUchiwakeData and ReportStart all change them.
    ''' </summary>
    Dim uEndFlag1 As Boolean = True
    Dim uEndFlag2 As Boolean = True
    Dim uEndFlag3 As Boolean = True
    Dim uEndFlag4 As Boolean = True
    Dim uEndFlag5 As Boolean = True
    Dim uEndFlag6 As Boolean = True
    Dim uEndFlag7 As Boolean = True
    Dim uEndFlag8 As Boolean = True
    Dim uEndFlag9 As Boolean = True
    Dim uEndFlag10 As Boolean = False
    ''' <summary>
    ''' True while the group 10 rows are still meant to share a side with table 3 through
    ''' AddSeizoGenkaPageList; once False, SetUchiwakeData handles group 10 like the other
    ''' breakdowns.
    ''' </summary>
    Public uHanteiFlag10 As Boolean = True
    ''' <summary>
    ''' Codes handed to the subreports as data sources; Detail_Format clears both at the start of
    ''' each page, which also drops whatever OutputDemo added during simulation.
    ''' </summary>
    Dim dataSourceL As New ArrayList()
    Dim dataSourceR As New ArrayList()
    Dim reportHeaderRow As Integer 'L・Rそれぞれのデータを表示する合計行を含めた表内見出し行等行数
    ''' <summary>
    ''' Row capacity of one side of a page at the chosen spacing, from GetDetailMaxRows.
    ''' </summary>
    Dim maxRow As Integer
    Public maxRowS As Integer
    Public maxRowM As Integer
    Public maxRowL As Integer
    ''' <summary>
    ''' False until the first footer is formatted, so the Fusen text is printed on the first page
    ''' only.
    ''' </summary>
    Dim fusenDspKbn As Boolean = False
    ''' <summary>
    ''' True only while a breakdown-only page (reportIndex 4) is laid out.
    ''' </summary>
    Public outputUchiwakeFlg As Boolean = False
    Public shosaiSeizogenkaHyodai As String
    ''' <summary>
    ''' Set by AddSeizoGenkaPageList once the group 10 rows have been merged into table 3.
    ''' </summary>
    Public seizouGenkaInSonekiFlg As Boolean = False
    Dim GroupHeaderRow As Integer  '総括表示区分による行数（ 1:L 2:M S:0 )
    ''' <summary>
    ''' True while the HyoKbn 1/2 page is laid out; the header uses it for the title, and the
    ''' breakdown placement rules use it to tell that page from the HyoKbn 3 page.
    ''' </summary>
    Dim taishakuOutPut As Boolean = False
    ''' <summary>
    ''' True while OutputDemo runs; HasUchiwakeOutputEnd and HasDemoUchiwakeOutputEnd then may keep
    ''' a placed breakdown pending and record it in the hasDemoOutoputEnd flags.
    ''' </summary>
    Dim isDemoOutputting As Boolean = False

    ''' <summary>
    ''' Set by SetDemoOutputFlg when a simulated page took breakdown 101 to 110;
    ''' HasUchiwakeOutputEnd then skips that group for the rest of the simulation. ReportStart
    ''' clears all ten before real output.
    ''' </summary>
    Dim hasDemoOutoputEnd1 As Boolean = False
    Dim hasDemoOutoputEnd2 As Boolean = False
    Dim hasDemoOutoputEnd3 As Boolean = False
    Dim hasDemoOutoputEnd4 As Boolean = False
    Dim hasDemoOutoputEnd5 As Boolean = False
    Dim hasDemoOutoputEnd6 As Boolean = False
    Dim hasDemoOutoputEnd7 As Boolean = False
    Dim hasDemoOutoputEnd8 As Boolean = False
    Dim hasDemoOutoputEnd9 As Boolean = False
    Dim hasDemoOutoputEnd10 As Boolean = False

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Private Title_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line20_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblVersion_1_0_21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private SeisanKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SubReportL As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private SubReportR As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private JimushoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Fusen As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.Category = ZaiFwConst.Category.None
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtHokokushikiShisanhyoOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Title_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line20_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVersion_1_0_21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SeisanKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubReportL = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubReportR = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.JimushoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Fusen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeisanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fusen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReportL, Me.SubReportR})
        Me.Detail.Height = 0.5!
        Me.Detail.Name = "Detail"
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title_c1, Me.Line20_c1, Me.Line_c1, Me.lblVersion_1_0_21, Me.SeisanKbn})
        Me.PageHeader.Height = 0.5!
        Me.PageHeader.Name = "PageHeader"
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.JimushoName, Me.Fusen})
        Me.PageFooter.Height = 0.3597222!
        Me.PageFooter.Name = "PageFooter"
        Me.Title_c1.CanGrow = False
        Me.Title_c1.Height = 0.3!
        Me.Title_c1.Left = 6.335187!
        Me.Title_c1.Name = "Title_c1"
        Me.Title_c1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title_c1.Text = "ＸＸＸＸＸＸＸＸＸＸ"
        Me.Title_c1.Top = 0.04999999!
        Me.Title_c1.Width = 2.6115!
        Me.Line20_c1.Height = 0.0!
        Me.Line20_c1.Left = 6.258371!
        Me.Line20_c1.LineWeight = 1.0!
        Me.Line20_c1.Name = "Line20_c1"
        Me.Line20_c1.Top = 0.350625!
        Me.Line20_c1.Width = 2.765136!
        Me.Line20_c1.X1 = 6.258371!
        Me.Line20_c1.X2 = 9.023507!
        Me.Line20_c1.Y1 = 0.350625!
        Me.Line20_c1.Y2 = 0.350625!
        Me.Line_c1.Height = 0.0!
        Me.Line_c1.Left = 6.258!
        Me.Line_c1.LineWeight = 1.0!
        Me.Line_c1.Name = "Line_c1"
        Me.Line_c1.Top = 0.391!
        Me.Line_c1.Width = 2.765139!
        Me.Line_c1.X1 = 6.258!
        Me.Line_c1.X2 = 9.023139!
        Me.Line_c1.Y1 = 0.391!
        Me.Line_c1.Y2 = 0.391!
        Me.lblVersion_1_0_21.Height = 0.2!
        Me.lblVersion_1_0_21.HyperLink = Nothing
        Me.lblVersion_1_0_21.Left = 0.0!
        Me.lblVersion_1_0_21.Name = "lblVersion_1_0_21"
        Me.lblVersion_1_0_21.Style = ""
        Me.lblVersion_1_0_21.Text = "Label1"
        Me.lblVersion_1_0_21.Top = 0.0!
        Me.lblVersion_1_0_21.Visible = False
        Me.lblVersion_1_0_21.Width = 0.2!
        Me.SeisanKbn.Height = 0.25!
        Me.SeisanKbn.Left = 0.01899999!
        Me.SeisanKbn.Name = "SeisanKbn"
        Me.SeisanKbn.Style = "font-family: ＭＳ 明朝; font-size: 12pt; vertical-align: middle"
        Me.SeisanKbn.Text = "※精算表※"
        Me.SeisanKbn.Top = 0.265625!
        Me.SeisanKbn.Width = 0.875!
        Me.SubReportL.CloseBorder = False
        Me.SubReportL.Height = 0.5!
        Me.SubReportL.Left = 0.065875!
        Me.SubReportL.Name = "SubReportL"
        Me.SubReportL.Report = Nothing
        Me.SubReportL.ReportName = "ZaiGtHokokushikiShisanhyoOutputEditSubL"
        Me.SubReportL.Top = 0.0!
        Me.SubReportL.Width = 7.547!
        Me.SubReportR.CloseBorder = False
        Me.SubReportR.Height = 0.5!
        Me.SubReportR.Left = 7.669!
        Me.SubReportR.Name = "SubReportR"
        Me.SubReportR.Report = Nothing
        Me.SubReportR.ReportName = "ZaiGtHokokushikiShisanhyoOutputEditSubR"
        Me.SubReportR.Top = 0.0!
        Me.SubReportR.Width = 7.547!
        Me.JimushoName.Height = 0.158!
        Me.JimushoName.Left = 11.00036!
        Me.JimushoName.Name = "JimushoName"
        Me.JimushoName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: middle"
        Me.JimushoName.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.JimushoName.Top = 0.0!
        Me.JimushoName.Width = 4.188!
        Me.Fusen.Height = 0.158!
        Me.Fusen.Left = 0.065875!
        Me.Fusen.Name = "Fusen"
        Me.Fusen.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Fusen.Text = "ＸＸＸＸＸ"
        Me.Fusen.Top = 0.0!
        Me.Fusen.Width = 0.7713333!
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.8083333!
        Me.PageSettings.Margins.Right = 0.4!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 15.329!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeisanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fusen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' reportstartイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiGtHokokushikiShisanhyoOutputEdit_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Runs once before any page: reads the style, sizes the pages, collapses the tables,
        ' optionally simulates suppressed pages, then decides whether anything is left to print.
        ' Each step reads flags and arrays set by the one before it, so the order cannot change.
        Dim gyokanSize As Single
        Me.IsKougoColorPrint = False
        Me.customInfo = DirectCast(OutputInfo.Customize, ZaiGtShisanhyoHakushiOutputResultData)
        shisanhyoHakushiHeaderRow = customInfo.ShisanhyoHakushiHeaderDs(customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiHeader(0)
        outputStyleRow = customInfo.OutputStyleDs.M_ZaiOutputStyle(0)
        shosaiSeizogenkaHyodai = customInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai
        ' Spacing "0" or "3" gives S rows with 4 header and 2 group header rows, "1" gives L with
        ' 2 and 1, "2" gives M with 3 and 1. Under M a 30-row table needs 3 + 1 + 30 = 34 rows on
        ' its side.
        If outputStyleRow.ShisanhyoGyokanKbn = "0" Or outputStyleRow.ShisanhyoGyokanKbn = "3" Then
            gyokanSize = GyokanSizeS
            reportHeaderRow = 4
            GroupHeaderRow = 2
        ElseIf outputStyleRow.ShisanhyoGyokanKbn = "1" Then
            gyokanSize = GyokanSizeL
            reportHeaderRow = 2
            GroupHeaderRow = 1
        ElseIf outputStyleRow.ShisanhyoGyokanKbn = "2" Then
            gyokanSize = GyokanSizeM
            reportHeaderRow = 3
            GroupHeaderRow = 1
        End If
        ' The capacities for all three spacings go to the public maxRowS, maxRowM and maxRowL
        ' fields; only maxRow, for the chosen spacing, drives the layout in this class.
        maxRowS = GetDetailMaxRows(PageHeader.Height, GyokanSizeS)
        maxRowM = GetDetailMaxRows(PageHeader.Height, GyokanSizeM)
        maxRowL = GetDetailMaxRows(PageHeader.Height, GyokanSizeL)

        maxRow = GetDetailMaxRows(PageHeader.Height, gyokanSize)
        ' Both copies are taken before SetShisanhyoHakushiData, which removes rows from each of
        ' them independently.
        shisanhyoHakushiMeisaiData1 = CType(customInfo.ShisanhyoHakushiMeisaiDs(customInfo.HairetsuNumber).Copy, CZaiShisanhyoHakushiMeisaiData)
        shisanhyoHakushiMeisaiData2 = CType(customInfo.ShisanhyoHakushiMeisaiDs(customInfo.HairetsuNumber).Copy, CZaiShisanhyoHakushiMeisaiData)
        shisanhyoHakushiMeisaiRow = CType(customInfo.ShisanhyoHakushiMeisaiDs(customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = -1", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        ' Collapses by OutputKbn, refreshes the table arrays, collapses further until pages fit,
        ' then builds the breakdown arrays; GetUchiwakeData comes after CheckHyoKbn because
        ' SetHyoKbnData can still remove rows from copy 2.
        SetShisanhyoHakushiData()
        GetHyoKbnData()
        '改ページの制御
        CheckHyoKbn()
        GetUchiwakeData()

        ' OutputTaiKbn 1 keeps tables 1 and 2 off the pages: their pages are simulated first so
        ' breakdowns that would sit beside them are accounted for, then both tables are marked not
        ' printed.
        If customInfo.OutputTaiKbn = 1 Then
            OutputDemoInitialize(False)
            If reportIndex < 3 Then OutputDemo(3)
        End If
        ' An empty table is never printed; a suppressed one is swapped for the HyoKbn -1 rows.
        If shisanhyoHakushiMeisaiRow1.Length = 0 Then
            outputFlg1 = False
        ElseIf customInfo.OutputTaiKbn = 1 Then
            outputFlg1 = False
            shisanhyoHakushiMeisaiRow1 = shisanhyoHakushiMeisaiRow
        End If
        If shisanhyoHakushiMeisaiRow2.Length = 0 Then
            outputFlg2 = False
        ElseIf customInfo.OutputTaiKbn = 1 Then
            outputFlg2 = False
            shisanhyoHakushiMeisaiRow2 = shisanhyoHakushiMeisaiRow
        End If

        ' OutputSonKbn 1 keeps table 3 off the pages. When tables 1 and 2 share a side and one of
        ' them prints, the simulation only runs from reportIndex 1; otherwise it starts at the
        ' first table (at table 3 when OutputTaiKbn is 1) and runs to the breakdown stage.
        If customInfo.OutputSonKbn = 1 Then
            If reportIndex >= 4 Then
            Else
                If isPage1And2 = True AndAlso (outputFlg1 = True OrElse outputFlg2 = True) Then
                    outputFlg3 = False
                    reportIndex = 1
                    OutputDemo(3)
                Else
                    If customInfo.OutputTaiKbn = 0 Then
                        OutputDemoInitialize(False)
                    Else
                        OutputDemoInitialize(True)
                    End If
                    If reportIndex < 4 Then
                        ' Column 0 holds the ten uEndFlags before simulating, column 1 their
                        ' values after simulating the HyoKbn 1/2 pages; column 1 stays False when
                        ' OutputTaiKbn is 1, so nothing below is reverted then.
                        Dim uFlagBeforeDemoOutput(9, 1) As Boolean
                        If customInfo.OutputTaiKbn = 0 Then
                            uFlagBeforeDemoOutput(0, 0) = uEndFlag1
                            uFlagBeforeDemoOutput(1, 0) = uEndFlag2
                            uFlagBeforeDemoOutput(2, 0) = uEndFlag3
                            uFlagBeforeDemoOutput(3, 0) = uEndFlag4
                            uFlagBeforeDemoOutput(4, 0) = uEndFlag5
                            uFlagBeforeDemoOutput(5, 0) = uEndFlag6
                            uFlagBeforeDemoOutput(6, 0) = uEndFlag7
                            uFlagBeforeDemoOutput(7, 0) = uEndFlag8
                            uFlagBeforeDemoOutput(8, 0) = uEndFlag9
                            uFlagBeforeDemoOutput(9, 0) = uEndFlag10

                            If reportIndex < 3 Then
                                OutputDemo(3)

                                uFlagBeforeDemoOutput(0, 1) = uEndFlag1
                                uFlagBeforeDemoOutput(1, 1) = uEndFlag2
                                uFlagBeforeDemoOutput(2, 1) = uEndFlag3
                                uFlagBeforeDemoOutput(3, 1) = uEndFlag4
                                uFlagBeforeDemoOutput(4, 1) = uEndFlag5
                                uFlagBeforeDemoOutput(5, 1) = uEndFlag6
                                uFlagBeforeDemoOutput(6, 1) = uEndFlag7
                                uFlagBeforeDemoOutput(7, 1) = uEndFlag8
                                uFlagBeforeDemoOutput(8, 1) = uEndFlag9
                                uFlagBeforeDemoOutput(9, 1) = uEndFlag10
                            End If

                        End If

                        ' Simulates the HyoKbn 3 page that will not be printed.
                        OutputDemo(4)

                        ' A group that was pending before and done after the simulated HyoKbn 1/2
                        ' pages is set pending again, because those pages are printed for real and
                        ' must place it; groups finished only on the simulated HyoKbn 3 page stay
                        ' done. For example uEndFlag2 False, then True after OutputDemo(3), ends
                        ' False.
                        If customInfo.OutputTaiKbn = 0 Then
                            If uFlagBeforeDemoOutput(0, 0) = False AndAlso uFlagBeforeDemoOutput(0, 1) = True Then uEndFlag1 = False
                            If uFlagBeforeDemoOutput(1, 0) = False AndAlso uFlagBeforeDemoOutput(1, 1) = True Then uEndFlag2 = False
                            If uFlagBeforeDemoOutput(2, 0) = False AndAlso uFlagBeforeDemoOutput(2, 1) = True Then uEndFlag3 = False
                            If uFlagBeforeDemoOutput(3, 0) = False AndAlso uFlagBeforeDemoOutput(3, 1) = True Then uEndFlag4 = False
                            If uFlagBeforeDemoOutput(4, 0) = False AndAlso uFlagBeforeDemoOutput(4, 1) = True Then uEndFlag5 = False
                            If uFlagBeforeDemoOutput(5, 0) = False AndAlso uFlagBeforeDemoOutput(5, 1) = True Then uEndFlag6 = False
                            If uFlagBeforeDemoOutput(6, 0) = False AndAlso uFlagBeforeDemoOutput(6, 1) = True Then uEndFlag7 = False
                            If uFlagBeforeDemoOutput(7, 0) = False AndAlso uFlagBeforeDemoOutput(7, 1) = True Then uEndFlag8 = False
                            If uFlagBeforeDemoOutput(8, 0) = False AndAlso uFlagBeforeDemoOutput(8, 1) = True Then uEndFlag9 = False
                            If uFlagBeforeDemoOutput(9, 0) = False AndAlso uFlagBeforeDemoOutput(9, 1) = True Then uEndFlag10 = False
                        End If
                    End If
                End If
            End If
        End If

        ' Same rule as tables 1 and 2: an empty table 3 is not printed, a suppressed one is
        ' swapped for the HyoKbn -1 rows.
        If shisanhyoHakushiMeisaiRow3.Length = 0 Then
            outputFlg3 = False
        ElseIf customInfo.OutputSonKbn = 1 Then
            outputFlg3 = False
            shisanhyoHakushiMeisaiRow3 = shisanhyoHakushiMeisaiRow
        End If
        '中止判定
        reportIndex = 1
        ' Real output starts at the first printed table: 1, 2 or 3, or 4 when none prints.
        If outputFlg1 = False Then
            reportIndex += 1
            If outputFlg2 = False Then
                reportIndex += 1
                If outputFlg3 = False Then
                    reportIndex += 1
                End If
            End If
        End If

        ' With breakdowns suppressed and no table printed, every group is marked done so the
        ' report is cancelled below.
        If (customInfo.OutputUchiKbn = 1 AndAlso outputFlg1 = False AndAlso outputFlg2 = False AndAlso outputFlg3 = False) Then
            uEndFlag1 = True
            uEndFlag2 = True
            uEndFlag3 = True
            uEndFlag4 = True
            uEndFlag5 = True
            uEndFlag6 = True
            uEndFlag7 = True
            uEndFlag8 = True
            uEndFlag9 = True
            uEndFlag10 = True
        End If

        ' Reselects the table arrays from copy 1, so the HyoKbn -1 swaps made above do not
        ' survive; the reportIndex start and the outputFlg fields are what keep suppressed tables
        ' off the pages.
        GetHyoKbnData()

        ' Cancels when no table prints and no breakdown is pending; otherwise attaches the
        ' subreports and clears the simulation flags so real placement skips no group.
        If outputFlg1 = False AndAlso outputFlg2 = False AndAlso outputFlg3 = False AndAlso _
            uEndFlag1 = True AndAlso uEndFlag2 = True AndAlso uEndFlag3 = True AndAlso uEndFlag4 = True AndAlso uEndFlag5 = True AndAlso _
            uEndFlag6 = True AndAlso uEndFlag7 = True AndAlso uEndFlag8 = True AndAlso uEndFlag9 = True AndAlso uEndFlag10 = True Then
            Me.Cancel()
        Else
            subRptClassL.UserContext = Me.UserContext
            subRptClassR.UserContext = Me.UserContext
            subRptClassL.Script = ""
            subRptClassR.Script = ""
            SubReportL.Report = subRptClassL
            SubReportR.Report = subRptClassR

            hasDemoOutoputEnd1 = False
            hasDemoOutoputEnd2 = False
            hasDemoOutoputEnd3 = False
            hasDemoOutoputEnd4 = False
            hasDemoOutoputEnd5 = False
            hasDemoOutoputEnd6 = False
            hasDemoOutoputEnd7 = False
            hasDemoOutoputEnd8 = False
            hasDemoOutoputEnd9 = False
            hasDemoOutoputEnd10 = False
        End If

    End Sub

    ''' <summary>
    ''' ヘッダーフォーマットイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' The title shows only on page 1 or the HyoKbn 1/2 page, and only when tables 1 and 2 both
        ' print on separate sides; with isPage1And2 it stays blank.
        If isPage1And2 = True OrElse (PageNumber <> 1 AndAlso taishakuOutPut = False) Then
            Title_c1.Value = ""
        ElseIf PageNumber = 1 OrElse taishakuOutPut = True Then
            If outputFlg1 = True AndAlso outputFlg2 = True Then
                Title_c1.Value = "貸  借  対  照  表"
            Else
                Title_c1.Value = ""
            End If
        Else
            Title_c1.Value = ""
        End If
        ' ChohyoKbn 0 clears the marker and 1 shows it.
        If shisanhyoHakushiHeaderRow.ChohyoKbn = 0 Then
            SeisanKbn.Value = ""
        ElseIf shisanhyoHakushiHeaderRow.ChohyoKbn = 1 Then
            SeisanKbn.Value = "※精算表※"

        End If
        ' The double rule under the title is hidden whenever the title is blank.
        If Me.Title_c1.Text = "" Then
            Line_c1.Visible = False
            Line20_c1.Visible = False
        Else
            Line_c1.Visible = True
            Line20_c1.Visible = True
        End If
    End Sub

    Private Sub ZaiGtHokokushikiShisanhyoOutputEdit_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Each fetched record is one page: NewPage.Before starts every detail on a new page, and
        ' reportIndex 9, set by Detail_Format, ends the report.
        If reportIndex = 9 Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
            Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Lays out one page: picks the tables for each side from reportIndex, moves reportIndex
        ' on, then fills the remaining rows with pending breakdowns.
        dataSourceL.Clear()
        dataSourceR.Clear()
        shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow
        shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow
        u10Len = 0
        outputUchiwakeFlg = False
        taishakuOutPut = False
        ' HyoKbn 1/2 page, split by which of tables 2 and 3 print. With both, isPage1And2 puts 1+2
        ' on the left and table 3 on the right, so all three tables are done; otherwise 1 and 2 go
        ' side by side and table 3 waits for its own page.
        If reportIndex = 1 Then
            If outputFlg2 And outputFlg3 Then
                If isPage1And2 Then
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow12
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow3
                    dataSourceL.Add(12)
                    ' While group 10 may still join table 3: if CheckHyoKbn already settled it
                    ' (uEndFlag10 True) they merge; otherwise they merge when table 3 plus group
                    ' 10 is under maxRow, else table 3 prints alone and group 10 becomes an
                    ' ordinary breakdown. Under M (maxRow 37) with 20 table rows and 8 group rows:
                    ' 4 + 20 + 12 = 36 < 37, so they merge.
                    If uHanteiFlag10 Then
                        u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                        If uEndFlag10 Then
                            AddSeizoGenkaPageList("R")
                        ElseIf reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                            AddSeizoGenkaPageList("R")
                            uEndFlag10 = True
                        Else
                            dataSourceR.Add(3)
                            uHanteiFlag10 = False
                            u10Len = 0
                        End If
                    Else
                        dataSourceR.Add(3)
                    End If
                    hEndFlag1 = True
                    hEndFlag2 = True
                    hEndFlag3 = True
                    reportIndex = 4
                Else
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow2
                    dataSourceL.Add(1)
                    dataSourceR.Add(2)
                    hEndFlag1 = True
                    hEndFlag2 = True
                    reportIndex = 3
                End If
            ElseIf outputFlg2 = False And outputFlg3 Then
                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1
                shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow3
                dataSourceL.Add(1)
                If uHanteiFlag10 Then
                    u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                    If uEndFlag10 Then
                        AddSeizoGenkaPageList("R")
                    ElseIf reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                        AddSeizoGenkaPageList("R")
                        uEndFlag10 = True
                    Else
                        dataSourceR.Add(3)
                        uHanteiFlag10 = False
                        u10Len = 0
                    End If
                Else
                    dataSourceR.Add(3)
                End If
                hEndFlag1 = True
                hEndFlag3 = True
                reportIndex = 4
            ElseIf outputFlg2 And outputFlg3 = False Then
                If isPage1And2 Then
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow12
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow
                    dataSourceL.Add(12)
                    hEndFlag1 = True
                    hEndFlag2 = True
                    reportIndex = 4
                Else
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow2
                    dataSourceL.Add(1)
                    dataSourceR.Add(2)
                    hEndFlag1 = True
                    hEndFlag2 = True
                    reportIndex = 4
                End If
            ElseIf outputFlg2 = False And outputFlg3 = False Then
                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1
                dataSourceL.Add(1)
                reportIndex = 4
            End If
            ' Marks this as the HyoKbn 1/2 page for the title and for IsUchiwakeOutput and the
            ' related placement rules.
            taishakuOutPut = True
            ' Running counts start at what the tables use, and at 0 for an empty side so
            ' HasUchiwakeOutputEnd can place a breakdown there even if it is taller than the page.
            ' u10Len is added on the right because RowR still holds the table 3 array taken before
            ' AddSeizoGenkaPageList swapped in the merged one.
            If outputFlg4 Then
                If shisanhyoHakushiMeisaiRowL.Length = 0 Then
                    uSumLenL = 0
                Else
                    uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length
                End If
                If shisanhyoHakushiMeisaiRowR.Length = 0 Then
                    uSumLenR = 0
                Else
                    uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length + u10Len
                End If
                ' Placement "2" keeps breakdowns off table pages; they wait for reportIndex 4.
                If outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn <> "2" Then
                    SetUchiwakeData()
                End If
            Else
                uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length
                uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length + u10Len
            End If
        ElseIf reportIndex = 2 Then
            If outputFlg1 = False And outputFlg3 Then
                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow2
                shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow3
                dataSourceL.Add(2)
                If uHanteiFlag10 Then
                    u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                    If uEndFlag10 Then
                        AddSeizoGenkaPageList("R")
                    ElseIf reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                        AddSeizoGenkaPageList("R")
                        uEndFlag10 = True
                    Else
                        dataSourceR.Add(3)
                        uHanteiFlag10 = False
                        u10Len = 0
                    End If
                Else
                    dataSourceR.Add(3)
                End If
                hEndFlag2 = True
                hEndFlag3 = True
                reportIndex = 4
            ElseIf outputFlg1 = False And outputFlg3 = False Then
                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow2
                shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow
                dataSourceL.Add(2)
                hEndFlag2 = True
                reportIndex = 4
            Else
                reportIndex = 3
            End If
            taishakuOutPut = True
            If outputFlg4 Then
                If shisanhyoHakushiMeisaiRowL.Length = 0 Then
                    uSumLenL = 0
                Else
                    uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length
                End If
                If shisanhyoHakushiMeisaiRowR.Length = 0 Then
                    uSumLenR = 0
                Else
                    uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length + u10Len
                End If
                If outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn <> "2" Then
                    SetUchiwakeData()
                End If
            Else
                uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length
                uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length + u10Len
            End If
        ElseIf reportIndex = 3 Then
            shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow3
            shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow
            If uHanteiFlag10 Then
                u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                If uEndFlag10 Then
                    AddSeizoGenkaPageList("L")
                Else
                    u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                    If reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                        uEndFlag10 = True
                        AddSeizoGenkaPageList("L")
                    Else
                        uHanteiFlag10 = False
                        u10Len = 0
                        dataSourceL.Add(3)
                    End If
                End If
            Else
                dataSourceL.Add(3)
            End If
            hEndFlag3 = True
            ' Same counting as the HyoKbn 1/2 page, but u10Len goes to the left because table 3
            ' sits there.
            If outputFlg4 Then
                If shisanhyoHakushiMeisaiRowL.Length = 0 Then
                    uSumLenL = 0
                Else
                    uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length + u10Len
                End If
                If shisanhyoHakushiMeisaiRowR.Length = 0 Then
                    uSumLenR = 0
                Else
                    uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length
                End If
                If outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn <> "2" Then
                    SetUchiwakeData()
                End If
            Else
                uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length + u10Len
                uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length
            End If
            reportIndex = 4
        ElseIf reportIndex = 4 Then
            ' Breakdown-only pages: both sides start empty and reportIndex stays 4 until every
            ' group is done.
            If customInfo.OutputUchiKbn = 1 Then
                outputFlg4 = False
            End If
            uSumLenL = 0
            uSumLenR = 0
            If outputFlg4 Then
                outputUchiwakeFlg = True
                SetUchiwakeData()
                If uEndFlag1 And uEndFlag2 And uEndFlag3 And uEndFlag4 And uEndFlag5 And uEndFlag6 And uEndFlag7 And uEndFlag8 And uEndFlag9 And uEndFlag10 Then
                    reportIndex = 9
                Else
                    reportIndex = 4
                End If
            Else
                reportIndex = 9
            End If
        ElseIf reportIndex = 9 Then

        End If

        ' After a table page, goes straight to the end when breakdowns are suppressed or none is
        ' pending, so no empty breakdown page follows.
        If reportIndex = 4 Then
            If customInfo.OutputUchiKbn = 1 Then
                reportIndex = 9
            ElseIf uEndFlag1 AndAlso uEndFlag2 AndAlso uEndFlag3 AndAlso uEndFlag4 AndAlso uEndFlag5 AndAlso uEndFlag6 AndAlso uEndFlag7 AndAlso uEndFlag8 AndAlso uEndFlag9 AndAlso uEndFlag10 Then
                reportIndex = 9
            End If
        End If


        ' The data sources are set after layout, on the subreports that ReportStart attached.
        Me.SubReportR.Report.DataSource = dataSourceR
        Me.SubReportL.Report.DataSource = dataSourceL
    End Sub

    ''' <summary>
    ''' フッターフォーマットイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PageFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' The office name is printed only when the style asks for it.
        If outputStyleRow.JimushoNameOutputKbn = False Then
            Me.JimushoName.Value = String.Empty
        Else
            Me.JimushoName.Value = shisanhyoHakushiHeaderRow.JimushoName
        End If

        ' fusenDspKbn makes Fusen appear on the first page only.
        If fusenDspKbn = False Then
            Me.Fusen.Value = shisanhyoHakushiHeaderRow.Fusen
            fusenDspKbn = True
        Else
            Me.Fusen.Value = ""
        End If
    End Sub

    Private Sub ZaiGtHokokushikiShisanhyoOutputEdit_ReportEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        ' Releases the customization once all pages are done.
        Me.customInfo = Nothing
    End Sub

    Private Sub SetShisanhyoHakushiData()
        ' Group 1 is selected from both copies with the same filter and sort, so index i names the
        ' same row in each.
        Dim tmpMeisaiRow1 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 1"),
        "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '借方
        Dim tmpMeisaiRow2 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 1"),
        "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類1
        Dim tmpMeisaiRow21 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() 'データセット更新用
        Dim tmpMeisaiRow22 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() 'データセット更新用

        ' Group 1 by OutputKbn: 1 removes GyoRenban 1 and 2 rows of table 1 from copy 1 and marks
        ' the group done; 2, for all but the last row, removes those rows from copy 2 and any
        ' other row from copy 1, leaving it pending; 3 removes rows after the first two and before
        ' the last from copy 1 and marks it done. The last row processed sets uEndFlag1.
        For i As Integer = 0 To tmpMeisaiRow1.Length - 1
            If tmpMeisaiRow1(i).OutputKbn = 1 Then
                If tmpMeisaiRow1(i).HyoKbn = 1 Then
                    If tmpMeisaiRow1(i).GyoRenban = 1 OrElse tmpMeisaiRow1(i).GyoRenban = 2 Then
                        shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                          tmpMeisaiRow1(i)
                        )
                    End If
                End If
                uEndFlag1 = True
            ElseIf tmpMeisaiRow1(i).OutputKbn = 2 Then
                If i < tmpMeisaiRow1.Length - 1 Then
                    If tmpMeisaiRow1(i).HyoKbn = 1 Then
                        If tmpMeisaiRow1(i).GyoRenban = 1 OrElse tmpMeisaiRow1(i).GyoRenban = 2 Then
                            shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                              tmpMeisaiRow2(i)
                            )
                        Else
                            shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                              tmpMeisaiRow1(i)
                            )
                        End If
                    Else
                        shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                          tmpMeisaiRow1(i)
                        )
                    End If
                End If

                uEndFlag1 = False
            ElseIf tmpMeisaiRow1(i).OutputKbn = 3 Then
                If i > 1 AndAlso i < tmpMeisaiRow1.Length - 1 Then
                    shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                      tmpMeisaiRow1(i)
                    )
                End If
                uEndFlag1 = True
            End If
        Next

        tmpMeisaiRow21 = DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 2"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類2
        ' Groups 2 to 9: every row but the last leaves copy 1 when OutputKbn is 2 (breakdown
        ' pending) or 3 (done), so the table keeps only the last (total) row; copy 2 keeps them
        ' all for the breakdown. The loop stops at Length - 2, so a one-row group keeps its row
        ' and an empty one is skipped.
        For i As Integer = 0 To tmpMeisaiRow21.Length - 2
            If tmpMeisaiRow21(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow21(i)
                )
                uEndFlag2 = False
            ElseIf tmpMeisaiRow21(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow21(i)
                )
                uEndFlag2 = True
            End If
        Next
        tmpMeisaiRow22 = DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
        String.Format("UchiwakeNumber = 3"),
        "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
      ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類3
        ' Group 3, same rule as group 2, setting uEndFlag3.
        For i As Integer = 0 To tmpMeisaiRow22.Length - 2
            If tmpMeisaiRow22(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow22(i)
                )
                uEndFlag3 = False
            ElseIf tmpMeisaiRow22(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow22(i)
                )
                uEndFlag3 = True
            End If
        Next

        Dim tmpMeisaiRow23 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 4"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類4
        ' Group 4, same rule, setting uEndFlag4.
        For i As Integer = 0 To tmpMeisaiRow23.Length - 2
            If tmpMeisaiRow23(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow23(i)
                )
                uEndFlag4 = False
            ElseIf tmpMeisaiRow23(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow23(i)
                )
                uEndFlag4 = True
            End If
        Next

        Dim tmpMeisaiRow24 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 5"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類5
        ' Group 5, same rule, setting uEndFlag5.
        For i As Integer = 0 To tmpMeisaiRow24.Length - 2
            If tmpMeisaiRow24(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow24(i)
                )
                uEndFlag5 = False
            ElseIf tmpMeisaiRow24(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow24(i)
                )
                uEndFlag5 = True
            End If
        Next
        Dim tmpMeisaiRow25 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 6"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類6
        ' Group 6, same rule, setting uEndFlag6.
        For i As Integer = 0 To tmpMeisaiRow25.Length - 2
            If tmpMeisaiRow25(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow25(i)
                )
                uEndFlag6 = False
            ElseIf tmpMeisaiRow25(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow25(i)
                )
                uEndFlag6 = True
            End If
        Next
        Dim tmpMeisaiRow26 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 7"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類7
        ' Group 7, same rule, setting uEndFlag7.
        For i As Integer = 0 To tmpMeisaiRow26.Length - 2
            If tmpMeisaiRow26(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow26(i)
                )
                uEndFlag7 = False
            ElseIf tmpMeisaiRow26(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow26(i)
                )
                uEndFlag7 = True
            End If
        Next
        Dim tmpMeisaiRow27 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 8"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類8
        ' Group 8, same rule, setting uEndFlag8.
        For i As Integer = 0 To tmpMeisaiRow27.Length - 2
            If tmpMeisaiRow27(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow27(i)
                )
                uEndFlag8 = False
            ElseIf tmpMeisaiRow27(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow27(i)
                )
                uEndFlag8 = True
            End If
        Next
        Dim tmpMeisaiRow28 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 9"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類9
        ' Group 9, same rule, setting uEndFlag9.
        For i As Integer = 0 To tmpMeisaiRow28.Length - 2
            If tmpMeisaiRow28(i).OutputKbn = 2 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow28(i)
                )
                uEndFlag9 = False
            ElseIf tmpMeisaiRow28(i).OutputKbn = 3 Then
                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                  tmpMeisaiRow28(i)
                )
                uEndFlag9 = True
            End If
        Next
        Dim tmpMeisaiRow29 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(
          String.Format("UchiwakeNumber = 10"),
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"
        ), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類10
        ' Group 10 rows all leave copy 1, so they never show inside a table; OutputKbn 1 means
        ' merge with table 3 (uHanteiFlag10 True, nothing pending), 2 a separate pending
        ' breakdown, 3 nothing to print. The last row decides both flags.
        For i As Integer = 0 To tmpMeisaiRow29.Length - 1
            If tmpMeisaiRow29(i).OutputKbn = 1 Then
                uEndFlag10 = True
                uHanteiFlag10 = True
            ElseIf tmpMeisaiRow29(i).OutputKbn = 2 Then
                uEndFlag10 = False
                uHanteiFlag10 = False
            ElseIf tmpMeisaiRow29(i).OutputKbn = 3 Then
                uEndFlag10 = True
                uHanteiFlag10 = False
            End If
            shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
              tmpMeisaiRow29(i)
            )


        Next

        shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()
        shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()

    End Sub

    Private Sub CheckHyoKbn()
        ' This local u10Len hides the field of the same name, so the field is not changed here.
        Dim u10Len As Integer = 0
        Dim i As Integer

        ' Each pass collapses one more group (i = 1 to 10) in whichever table still overflows,
        ' until tables 1 and 2 fit together on one side, sharing one header block.
        ' SetHyoKbnData(1, 1) runs on the first pass in every case. Under M (maxRow 37), tables of
        ' 20 and 15 rows need 20 + 4 + 15 = 39 > 37, but 24 and 19 alone fit, so the first pass
        ' only touches group 1 and the next pass tests the new lengths.
        For i = 1 To 10
            If maxRow < shisanhyoHakushiMeisaiRow1.Length + (reportHeaderRow + GroupHeaderRow) + shisanhyoHakushiMeisaiRow2.Length Then
                If maxRow < reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow1.Length Then
                    SetHyoKbnData(1, i)
                ElseIf i = 1 Then
                    SetHyoKbnData(1, i)
                End If
                If maxRow < reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow2.Length Then
                    SetHyoKbnData(2, i)
                End If
            Else
                isPage1And2 = True
                If i = 1 Then SetHyoKbnData(1, i)
                Exit For
            End If
        Next

        ' Table 3 is counted with the group 10 rows while they are meant to merge.
        If 0 < shisanhyoHakushiMeisaiRow020.Length AndAlso uHanteiFlag10 Then
            u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
        Else
            u10Len = 0
        End If

        ' Collapses groups of table 3 until it fits; a fit with group 10 included settles the
        ' merge by setting uEndFlag10. On pass 10 SetHyoKbnData collapses nothing but drops the
        ' merge when the first group 10 row has OutputKbn 0.
        For i = 1 To 10
            If maxRow < reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len Then
                SetHyoKbnData(3, i)
            ElseIf 0 < shisanhyoHakushiMeisaiRow020.Length AndAlso uHanteiFlag10 Then
                uEndFlag10 = True
                Exit For
            Else
                Exit For
            End If
        Next
    End Sub

    Private Sub SetHyoKbnData(ByVal hyoKbn As Integer, ByVal i As Integer)
        ' Works on rows of group i still in copy 1 whose OutputKbn is 0, the value not handled by
        ' SetShisanhyoHakushiData.
        Dim tmpMeisaiRow1 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = _
          DirectCast(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("HyoKbn = {0} AND UchiwakeNumber = {1}", hyoKbn, i),
        "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        Dim tmpMeisaiRow2 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() '枝番分類後データセット用

        Dim nextHyoKbn As Integer
        ' Group 1 of table 1 repeats the OutputKbn 1/2 rules of SetShisanhyoHakushiData: if the
        ' table (with table 2 when they share a side) still overflows, nextHyoKbn 2 moves detail
        ' into the breakdown and leaves it pending; otherwise only GyoRenban 1 and 2 rows leave
        ' copy 1 and the group is done.
        If hyoKbn = 1 AndAlso i = 1 Then
            If isPage1And2 AndAlso maxRow < (shisanhyoHakushiMeisaiRow1.Length + (reportHeaderRow + GroupHeaderRow) + shisanhyoHakushiMeisaiRow2.Length) Then
                nextHyoKbn = 2
            ElseIf isPage1And2 = False AndAlso maxRow < (shisanhyoHakushiMeisaiRow1.Length + (reportHeaderRow + GroupHeaderRow)) Then
                nextHyoKbn = 2
            Else
                nextHyoKbn = 1
            End If

            tmpMeisaiRow2 = DirectCast(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("HyoKbn = {0} AND UchiwakeNumber = {1}", hyoKbn, i),
              "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

            For j As Integer = 0 To tmpMeisaiRow1.Length - 1
                If tmpMeisaiRow1(j).OutputKbn = 0 Then
                    If nextHyoKbn = 1 Then
                        If tmpMeisaiRow1(j).GyoRenban = 1 OrElse tmpMeisaiRow1(j).GyoRenban = 2 Then
                            shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                              tmpMeisaiRow1(j)
                            )
                        End If
                        uEndFlag1 = True
                    ElseIf nextHyoKbn = 2 Then
                        ' The last row stays in the table as its total.
                        If j < tmpMeisaiRow1.Length - 1 Then
                            If tmpMeisaiRow1(j).GyoRenban = 1 OrElse tmpMeisaiRow1(j).GyoRenban = 2 Then
                                shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                                  tmpMeisaiRow2(j)
                                )
                            Else
                                shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                                  tmpMeisaiRow1(j)
                                )
                            End If
                        End If
                        uEndFlag1 = False
                    End If
                End If
            Next
            shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()
        Else
            If hyoKbn = 3 AndAlso i = 10 Then
                If 0 < shisanhyoHakushiMeisaiRow020.Length Then
                    If shisanhyoHakushiMeisaiRow020(0).OutputKbn = 0 Then
                        uEndFlag10 = False
                        uHanteiFlag10 = False
                    End If
                End If
            Else
                ' Other groups: rows with OutputKbn 0, except the last, leave the table and
                ' the breakdown becomes pending. uEndFlag10 is not touched in this branch.
                For j As Integer = 0 To tmpMeisaiRow1.Length - 2
                    If tmpMeisaiRow1(j).OutputKbn = 0 Then
                        shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(
                          tmpMeisaiRow1(j)
                        )
                        Select Case i
                            Case 1
                                uEndFlag1 = False
                            Case 2
                                uEndFlag2 = False
                            Case 3
                                uEndFlag3 = False
                            Case 4
                                uEndFlag4 = False
                            Case 5
                                uEndFlag5 = False
                            Case 6
                                uEndFlag6 = False
                            Case 7
                                uEndFlag7 = False
                            Case 8
                                uEndFlag8 = False
                            Case 9
                                uEndFlag9 = False
                        End Select
                    End If
                Next
            End If

        End If
        ' Commits the removals and reselects the arrays so the next fit test in CheckHyoKbn sees
        ' the shorter table.
        shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()
        GetHyoKbnData()
    End Sub

    Private Sub GetHyoKbnData()
        ' The arrays hold the current rows of tables 1, 2 and 3 in copy 1.
        shisanhyoHakushiMeisaiRow1 = CType(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 1",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        shisanhyoHakushiMeisaiRow2 = CType(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 2",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        ' Sorted by HyoKbn first so table 1's rows come before table 2's when both are printed as
        ' code 12.
        shisanhyoHakushiMeisaiRow12 = CType(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 1 OR HyoKbn = 2",
          "HyoKbn ASC, GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        shisanhyoHakushiMeisaiRow3 = CType(shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 3",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        ' Group 10 comes from copy 2 because SetShisanhyoHakushiData removed every group 10 row
        ' from copy 1.
        shisanhyoHakushiMeisaiRow020 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 10",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        ' Without group 10 rows there is nothing to merge or print for it.
        If shisanhyoHakushiMeisaiRow020.Length = 0 Then
            uEndFlag10 = True
            uHanteiFlag10 = False
        End If

    End Sub

    Private Sub GetUchiwakeData()
        ' For groups 1 to 9 the last breakdown row is relabelled as the total: name "合計", brackets
        ' cleared, shading AmikakeChuDaiKei. These edits change rows of copy 2 only; the total row
        ' in copy 1, shown in the table, keeps its own values. An empty group counts as done.
        shisanhyoHakushiMeisaiRow011 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 1",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類１
        If shisanhyoHakushiMeisaiRow011.Length = 0 Then
            uEndFlag1 = True
        Else
            shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow012 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 2",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類２
        If shisanhyoHakushiMeisaiRow012.Length = 0 Then
            uEndFlag2 = True
        Else
            shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow013 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 3",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類３
        If shisanhyoHakushiMeisaiRow013.Length = 0 Then
            uEndFlag3 = True
        Else
            shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow014 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 4",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類4
        If shisanhyoHakushiMeisaiRow014.Length = 0 Then
            uEndFlag4 = True
        Else
            shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow015 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 5",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類5
        If shisanhyoHakushiMeisaiRow015.Length = 0 Then
            uEndFlag5 = True
        Else
            shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow016 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 6",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類6
        If shisanhyoHakushiMeisaiRow016.Length = 0 Then
            uEndFlag6 = True
        Else
            shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow017 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 7",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類7
        If shisanhyoHakushiMeisaiRow017.Length = 0 Then
            uEndFlag7 = True
        Else
            shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow018 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 8",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類８
        If shisanhyoHakushiMeisaiRow018.Length = 0 Then
            uEndFlag8 = True
        Else
            shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If
        shisanhyoHakushiMeisaiRow019 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 9",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類9
        If shisanhyoHakushiMeisaiRow019.Length = 0 Then
            uEndFlag9 = True
        Else
            shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).KamokuName = "合計"
            shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).MeishoKakkoHidari = String.Empty
            shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).MeishoKakkoMigi = String.Empty
            shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).AmikakeKbn = AmikakeChuDaiKei
        End If

        ' Group 10 keeps its last row unchanged; an empty group counts as done.
        shisanhyoHakushiMeisaiRow020 = CType(shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 10",
          "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()) '分類10
        If shisanhyoHakushiMeisaiRow020.Length = 0 Then
            uEndFlag10 = True
        End If

    End Sub

    Private Sub SetUchiwakeData()
        ' Groups are tried in number order, each taking space only while the running counts allow;
        ' codes 101 to 110 are what HasUchiwakeOutputEnd adds to a data source. Groups 1 to 5 are
        ' passed as BS (isBs True) and 6 to 10 as not.
        uEndFlag1 = HasUchiwakeOutputEnd(uEndFlag1, 101, shisanhyoHakushiMeisaiRow011.Length, True, hasDemoOutoputEnd1)
        uEndFlag2 = HasUchiwakeOutputEnd(uEndFlag2, 102, shisanhyoHakushiMeisaiRow012.Length, True, hasDemoOutoputEnd2)
        uEndFlag3 = HasUchiwakeOutputEnd(uEndFlag3, 103, shisanhyoHakushiMeisaiRow013.Length, True, hasDemoOutoputEnd3)
        uEndFlag4 = HasUchiwakeOutputEnd(uEndFlag4, 104, shisanhyoHakushiMeisaiRow014.Length, True, hasDemoOutoputEnd4)
        uEndFlag5 = HasUchiwakeOutputEnd(uEndFlag5, 105, shisanhyoHakushiMeisaiRow015.Length, True, hasDemoOutoputEnd5)
        uEndFlag6 = HasUchiwakeOutputEnd(uEndFlag6, 106, shisanhyoHakushiMeisaiRow016.Length, False, hasDemoOutoputEnd6)
        uEndFlag7 = HasUchiwakeOutputEnd(uEndFlag7, 107, shisanhyoHakushiMeisaiRow017.Length, False, hasDemoOutoputEnd7)
        uEndFlag8 = HasUchiwakeOutputEnd(uEndFlag8, 108, shisanhyoHakushiMeisaiRow018.Length, False, hasDemoOutoputEnd8)
        uEndFlag9 = HasUchiwakeOutputEnd(uEndFlag9, 109, shisanhyoHakushiMeisaiRow019.Length, False, hasDemoOutoputEnd9)
        ' Group 10 is placed here only when it is not merged with table 3.
        If Not uHanteiFlag10 Then
            uEndFlag10 = HasUchiwakeOutputEnd(uEndFlag10, 110, shisanhyoHakushiMeisaiRow020.Length, False, hasDemoOutoputEnd10)
        End If
    End Sub

    Private Sub OutputDemoInitialize(ByVal taishakuSonekiKbn As Boolean)
        ' False starts the simulation at the first non-empty table (1, 2 or 3), or 4 when none has
        ' rows; True starts at table 3, or 4 when it is empty.
        If taishakuSonekiKbn = False Then
            Me.reportIndex = 1
            If shisanhyoHakushiMeisaiRow1.Length = 0 Then
                Me.reportIndex += 1
                If shisanhyoHakushiMeisaiRow2.Length = 0 Then
                    Me.reportIndex += 1
                    If shisanhyoHakushiMeisaiRow3.Length = 0 Then
                        Me.reportIndex += 1
                    End If
                End If
            End If
        Else
            Me.reportIndex = 3
            If shisanhyoHakushiMeisaiRow3.Length = 0 Then
                Me.reportIndex += 1
            End If
        End If
    End Sub

    Private Sub OutputDemo(ByVal endReportIndex As Integer)
        ' Lays out pages like Detail_Format without printing them, to move reportIndex, the
        ' hEndFlags and the uEndFlags on; it decides by row counts rather than the outputFlg
        ' fields. Codes it adds to the data sources are dropped by the next Detail_Format.
        If endReportIndex <= reportIndex Then Return

        isDemoOutputting = True

        shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow
        shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow
        ' Starts each simulated page with no group 10 rows counted.
        u10Len = 0
        If reportIndex = 1 Then
            If shisanhyoHakushiMeisaiRow2.Length > 0 AndAlso shisanhyoHakushiMeisaiRow3.Length > 0 Then
                If Me.isPage1And2 Then
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow12
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow3

                    ' Same merge decision as Detail_Format, but only the flags change;
                    ' AddSeizoGenkaPageList is not called.
                    If uHanteiFlag10 Then
                        u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                        If Not uEndFlag10 Then
                            If reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                                uEndFlag10 = True
                            Else
                                uHanteiFlag10 = False
                                u10Len = 0
                            End If
                        End If
                    End If

                    Me.hEndFlag1 = True
                    Me.hEndFlag2 = True
                    Me.hEndFlag3 = True
                    Me.reportIndex = 4
                Else
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow2

                    Me.hEndFlag1 = True
                    Me.hEndFlag2 = True
                    Me.reportIndex = 3
                End If
            ElseIf shisanhyoHakushiMeisaiRow2.Length = 0 AndAlso shisanhyoHakushiMeisaiRow3.Length > 0 Then
                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1
                shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow3

                If uHanteiFlag10 Then
                    u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                    If Not uEndFlag10 Then
                        If reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                            uEndFlag10 = True
                        Else
                            uHanteiFlag10 = False
                            u10Len = 0

                        End If
                    End If
                End If

                Me.hEndFlag1 = True
                Me.hEndFlag3 = True
                Me.reportIndex = 4
            ElseIf shisanhyoHakushiMeisaiRow2.Length > 0 AndAlso shisanhyoHakushiMeisaiRow3.Length = 0 Then
                If Me.isPage1And2 Then
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow12
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow

                    Me.hEndFlag1 = True
                    Me.hEndFlag2 = True
                    Me.reportIndex = 4
                Else
                    shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1
                    shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow2

                    Me.hEndFlag1 = True
                    Me.hEndFlag2 = True
                    Me.reportIndex = 4
                End If
            ElseIf shisanhyoHakushiMeisaiRow2.Length = 0 AndAlso shisanhyoHakushiMeisaiRow3.Length = 0 Then
                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow1

                Me.reportIndex = 4
            End If
            ' Same running counts as Detail_Format, 0 for an empty side.
            If shisanhyoHakushiMeisaiRowL.Length = 0 Then
                uSumLenL = 0
            Else
                uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length
            End If
            If shisanhyoHakushiMeisaiRowR.Length = 0 Then
                uSumLenR = 0
            Else
                uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length + u10Len
            End If
            ' taishakuOutPut is True only around SetUchiwakeData, so the placement rules treat
            ' this as the HyoKbn 1/2 page, and it is False again afterwards.
            Me.taishakuOutPut = True
            If outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn <> "2" Then
                SetUchiwakeData()
            End If
            Me.taishakuOutPut = False
        ElseIf reportIndex = 2 Then
            ' Table 1 is empty: table 2 on the left, with table 3 (and group 10 if it fits) on the
            ' right when table 3 has rows.
            If shisanhyoHakushiMeisaiRow3.Length > 0 Then

                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow2
                shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow3

                If uHanteiFlag10 Then
                    u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                    If Not uEndFlag10 Then
                        If reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                            uEndFlag10 = True
                        Else
                            uHanteiFlag10 = False
                            u10Len = 0
                        End If
                    End If
                End If

                Me.hEndFlag2 = True
                Me.hEndFlag3 = True
                Me.reportIndex = 4
            ElseIf shisanhyoHakushiMeisaiRow3.Length = 0 Then
                shisanhyoHakushiMeisaiRowL = shisanhyoHakushiMeisaiRow2
                shisanhyoHakushiMeisaiRowR = shisanhyoHakushiMeisaiRow

                Me.hEndFlag2 = True
                Me.reportIndex = 4
            Else
                Me.reportIndex = 3
            End If
            If shisanhyoHakushiMeisaiRowL.Length = 0 Then
                uSumLenL = 0
            Else
                uSumLenL = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowL.Length
            End If
            If shisanhyoHakushiMeisaiRowR.Length = 0 Then
                uSumLenR = 0
            Else
                uSumLenR = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRowR.Length + u10Len
            End If
            Me.taishakuOutPut = True
            If outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn <> "2" Then
                SetUchiwakeData()
            End If
            Me.taishakuOutPut = False
        ElseIf reportIndex = 3 Then
            ' Simulated HyoKbn 3 page: table 3 on the left, with u10Len counted there, and the
            ' right side free.
            Me.shisanhyoHakushiMeisaiRowL = Me.shisanhyoHakushiMeisaiRow3
            Me.shisanhyoHakushiMeisaiRowR = Me.shisanhyoHakushiMeisaiRow

            If uHanteiFlag10 Then
                u10Len = reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow020.Length
                If Not uEndFlag10 Then
                    If reportHeaderRow + GroupHeaderRow + shisanhyoHakushiMeisaiRow3.Length + u10Len < maxRow Then
                        uEndFlag10 = True
                    Else
                        uHanteiFlag10 = False
                        u10Len = 0
                    End If
                End If
            End If

            Me.hEndFlag3 = True
            If Me.shisanhyoHakushiMeisaiRowL.Length = 0 Then
                Me.uSumLenL = 0
            Else
                Me.uSumLenL = reportHeaderRow + GroupHeaderRow + Me.shisanhyoHakushiMeisaiRowL.Length + u10Len
            End If
            If Me.shisanhyoHakushiMeisaiRowR.Length = 0 Then
                Me.uSumLenR = 0
            Else
                Me.uSumLenR = reportHeaderRow + GroupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length
            End If

            If outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn <> "2" Then
                SetUchiwakeData()
            End If

            Me.reportIndex = 4
        End If

        ' Each pass moves reportIndex to 3 or 4, so the recursion stops once endReportIndex is
        ' reached.
        If reportIndex < endReportIndex Then
            OutputDemo(endReportIndex)
        End If

        isDemoOutputting = False
    End Sub

    ''' <summary>
    ''' 表内最大行数を取得する
    ''' </summary>
    ''' <param name="headerHeight">
    ''' Pageheaderの高さ
    ''' </param>
    ''' <returns>
    ''' 最大行数
    ''' </returns>
    ''' <remarks></remarks>
    Private Function GetDetailMaxRows(ByVal headerHeight As Single, ByVal gyokanSize As Single) As Integer
        ' PaperWidth is the page's vertical extent because the page is landscape. With the
        ' designer values, 11.69306 - 0.4 - 0.3 - 0.5 - 0.3597222 is about 10.13 inches, which
        ' RoundDown turns into 56 rows at 0.18, 37 at 0.27 and 28 at 0.36.
        Dim detailHeigth As Single = Me.PageSettings.PaperWidth - Me.PageSettings.Margins.Top - Me.PageSettings.Margins.Bottom - headerHeight - Me.PageFooter.Height
        Dim RtnRows As Integer = CInt(Framework.Library.Math.RoundDown(CDec(detailHeigth / gyokanSize), 0))

        Return RtnRows
    End Function

    Private Sub AddSeizoGenkaPageList(outputKbn As String)
        Dim tmpMeisaiData As New CZaiShisanhyoHakushiMeisaiData
        Dim dataRow3 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow

        ' Copies table 3 and then the group 10 rows into a new data set so the merged side prints
        ' as code 3; ImportRow leaves the source rows in place.
        For i As Integer = 0 To shisanhyoHakushiMeisaiRow3.Length - 1
            tmpMeisaiData.C_ZaiShisanhyoHakushiMeisai.ImportRow(shisanhyoHakushiMeisaiRow3(i))
        Next

        For i As Integer = 0 To shisanhyoHakushiMeisaiRow020.Length - 1
            ' Sets the configured title on the group 10 rows in copy 2 before each is imported, so
            ' the copy carries it as well.
            shisanhyoHakushiMeisaiRow020(i).TitleName = shosaiSeizogenkaHyodai
            tmpMeisaiData.C_ZaiShisanhyoHakushiMeisai.ImportRow(shisanhyoHakushiMeisaiRow020(i))
        Next

        shisanhyoHakushiMeisaiRow3 = CType(tmpMeisaiData.C_ZaiShisanhyoHakushiMeisai.Select, CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        ' Code 3 is added to the chosen side only when the merged set has rows.
        If Not shisanhyoHakushiMeisaiRow3.Length = 0 Then
            If outputKbn.Equals("L") Then
                dataSourceL.Add(3)
            Else
                dataSourceR.Add(3)
            End If
        End If

        seizouGenkaInSonekiFlg = True
    End Sub

    ''' <summary>
    ''' 内訳が出力された場合の最後の判定
    ''' </summary>
    ''' <param name="uEndFlag">処理中の内訳の判定</param>
    ''' <param name="uchiwakeNumber">内訳番号</param>
    ''' <param name="meisaiCnt">明細数</param>
    ''' <param name="isBs">BSの内訳出力であるかどうか</param>
    ''' <param name="hasDemoOutputEnd">デモ終了したことがあるかどうか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function HasUchiwakeOutputEnd(ByVal uEndFlag As Boolean, ByVal uchiwakeNumber As Integer, ByVal meisaiCnt As Integer, ByVal isBs As Boolean, ByVal hasDemoOutputEnd As Boolean) As Boolean

        ' Returns the new uEndFlag; only a pending group, not already placed during simulation, is
        ' considered. Under M with maxRow 37, uSumLenL 30, uSumLenR 10 and a 5-row group, both
        ' counts become 39 and 19; the left overflows and goes back to 30, the right fits at 19,
        ' so outside simulation the group goes right and is done.
        If IsUchiwakeOutput(isBs) Then
            If uEndFlag = False Then
                If hasDemoOutputEnd = False Then
                    Me.uSumLenL += reportHeaderRow + GroupHeaderRow + meisaiCnt
                    Me.uSumLenR += reportHeaderRow + GroupHeaderRow + meisaiCnt

                    'PLの場合は常にRサイドに出力される
                    ' PLの場合は残っているのがLサイドのみの場合出力方法に関わらずそこに出力される
                    ' Lに一度出力されて、Rのマスタ設定によって出力できない場合繰越表現を出す必要がないため次へ行く
                    If IsPLUchiwakeOutputOnlyRSide(isBs) OrElse Me.maxRow < Me.uSumLenL OrElse IsBSPLUchiwakeOutputOnlyRSide(isBs) Then
                        Me.uSumLenL -= (reportHeaderRow + GroupHeaderRow + meisaiCnt)
                        ' A side that held nothing takes the breakdown even when it is taller than
                        ' maxRow, so an oversized group can still be placed.
                        If Me.uSumLenL = 0 Then
                            Me.uSumLenL += (reportHeaderRow + GroupHeaderRow + meisaiCnt)
                            uEndFlag = True
                            Me.dataSourceL.Add(uchiwakeNumber)
                        End If
                        ' The right side is refused when it must stay clear for table 3 or the
                        ' group does not fit; a right side that held nothing still takes it unless
                        ' the left already did.
                        If IsUchiwakeOutputOnlyLSide(isBs) OrElse maxRow < uSumLenR Then
                            Me.uSumLenR -= reportHeaderRow + GroupHeaderRow + meisaiCnt
                            If Me.uSumLenR = 0 AndAlso uEndFlag = False Then
                                Me.uSumLenR += reportHeaderRow + GroupHeaderRow + meisaiCnt
                                uEndFlag = True
                                Me.dataSourceR.Add(uchiwakeNumber)
                            End If
                        Else
                            ' During simulation with the demo rule met, the group is recorded as
                            ' placed but kept pending, and its rows are freed from the right-hand
                            ' count.
                            If HasDemoUchiwakeOutputEnd(isBs) Then
                                Me.uSumLenR -= reportHeaderRow + GroupHeaderRow + meisaiCnt
                                Me.dataSourceR.Add(uchiwakeNumber)
                                SetDemoOutputFlg(uchiwakeNumber)
                                uEndFlag = False
                            Else
                                uEndFlag = True
                                Me.dataSourceR.Add(uchiwakeNumber)
                            End If
                        End If
                    Else
                        ' Fits on the left: the right-hand count gives back its share. While
                        ' simulating the HyoKbn 1/2 page with OutputTaiKbn 0, the group is
                        ' recorded but stays pending.
                        Me.uSumLenR -= (reportHeaderRow + GroupHeaderRow + meisaiCnt)
                        If Me.isDemoOutputting AndAlso Me.customInfo.OutputTaiKbn = 0 AndAlso Me.taishakuOutPut Then
                            Me.dataSourceL.Add(uchiwakeNumber)
                            SetDemoOutputFlg(uchiwakeNumber)
                            Return False
                        Else
                            uEndFlag = True
                            Me.dataSourceL.Add(uchiwakeNumber)
                        End If

                    End If
                End If
            End If
        End If
        Return uEndFlag
    End Function

    Private Function IsUchiwakeOutput(ByVal isBs As Boolean) As Boolean
        ' Placement "0" allows a breakdown beside any table.
        If outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn = "0" Then
            Return True
        Else
            If isBs Then
                'BS
                If Not Me.taishakuOutPut AndAlso Me.reportIndex = 3 Then Return False
                Return True
            Else
                ' PL groups are kept off a page once tables 1 and 2 are placed while table 3 is
                ' not yet placed.
                If Me.hEndFlag1 AndAlso Me.hEndFlag2 AndAlso Not Me.hEndFlag3 Then Return False
                Return True
            End If
        End If

    End Function

    ''' <summary>
    ''' PLの内訳出力でRサイドの表が全て出力された場合
    ''' </summary>
    ''' <param name="isBs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPLUchiwakeOutputOnlyRSide(ByVal isBs As Boolean) As Boolean

        ' True only for a PL group on the HyoKbn 1/2 page, with placement not "0", once table 3 is
        ' placed together with table 1 or 2; the left side is then closed to it.
        If Not isBs AndAlso Me.taishakuOutPut Then
            If Me.outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn = "0" Then
                Return False
            Else
                If Me.hEndFlag1 OrElse Me.hEndFlag2 Then
                    If Me.hEndFlag3 Then
                        Return True
                    End If
                End If
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' 帳票が繰越出力の場合はRサイドに出力されていない
    ''' 片寄せの必要なBSのRサイドに内訳が出力されている場合は次に出力される内訳は網掛けされないので入れる
    ''' 帳票が繰越出力ではない場合は片寄せのPLもしくはBS対照表ではない場合
    ''' Rサイドに出力されていない場合は内容を入れる
    ''' </summary>
    ''' <param name="isBs">
    ''' BSであるか
    ''' </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBSPLUchiwakeOutputOnlyRSide(ByVal isBs As Boolean) As Boolean
        ' Never on breakdown-only pages. Under placement "1", a BS group off the HyoKbn 1/2 page
        ' or a PL group on it falls through the empty branches to True; every other case is False.
        If reportIndex = 4 Then Return False
        Select Case Me.outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn
            Case "1" 'BS対照表
                If isBs AndAlso Not Me.taishakuOutPut Then
                ElseIf Not isBs AndAlso Me.taishakuOutPut Then
                Else
                    Return False
                End If
            Case Else
                Return False
        End Select
        Return True
    End Function

    Private Function IsUchiwakeOutputOnlyLSide(ByVal isBs As Boolean) As Boolean
        ' True for a BS group on the HyoKbn 1/2 page, with placement not "0", when table 3 is
        ' printed and already placed with table 1 or 2, so the right side, which holds table 3, is
        ' refused.
        If isBs AndAlso Me.taishakuOutPut Then
            If Me.outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn = "0" Then
                Return False
            Else
                If Me.hEndFlag1 OrElse Me.hEndFlag2 Then
                    If Me.hEndFlag3 AndAlso outputFlg3 Then
                        Return True
                    End If
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' デモ出力で終わったかもしれないもの
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function HasDemoUchiwakeOutputEnd(ByVal isBs As Boolean) As Boolean

        ' Only during simulation: table 3 not suppressed and already placed; or tables 1 and 2
        ' printed while table 3 is not yet placed; or, on the breakdown stage with tables 1 and 2
        ' printed, a BS group under placement "1".
        If Me.isDemoOutputting Then
            If Me.customInfo.OutputSonKbn = 0 AndAlso Me.hEndFlag3 Then
                Return True
            ElseIf Me.customInfo.OutputTaiKbn = 0 AndAlso Me.hEndFlag3 = False Then
                Return True
            ElseIf Me.customInfo.OutputTaiKbn = 0 AndAlso Me.hEndFlag3 AndAlso Me.reportIndex = 4 Then
                If isBs AndAlso Me.outputStyleRow.ShisanhyoUchiwakeOutputBashoKbn = "1" Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function

    Private Sub SetDemoOutputFlg(ByVal uchiwakeNumber As Integer)
        ' Maps codes 101 to 110 to their hasDemoOutoputEnd flag; any other code changes nothing.
        Select Case uchiwakeNumber
            Case 101
                hasDemoOutoputEnd1 = True
            Case 102
                hasDemoOutoputEnd2 = True
            Case 103
                hasDemoOutoputEnd3 = True
            Case 104
                hasDemoOutoputEnd4 = True
            Case 105
                hasDemoOutoputEnd5 = True
            Case 106
                hasDemoOutoputEnd6 = True
            Case 107
                hasDemoOutoputEnd7 = True
            Case 108
                hasDemoOutoputEnd8 = True
            Case 109
                hasDemoOutoputEnd9 = True
            Case 110
                hasDemoOutoputEnd10 = True
        End Select
    End Sub


End Class
