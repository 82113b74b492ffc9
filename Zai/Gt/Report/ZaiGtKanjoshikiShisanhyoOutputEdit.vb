' Prints the balance sheet and income statement pages (titled 貸借対照表 and 損益計算書) as two subreports
' side by side, plus pages for breakdown groups, on A3 landscape. Each subreport's data source is
' a list of integer codes that name which row arrays to print. ReportStart copies the
' customization's detail dataset twice. It prunes copy 1 into tables selected by HyoKbn 1–4 and
' keeps breakdown groups (UchiwakeNumber 1–10) in copy 2, and row counts measured against maxRow
' decide which groups leave their table. Detail_Format then works as a page state machine on
' reportIndex: 1/2 is the table 1–2 page, 3/4 is the table 3–4 page, 5 packs pending groups into
' pages, and 9 makes FetchData stop. The uEndFlag fields and the shared header-row counts
' (groupHeaderRow, pLgroupHeaderRow, seizoGenkaTitleRow) must be set before any method that adds
' up rows.
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtKanjoshikiShisanhyoOutputEdit
  Inherits ZaiFwAREditBase

#Region "定数"

  ''' <summary>
  ''' OutputKbn values compared against row data: 1 keeps a breakdown group inside its table, 2
  ''' sends it to breakdown pages; the value 3 is tested as a bare literal next to them.
  ''' </summary>
  Private Const OutputKbnHyonai As Integer = 1
  Private Const OutputKbnUchiwake As Integer = 2
  ''' <summary>
  ''' Rows charged for each separator between breakdown groups in one column; GetOutputRowCount
  ''' multiplies the separator count from GetUchiwakeHyoCount by this.
  ''' </summary>
  Private Const BlankRow As Integer = 1

  ''' <summary>
  ''' Row pitch in inches for the three spacings. With the designer sizes the detail area is about
  ''' 9.753 in, so GetDetailMaxRows yields 54 rows for S, 36 for M and 27 for L.
  ''' </summary>
  Private Const GyokanSizeS As Single = 0.18F
  Private Const GyokanSizeM As Single = 0.27F
  Private Const GyokanSizeL As Single = 0.36F

  ''' <summary>
  ''' Inches taken off the page header on breakdown pages; ReportStart turns the freed height into
  ''' extra rows in uchiwakePageHeaderRow.
  ''' </summary>
  Private Const UchiwakeShukushoSize As Single = 0.48F

  ''' <summary>
  ''' Header reduction on income statement pages with middle spacing: PageHeader_Format moves
  ''' controls up by this, and GetDetailMaxRows adds it back when computing maxRowMSoneki.
  ''' </summary>
  Private Const GyokanSizeMisHederAjust As Single = 0.09F

  ''' <summary>
  ''' AmikakeKbn given to the last row of every breakdown group when GetUchiwakeData relabels that
  ''' row as the group total.
  ''' </summary>
  Private Const AmikakeChuDaiKei As Integer = 2

  ''' <summary>
  ''' Name prefix of the hidden version label; PageHeader_Format never moves controls whose name
  ''' starts with it.
  ''' </summary>
  Private Const LabelVersion As String = "lblVersion"

#End Region

#Region "メンバ変数"

  ''' <summary>
  ''' Rows that fit the detail area at the pitch chosen by ShisanhyoGyokanKbn. It is set once in
  ''' ReportStart and is the overflow limit for CheckHyoKbn, SetUchiwakeData and OutputBlank.
  ''' </summary>
  Public maxRow As Integer
  Public customInfo As ZaiGtShisanhyoHakushiOutputResultData
  Public shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow
  ''' <summary>
  ''' Rows with HyoKbn = -1, selected from the original dataset rather than a copy; Detail_Format
  ''' starts both columns on this array before choosing real tables.
  ''' </summary>
  Public shisanhyoHakushiMeisaiRow As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  ''' <summary>
  ''' Table arrays re-selected from copy 1 by GetHyoKbnData. Row1 and Row2 feed the balance sheet
  ''' page; Row201 and Row202 are the HyoKbn 2 subsets with FusaiJunshisanKbn 1 and 2, each charged
  ''' a group header. Row3 and Row4 feed the income statement page.
  ''' </summary>
  Public shisanhyoHakushiMeisaiRow1 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  Public shisanhyoHakushiMeisaiRow2 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  Public shisanhyoHakushiMeisaiRow201 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  Public shisanhyoHakushiMeisaiRow202 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  Public shisanhyoHakushiMeisaiRow12 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  Public shisanhyoHakushiMeisaiRow3 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  Public shisanhyoHakushiMeisaiRow4 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  ''' <summary>
  ''' Breakdown group arrays 011–020 hold UchiwakeNumber 1–10 from copy 2. SetUchiwakeData places
  ''' them as codes 101–110, and Row020 is also appended under table 4 when it fits there.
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

  Public isPage1And2 As Boolean = False
  ''' <summary>
  ''' Page kind the next Detail_Format will build: 1/2 balance sheet, 3/4 income statement, 5
  ''' breakdown pages, 9 end. ReportStart sets the first value and each Detail_Format advances it.
  ''' </summary>
  Public reportIndex As Integer
  ''' <summary>
  ''' Rows committed to the left and right columns of the current page; table pages compute them
  ''' from array lengths, breakdown pages accumulate them from zero in SetUchiwakeData.
  ''' </summary>
  Public uSumLenL As Integer
  Public uSumLenR As Integer
  ''' <summary>
  ''' Row capacity at the small, middle and large pitches, computed once in ReportStart;
  ''' SetGyokanSize and OutputBlank choose among them when ShisanhyoGyokanKbn is "0".
  ''' </summary>
  Public maxRowS As Integer
  Public maxRowM As Integer
  Public maxRowMSoneki As Integer
  Public maxRowL As Integer
  ''' <summary>
  ''' Extra rows a breakdown page gains from its shorter header; OutputBlank adds it to the page
  ''' limit whenever outputUchiwakeFlg is set.
  ''' </summary>
  Public uchiwakePageHeaderRow As Integer
  ''' <summary>
  ''' True only while Detail_Format builds a breakdown page; OutputBlank reads it to choose small
  ''' spacing and to skip the blank frame.
  ''' </summary>
  Public outputUchiwakeFlg As Boolean = False
  ''' <summary>
  ''' Blank framed rows for the right column, written by OutputBlank on every detail format; this
  ''' class never reads them back.
  ''' </summary>
  Public blankWakuOutputKbn As Boolean
  Public blankWakuRowCount As Integer
  Public shosaiSeizogenkaHyodai As String
  ''' <summary>
  ''' Set True by AddSeizoGenkaPageList once the group 10 rows are appended under table 4.
  ''' </summary>
  Public seizouGenkaInSonekiFlg As Boolean = False
  ''' <summary>
  ''' Spacing picked by SetGyokanSize: "1", "2" or "3", the same codes ReportStart maps to
  ''' GyokanSizeL, M and S. This class only assigns it.
  ''' </summary>
  Public gyokanAutoSize As String
  ''' <summary>
  ''' Subreport instances; ReportStart gives them the base UserContext and hands them to SubReportL
  ''' and SubReportR.
  ''' </summary>
  Private subRptClassL As New ZaiGtKanjoshikiShisanhyoOutputEditSubL
  Private subRptClassR As New ZaiGtKanjoshikiShisanhyoOutputEditSubR
  Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

  ''' <summary>
  ''' Two separate copies of one detail dataset. Copy 1 is pruned into the tables and copy 2 keeps
  ''' the breakdown rows and their relabeling, so a row removed from one copy stays in the other.
  ''' </summary>
  Public shisanhyoHakushiMeisaiData1 As New CZaiShisanhyoHakushiMeisaiData
  Public shisanhyoHakushiMeisaiData2 As New CZaiShisanhyoHakushiMeisaiData

  ''' <summary>
  ''' Arrays whose lengths give the current page's row totals; on the income statement page R keeps
  ''' table 4 as it was before group 10 was appended.
  ''' </summary>
  Private shisanhyoHakushiMeisaiRowL As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()
  Private shisanhyoHakushiMeisaiRowR As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow()

  ''' <summary>
  ''' outputFlg1–4 say whether tables 1–4 print, and outputFlg5 whether breakdown pages print. All
  ''' start True and only ReportStart clears them.
  ''' </summary>
  Private outputFlg1 As Boolean = True
  Private outputFlg2 As Boolean = True
  Private outputFlg3 As Boolean = True
  Private outputFlg4 As Boolean = True
  Private outputFlg5 As Boolean = True

  ''' <summary>
  ''' Rows group 10 adds under table 4 (its length plus one blank row); zero when group 10 is not
  ''' appended on the current page.
  ''' </summary>
  Private u10Len As Integer

  Private hEndFlag1 As Boolean = False
  Private hEndFlag2 As Boolean = False
  Private hEndFlag3 As Boolean = False
  Private hEndFlag4 As Boolean = False

  ''' <summary>
  ''' uEndFlag1–10 are True when breakdown group n needs no further breakdown page. Groups 1–9 start
  ''' True and group 10 starts False; the pruning methods lower or raise them, SetUchiwakeData
  ''' raises them as groups get placed, and the report ends once all ten are True.
  ''' </summary>
  Private uEndFlag1 As Boolean = True
  Private uEndFlag2 As Boolean = True
  Private uEndFlag3 As Boolean = True
  Private uEndFlag4 As Boolean = True
  Private uEndFlag5 As Boolean = True
  Private uEndFlag6 As Boolean = True
  Private uEndFlag7 As Boolean = True
  Private uEndFlag8 As Boolean = True
  Private uEndFlag9 As Boolean = True
  Private uEndFlag10 As Boolean = False
  ''' <summary>
  ''' True while group 10 may still be placed under table 4; once False, group 10 is handled like
  ''' any other group on breakdown pages.
  ''' </summary>
  Private uHanteiFlag10 As Boolean = True

  ''' <summary>
  ''' Codes handed to the subreports: 1–4 for tables, 101–110 for breakdown groups 1–10. Both lists
  ''' are cleared and refilled on every Detail_Format.
  ''' </summary>
  Private dataSourceL As New ArrayList
  Private dataSourceR As New ArrayList

  ''' <summary>
  ''' Page kind being laid out, copied from reportIndex before Detail_Format advances it;
  ''' PageHeader_Format chooses the title and header size from it.
  ''' </summary>
  Private currentReportIndex As Integer

  ''' <summary>
  ''' Turned True by the first page footer, so the Fusen text prints only once.
  ''' </summary>
  Private fusenDspKbn As Boolean = False

  ''' <summary>
  ''' Rows charged per group header on balance sheet and breakdown pages. pLgroupHeaderRow is the
  ''' same for income statement tables, and seizoGenkaTitleRow is the title of appended group 10.
  ''' The triple is 4/2/4 at small spacing, 3/1/3 at middle and 2/1/2 at large.
  ''' </summary>
  Private groupHeaderRow As Integer

  ''' <summary>
  ''' Designer header height and right subreport X, saved in ReportStart so the breakdown-page
  ''' header and the subreport shift are measured from fixed values.
  ''' </summary>
  Private initialPageHeaderHight As Single

  Private initialSubReportRX As Single

  Private pLgroupHeaderRow As Integer

  ''' <summary>
  ''' When True, PageHeader_Format shrinks the header on income statement pages; set for
  ''' ShisanhyoGyokanKbn "2" or when SetGyokanSize picks middle spacing.
  ''' </summary>
  Private gyokanJidoMiddleSize As Boolean = False

  Private seizoGenkaTitleRow As Integer
#End Region

#Region "コンストラクタ"

  Public Sub New()
    '
    ' この呼び出しは、デザイナで必要です。
    '
    InitializeComponent()


    ' Set after InitializeComponent so the designer setup cannot overwrite it.
    Me.Category = ZaiFwConst.Category.Gt
  End Sub

#End Region

#Region "デザイナで生成されたコード"

  ''' <summary>
  ''' Detail holds only the two subreports, each 0.5 in high and 7.547 in wide; SubReportR starts at
  ''' X 7.598, right after SubReportL.
  ''' </summary>
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private SubReportL As GrapeCity.ActiveReports.SectionReportModel.SubReport
  Private SubReportR As GrapeCity.ActiveReports.SectionReportModel.SubReport
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  ''' <summary>
  ''' Hidden label whose name begins with LabelVersion, so the header shift in PageHeader_Format
  ''' leaves it in place.
  ''' </summary>
  Private lblVersion_1_0_32 As GrapeCity.ActiveReports.SectionReportModel.Label
  ''' <summary>
  ''' Title text is replaced on every page by PageHeader_Format; the two rule lines below it are
  ''' shown only when a title is set.
  ''' </summary>
  Private Title_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Line20_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private RuikeiKikan As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblRuikei_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblJigyoNen1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblJigyoTuki1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblJigyoHi1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblJigyoNendoKara_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblJigyoNen2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblJigyoTuki2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblJigyoHi17_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblTanni_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblNen1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private TeishutsuGengo As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private FromTeishutsuTsuki As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private TeishutsuNen As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblTuki1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblHi1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private FromTeishutsuHi As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblKessan_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblJigyouNendo_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblGenzai_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private SeisanKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private JimushoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Fusen As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtKanjoshikiShisanhyoOutputEdit))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.SubReportL = New GrapeCity.ActiveReports.SectionReportModel.SubReport
    Me.SubReportR = New GrapeCity.ActiveReports.SectionReportModel.SubReport
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.lblVersion_1_0_32 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Title_c1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Line20_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.RuikeiKikan = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblRuikei_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblJigyoNen1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblJigyoTuki1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblJigyoHi1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblJigyoNendoKara_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblJigyoNen2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblJigyoTuki2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblJigyoHi17_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblTanni_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblNen1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.TeishutsuGengo = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.FromTeishutsuTsuki = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TeishutsuNen = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblTuki1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblHi1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.FromTeishutsuHi = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblKessan_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblJigyouNendo_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblGenzai_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.SeisanKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.JimushoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Fusen = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    CType(Me.lblVersion_1_0_32, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RuikeiKikan, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblRuikei_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyoNen1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyoTuki1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyoHi1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyoNendoKara_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyoNen2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyoTuki2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyoHi17_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTanni_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromTeishutsuTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTuki1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromTeishutsuHi, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblJigyouNendo_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblGenzai_c1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SeisanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Fusen, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReportL, Me.SubReportR})
    Me.Detail.Height = 0.5!
    Me.Detail.Name = "Detail"
    '
    'SubReportL
    '
    Me.SubReportL.CloseBorder = False
    Me.SubReportL.Height = 0.5!
    Me.SubReportL.Left = 0.066!
    Me.SubReportL.Name = "SubReportL"
    Me.SubReportL.Report = Nothing
    Me.SubReportL.ReportName = "ZaiGtKanjoshikiShisanhyoOutputEditSubL"
    Me.SubReportL.Top = 0.0!
    Me.SubReportL.Width = 7.547!
    '
    'SubReportR
    '
    Me.SubReportR.CloseBorder = False
    Me.SubReportR.Height = 0.5!
    Me.SubReportR.Left = 7.598!
    Me.SubReportR.Name = "SubReportR"
    Me.SubReportR.Report = Nothing
    Me.SubReportR.ReportName = "ZaiGtKanjoshikiShisanhyoOutputEditSubR"
    Me.SubReportR.Top = 0.0!
    Me.SubReportR.Width = 7.547!
    '
    'PageHeader
    '
    Me.PageHeader.CanGrow = False
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVersion_1_0_32, Me.Title_c1, Me.Line20_c1, Me.Line_c1, Me.KomonsakiID, Me.KomonsakiName, Me.RuikeiKikan, Me.lblRuikei_c1, Me.lblJigyoNen1_c1, Me.FromJigyoNendoGGG, Me.FromJigyoNendoMM, Me.FromJigyoNendoYY, Me.lblJigyoTuki1_c1, Me.lblJigyoHi1_c1, Me.FromJigyoNendoDD, Me.lblJigyoNendoKara_c1, Me.lblJigyoNen2_c1, Me.ToJigyoNendoGGG, Me.ToJigyoNendoMM, Me.ToJigyoNendoYY, Me.lblJigyoTuki2_c1, Me.lblJigyoHi17_c1, Me.ToJigyoNendoDD, Me.lblTanni_c1, Me.Tanni, Me.lblNen1_c1, Me.TeishutsuGengo, Me.FromTeishutsuTsuki, Me.TeishutsuNen, Me.lblTuki1_c1, Me.lblHi1_c1, Me.FromTeishutsuHi, Me.lblKessan_c1, Me.lblJigyouNendo_c1, Me.lblGenzai_c1, Me.SeisanKbn})
    Me.PageHeader.Height = 0.8798611!
    Me.PageHeader.Name = "PageHeader"
    '
    'lblVersion_1_0_32
    '
    Me.lblVersion_1_0_32.Height = 0.2!
    Me.lblVersion_1_0_32.HyperLink = Nothing
    Me.lblVersion_1_0_32.Left = 0.0!
    Me.lblVersion_1_0_32.Name = "lblVersion_1_0_32"
    Me.lblVersion_1_0_32.Style = ""
    Me.lblVersion_1_0_32.Text = "Label1"
    Me.lblVersion_1_0_32.Top = 0.0!
    Me.lblVersion_1_0_32.Visible = False
    Me.lblVersion_1_0_32.Width = 0.2!
    '
    'Title_c1
    '
    Me.Title_c1.CanGrow = False
    Me.Title_c1.Height = 0.3!
    Me.Title_c1.Left = 6.2995!
    Me.Title_c1.Name = "Title_c1"
    Me.Title_c1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center"
    Me.Title_c1.Text = "ＸＸＸＸ勘定式試算表"
    Me.Title_c1.Top = 0.04999999!
    Me.Title_c1.Width = 2.612!
    '
    'Line20_c1
    '
    Me.Line20_c1.Height = 0.0!
    Me.Line20_c1.Left = 6.223!
    Me.Line20_c1.LineWeight = 1.0!
    Me.Line20_c1.Name = "Line20_c1"
    Me.Line20_c1.Top = 0.350625!
    Me.Line20_c1.Width = 2.765!
    Me.Line20_c1.X1 = 6.223!
    Me.Line20_c1.X2 = 8.988!
    Me.Line20_c1.Y1 = 0.350625!
    Me.Line20_c1.Y2 = 0.350625!
    '
    'Line_c1
    '
    Me.Line_c1.Height = 0.0!
    Me.Line_c1.Left = 6.223!
    Me.Line_c1.LineWeight = 1.0!
    Me.Line_c1.Name = "Line_c1"
    Me.Line_c1.Top = 0.390625!
    Me.Line_c1.Width = 2.765!
    Me.Line_c1.X1 = 6.223!
    Me.Line_c1.X2 = 8.988!
    Me.Line_c1.Y1 = 0.390625!
    Me.Line_c1.Y2 = 0.390625!
    '
    'KomonsakiID
    '
    Me.KomonsakiID.CanGrow = False
    Me.KomonsakiID.Height = 0.1968504!
    Me.KomonsakiID.Left = 0.0625!
    Me.KomonsakiID.Name = "KomonsakiID"
    Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; ddo-char-set: 1"
    Me.KomonsakiID.Text = "XXXXX"
    Me.KomonsakiID.Top = 0.680625!
    Me.KomonsakiID.Width = 0.4715223!
    '
    'KomonsakiName
    '
    Me.KomonsakiName.CanGrow = False
    Me.KomonsakiName.Height = 0.1968504!
    Me.KomonsakiName.Left = 0.6535001!
    Me.KomonsakiName.Name = "KomonsakiName"
    Me.KomonsakiName.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: left"
    Me.KomonsakiName.Text = "サンプル株式会社Ｘ懸ＸＸＸＸＸＸＸＸＸＸ"
    Me.KomonsakiName.Top = 0.680625!
    Me.KomonsakiName.Width = 3.54169!
    '
    'RuikeiKikan
    '
    Me.RuikeiKikan.CanGrow = False
    Me.RuikeiKikan.Height = 0.1649606!
    Me.RuikeiKikan.Left = 0.5033749!
    Me.RuikeiKikan.Name = "RuikeiKikan"
    Me.RuikeiKikan.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left"
    Me.RuikeiKikan.Text = "平成 xx年xx月xx日～平成 xx年xx月xx日"
    Me.RuikeiKikan.Top = 0.495!
    Me.RuikeiKikan.Width = 2.496063!
    '
    'lblRuikei_c1
    '
    Me.lblRuikei_c1.Height = 0.165!
    Me.lblRuikei_c1.HyperLink = Nothing
    Me.lblRuikei_c1.Left = 0.054625!
    Me.lblRuikei_c1.Name = "lblRuikei_c1"
    Me.lblRuikei_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblRuikei_c1.Text = "累計："
    Me.lblRuikei_c1.Top = 0.495!
    Me.lblRuikei_c1.Width = 0.529!
    '
    'lblJigyoNen1_c1
    '
    Me.lblJigyoNen1_c1.Height = 0.165!
    Me.lblJigyoNen1_c1.HyperLink = Nothing
    Me.lblJigyoNen1_c1.Left = 12.29475!
    Me.lblJigyoNen1_c1.Name = "lblJigyoNen1_c1"
    Me.lblJigyoNen1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyoNen1_c1.Text = "年"
    Me.lblJigyoNen1_c1.Top = 0.510625!
    Me.lblJigyoNen1_c1.Width = 0.2043553!
    '
    'FromJigyoNendoGGG
    '
    Me.FromJigyoNendoGGG.CanGrow = False
    Me.FromJigyoNendoGGG.Height = 0.165!
    Me.FromJigyoNendoGGG.Left = 11.788!
    Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
    Me.FromJigyoNendoGGG.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.FromJigyoNendoGGG.Text = "平成"
    Me.FromJigyoNendoGGG.Top = 0.510625!
    Me.FromJigyoNendoGGG.Width = 0.3417569!
    '
    'FromJigyoNendoMM
    '
    Me.FromJigyoNendoMM.CanGrow = False
    Me.FromJigyoNendoMM.Height = 0.165!
    Me.FromJigyoNendoMM.Left = 12.44837!
    Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
    Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromJigyoNendoMM.Text = "XX"
    Me.FromJigyoNendoMM.Top = 0.510625!
    Me.FromJigyoNendoMM.Width = 0.2043553!
    '
    'FromJigyoNendoYY
    '
    Me.FromJigyoNendoYY.CanGrow = False
    Me.FromJigyoNendoYY.Height = 0.165!
    Me.FromJigyoNendoYY.Left = 12.09425!
    Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
    Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromJigyoNendoYY.Text = "XX"
    Me.FromJigyoNendoYY.Top = 0.510625!
    Me.FromJigyoNendoYY.Width = 0.2043553!
    '
    'lblJigyoTuki1_c1
    '
    Me.lblJigyoTuki1_c1.Height = 0.165!
    Me.lblJigyoTuki1_c1.HyperLink = Nothing
    Me.lblJigyoTuki1_c1.Left = 12.64988!
    Me.lblJigyoTuki1_c1.Name = "lblJigyoTuki1_c1"
    Me.lblJigyoTuki1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyoTuki1_c1.Text = "月"
    Me.lblJigyoTuki1_c1.Top = 0.510625!
    Me.lblJigyoTuki1_c1.Width = 0.2043553!
    '
    'lblJigyoHi1_c1
    '
    Me.lblJigyoHi1_c1.Height = 0.165!
    Me.lblJigyoHi1_c1.HyperLink = Nothing
    Me.lblJigyoHi1_c1.Left = 12.98837!
    Me.lblJigyoHi1_c1.Name = "lblJigyoHi1_c1"
    Me.lblJigyoHi1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyoHi1_c1.Text = "日"
    Me.lblJigyoHi1_c1.Top = 0.510625!
    Me.lblJigyoHi1_c1.Width = 0.2043553!
    '
    'FromJigyoNendoDD
    '
    Me.FromJigyoNendoDD.CanGrow = False
    Me.FromJigyoNendoDD.Height = 0.165!
    Me.FromJigyoNendoDD.Left = 12.8035!
    Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
    Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromJigyoNendoDD.Text = "XX"
    Me.FromJigyoNendoDD.Top = 0.510625!
    Me.FromJigyoNendoDD.Width = 0.2043553!
    '
    'lblJigyoNendoKara_c1
    '
    Me.lblJigyoNendoKara_c1.Height = 0.165!
    Me.lblJigyoNendoKara_c1.HyperLink = Nothing
    Me.lblJigyoNendoKara_c1.Left = 13.15325!
    Me.lblJigyoNendoKara_c1.Name = "lblJigyoNendoKara_c1"
    Me.lblJigyoNendoKara_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyoNendoKara_c1.Text = "～"
    Me.lblJigyoNendoKara_c1.Top = 0.510625!
    Me.lblJigyoNendoKara_c1.Width = 0.2043553!
    '
    'lblJigyoNen2_c1
    '
    Me.lblJigyoNen2_c1.Height = 0.165!
    Me.lblJigyoNen2_c1.HyperLink = Nothing
    Me.lblJigyoNen2_c1.Left = 13.8695!
    Me.lblJigyoNen2_c1.Name = "lblJigyoNen2_c1"
    Me.lblJigyoNen2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyoNen2_c1.Text = "年"
    Me.lblJigyoNen2_c1.Top = 0.510625!
    Me.lblJigyoNen2_c1.Width = 0.2043553!
    '
    'ToJigyoNendoGGG
    '
    Me.ToJigyoNendoGGG.CanGrow = False
    Me.ToJigyoNendoGGG.Height = 0.165!
    Me.ToJigyoNendoGGG.Left = 13.34612!
    Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
    Me.ToJigyoNendoGGG.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.ToJigyoNendoGGG.Text = "平成"
    Me.ToJigyoNendoGGG.Top = 0.510625!
    Me.ToJigyoNendoGGG.Width = 0.3417569!
    '
    'ToJigyoNendoMM
    '
    Me.ToJigyoNendoMM.CanGrow = False
    Me.ToJigyoNendoMM.Height = 0.165!
    Me.ToJigyoNendoMM.Left = 14.0075!
    Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
    Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.ToJigyoNendoMM.Text = "XX"
    Me.ToJigyoNendoMM.Top = 0.510625!
    Me.ToJigyoNendoMM.Width = 0.2043553!
    '
    'ToJigyoNendoYY
    '
    Me.ToJigyoNendoYY.CanGrow = False
    Me.ToJigyoNendoYY.Height = 0.165!
    Me.ToJigyoNendoYY.Left = 13.65337!
    Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
    Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.ToJigyoNendoYY.Text = "XX"
    Me.ToJigyoNendoYY.Top = 0.510625!
    Me.ToJigyoNendoYY.Width = 0.2043553!
    '
    'lblJigyoTuki2_c1
    '
    Me.lblJigyoTuki2_c1.Height = 0.165!
    Me.lblJigyoTuki2_c1.HyperLink = Nothing
    Me.lblJigyoTuki2_c1.Left = 14.22362!
    Me.lblJigyoTuki2_c1.Name = "lblJigyoTuki2_c1"
    Me.lblJigyoTuki2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyoTuki2_c1.Text = "月"
    Me.lblJigyoTuki2_c1.Top = 0.510625!
    Me.lblJigyoTuki2_c1.Width = 0.2043553!
    '
    'lblJigyoHi17_c1
    '
    Me.lblJigyoHi17_c1.Height = 0.165!
    Me.lblJigyoHi17_c1.HyperLink = Nothing
    Me.lblJigyoHi17_c1.Left = 14.56213!
    Me.lblJigyoHi17_c1.Name = "lblJigyoHi17_c1"
    Me.lblJigyoHi17_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyoHi17_c1.Text = "日"
    Me.lblJigyoHi17_c1.Top = 0.510625!
    Me.lblJigyoHi17_c1.Width = 0.2043553!
    '
    'ToJigyoNendoDD
    '
    Me.ToJigyoNendoDD.CanGrow = False
    Me.ToJigyoNendoDD.Height = 0.165!
    Me.ToJigyoNendoDD.Left = 14.36162!
    Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
    Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.ToJigyoNendoDD.Text = "XX"
    Me.ToJigyoNendoDD.Top = 0.510625!
    Me.ToJigyoNendoDD.Width = 0.2043553!
    '
    'lblTanni_c1
    '
    Me.lblTanni_c1.Height = 0.165!
    Me.lblTanni_c1.HyperLink = Nothing
    Me.lblTanni_c1.Left = 14.47687!
    Me.lblTanni_c1.Name = "lblTanni_c1"
    Me.lblTanni_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left"
    Me.lblTanni_c1.Text = "単位"
    Me.lblTanni_c1.Top = 0.700625!
    Me.lblTanni_c1.Width = 0.3421506!
    '
    'Tanni
    '
    Me.Tanni.CanGrow = False
    Me.Tanni.Height = 0.165!
    Me.Tanni.Left = 14.81975!
    Me.Tanni.Name = "Tanni"
    Me.Tanni.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.Tanni.Text = "XX円"
    Me.Tanni.Top = 0.700625!
    Me.Tanni.Width = 0.3427806!
    '
    'lblNen1_c1
    '
    Me.lblNen1_c1.Height = 0.165!
    Me.lblNen1_c1.HyperLink = Nothing
    Me.lblNen1_c1.Left = 12.29475!
    Me.lblNen1_c1.Name = "lblNen1_c1"
    Me.lblNen1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblNen1_c1.Text = "年"
    Me.lblNen1_c1.Top = 0.700625!
    Me.lblNen1_c1.Width = 0.2043553!
    '
    'TeishutsuGengo
    '
    Me.TeishutsuGengo.CanGrow = False
    Me.TeishutsuGengo.Height = 0.165!
    Me.TeishutsuGengo.Left = 11.788!
    Me.TeishutsuGengo.Name = "TeishutsuGengo"
    Me.TeishutsuGengo.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.TeishutsuGengo.Text = "平成"
    Me.TeishutsuGengo.Top = 0.700625!
    Me.TeishutsuGengo.Width = 0.3417569!
    '
    'FromTeishutsuTsuki
    '
    Me.FromTeishutsuTsuki.CanGrow = False
    Me.FromTeishutsuTsuki.Height = 0.165!
    Me.FromTeishutsuTsuki.Left = 12.44938!
    Me.FromTeishutsuTsuki.Name = "FromTeishutsuTsuki"
    Me.FromTeishutsuTsuki.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromTeishutsuTsuki.Text = "XX"
    Me.FromTeishutsuTsuki.Top = 0.700625!
    Me.FromTeishutsuTsuki.Width = 0.2043553!
    '
    'TeishutsuNen
    '
    Me.TeishutsuNen.CanGrow = False
    Me.TeishutsuNen.Height = 0.165!
    Me.TeishutsuNen.Left = 12.09425!
    Me.TeishutsuNen.Name = "TeishutsuNen"
    Me.TeishutsuNen.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.TeishutsuNen.Text = "XX"
    Me.TeishutsuNen.Top = 0.700625!
    Me.TeishutsuNen.Width = 0.2043553!
    '
    'lblTuki1_c1
    '
    Me.lblTuki1_c1.Height = 0.165!
    Me.lblTuki1_c1.HyperLink = Nothing
    Me.lblTuki1_c1.Left = 12.64988!
    Me.lblTuki1_c1.Name = "lblTuki1_c1"
    Me.lblTuki1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblTuki1_c1.Text = "月"
    Me.lblTuki1_c1.Top = 0.700625!
    Me.lblTuki1_c1.Width = 0.2043553!
    '
    'lblHi1_c1
    '
    Me.lblHi1_c1.Height = 0.165!
    Me.lblHi1_c1.HyperLink = Nothing
    Me.lblHi1_c1.Left = 12.98837!
    Me.lblHi1_c1.Name = "lblHi1_c1"
    Me.lblHi1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblHi1_c1.Text = "日"
    Me.lblHi1_c1.Top = 0.700625!
    Me.lblHi1_c1.Width = 0.2043553!
    '
    'FromTeishutsuHi
    '
    Me.FromTeishutsuHi.CanGrow = False
    Me.FromTeishutsuHi.Height = 0.165!
    Me.FromTeishutsuHi.Left = 12.8035!
    Me.FromTeishutsuHi.Name = "FromTeishutsuHi"
    Me.FromTeishutsuHi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromTeishutsuHi.Text = "XX"
    Me.FromTeishutsuHi.Top = 0.700625!
    Me.FromTeishutsuHi.Width = 0.2043553!
    '
    'lblKessan_c1
    '
    Me.lblKessan_c1.Height = 0.165!
    Me.lblKessan_c1.HyperLink = Nothing
    Me.lblKessan_c1.Left = 14.00925!
    Me.lblKessan_c1.Name = "lblKessan_c1"
    Me.lblKessan_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblKessan_c1.Text = "決算月"
    Me.lblKessan_c1.Top = 0.700625!
    Me.lblKessan_c1.Width = 0.4602608!
    '
    'lblJigyouNendo_c1
    '
    Me.lblJigyouNendo_c1.Height = 0.165!
    Me.lblJigyouNendo_c1.HyperLink = Nothing
    Me.lblJigyouNendo_c1.Left = 11.08525!
    Me.lblJigyouNendo_c1.Name = "lblJigyouNendo_c1"
    Me.lblJigyouNendo_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblJigyouNendo_c1.Text = "事業年度："
    Me.lblJigyouNendo_c1.Top = 0.510625!
    Me.lblJigyouNendo_c1.Width = 0.799625!
    '
    'lblGenzai_c1
    '
    Me.lblGenzai_c1.Height = 0.165!
    Me.lblGenzai_c1.HyperLink = Nothing
    Me.lblGenzai_c1.Left = 13.17225!
    Me.lblGenzai_c1.Name = "lblGenzai_c1"
    Me.lblGenzai_c1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center"
    Me.lblGenzai_c1.Text = "現在"
    Me.lblGenzai_c1.Top = 0.7011055!
    Me.lblGenzai_c1.Width = 0.341875!
    '
    'SeisanKbn
    '
    Me.SeisanKbn.Height = 0.25!
    Me.SeisanKbn.Left = 0.019!
    Me.SeisanKbn.Name = "SeisanKbn"
    Me.SeisanKbn.Style = "font-family: ＭＳ 明朝; font-size: 12pt; vertical-align: middle"
    Me.SeisanKbn.Text = "※精算表※"
    Me.SeisanKbn.Top = 0.188!
    Me.SeisanKbn.Width = 0.875!
    '
    'PageFooter
    '
    Me.PageFooter.CanGrow = False
    Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.JimushoName, Me.Fusen})
    Me.PageFooter.Height = 0.3597222!
    Me.PageFooter.Name = "PageFooter"
    '
    'JimushoName
    '
    Me.JimushoName.Height = 0.158!
    Me.JimushoName.Left = 10.957!
    Me.JimushoName.Name = "JimushoName"
    Me.JimushoName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: midd" & _
        "le"
    Me.JimushoName.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
    Me.JimushoName.Top = 0.0!
    Me.JimushoName.Width = 4.188!
    '
    'Fusen
    '
    Me.Fusen.Height = 0.158!
    Me.Fusen.Left = 0.066!
    Me.Fusen.Name = "Fusen"
    Me.Fusen.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
    Me.Fusen.Text = "ＸＸＸＸＸ"
    Me.Fusen.Top = 0.0!
    Me.Fusen.Width = 0.7713333!
    '
    'ZaiGtKanjoshikiShisanhyoOutputEdit
    '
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
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inher" & _
                "it; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
    CType(Me.lblVersion_1_0_32, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Title_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RuikeiKikan, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblRuikei_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyoNen1_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyoTuki1_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyoHi1_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyoNendoKara_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyoNen2_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyoTuki2_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyoHi17_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTanni_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TeishutsuGengo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromTeishutsuTsuki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TeishutsuNen, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTuki1_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromTeishutsuHi, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKessan_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblJigyouNendo_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblGenzai_c1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SeisanKbn, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Fusen, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub

#End Region

#Region "イベント"
  ''' <summary>
  ''' Builds every row array and flag before the first page, in a fixed order: prune the copies,
  ''' read the tables, move groups out of overflowing tables, read the groups, then pick output
  ''' flags, the first page kind and whether to cancel.
  ''' </summary>
  Private Sub ZaiGtKanjoshikiShisanhyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    Me.IsKougoColorPrint = False

    ' Saved before any format event can change the header height or move the right subreport.
    Me.initialPageHeaderHight = Me.PageHeader.Height
    Me.initialSubReportRX = Me.SubReportR.Location.X

    ' Customize must hold a ZaiGtShisanhyoHakushiOutputResultData; HairetsuNumber picks which
    ' entry of its dataset arrays this report prints.
    Me.customInfo = CType(Me.OutputInfo.Customize, ZaiGtShisanhyoHakushiOutputResultData)

    Me.shisanhyoHakushiHeaderRow = Me.customInfo.ShisanhyoHakushiHeaderDs(Me.customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiHeader(0)

    Me.outputStyleRow = Me.customInfo.OutputStyleDs.M_ZaiOutputStyle(0)

    shosaiSeizogenkaHyodai = Me.customInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai

    ' Codes "0" and "3" both start at small spacing, and "0" further lets SetGyokanSize and
    ' OutputBlank re-choose the spacing per page. Other codes leave gyokan and the header-row
    ' fields at their defaults.
    Dim gyokan As Single = Nothing
    If outputStyleRow.ShisanhyoGyokanKbn = "0" OrElse outputStyleRow.ShisanhyoGyokanKbn = "3" Then
      gyokan = GyokanSizeS
      groupHeaderRow = 4
      pLgroupHeaderRow = 2
      seizoGenkaTitleRow = 4
    ElseIf outputStyleRow.ShisanhyoGyokanKbn = "1" Then
      gyokan = GyokanSizeL
      groupHeaderRow = 2
      pLgroupHeaderRow = 1
      seizoGenkaTitleRow = 2
    ElseIf outputStyleRow.ShisanhyoGyokanKbn = "2" Then
      gyokan = GyokanSizeM
      groupHeaderRow = 3
      pLgroupHeaderRow = 1
      seizoGenkaTitleRow = 3
      gyokanJidoMiddleSize = True
    End If

    ' Uses the designer header height of 0.8798611 in: 11.69306 − 0.4 − 0.3 − 0.8798611 −
    ' 0.3597222 ≈ 9.7535 in, which gives maxRowS 54, maxRowM 36, maxRowL 27, and 9.8435/0.27 gives
    ' maxRowMSoneki 36.
    Me.maxRowS = Me.GetDetailMaxRows(Me.PageHeader.Height, GyokanSizeS)
    Me.maxRowM = Me.GetDetailMaxRows(Me.PageHeader.Height, GyokanSizeM)
    Me.maxRowMSoneki = Me.GetDetailMaxRows(Me.PageHeader.Height, GyokanSizeM, GyokanSizeMisHederAjust)
    Me.maxRowL = Me.GetDetailMaxRows(Me.PageHeader.Height, GyokanSizeL)
    Me.maxRow = Me.GetDetailMaxRows(Me.PageHeader.Height, gyokan)
    ' Extra rows from the header shortened by 0.48 in. At small spacing about 10.2335 in / 0.18
    ' gives 56 rows, minus maxRow 54, so 2.
    Me.uchiwakePageHeaderRow = Me.GetDetailMaxRows(Me.PageHeader.Height - UchiwakeShukushoSize, gyokan) - Me.maxRow

    ' Copying keeps the pruning and relabeling below away from customInfo's own dataset.
    Me.shisanhyoHakushiMeisaiData1 = CType(Me.customInfo.ShisanhyoHakushiMeisaiDs(Me.customInfo.HairetsuNumber).Copy, CZaiShisanhyoHakushiMeisaiData)
    Me.shisanhyoHakushiMeisaiData2 = CType(Me.customInfo.ShisanhyoHakushiMeisaiDs(Me.customInfo.HairetsuNumber).Copy, CZaiShisanhyoHakushiMeisaiData)

    Me.shisanhyoHakushiMeisaiRow = CType(Me.customInfo.ShisanhyoHakushiMeisaiDs(Me.customInfo.HairetsuNumber).C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = -1", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    ' SetShisanhyoHakushiData must run before GetHyoKbnData, or removed breakdown rows would still
    ' be counted in the tables. CheckHyoKbn needs both the arrays and maxRow/groupHeaderRow set
    ' above.
    Me.SetShisanhyoHakushiData()

    Me.GetHyoKbnData()

    Me.CheckHyoKbn()

    Me.GetUchiwakeData()

    ' An empty table is not printed. OutputTaiKbn = 1 also turns off tables 1 and 2 and points
    ' their arrays at the HyoKbn = -1 rows.
    If Me.shisanhyoHakushiMeisaiRow1.Length = 0 Then
      outputFlg1 = False
    ElseIf Me.customInfo.OutputTaiKbn = 1 Then
      outputFlg1 = False
      Me.shisanhyoHakushiMeisaiRow1 = Me.shisanhyoHakushiMeisaiRow
    End If

    If Me.shisanhyoHakushiMeisaiRow2.Length = 0 Then
      outputFlg2 = False
    ElseIf Me.customInfo.OutputTaiKbn = 1 Then
      outputFlg2 = False
      Me.shisanhyoHakushiMeisaiRow2 = Me.shisanhyoHakushiMeisaiRow
    End If

    ' With OutputSonKbn = 1, decides now whether group 10 fits under table 4, using a strict
    ' less-than. Example: groupHeaderRow 4 and 10 group rows give u10Len 15; with pLgroupHeaderRow
    ' 2 and 30 table rows, 47 < 54 sets uEndFlag10, otherwise uHanteiFlag10 goes False.
    If Me.customInfo.OutputSonKbn = 1 Then
      If 0 < Me.shisanhyoHakushiMeisaiRow020.Length AndAlso uHanteiFlag10 AndAlso uEndFlag10 = False Then
        u10Len = Me.groupHeaderRow + 1 + Me.shisanhyoHakushiMeisaiRow020.Length
        If Me.pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRow4.Length + u10Len < Me.maxRow Then
          uEndFlag10 = True
        Else
          uHanteiFlag10 = False
        End If
      End If
    End If

    ' Same rule as for tables 1 and 2, driven by OutputSonKbn for tables 3 and 4.
    If Me.shisanhyoHakushiMeisaiRow3.Length = 0 Then
      outputFlg3 = False
    ElseIf Me.customInfo.OutputSonKbn = 1 Then
      outputFlg3 = False
      Me.shisanhyoHakushiMeisaiRow3 = Me.shisanhyoHakushiMeisaiRow
    End If
    If Me.shisanhyoHakushiMeisaiRow4.Length = 0 Then
      outputFlg4 = False
    ElseIf Me.customInfo.OutputSonKbn = 1 Then
      outputFlg4 = False
      Me.shisanhyoHakushiMeisaiRow4 = Me.shisanhyoHakushiMeisaiRow
    End If

    ' The first page kind skips leading tables that are off: tables 1 and 2 off with table 3 on
    ' gives 3, all four off gives 5. If table 1 prints it stays 1 whatever table 2 does, because
    ' Detail_Format treats 1 and 2 alike.
    reportIndex = 1

    If outputFlg1 = False Then
      reportIndex = reportIndex + 1
      If outputFlg2 = False Then
        reportIndex = reportIndex + 1
        If outputFlg3 = False Then
          reportIndex = reportIndex + 1
          If outputFlg4 = False Then
            reportIndex = reportIndex + 1
          End If
        End If
      End If
    End If

    ' OutputUchiKbn = 1 turns breakdown pages off. When tables 1–3 are all off, every group is
    ' also marked done so the cancel test below can end the report.
    If Me.customInfo.OutputUchiKbn = 1 Then
      outputFlg5 = False
      If outputFlg1 = False AndAlso outputFlg2 = False AndAlso outputFlg3 = False Then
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
    End If

    ' Re-selects every table array from the copies, replacing the HyoKbn = -1 arrays assigned
    ' above; the outputFlg values are what carry table suppression forward.
    Me.GetHyoKbnData()

    ' Nothing left to print: the report is cancelled and returns before the subreports are wired.
    If outputFlg1 = False AndAlso outputFlg2 = False AndAlso outputFlg3 = False AndAlso outputFlg4 = False AndAlso uEndFlag1 AndAlso uEndFlag2 AndAlso uEndFlag3 AndAlso uEndFlag4 AndAlso uEndFlag5 AndAlso uEndFlag6 AndAlso uEndFlag7 AndAlso uEndFlag8 AndAlso uEndFlag9 AndAlso uEndFlag10 Then
      Me.Cancel()
      Return
    Else
      ' Both subreports share this report's UserContext and run with an empty script.
      CType(Me.subRptClassL, Framework.Report.Engine.AREditBase).UserContext = MyBase.UserContext
      CType(Me.subRptClassR, Framework.Report.Engine.AREditBase).UserContext = MyBase.UserContext

      CType(Me.subRptClassL, GrapeCity.ActiveReports.SectionReport).Script = ""
      CType(Me.subRptClassR, GrapeCity.ActiveReports.SectionReport).Script = ""

      Me.SubReportL.Report = CType(Me.subRptClassL, GrapeCity.ActiveReports.SectionReport)
      Me.SubReportR.Report = CType(Me.subRptClassR, GrapeCity.ActiveReports.SectionReport)
    End If

    ' Seeds the page kind for the first header, before any Detail_Format has run.
    currentReportIndex = reportIndex

  End Sub

  ''' <summary>
  ''' Fills the header from currentReportIndex and the header row.
  ''' </summary>
  Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

    ' Breakdown pages use the saved height minus 0.48 in, which gives 0.3998611 in whatever the
    ' header was before.
    If 5 <= currentReportIndex Then
      Me.PageHeader.Height = Me.initialPageHeaderHight - UchiwakeShukushoSize
    End If

    ' Middle spacing on income statement pages: each run takes 0.09 in off the current height. It
    ' moves every control except the version label, SeisanKbn, the title and its two lines up by
    ' 0.09 in, matching what maxRowMSoneki assumes.
    If gyokanJidoMiddleSize = True Then
      If currentReportIndex = 3 OrElse currentReportIndex = 4 Then
        Me.PageHeader.Height = Me.PageHeader.Height - GyokanSizeMisHederAjust
        For Each ctl As GrapeCity.ActiveReports.SectionReportModel.ARControl In Me.PageHeader.Controls
          If ctl.Name.StartsWith(LabelVersion) = False AndAlso _
             ctl.Name.Equals("SeisanKbn") = False AndAlso _
             ctl.Name.Equals("Title_c1") = False AndAlso _
             ctl.Name.Equals("Line20_c1") = False AndAlso _
             ctl.Name.Equals("Line_c1") = False Then
            Dim locationY As Single = ctl.Location.Y - GyokanSizeMisHederAjust
            Dim locationX As Single = ctl.Location.X
            ctl.Location = New System.Drawing.PointF(locationX, locationY)
          End If
        Next
      End If
    End If


    '帳票タイトル
    If currentReportIndex = 1 OrElse currentReportIndex = 2 Then
      ' Kinds 1 and 2 get the balance sheet title and 3 and 4 the income statement title;
      ' breakdown pages get an empty title, which then hides the rule lines.
      Me.Title_c1.Value = "貸  借  対  照  表"
    ElseIf currentReportIndex = 3 OrElse currentReportIndex = 4 Then
      Me.Title_c1.Value = "損  益  計  算  書"
    Else
      Me.Title_c1.Value = ""
    End If

    '精算・決算区分
    If Me.shisanhyoHakushiHeaderRow.ChohyoKbn = 0 Then
      '決算
      Me.SeisanKbn.Value = ""
    ElseIf Me.shisanhyoHakushiHeaderRow.ChohyoKbn = 1 Then
      '精算
      Me.SeisanKbn.Value = "※精算表※"
    End If

    '累計
    If Me.shisanhyoHakushiHeaderRow.OutputRuiseki = 0 Then
      ' OutputRuiseki 0 hides and 1 shows the label; any other value keeps the previous
      ' visibility.
      Me.lblRuikei_c1.Visible = False
    ElseIf Me.shisanhyoHakushiHeaderRow.OutputRuiseki = 1 Then
      Me.lblRuikei_c1.Visible = True
    End If

    '累計開始年月～累計終了年月
    Me.RuikeiKikan.Value = Me.shisanhyoHakushiHeaderRow.RuisekiKbn2

    '項目出力区分=0の場合空
    If outputStyleRow.KomonsakiNumberOutputKbn = False Then
      ' The client code prints only when KomonsakiNumberOutputKbn is set.
      Me.KomonsakiID.Value = String.Empty
    Else
      '項目出力区分=1の場合値をセット
      Me.KomonsakiID.Value = Me.shisanhyoHakushiHeaderRow.KomonsakiCode
    End If

    '項目名
    Me.KomonsakiName.Value = Me.shisanhyoHakushiHeaderRow.KomonsakiName


    '開始年月日
    Me.FromJigyoNendoGGG.Value = Me.shisanhyoHakushiHeaderRow.FromJigyoNendoGengo
    ' Year values pass through ReplaceGannen before display, as do the end year and the submission
    ' year below.
    Me.FromJigyoNendoYY.Value = ReplaceGannen(Me.shisanhyoHakushiHeaderRow.FromJigyoNendoNen)
    Me.FromJigyoNendoMM.Value = Me.shisanhyoHakushiHeaderRow.FromJigyoNendoTsuki
    Me.FromJigyoNendoDD.Value = Me.shisanhyoHakushiHeaderRow.FromJigyoNendoHi
    '終了年月日
    Me.ToJigyoNendoGGG.Value = Me.shisanhyoHakushiHeaderRow.ToJigyoNendoGengo
    Me.ToJigyoNendoYY.Value = ReplaceGannen(Me.shisanhyoHakushiHeaderRow.ToJigyoNendoNen)
    Me.ToJigyoNendoMM.Value = Me.shisanhyoHakushiHeaderRow.ToJigyoNendoTsuki
    Me.ToJigyoNendoDD.Value = Me.shisanhyoHakushiHeaderRow.ToJigyoNendoHi

    '提出日
    Me.TeishutsuGengo.Value = Me.shisanhyoHakushiHeaderRow.OutputGengo
    Me.TeishutsuNen.Value = ReplaceGannen(Me.shisanhyoHakushiHeaderRow.OutputNen)
    Me.FromTeishutsuTsuki.Value = Me.shisanhyoHakushiHeaderRow.OutputTsuki
    Me.FromTeishutsuHi.Value = Me.shisanhyoHakushiHeaderRow.OutputHi

    '決算月
    If Me.shisanhyoHakushiHeaderRow.Kessan = 1 Then
      ' Kessan 1 shows the label and 0 hides it; other values keep the previous visibility.
      Me.lblKessan_c1.Visible = True
    ElseIf Me.shisanhyoHakushiHeaderRow.Kessan = 0 Then
      Me.lblKessan_c1.Visible = False
    End If

    '単位
    Me.Tanni.Value = Me.shisanhyoHakushiHeaderRow.Tanni


    '改頁線・縦線の設置
    If Title_c1.Text = "" Then
      ' The rule lines under the title follow whether a title was set above.
      Me.Line_c1.Visible = False
      Me.Line20_c1.Visible = False
    Else
      Me.Line_c1.Visible = True
      Me.Line20_c1.Visible = True
    End If
  End Sub

  ''' <summary>
  ''' Each fetch yields one detail, started on a new page. Detail_Format runs once per fetch until
  ''' it sets reportIndex to 9, and the next fetch then reports end of data.
  ''' </summary>
  Private Sub ZaiGtKanjoshikiShisanhyoOutputEdit_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    If reportIndex = 9 Then
      eArgs.EOF = True
    Else
      eArgs.EOF = False
      Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
    End If
  End Sub

  ''' <summary>
  ''' Builds one page. It picks the arrays and codes for the current reportIndex, sets spacing and
  ''' row totals, and advances reportIndex. OutputBlank then sizes the blank frame before the
  ''' subreports get their data sources.
  ''' </summary>
  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    Me.dataSourceL.Clear()
    Me.dataSourceR.Clear()

    ' Defaults to the HyoKbn = -1 rows so later length reads never see an unset array.
    Me.shisanhyoHakushiMeisaiRowL = Me.shisanhyoHakushiMeisaiRow
    Me.shisanhyoHakushiMeisaiRowR = Me.shisanhyoHakushiMeisaiRow

    ' Reset here; only the income statement branch sets it again, when group 10 is appended.
    u10Len = 0

    outputUchiwakeFlg = False

    currentReportIndex = reportIndex

    Dim rightCount As Integer = 0

    If reportIndex = 1 OrElse reportIndex = 2 Then
      If outputFlg1 OrElse outputFlg2 Then
        Me.shisanhyoHakushiMeisaiRowL = Me.shisanhyoHakushiMeisaiRow1
        Me.shisanhyoHakushiMeisaiRowR = Me.shisanhyoHakushiMeisaiRow2

        If Me.shisanhyoHakushiMeisaiRow1.Length <> 0 Then
          Me.dataSourceL.Add(1)
        End If
        If Me.shisanhyoHakushiMeisaiRow2.Length <> 0 Then
          Me.dataSourceR.Add(2)
        End If

        ' Each non-empty subset of table 2 is charged one group header in the right column total.
        If Me.shisanhyoHakushiMeisaiRow201.Length <> 0 Then
          rightCount = rightCount + 1
        End If
        If Me.shisanhyoHakushiMeisaiRow202.Length <> 0 Then
          rightCount = rightCount + 1
        End If
        hEndFlag1 = True
        hEndFlag2 = True
        ' After the balance sheet page, go to the income statement if table 3 or 4 prints,
        ' otherwise to breakdown pages.
        If outputFlg3 Or outputFlg4 Then
          reportIndex = 3
        Else
          reportIndex = 5
        End If

      ElseIf outputFlg3 Or outputFlg4 Then
        reportIndex = 3
      Else
        '帳票対象区分が/比較のみ/の場合
        reportIndex = 5
      End If

      ' SetGyokanSize may change groupHeaderRow, so the totals below must be computed after it.
      Me.SetGyokanSize(0, rightCount)

      ' Example: one left table of 20 rows and both right subsets over 22 rows, at groupHeaderRow
      ' 2, give uSumLenL 22 and uSumLenR 26.
      uSumLenL = dataSourceL.Count * groupHeaderRow + Me.shisanhyoHakushiMeisaiRowL.Length
      uSumLenR = rightCount * groupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length

    ElseIf reportIndex = 3 OrElse reportIndex = 4 Then
      ' rightCount 1 covers table 4's own header; appending group 10 raises it to 2.
      If outputFlg3 OrElse outputFlg4 Then
        rightCount = 1

        Me.shisanhyoHakushiMeisaiRowL = Me.shisanhyoHakushiMeisaiRow3
        Me.shisanhyoHakushiMeisaiRowR = Me.shisanhyoHakushiMeisaiRow4

        If Me.shisanhyoHakushiMeisaiRow3.Length <> 0 Then
          Me.dataSourceL.Add(3)
        End If

        ' Group 10 goes under table 4 if it was already judged to fit, or if it fits now. Example:
        ' pLgroupHeaderRow 1, 20 rows in table 4, 8 group rows (u10Len 9), groupHeaderRow 3:
        ' 1+20+9+3 = 33 < 36 appends it.
        If Me.shisanhyoHakushiMeisaiRow020.Length <> 0 Then
          If uHanteiFlag10 Then
            u10Len = 1 + Me.shisanhyoHakushiMeisaiRow020.Length
            If uEndFlag10 Then
              Me.AddSeizoGenkaPageList()
              rightCount = 2
            Else
              If Me.pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRow4.Length + (u10Len + Me.groupHeaderRow) < Me.maxRow Then
                Me.AddSeizoGenkaPageList()
                rightCount = 2
                uEndFlag10 = True
              Else
                ' It doesn't fit, so table 4 prints alone and group 10 is left for breakdown
                ' pages, which SetUchiwakeData handles once uHanteiFlag10 is False.
                If Me.shisanhyoHakushiMeisaiRow4.Length <> 0 Then
                  Me.dataSourceR.Add(4)
                End If
                uHanteiFlag10 = False
                u10Len = 0
              End If
            End If
          Else
            If Me.shisanhyoHakushiMeisaiRow4.Length <> 0 Then
              Me.dataSourceR.Add(4)
            End If
          End If
        Else
          If Me.shisanhyoHakushiMeisaiRow4.Length <> 0 Then
            Me.dataSourceR.Add(4)
          End If
        End If

        hEndFlag3 = True
        hEndFlag4 = True
        reportIndex = 5

      Else
        '帳票対象区分が/比較のみ/の場合
        reportIndex = 5
      End If

      ' shoriKbn 1 makes SetGyokanSize use the income statement header counts and
      ' seizoGenkaTitleRow.
      Me.SetGyokanSize(1, rightCount)

      ' RowR still holds table 4 without group 10, so the appended rows are added here as u10Len
      ' plus the group 10 title rows.
      uSumLenL = dataSourceL.Count * pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowL.Length
      If 0 = u10Len Then
        uSumLenR = pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length
      Else
        uSumLenR = pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length + u10Len + seizoGenkaTitleRow
      End If



    ElseIf reportIndex = 5 Then
      ' Breakdown pages fill both columns from zero through SetUchiwakeData.
      uSumLenL = 0
      uSumLenR = 0

      If outputFlg5 Then

        ' Shifted 0.078 in from the saved X; the assignment is absolute, so repeated breakdown
        ' pages don't drift.
        Dim locationX As Single = Me.initialSubReportRX + 0.078F
        Me.SubReportR.Location = New System.Drawing.PointF(locationX, 0)

        outputUchiwakeFlg = True
        ' With automatic spacing, breakdown pages always use the small-spacing header counts.
        If outputStyleRow.ShisanhyoGyokanKbn = "0" Then
          groupHeaderRow = 4
          pLgroupHeaderRow = 2
          gyokanAutoSize = "3"
        End If

        Me.SetUchiwakeData()

        ' Stays on kind 5 while any group is still unplaced, so the next fetch builds another
        ' breakdown page.
        If uEndFlag1 AndAlso uEndFlag2 AndAlso uEndFlag3 AndAlso uEndFlag4 AndAlso uEndFlag5 AndAlso uEndFlag6 AndAlso uEndFlag7 AndAlso uEndFlag8 AndAlso uEndFlag9 AndAlso uEndFlag10 Then
          reportIndex = 9
        Else
          reportIndex = 5
        End If

      Else
        reportIndex = 9
      End If

    ElseIf reportIndex = 9 Then
      '何も処理しない

    End If

    ' Leaving a table page for kind 5 ends the report at once if breakdown pages are off or no
    ' group is pending.
    If reportIndex = 5 Then
      '内訳出力区分=/現在試算値分のみ/の場合
      If Me.customInfo.OutputUchiKbn = 1 OrElse (uEndFlag1 AndAlso uEndFlag2 AndAlso uEndFlag3 AndAlso uEndFlag4 AndAlso uEndFlag5 AndAlso uEndFlag6 AndAlso uEndFlag7 AndAlso uEndFlag8 AndAlso uEndFlag9 AndAlso uEndFlag10) Then
        reportIndex = 9
      End If
    End If

    ' Must run after the code lists are filled, because it counts rows from them.
    OutputBlank()

    Me.SubReportR.Report.DataSource = Me.dataSourceR
    Me.SubReportL.Report.DataSource = Me.dataSourceL

  End Sub

  ''' <summary>
  ''' Client office name and Fusen text for each footer.
  ''' </summary>
  Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
    '事務所名
    If outputStyleRow.JimushoNameOutputKbn = False Then
      Me.JimushoName.Value = String.Empty
    Else
      Me.JimushoName.Value = Me.shisanhyoHakushiHeaderRow.JimushoName
    End If

    ' Only the first footer formatted shows Fusen; later ones are blank.
    If fusenDspKbn = False Then
      Me.Fusen.Value = Me.shisanhyoHakushiHeaderRow.Fusen
      fusenDspKbn = True
    Else
      Me.Fusen.Value = ""
    End If

  End Sub

  Private Sub ZaiGtKanjoshikiShisanhyoOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
    ' Drops the reference to the customization data once output ends.
    Me.customInfo = Nothing
  End Sub

#End Region

#Region "試算表勘定式データセット"
  ''' <summary>
  ''' Prunes both copies for breakdown groups 1–10 before any table is read. Rows moved to breakdown
  ''' pages come out of copy 1, header rows that the breakdown page doesn't repeat come out of copy
  ''' 2, and the uEndFlags record which groups still need breakdown pages.
  ''' </summary>
  Private Sub SetShisanhyoHakushiData()

    ' Both arrays use the same filter and sort on copies of one dataset, so the same index is
    ' expected to name the same source row in each copy.
    Dim shisanhyoHakushiMeisaiRowUw1 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 1"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Dim shisanhyoHakushiMeisaiRowUw2 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 1"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw1.Length - 1
      ' A group kept in the table loses its HyoKbn 1 rows with GyoRenban 1 or 2 from copy 1.
      If shisanhyoHakushiMeisaiRowUw1(index).OutputKbn = Me.OutputKbnHyonai Then
        If shisanhyoHakushiMeisaiRowUw1(index).HyoKbn = 1 Then
          If shisanhyoHakushiMeisaiRowUw1(index).GyoRenban = 1 OrElse shisanhyoHakushiMeisaiRowUw1(index).GyoRenban = 2 Then
            '項目合計欄印字
            Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw1(index))
          End If
        End If
        uEndFlag1 = True

      ElseIf shisanhyoHakushiMeisaiRowUw1(index).OutputKbn = Me.OutputKbnUchiwake Then

        ' The group's last row is never removed, so a moved group still leaves one row in the
        ' table.
        If index < shisanhyoHakushiMeisaiRowUw1.Length - 1 Then
          ' For HyoKbn 1, GyoRenban 1/2 rows are removed from copy 2 and stay in the table; every
          ' other row is removed from copy 1 and prints only on the breakdown page.
          If shisanhyoHakushiMeisaiRowUw1(index).HyoKbn = 1 AndAlso (shisanhyoHakushiMeisaiRowUw1(index).GyoRenban = 1 OrElse shisanhyoHakushiMeisaiRowUw1(index).GyoRenban = 2) Then
            '項目合計欄印字
            Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw2(index))
          Else
            Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw1(index))
          End If
        End If

        ' Each branch overwrites uEndFlag1, so the flag ends up describing the last row of the
        ' group.
        uEndFlag1 = False

      ElseIf shisanhyoHakushiMeisaiRowUw1(index).OutputKbn = 3 Then
        ' Blank-line rows leave copy 1 only between the third row and the second-to-last row; the
        ' first two and the last stay.
        If 1 < index AndAlso index < shisanhyoHakushiMeisaiRowUw1.Length - 1 Then
          '空白行にて空白行レコード削除
          Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw1(index))
        End If
        uEndFlag1 = True
      End If
    Next index

    ' Groups 2–9 follow one pattern. The loop stops at Length − 2 so the final row stays in copy
    ' 1; OutputKbn 2 and 3 rows are both removed, and the flag follows the last such row (2
    ' pending, 3 done).
    Dim shisanhyoHakushiMeisaiRowUw001 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 2"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw001.Length - 2
      If shisanhyoHakushiMeisaiRowUw001(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw001(index))

        uEndFlag2 = False

      ElseIf shisanhyoHakushiMeisaiRowUw001(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw001(index))

        uEndFlag2 = True

      End If
    Next index

    Dim shisanhyoHakushiMeisaiRowUw01 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 3"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw01.Length - 2
      If shisanhyoHakushiMeisaiRowUw01(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw01(index))

        uEndFlag3 = False

      ElseIf shisanhyoHakushiMeisaiRowUw01(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw01(index))

        uEndFlag3 = True

      End If
    Next index

    Dim shisanhyoHakushiMeisaiRowUw02 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 4"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw02.Length - 2
      If shisanhyoHakushiMeisaiRowUw02(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw02(index))

        uEndFlag4 = False

      ElseIf shisanhyoHakushiMeisaiRowUw02(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw02(index))

        uEndFlag4 = True

      End If
    Next index

    Dim shisanhyoHakushiMeisaiRowUw03 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 5"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw03.Length - 2
      If shisanhyoHakushiMeisaiRowUw03(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw03(index))

        uEndFlag5 = False

      ElseIf shisanhyoHakushiMeisaiRowUw03(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw03(index))

        uEndFlag5 = True

      End If
    Next index

    Dim shisanhyoHakushiMeisaiRowUw04 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 6"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw04.Length - 2
      If shisanhyoHakushiMeisaiRowUw04(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw04(index))

        uEndFlag6 = False

      ElseIf shisanhyoHakushiMeisaiRowUw04(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw04(index))

        uEndFlag6 = True

      End If
    Next index

    Dim shisanhyoHakushiMeisaiRowUw05 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 7"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw05.Length - 2
      If shisanhyoHakushiMeisaiRowUw05(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw05(index))

        uEndFlag7 = False

      ElseIf shisanhyoHakushiMeisaiRowUw05(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw05(index))

        uEndFlag7 = True

      End If
    Next index

    Dim shisanhyoHakushiMeisaiRowUw06 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 8"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw06.Length - 2
      If shisanhyoHakushiMeisaiRowUw06(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw06(index))

        uEndFlag8 = False

      ElseIf shisanhyoHakushiMeisaiRowUw06(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw06(index))

        uEndFlag8 = True

      End If
    Next index

    Dim shisanhyoHakushiMeisaiRowUw031 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 9"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw031.Length - 2
      If shisanhyoHakushiMeisaiRowUw031(index).OutputKbn = Me.OutputKbnUchiwake Then

        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw031(index))

        uEndFlag9 = False

      ElseIf shisanhyoHakushiMeisaiRowUw031(index).OutputKbn = 3 Then
        '空白行にて空白行レコード削除
        Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw031(index))

        uEndFlag9 = True

      End If
    Next index

    ' Every group 10 row leaves copy 1 whatever its OutputKbn, so group 10 reaches output only
    ' through Row020 from copy 2. The last row sets the flags: 1 means done and eligible for table
    ' 4, 2 pending, 3 done but not eligible.
    Dim shisanhyoHakushiMeisaiRowUw07 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("UchiwakeNumber = 10"), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    '内訳見出し[空白行]は空退避レコードで対応
    '内訳内1行目が内訳合計の場合は内訳見出しを削除使用
    For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw07.Length - 1
      If shisanhyoHakushiMeisaiRowUw07(index).OutputKbn = Me.OutputKbnHyonai Then
        uEndFlag10 = True
        uHanteiFlag10 = True
      ElseIf shisanhyoHakushiMeisaiRowUw07(index).OutputKbn = Me.OutputKbnUchiwake Then
        uEndFlag10 = False
        uHanteiFlag10 = False
      ElseIf shisanhyoHakushiMeisaiRowUw07(index).OutputKbn = 3 Then
        uEndFlag10 = True
        uHanteiFlag10 = False
      End If

      Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw07(index))
    Next index

    ' Commits the removals on both copies before the Selects that follow.
    Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()
    Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()

  End Sub

  ''' <summary>
  ''' For each table, moves breakdown groups 1–10 out in turn while the table plus its header rows
  ''' exceed maxRow, re-reading the arrays after each move.
  ''' </summary>
  Private Sub CheckHyoKbn()
    Dim ii As Integer

    '---表区分=1のチェック---------------------
    For ii = 1 To 10
      ' Example: maxRow 54, groupHeaderRow 4 and 60 rows give 64 > 54, so group 1 moves out. If
      ' the table then has 45 rows, 49 fits and the loop stops at ii = 2.
      If Me.maxRow < Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow1.Length Then
        Me.SetHyoKbnData(1, ii)
      Else
        ' Even when table 1 fits, group 1 goes through SetHyoKbnData once, which then only trims
        ' its GyoRenban 1/2 rows.
        If ii = 1 Then
          Me.SetHyoKbnData(1, ii)
        End If
        Exit For
      End If

    Next ii

    ' Header count for table 2 is fixed here from the subsets present before the loop.
    Dim cntRow As Integer

    If 0 < Me.shisanhyoHakushiMeisaiRow201.Length Then
      cntRow = cntRow + 1
    End If
    If 0 < Me.shisanhyoHakushiMeisaiRow202.Length Then
      cntRow = cntRow + 1
    End If

    '---表区分=2のチェック---------------------
    For ii = 1 To 10
      If Me.maxRow < Me.groupHeaderRow * cntRow + Me.shisanhyoHakushiMeisaiRow2.Length Then
        Me.SetHyoKbnData(2, ii)
      Else
        Exit For
      End If

    Next ii

    '---表区分=3のチェック---------------------
    For ii = 1 To 10
      If Me.maxRow < Me.pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRow3.Length Then
        Me.SetHyoKbnData(3, ii)
      Else
        Exit For
      End If
    Next ii

    '---表区分=4のチェック---------------------
    Dim u10RowCount As Integer
    ' Group 10 counts against table 4 only while it is still eligible to sit under it, with its
    ' header and one blank row.
    If 0 < Me.shisanhyoHakushiMeisaiRow020.Length AndAlso uHanteiFlag10 Then
      u10RowCount = Me.groupHeaderRow + 1 + Me.shisanhyoHakushiMeisaiRow020.Length
    Else
      u10RowCount = 0
    End If
    For ii = 1 To 10
      If Me.maxRow < Me.pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRow4.Length + u10RowCount Then
        Me.SetHyoKbnData(4, ii)
      Else
        '製造原価が作成される場合で設定した行数内に製造原価が収まっている場合
        If 0 < Me.shisanhyoHakushiMeisaiRow020.Length AndAlso uHanteiFlag10 Then
          uEndFlag10 = True
        End If

        Exit For
      End If
    Next ii

  End Sub

  ''' <summary>
  ''' Moves breakdown group i out of table hyoKbn by removing its OutputKbn 0 rows from copy 1
  ''' (except special cases), then commits and re-reads all arrays.
  ''' </summary>
  Private Sub SetHyoKbnData(ByVal hyoKbn As Integer, ByVal i As Integer)
    Dim shisanhyoHakushiMeisaiRowUw As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("HyoKbn = {0} AND UchiwakeNumber = {1}", hyoKbn, i), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Dim forceOutputKbn As Integer

    If hyoKbn = 1 AndAlso i = 1 Then
      ' Group 1 of table 1 is moved only if table 1 still overflows; otherwise forceOutputKbn 1
      ' just trims its GyoRenban 1/2 rows.
      If Me.maxRow < Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow1.Length Then
        forceOutputKbn = 2
      Else
        forceOutputKbn = 1
      End If

      ' Matching rows from copy 2, paired with the copy 1 array by index.
      Dim shisanhyoHakushiMeisaiRowUw1 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow() = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select(String.Format("HyoKbn = {0} AND UchiwakeNumber = {1}", hyoKbn, i), "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

      For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw.Length - 1
        If shisanhyoHakushiMeisaiRowUw(index).OutputKbn = 0 Then
          If forceOutputKbn = 1 Then
            If shisanhyoHakushiMeisaiRowUw(index).GyoRenban = 1 OrElse shisanhyoHakushiMeisaiRowUw(index).GyoRenban = 2 Then
              '項目合計欄印字
              Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw(index))
            End If

            uEndFlag1 = True
          ElseIf forceOutputKbn = 2 Then
            ' The last row stays in the table. Rows GyoRenban 1/2 leave copy 2 so the breakdown
            ' page doesn't repeat them, and the rest leave copy 1.
            If index < shisanhyoHakushiMeisaiRowUw.Length - 1 Then
              If shisanhyoHakushiMeisaiRowUw(index).GyoRenban = 1 OrElse shisanhyoHakushiMeisaiRowUw(index).GyoRenban = 2 Then

                Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw1(index))
              Else
                Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw(index))
              End If

            End If

            uEndFlag1 = False
          End If
        End If
      Next index
      Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()
    ElseIf hyoKbn = 4 AndAlso i = 10 Then
      If 0 < Me.shisanhyoHakushiMeisaiRow020.Length Then
        If Me.shisanhyoHakushiMeisaiRow020(0).OutputKbn = 0 Then
          uEndFlag10 = False
          uHanteiFlag10 = False
        End If
      End If
    Else

      ' Removes all but the last OutputKbn 0 row from copy 1. Only groups 2–9 get their uEndFlag
      ' lowered here; i = 1 and 10 leave the flags alone.
      For index As Integer = 0 To shisanhyoHakushiMeisaiRowUw.Length - 2
        If shisanhyoHakushiMeisaiRowUw(index).OutputKbn = 0 Then
          Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.RemoveC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakushiMeisaiRowUw(index))
          Select Case i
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
      Next index
    End If
    Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.AcceptChanges()
    ' Re-reads the arrays so the caller's next overflow test sees the shorter table.
    Me.GetHyoKbnData()

  End Sub

  ''' <summary>
  ''' Re-selects tables 1–4 and the table 2 subsets from copy 1, and group 10 from copy 2, all in
  ''' GyoRenban, GyoKbn, KamokuCode order.
  ''' </summary>
  Private Sub GetHyoKbnData()
    Me.shisanhyoHakushiMeisaiRow1 = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 1", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Me.shisanhyoHakushiMeisaiRow2 = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 2", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Me.shisanhyoHakushiMeisaiRow201 = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 2 AND FusaiJunshisanKbn = 1", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Me.shisanhyoHakushiMeisaiRow202 = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 2 AND FusaiJunshisanKbn = 2", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Me.shisanhyoHakushiMeisaiRow3 = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 3", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Me.shisanhyoHakushiMeisaiRow4 = CType(Me.shisanhyoHakushiMeisaiData1.C_ZaiShisanhyoHakushiMeisai.Select("HyoKbn = 4", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    Me.shisanhyoHakushiMeisaiRow020 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 10", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    ' Without group 10 rows, there is nothing to place either under table 4 or on a breakdown
    ' page.
    If Me.shisanhyoHakushiMeisaiRow020.Length = 0 Then
      uEndFlag10 = True
      uHanteiFlag10 = False
    End If
  End Sub

  ''' <summary>
  ''' Reads breakdown groups 1–10 from copy 2. The last row of each of groups 1–9 is relabeled as
  ''' "合計", with brackets cleared and AmikakeKbn 2, and an empty group is marked done. Only copy 2
  ''' changes, so the table row in copy 1 keeps its name.
  ''' </summary>
  Private Sub GetUchiwakeData()
    Me.shisanhyoHakushiMeisaiRow011 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 1", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow011.Length = 0 Then
      uEndFlag1 = True
    Else
      Me.shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow011(shisanhyoHakushiMeisaiRow011.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow012 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 2", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow012.Length = 0 Then
      uEndFlag2 = True
    Else
      Me.shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow012(shisanhyoHakushiMeisaiRow012.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow013 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 3", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow013.Length = 0 Then
      uEndFlag3 = True
    Else
      Me.shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow013(shisanhyoHakushiMeisaiRow013.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow014 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 4", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow014.Length = 0 Then
      uEndFlag4 = True
    Else
      Me.shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow014(shisanhyoHakushiMeisaiRow014.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow015 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 5", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow015.Length = 0 Then
      uEndFlag5 = True
    Else
      Me.shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow015(shisanhyoHakushiMeisaiRow015.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow016 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 6", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow016.Length = 0 Then
      uEndFlag6 = True
    Else
      Me.shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow016(shisanhyoHakushiMeisaiRow016.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow017 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 7", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow017.Length = 0 Then
      uEndFlag7 = True
    Else
      Me.shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow017(shisanhyoHakushiMeisaiRow017.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow018 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 8", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow018.Length = 0 Then
      uEndFlag8 = True
    Else
      Me.shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow018(shisanhyoHakushiMeisaiRow018.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If
    Me.shisanhyoHakushiMeisaiRow019 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 9", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow019.Length = 0 Then
      uEndFlag9 = True
    Else
      Me.shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).KamokuName = "合計"
      Me.shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).MeishoKakkoHidari = String.Empty
      Me.shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).MeishoKakkoMigi = String.Empty
      Me.shisanhyoHakushiMeisaiRow019(shisanhyoHakushiMeisaiRow019.Length - 1).AmikakeKbn = AmikakeChuDaiKei
    End If

    ' Group 10 is read without relabeling its last row.
    Me.shisanhyoHakushiMeisaiRow020 = CType(Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.Select("UchiwakeNumber = 10", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
    If Me.shisanhyoHakushiMeisaiRow020.Length = 0 Then
      uEndFlag10 = True
    End If

  End Sub

  ''' <summary>
  ''' Packs pending breakdown groups into one page. Each group is added to both running totals. It
  ''' goes left if the left total plus separators stays within maxRow, otherwise right if that fits,
  ''' and otherwise waits for the next page. An oversized group is still placed in an empty column.
  ''' Example: maxRow 54, groupHeaderRow 4, groups of 30, 25 and 10 rows give left [101,103] and
  ''' right [102], with final totals 49 and 29.
  ''' </summary>
  Private Sub SetUchiwakeData()
    If Not uEndFlag1 Then '1
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow011.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow011.Length
      ' Left overflow: undo the left addition. If the left column was empty the group is forced
      ' there anyway, so it can't wait forever.
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow011.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow011.Length
          uEndFlag1 = True
          dataSourceL.Add(101)
        End If
        ' Then try the right column; an empty right column also takes the group, unless it was
        ' already forced left.
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow011.Length
          If uSumLenR = 0 Then
            If Not uEndFlag1 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow011.Length
              uEndFlag1 = True
              dataSourceR.Add(101)
            End If
          End If
        Else
          uEndFlag1 = True
          dataSourceR.Add(101)
        End If

      Else
        ' Fits on the left: the tentative right addition is undone.
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow011.Length

        uEndFlag1 = True
        dataSourceL.Add(101)
      End If
    End If

    ' Groups 2–9 repeat the group 1 placement exactly, each with its own array and code 102–109.
    If Not uEndFlag2 Then '2
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow012.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow012.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow012.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow012.Length
          uEndFlag2 = True
          dataSourceL.Add(102)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow012.Length
          If uSumLenR = 0 Then
            If Not uEndFlag2 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow012.Length
              uEndFlag2 = True
              dataSourceR.Add(102)
            End If
          End If
        Else
          uEndFlag2 = True
          dataSourceR.Add(102)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow012.Length
        uEndFlag2 = True
        dataSourceL.Add(102)
      End If
    End If

    If Not uEndFlag3 Then '3
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow013.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow013.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow013.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow013.Length
          uEndFlag3 = True
          dataSourceL.Add(103)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow013.Length
          If uSumLenR = 0 Then
            If Not uEndFlag3 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow013.Length
              uEndFlag3 = True
              dataSourceR.Add(103)
            End If
          End If
        Else
          uEndFlag3 = True
          dataSourceR.Add(103)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow013.Length
        uEndFlag3 = True
        dataSourceL.Add(103)
      End If
    End If

    If Not uEndFlag4 Then '4
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow014.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow014.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow014.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow014.Length
          uEndFlag4 = True
          dataSourceL.Add(104)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow014.Length
          If uSumLenR = 0 Then
            If Not uEndFlag4 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow014.Length
              uEndFlag4 = True
              dataSourceR.Add(104)
            End If
          End If
        Else
          uEndFlag4 = True
          dataSourceR.Add(104)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow014.Length
        uEndFlag4 = True
        dataSourceL.Add(104)
      End If
    End If

    If Not uEndFlag5 Then '5
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow015.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow015.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow015.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow015.Length
          uEndFlag5 = True
          dataSourceL.Add(105)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow015.Length
          If uSumLenR = 0 Then
            If Not uEndFlag5 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow015.Length
              uEndFlag5 = True
              dataSourceR.Add(105)
            End If
          End If
        Else
          uEndFlag5 = True
          dataSourceR.Add(105)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow015.Length
        uEndFlag5 = True
        dataSourceL.Add(105)
      End If
    End If

    If Not uEndFlag6 Then '6
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow016.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow016.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow016.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow016.Length
          uEndFlag6 = True
          dataSourceL.Add(106)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow016.Length
          If uSumLenR = 0 Then
            If Not uEndFlag6 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow016.Length
              uEndFlag6 = True
              dataSourceR.Add(106)
            End If
          End If
        Else
          uEndFlag6 = True
          dataSourceR.Add(106)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow016.Length
        uEndFlag6 = True
        dataSourceL.Add(106)
      End If
    End If

    If Not uEndFlag7 Then '7
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow017.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow017.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow017.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow017.Length
          uEndFlag7 = True
          dataSourceL.Add(107)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow017.Length
          If uSumLenR = 0 Then
            If Not uEndFlag7 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow017.Length
              uEndFlag7 = True
              dataSourceR.Add(107)
            End If
          End If
        Else
          uEndFlag7 = True
          dataSourceR.Add(107)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow017.Length
        uEndFlag7 = True
        dataSourceL.Add(107)
      End If
    End If

    If Not uEndFlag8 Then '8
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow018.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow018.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow018.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow018.Length
          uEndFlag8 = True
          dataSourceL.Add(108)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow018.Length
          If uSumLenR = 0 Then
            If Not uEndFlag8 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow018.Length
              uEndFlag8 = True
              dataSourceR.Add(108)
            End If
          End If
        Else
          uEndFlag8 = True
          dataSourceR.Add(108)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow018.Length
        uEndFlag8 = True
        dataSourceL.Add(108)
      End If
    End If

    If Not uEndFlag9 Then '9
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow019.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow019.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow019.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow019.Length
          uEndFlag9 = True
          dataSourceL.Add(109)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow019.Length
          If uSumLenR = 0 Then
            If Not uEndFlag9 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow019.Length
              uEndFlag9 = True
              dataSourceR.Add(109)
            End If
          End If
        Else
          uEndFlag9 = True
          dataSourceR.Add(109)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow019.Length
        uEndFlag9 = True
        dataSourceL.Add(109)
      End If
    End If

    ' Group 10 is packed here only when it is neither done nor eligible for table 4.
    If Not uEndFlag10 And Not uHanteiFlag10 Then '10
      uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow020.Length
      uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow020.Length
      If Me.maxRow < uSumLenL + GetUchiwakeHyoCount(dataSourceL) Then
        uSumLenL = uSumLenL - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow020.Length
        If uSumLenL = 0 Then
          uSumLenL = uSumLenL + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow020.Length
          uEndFlag10 = True
          dataSourceL.Add(110)
        End If
        If Me.maxRow < uSumLenR + GetUchiwakeHyoCount(dataSourceR) Then
          uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow020.Length
          If uSumLenR = 0 Then
            If Not uEndFlag10 Then
              uSumLenR = uSumLenR + Me.groupHeaderRow + Me.shisanhyoHakushiMeisaiRow020.Length
              uEndFlag10 = True
              dataSourceR.Add(110)
            End If
          End If
        Else
          uEndFlag10 = True
          dataSourceR.Add(110)
        End If

      Else
        uSumLenR = uSumLenR - Me.groupHeaderRow - Me.shisanhyoHakushiMeisaiRow020.Length
        uEndFlag10 = True
        dataSourceL.Add(110)
      End If
    End If

    ' Adds one row per separator between groups in each column.
    uSumLenL = uSumLenL + GetUchiwakeHyoCount(dataSourceL)
    uSumLenR = uSumLenR + GetUchiwakeHyoCount(dataSourceR)
  End Sub

  ''' <summary>
  ''' Converts a code list to printed rows: array lengths, plus one header per entry, plus
  ''' separators. Example: [2] with 40 rows, both subsets present and groupHeaderRow 2 gives 40 + 2
  ''' + 2 = 44.
  ''' </summary>
  Private Function GetOutputRowCount(ByVal dtSource As ArrayList) As Integer
    Dim rowCount As Integer = 0
    Dim groupHeaderRowUw As Integer
    Dim cntPLgroupHeader As Integer = 0

    Dim index As Integer
    For index = 0 To dtSource.Count - 1
      Select Case Framework.Library.NullReplace.NInt(dtSource(index))
        Case 1
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow1.Length
        Case 2
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow2.Length
          ' Table 2 gets a second header only when both subsets have rows.
          If Me.shisanhyoHakushiMeisaiRow201.Length <> 0 AndAlso Me.shisanhyoHakushiMeisaiRow202.Length <> 0 Then
            rowCount = rowCount + Me.groupHeaderRow
          End If
        Case 3
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow3.Length
          cntPLgroupHeader = cntPLgroupHeader + 1
        Case 4
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow4.Length
          ' When group 10 was appended, table 4 also carries its title rows; Row4's length already
          ' includes the appended rows.
          If 0 < Me.shisanhyoHakushiMeisaiRow020.Length AndAlso uHanteiFlag10 AndAlso uEndFlag10 Then
            rowCount = rowCount + Me.seizoGenkaTitleRow
          End If
          cntPLgroupHeader = cntPLgroupHeader + 1
        Case 101
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow011.Length
        Case 102
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow012.Length
        Case 103
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow013.Length
        Case 104
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow014.Length
        Case 105
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow015.Length
        Case 106
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow016.Length
        Case 107
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow017.Length
        Case 108
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow018.Length
        Case 109
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow019.Length
        Case 110
          rowCount = rowCount + Me.shisanhyoHakushiMeisaiRow020.Length
      End Select
    Next index

    Dim uchiwakeRowCount As Integer = Me.GetUchiwakeHyoCount(dtSource)

    ' A list holding any income statement table charges all its headers at pLgroupHeaderRow.
    If 0 < cntPLgroupHeader Then
      groupHeaderRowUw = Me.pLgroupHeaderRow
    Else
      groupHeaderRowUw = Me.groupHeaderRow
    End If

    rowCount = rowCount + (dtSource.Count * groupHeaderRowUw + uchiwakeRowCount * Me.BlankRow)

    Return rowCount
  End Function

  ''' <summary>
  ''' Counts breakdown codes 101–110 after the first entry, one separator each. [1,101,103] gives 2,
  ''' and [101,103] gives 1.
  ''' </summary>
  Private Function GetUchiwakeHyoCount(ByVal dtSource As ArrayList) As Integer
    Dim uchiwakeCount As Integer = 0
    Dim index As Integer
    For index = 0 To dtSource.Count - 1
      If 1 <= index Then
        If 101 <= CInt(dtSource(index)) AndAlso CInt(dtSource(index)) <= 110 Then
          uchiwakeCount = uchiwakeCount + 1
        End If
      End If

    Next index
    Return uchiwakeCount
  End Function

  ''' <summary>
  ''' PaperWidth here holds the 11.69 in short side, the page height in landscape. The free height
  ''' is divided by the pitch and rounded down by RoundDown with 0 digits, so 9.7535/0.36 gives 27.
  ''' </summary>
  Private Function GetDetailMaxRows(ByVal headerHeight As Single, ByVal gyokanSize As Single, Optional ByVal sonekiAjustSize As Single = 0) As Integer
    Dim detailAreaHight As Single = Me.PageSettings.PaperWidth - Me.PageSettings.Margins.Top - Me.PageSettings.Margins.Bottom - headerHeight - Me.PageFooter.Height + sonekiAjustSize

    Dim maxRows As Integer = Framework.Library.Math.RoundDown(detailAreaHight / gyokanSize, 0)

    Return maxRows
  End Function

  ''' <summary>
  ''' Sizes the page from the taller column and decides the blank frame under the right column.
  ''' </summary>
  Private Sub OutputBlank()
    Dim rightRowCount As Integer = Me.GetOutputRowCount(Me.dataSourceR)
    Dim leftRowCount As Integer = Me.GetOutputRowCount(Me.dataSourceL)

    Dim largerRowCount As Integer

    If leftRowCount <= rightRowCount Then
      largerRowCount = rightRowCount
    Else
      largerRowCount = leftRowCount
    End If

    Dim pageCount As Integer
    Dim pageMaxRow As Integer
    pageMaxRow = Me.maxRow
    ' Automatic spacing re-chooses per page: small for breakdown pages or 37+ rows, middle for
    ' 28–36, large for 1–27 at the designer sizes. The header-row counts are reset to match.
    If Me.outputStyleRow.ShisanhyoGyokanKbn.Equals("0") Then
      If Me.outputUchiwakeFlg OrElse Me.maxRowM + 1 <= largerRowCount Then
        pageMaxRow = Me.maxRowS
        groupHeaderRow = 4
        pLgroupHeaderRow = 2

      ElseIf Me.maxRowL + 1 <= largerRowCount AndAlso largerRowCount <= Me.maxRowM Then
        pageMaxRow = Me.maxRowM
        groupHeaderRow = 3
        pLgroupHeaderRow = 1

      ElseIf 1 <= largerRowCount AndAlso largerRowCount <= Me.maxRowL Then
        pageMaxRow = Me.maxRowL
        groupHeaderRow = 2
        pLgroupHeaderRow = 1
      End If
    End If

    ' Breakdown pages gain the rows freed by their shorter header.
    If Me.outputUchiwakeFlg Then
      pageMaxRow = pageMaxRow + Me.uchiwakePageHeaderRow
    End If

    ' Example: 70 rows against a 54-row page: (70 − 54)/54 rounds up to 1, so pageCount is 2.
    pageCount = 1
    If 0 < largerRowCount - pageMaxRow Then
      pageCount = pageCount + CInt(Framework.Library.Math.RoundUp((largerRowCount - pageMaxRow) / pageMaxRow, 0))
    End If

    Dim maxRowCount As Integer
    maxRowCount = leftRowCount
    ' Across several pages the frame is measured against maxRow rather than the left column.
    If 1 < pageCount Then
      maxRowCount = Me.maxRow
    End If

    ' Table pages only: a right column with 1..maxRow rows that is shorter by 3 or more gets that
    ' many blank rows. Left 40 and right 30 gives 10; left 31 and right 30 gives none.
    If Not Me.outputUchiwakeFlg Then
      If 0 < rightRowCount AndAlso rightRowCount <= Me.maxRow Then
        If 3 <= maxRowCount - rightRowCount Then
          Me.blankWakuOutputKbn = True
          Me.blankWakuRowCount = maxRowCount - rightRowCount
        Else
          Me.blankWakuOutputKbn = False
          Me.blankWakuRowCount = 0
        End If
      Else
        Me.blankWakuOutputKbn = False
        Me.blankWakuRowCount = 0
      End If
    Else
      Me.blankWakuOutputKbn = False
      Me.blankWakuRowCount = 0
    End If


  End Sub

  ''' <summary>
  ''' Rebuilds table 4 as a temporary table holding table 4's rows, a blank row, then the group 10
  ''' rows. Row4 then points at it and code 4 joins the right column.
  ''' </summary>
  Private Sub AddSeizoGenkaPageList()
    Dim cz_shisanhyoHakushiMeisai1 As New CZaiShisanhyoHakushiMeisaiData

    Dim cz_shisanhyoHakushiMeisaiRow2 As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiData2.C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow

    Dim index As Integer

    ' ImportRow copies rows into the temporary table; the originals stay where they were.
    For index = 0 To Me.shisanhyoHakushiMeisaiRow4.Length - 1
      cz_shisanhyoHakushiMeisai1.C_ZaiShisanhyoHakushiMeisai.ImportRow(Me.shisanhyoHakushiMeisaiRow4(index))
    Next

    ' The blank separator row is HyoKbn 4, GyoRenban 0, GyoKbn "0", with an empty title.
    cz_shisanhyoHakushiMeisaiRow2 = cz_shisanhyoHakushiMeisai1.C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow
    cz_shisanhyoHakushiMeisaiRow2.HyoKbn = 4
    cz_shisanhyoHakushiMeisaiRow2.GyoRenban = 0
    cz_shisanhyoHakushiMeisaiRow2.GyoKbn = "0"
    cz_shisanhyoHakushiMeisaiRow2.UchiwakeHyodai = "空白行"

    cz_shisanhyoHakushiMeisaiRow2.TitleName = String.Empty

    cz_shisanhyoHakushiMeisai1.C_ZaiShisanhyoHakushiMeisai.AddC_ZaiShisanhyoHakushiMeisaiRow(cz_shisanhyoHakushiMeisaiRow2)

    ' Each group 10 row in copy 2 gets the ShosaiSeizogenkaHyodai title before its copy is
    ' imported.
    For index2 As Integer = 0 To Me.shisanhyoHakushiMeisaiRow020.Length - 1
      Me.shisanhyoHakushiMeisaiRow020(index2).TitleName = shosaiSeizogenkaHyodai
      cz_shisanhyoHakushiMeisai1.C_ZaiShisanhyoHakushiMeisai.ImportRow(Me.shisanhyoHakushiMeisaiRow020(index2))
    Next index2

    ' Select with no arguments returns every row of the temporary table.
    Me.shisanhyoHakushiMeisaiRow4 = CType(cz_shisanhyoHakushiMeisai1.C_ZaiShisanhyoHakushiMeisai.Select(), CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())

    If 0 < Me.shisanhyoHakushiMeisaiRow4.Length Then
      Me.dataSourceR.Add(4)
    End If

    seizouGenkaInSonekiFlg = True

  End Sub

  ''' <summary>
  ''' With automatic spacing, tries large, then middle, then small header counts until the taller
  ''' column fits. shoriKbn 0 means the balance sheet page and 1 the income statement page. It sets
  ''' groupHeaderRow, pLgroupHeaderRow, seizoGenkaTitleRow and gyokanAutoSize, and leaves other
  ''' spacings untouched.
  ''' </summary>
  Private Sub SetGyokanSize(ByVal shoriKbn As Integer, ByVal rightCount As Integer)

    Dim largerRowCount As Integer

    If Me.outputStyleRow.ShisanhyoGyokanKbn.Equals("0") Then
      gyokanJidoMiddleSize = False

      If shoriKbn = 0 Then

        '定数初期値設定
        groupHeaderRow = 2
        ' First try is the large-spacing header counts.
        pLgroupHeaderRow = 1

        uSumLenL = dataSourceL.Count * groupHeaderRow + Me.shisanhyoHakushiMeisaiRowL.Length
        uSumLenR = rightCount * groupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length

        If uSumLenL <= uSumLenR Then
          largerRowCount = uSumLenR
        Else
          largerRowCount = uSumLenL
        End If

        ' Fits large spacing if 1..maxRowL − 1 rows (1..26). Example: left 22, right 26 picks "1";
        ' a right side of 34 falls through.
        If 1 <= largerRowCount AndAlso largerRowCount <= Me.maxRowL - 1 Then
          gyokanAutoSize = "1"
          Return
        End If

        '定数変更（大）
        groupHeaderRow = 3
        ' Second try is the middle-spacing header counts.
        pLgroupHeaderRow = 1

        uSumLenL = dataSourceL.Count * groupHeaderRow + Me.shisanhyoHakushiMeisaiRowL.Length
        uSumLenR = rightCount * groupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length

        If uSumLenL <= uSumLenR Then
          largerRowCount = uSumLenR
        Else
          largerRowCount = uSumLenL
        End If

        ' Middle spacing needs maxRowL..maxRowM − 1 rows (27..35). Example: left 23 and right 36
        ' misses both ranges and ends at small.
        If Me.maxRowL <= largerRowCount AndAlso largerRowCount <= Me.maxRowM - 1 Then
          gyokanJidoMiddleSize = True
          gyokanAutoSize = "2"
          Return
        End If

        '定数変更（特大）
        groupHeaderRow = 4
        ' Anything that fits neither falls back to small spacing.
        pLgroupHeaderRow = 2

        gyokanAutoSize = "3"

      Else

        groupHeaderRow = 2
        pLgroupHeaderRow = 1
        ' Income statement version: same sequence, charging group 10's u10Len and title rows when
        ' it is appended.
        seizoGenkaTitleRow = 2

        uSumLenL = dataSourceL.Count * pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowL.Length

        If 0 = u10Len Then
          uSumLenR = pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length
        Else
          uSumLenR = pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length + u10Len + seizoGenkaTitleRow
        End If

        If uSumLenL <= uSumLenR Then
          largerRowCount = uSumLenR
        Else
          largerRowCount = uSumLenL
        End If

        If 1 <= largerRowCount AndAlso largerRowCount <= Me.maxRowL - 1 Then
          gyokanAutoSize = "1"
          Return
        End If

        '定数変更（大）
        groupHeaderRow = 3
        pLgroupHeaderRow = 1
        seizoGenkaTitleRow = 3

        uSumLenL = dataSourceL.Count * pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowL.Length

        If 0 = u10Len Then
          uSumLenR = pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length
        Else
          uSumLenR = pLgroupHeaderRow + Me.shisanhyoHakushiMeisaiRowR.Length + u10Len + seizoGenkaTitleRow
        End If

        If uSumLenL <= uSumLenR Then
          largerRowCount = uSumLenR
        Else
          largerRowCount = uSumLenL
        End If

        ' The middle range uses maxRowMSoneki, the capacity with the income statement header
        ' shrunk by 0.09 in.
        If Me.maxRowL <= largerRowCount AndAlso largerRowCount <= Me.maxRowMSoneki - 1 Then
          gyokanJidoMiddleSize = True
          gyokanAutoSize = "2"
          Return
        End If

        '定数変更（特大）
        groupHeaderRow = 4
        pLgroupHeaderRow = 2
        seizoGenkaTitleRow = 4

        ' Falls back to small spacing with its header counts.
        gyokanAutoSize = "3"
      End If

    End If

  End Sub
#End Region

End Class
