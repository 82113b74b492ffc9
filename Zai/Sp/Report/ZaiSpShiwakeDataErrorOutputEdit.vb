' Prints the journal data error list as an ActiveReports section report. Each page has a header
' with the client, the fiscal period in Japanese era form, the page number and an optional user
' name and run time, followed by one detail row per rejected entry. ReportStart reads the result
' data from OutputInfo.Customize into customInfo, sets up justification and binds the report to
' the first table of the error data set. DataInitialize then binds each detail box to a column
' name. PageHeader_Format and Detail_Format fill values from customInfo, each advancing its own
' counter (pageNo or meisaiCount) once per call, and ReportEnd clears customInfo, so ReportStart
' must run before any Format handler.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Report listing imported journal entries that were rejected, one detail row per entry in the
''' error table.
''' </summary>
Public Class ZaiSpShiwakeDataErrorOutputEdit
  Inherits ZaiFwAREditBase

  ''' <summary>
  ''' Creates the report with its full layout. Data is not attached here; that happens in
  ''' ReportStart.
  ''' </summary>
  Public Sub New()
    ' The base report is constructed first so that InitializeComponent can add sections, controls
    ' and page settings to it.
    MyBase.New()
    InitializeComponent()
  End Sub

#Region " ActiveReports デザイナで生成されたコード "

  '注意: 以下のプロシージャは ActiveReports デザイナで必要です
  'ActiveReport デザイナを使用して変更できます。
  'コードエディタを使用して変更しないでください。
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  ''' <summary>
  ''' Its Format event fires once per record of the bound table. Each firing reads the entry at
  ''' meisaiCount, so the number of rows printed follows the bound table, not
  ''' C_ZaiImportShiwakeDenpyo.
  ''' </summary>
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private lblErrNaiyo As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
  ''' <summary>
  ''' Filled on every page from UserContext, not from the error data.
  ''' </summary>
  Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblVersion_1_0_8 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private lblHi2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblKariKubun As GrapeCity.ActiveReports.SectionReportModel.Label
  ''' <summary>
  ''' The minute part of the run time. It is blanked together with the other time parts when
  ''' JisshiOutputKbn is False.
  ''' </summary>
  Private TimeStampDateMiMi As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblTitle2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
  ''' <summary>
  ''' Receives pageNo in PageHeader_Format, so the first header shows 1, the second 2, and so on.
  ''' </summary>
  Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' Shows the row count of C_ZaiImportShiwakeDenpyo. The 枚 label lblMai sits to its right.
  ''' </summary>
  Private Maisu As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblMai As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblNen1 As GrapeCity.ActiveReports.SectionReportModel.Label
  ''' <summary>
  ''' Receives the era name of the fiscal year start. The designer text is only the layout sample
  ''' and is replaced on every page.
  ''' </summary>
  Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblTsuki1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblHi1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblKara As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblNen2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblTsuki2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private lblUserMei As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblJisshiNichiji As GrapeCity.ActiveReports.SectionReportModel.Label
  Private TantoshaName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private TimeStampDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private TimeStampDateDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private TimeStampDateYYYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Slash1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Slash2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private TimeStampDateHH As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Colon As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
  ''' <summary>
  ''' Top edge of the grey column heading band. It shares its top of 1.388 with Shape1, and HLine2_h
  ''' closes the band at 1.771.
  ''' </summary>
  Private HLine1_h As GrapeCity.ActiveReports.SectionReportModel.Line
  Private HLine2_h As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private lblDenpyoNo As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblGappi As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblKariKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblKashiKubun As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblKashiKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private lblGyoNo As GrapeCity.ActiveReports.SectionReportModel.Label
  Private KariHojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' Upper account slot (top 0.034), used only when the row has a sub-account; KariHojoName then
  ''' prints beneath it at 0.162.
  ''' </summary>
  Private KariKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KashiKamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KashiHojoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' CanGrow is False, so the box stays 0.332 high and longer error text does not make the detail
  ''' row taller.
  ''' </summary>
  Private ErrNaiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KashiKamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' Vertically centred account slot (top 0.093), used only when the row has no debit sub-account.
  ''' </summary>
  Private KariKamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private DenpyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
  ''' <summary>
  ''' Printed with the OutputFormat read from the report resources, right aligned without wrapping.
  ''' </summary>
  Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KashiZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' Top line of the debit tax column at 0.034. KariZeiritsuKbn holds the lower line at 0.162.
  ''' </summary>
  Private KariJodan As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KariHojoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KariKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KariZeiritsuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private DenpyoDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private KariKamokuCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KashiJodan As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private KashiHojoCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KashiKamokuCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KashiKamokuCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private GyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
  ''' <summary>
  ''' Set in ReportStart and set to Nothing in ReportEnd. Both Format handlers read it, so they
  ''' depend on ReportStart having run first.
  ''' </summary>
  Private customInfo As ZaiSpShiwakeDataErrorOutputResultData

  '注意: 以下のプロシージャは ActiveReports デザイナで必要です
  'ActiveReports デザイナで変更できます。
  'コード エディタを使用しないでください。
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSpShiwakeDataErrorOutputEdit))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.KariHojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KariKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KashiKamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KashiHojoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.ErrNaiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KashiKamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KariKamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.DenpyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KashiZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KariJodan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KariHojoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KariKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KariZeiritsuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.DenpyoDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.KariKamokuCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KashiJodan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.KashiHojoCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KashiKamokuCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KashiKamokuCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.GyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.lblErrNaiyo = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblVersion_1_0_8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lblHi2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblKariKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TimeStampDateMiMi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblTitle2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Maisu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblMai = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblNen1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblTsuki1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblHi1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblKara = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblNen2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblTsuki2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblUserMei = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblJisshiNichiji = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TantoshaName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TimeStampDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TimeStampDateDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TimeStampDateYYYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Slash1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Slash2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TimeStampDateHH = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Colon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.HLine1_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.HLine2_h = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lblDenpyoNo = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblGappi = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblKariKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblKashiKubun = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblKashiKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lblGyoNo = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    CType(Me.KariHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ErrNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KariKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KariJodan, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KariHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DenpyoDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblErrNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblHi2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKariKubun, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeStampDateMiMi, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Maisu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblMai, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNen1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTsuki1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblHi1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKara, System.ComponentModel.ISupportInitialize).BeginInit()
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
    CType(Me.lblDenpyoNo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblGappi, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKashiKubun, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblGyoNo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KariHojoName, Me.KariKamokuName2, Me.KashiKamokuName2, Me.KashiHojoName, Me.ErrNaiyo, Me.KashiKamokuName1, Me.KariKamokuName1, Me.DenpyoNumber, Me.Line1, Me.Line9, Me.Kingaku, Me.KashiZeiritsuKbn, Me.KariJodan, Me.KariHojoCode, Me.KariKamokuCode2, Me.KariZeiritsuKbn, Me.DenpyoDate, Me.Line10, Me.Line12, Me.KariKamokuCode1, Me.KashiJodan, Me.Line15, Me.KashiHojoCode, Me.KashiKamokuCode2, Me.KashiKamokuCode1, Me.Line14, Me.Line13, Me.Line18, Me.Line16, Me.Line11, Me.GyoNumber, Me.Line21})
    Me.Detail.Height = 0.3555556!
    Me.Detail.Name = "Detail"
    '
    'KariHojoName
    '
    Me.KariHojoName.CanGrow = False
    Me.KariHojoName.Height = 0.157!
    Me.KariHojoName.Left = 3.102917!
    Me.KariHojoName.Name = "KariHojoName"
    Me.KariHojoName.Style = "font-size: 8.25pt; text-align: left"
    Me.KariHojoName.Text = "ＸＸＸＸＸＸＸＸ"
    Me.KariHojoName.Top = 0.1617917!
    Me.KariHojoName.Width = 0.9606251!
    '
    'KariKamokuName2
    '
    Me.KariKamokuName2.CanGrow = False
    Me.KariKamokuName2.Height = 0.157!
    Me.KariKamokuName2.Left = 3.102917!
    Me.KariKamokuName2.Name = "KariKamokuName2"
    Me.KariKamokuName2.Style = "font-size: 8.25pt; text-align: left"
    Me.KariKamokuName2.Text = "ＸＸＸＸＸＸＸＸ"
    Me.KariKamokuName2.Top = 0.03379166!
    Me.KariKamokuName2.Width = 0.9606251!
    '
    'KashiKamokuName2
    '
    Me.KashiKamokuName2.CanGrow = False
    Me.KashiKamokuName2.Height = 0.157!
    Me.KashiKamokuName2.Left = 4.725875!
    Me.KashiKamokuName2.Name = "KashiKamokuName2"
    Me.KashiKamokuName2.Style = "font-size: 8.25pt; text-align: left"
    Me.KashiKamokuName2.Text = "ＸＸＸＸＸＸＸＸ"
    Me.KashiKamokuName2.Top = 0.034!
    Me.KashiKamokuName2.Width = 0.9606251!
    '
    'KashiHojoName
    '
    Me.KashiHojoName.CanGrow = False
    Me.KashiHojoName.Height = 0.157!
    Me.KashiHojoName.Left = 4.725875!
    Me.KashiHojoName.Name = "KashiHojoName"
    Me.KashiHojoName.Style = "font-size: 8.25pt; text-align: left"
    Me.KashiHojoName.Text = "ＸＸＸＸＸＸＸＸ"
    Me.KashiHojoName.Top = 0.162!
    Me.KashiHojoName.Width = 0.9606251!
    '
    'ErrNaiyo
    '
    Me.ErrNaiyo.CanGrow = False
    Me.ErrNaiyo.Height = 0.3322671!
    Me.ErrNaiyo.Left = 0.03125!
    Me.ErrNaiyo.Name = "ErrNaiyo"
    Me.ErrNaiyo.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
    Me.ErrNaiyo.Text = "XXXXXXXXX0XXXXXXXXX0XXXXXXXXX0XXXXXXXXX0XXXXXXXX"
    Me.ErrNaiyo.Top = 0.01136646!
    Me.ErrNaiyo.Width = 1.539875!
    '
    'KashiKamokuName1
    '
    Me.KashiKamokuName1.CanGrow = False
    Me.KashiKamokuName1.Height = 0.157!
    Me.KashiKamokuName1.Left = 4.725875!
    Me.KashiKamokuName1.Name = "KashiKamokuName1"
    Me.KashiKamokuName1.Style = "font-size: 8.25pt; text-align: left"
    Me.KashiKamokuName1.Text = "ＸＸＸＸＸＸＸＸ"
    Me.KashiKamokuName1.Top = 0.093!
    Me.KashiKamokuName1.Width = 0.9606251!
    '
    'KariKamokuName1
    '
    Me.KariKamokuName1.CanGrow = False
    Me.KariKamokuName1.Height = 0.157!
    Me.KariKamokuName1.Left = 3.102917!
    Me.KariKamokuName1.Name = "KariKamokuName1"
    Me.KariKamokuName1.Style = "font-size: 8.25pt; text-align: left"
    Me.KariKamokuName1.Text = "ＸＸＸＸＸＸＸＸ"
    Me.KariKamokuName1.Top = 0.09279166!
    Me.KariKamokuName1.Width = 0.9606251!
    '
    'DenpyoNumber
    '
    Me.DenpyoNumber.CanGrow = False
    Me.DenpyoNumber.Height = 0.1574803!
    Me.DenpyoNumber.Left = 1.96318!
    Me.DenpyoNumber.Name = "DenpyoNumber"
    Me.DenpyoNumber.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
    Me.DenpyoNumber.Text = "XXXXXX"
    Me.DenpyoNumber.Top = 0.09875979!
    Me.DenpyoNumber.Width = 0.3740157!
    '
    'Line1
    '
    Me.Line1.AnchorBottom = True
    Me.Line1.Height = 0.345!
    Me.Line1.Left = 1.951375!
    Me.Line1.LineWeight = 1.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.0!
    Me.Line1.Width = 0.0!
    Me.Line1.X1 = 1.951375!
    Me.Line1.X2 = 1.951375!
    Me.Line1.Y1 = 0.0!
    Me.Line1.Y2 = 0.345!
    '
    'Line9
    '
    Me.Line9.AnchorBottom = True
    Me.Line9.Height = 0.345!
    Me.Line9.Left = 6.988194!
    Me.Line9.LineWeight = 2.0!
    Me.Line9.Name = "Line9"
    Me.Line9.Top = 0.0!
    Me.Line9.Width = 0.0!
    Me.Line9.X1 = 6.988194!
    Me.Line9.X2 = 6.988194!
    Me.Line9.Y1 = 0.0!
    Me.Line9.Y2 = 0.345!
    '
    'Kingaku
    '
    Me.Kingaku.CanGrow = False
    Me.Kingaku.Height = 0.157!
    Me.Kingaku.Left = 6.026743!
    Me.Kingaku.Name = "Kingaku"
    Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
    Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; white-space: nowra" &
    "p; ddo-char-set: 1"
    Me.Kingaku.Text = "△12,345,678,901"
    Me.Kingaku.Top = 0.1617917!
    Me.Kingaku.Width = 0.947625!
    '
    'KashiZeiritsuKbn
    '
    Me.KashiZeiritsuKbn.CanGrow = False
    Me.KashiZeiritsuKbn.Height = 0.157!
    Me.KashiZeiritsuKbn.Left = 5.703125!
    Me.KashiZeiritsuKbn.Name = "KashiZeiritsuKbn"
    Me.KashiZeiritsuKbn.OutputFormat = resources.GetString("KashiZeiritsuKbn.OutputFormat")
    Me.KashiZeiritsuKbn.Style = "font-size: 8.25pt; text-align: center"
    Me.KashiZeiritsuKbn.Text = "XXXXXX"
    Me.KashiZeiritsuKbn.Top = 0.162!
    Me.KashiZeiritsuKbn.Width = 0.40425!
    '
    'KariJodan
    '
    Me.KariJodan.CanGrow = False
    Me.KariJodan.Height = 0.157!
    Me.KariJodan.Left = 4.123997!
    Me.KariJodan.Name = "KariJodan"
    Me.KariJodan.Style = "font-size: 8.25pt; text-align: left"
    Me.KariJodan.Text = "XXXXX"
    Me.KariJodan.Top = 0.03416192!
    Me.KariJodan.Width = 0.34625!
    '
    'KariHojoCode
    '
    Me.KariHojoCode.CanGrow = False
    Me.KariHojoCode.Height = 0.1574803!
    Me.KariHojoCode.Left = 2.874166!
    Me.KariHojoCode.Name = "KariHojoCode"
    Me.KariHojoCode.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
    Me.KariHojoCode.Text = "XXXX"
    Me.KariHojoCode.Top = 0.1617917!
    Me.KariHojoCode.Width = 0.2755906!
    '
    'KariKamokuCode2
    '
    Me.KariKamokuCode2.CanGrow = False
    Me.KariKamokuCode2.Height = 0.1574803!
    Me.KariKamokuCode2.Left = 2.874166!
    Me.KariKamokuCode2.Name = "KariKamokuCode2"
    Me.KariKamokuCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
    Me.KariKamokuCode2.Text = "XXXX"
    Me.KariKamokuCode2.Top = 0.03379166!
    Me.KariKamokuCode2.Width = 0.2755906!
    '
    'KariZeiritsuKbn
    '
    Me.KariZeiritsuKbn.CanGrow = False
    Me.KariZeiritsuKbn.Height = 0.157!
    Me.KariZeiritsuKbn.Left = 4.082875!
    Me.KariZeiritsuKbn.Name = "KariZeiritsuKbn"
    Me.KariZeiritsuKbn.OutputFormat = resources.GetString("KariZeiritsuKbn.OutputFormat")
    Me.KariZeiritsuKbn.Style = "font-size: 8.25pt; text-align: center"
    Me.KariZeiritsuKbn.Text = "XXXXXX"
    Me.KariZeiritsuKbn.Top = 0.162!
    Me.KariZeiritsuKbn.Width = 0.40425!
    '
    'DenpyoDate
    '
    Me.DenpyoDate.CanGrow = False
    Me.DenpyoDate.Height = 0.1574803!
    Me.DenpyoDate.Left = 2.347934!
    Me.DenpyoDate.Name = "DenpyoDate"
    Me.DenpyoDate.OutputFormat = resources.GetString("DenpyoDate.OutputFormat")
    Me.DenpyoDate.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
    Me.DenpyoDate.Text = "XXXXXXXX"
    Me.DenpyoDate.Top = 0.09875979!
    Me.DenpyoDate.Width = 0.5177167!
    '
    'Line10
    '
    Me.Line10.AnchorBottom = True
    Me.Line10.Height = 0.345!
    Me.Line10.Left = 2.349!
    Me.Line10.LineWeight = 1.0!
    Me.Line10.Name = "Line10"
    Me.Line10.Top = 0.0!
    Me.Line10.Width = 0.0!
    Me.Line10.X1 = 2.349!
    Me.Line10.X2 = 2.349!
    Me.Line10.Y1 = 0.0!
    Me.Line10.Y2 = 0.345!
    '
    'Line12
    '
    Me.Line12.AnchorBottom = True
    Me.Line12.Height = 0.345!
    Me.Line12.Left = 6.091043!
    Me.Line12.LineWeight = 1.0!
    Me.Line12.Name = "Line12"
    Me.Line12.Top = 0.0!
    Me.Line12.Width = 0.0!
    Me.Line12.X1 = 6.091043!
    Me.Line12.X2 = 6.091043!
    Me.Line12.Y1 = 0.0!
    Me.Line12.Y2 = 0.345!
    '
    'KariKamokuCode1
    '
    Me.KariKamokuCode1.CanGrow = False
    Me.KariKamokuCode1.Height = 0.157!
    Me.KariKamokuCode1.Left = 2.874166!
    Me.KariKamokuCode1.Name = "KariKamokuCode1"
    Me.KariKamokuCode1.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
    Me.KariKamokuCode1.Text = "XXXX"
    Me.KariKamokuCode1.Top = 0.09279166!
    Me.KariKamokuCode1.Width = 0.2755906!
    '
    'KashiJodan
    '
    Me.KashiJodan.CanGrow = False
    Me.KashiJodan.Height = 0.157!
    Me.KashiJodan.Left = 5.736692!
    Me.KashiJodan.Name = "KashiJodan"
    Me.KashiJodan.Style = "font-size: 8.25pt; text-align: left"
    Me.KashiJodan.Text = "XXXXX"
    Me.KashiJodan.Top = 0.03416192!
    Me.KashiJodan.Width = 0.34625!
    '
    'Line15
    '
    Me.Line15.AnchorBottom = True
    Me.Line15.Height = 0.345!
    Me.Line15.Left = 5.697341!
    Me.Line15.LineWeight = 1.0!
    Me.Line15.Name = "Line15"
    Me.Line15.Top = 0.0!
    Me.Line15.Width = 0.0!
    Me.Line15.X1 = 5.697341!
    Me.Line15.X2 = 5.697341!
    Me.Line15.Y1 = 0.0!
    Me.Line15.Y2 = 0.345!
    '
    'KashiHojoCode
    '
    Me.KashiHojoCode.CanGrow = False
    Me.KashiHojoCode.Height = 0.1574803!
    Me.KashiHojoCode.Left = 4.493125!
    Me.KashiHojoCode.Name = "KashiHojoCode"
    Me.KashiHojoCode.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
    Me.KashiHojoCode.Text = "XXXX"
    Me.KashiHojoCode.Top = 0.1617917!
    Me.KashiHojoCode.Width = 0.2755906!
    '
    'KashiKamokuCode2
    '
    Me.KashiKamokuCode2.CanGrow = False
    Me.KashiKamokuCode2.Height = 0.1574803!
    Me.KashiKamokuCode2.Left = 4.493125!
    Me.KashiKamokuCode2.Name = "KashiKamokuCode2"
    Me.KashiKamokuCode2.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
    Me.KashiKamokuCode2.Text = "XXXX"
    Me.KashiKamokuCode2.Top = 0.03387498!
    Me.KashiKamokuCode2.Width = 0.2755906!
    '
    'KashiKamokuCode1
    '
    Me.KashiKamokuCode1.CanGrow = False
    Me.KashiKamokuCode1.Height = 0.157!
    Me.KashiKamokuCode1.Left = 4.493125!
    Me.KashiKamokuCode1.Name = "KashiKamokuCode1"
    Me.KashiKamokuCode1.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
    Me.KashiKamokuCode1.Text = "XXXX"
    Me.KashiKamokuCode1.Top = 0.092875!
    Me.KashiKamokuCode1.Width = 0.2755906!
    '
    'Line14
    '
    Me.Line14.AnchorBottom = True
    Me.Line14.Height = 0.345!
    Me.Line14.Left = 4.084125!
    Me.Line14.LineWeight = 1.0!
    Me.Line14.Name = "Line14"
    Me.Line14.Top = 0.0!
    Me.Line14.Width = 0.0!
    Me.Line14.X1 = 4.084125!
    Me.Line14.X2 = 4.084125!
    Me.Line14.Y1 = 0.0!
    Me.Line14.Y2 = 0.345!
    '
    'Line13
    '
    Me.Line13.Height = 0.0!
    Me.Line13.Left = 0.007!
    Me.Line13.LineWeight = 1.0!
    Me.Line13.Name = "Line13"
    Me.Line13.Top = 0.355!
    Me.Line13.Width = 6.98!
    Me.Line13.X1 = 0.007!
    Me.Line13.X2 = 6.987!
    Me.Line13.Y1 = 0.355!
    Me.Line13.Y2 = 0.355!
    '
    'Line18
    '
    Me.Line18.AnchorBottom = True
    Me.Line18.Height = 0.345!
    Me.Line18.Left = 0.007!
    Me.Line18.LineWeight = 2.0!
    Me.Line18.Name = "Line18"
    Me.Line18.Top = 0.0!
    Me.Line18.Width = 0.0!
    Me.Line18.X1 = 0.007!
    Me.Line18.X2 = 0.007!
    Me.Line18.Y1 = 0.0!
    Me.Line18.Y2 = 0.345!
    '
    'Line16
    '
    Me.Line16.AnchorBottom = True
    Me.Line16.Height = 0.345!
    Me.Line16.Left = 4.478346!
    Me.Line16.LineWeight = 1.0!
    Me.Line16.Name = "Line16"
    Me.Line16.Top = 0.0!
    Me.Line16.Width = 0.0!
    Me.Line16.X1 = 4.478346!
    Me.Line16.X2 = 4.478346!
    Me.Line16.Y1 = 0.0!
    Me.Line16.Y2 = 0.345!
    '
    'Line11
    '
    Me.Line11.AnchorBottom = True
    Me.Line11.Height = 0.345!
    Me.Line11.Left = 2.865651!
    Me.Line11.LineWeight = 1.0!
    Me.Line11.Name = "Line11"
    Me.Line11.Top = 0.0!
    Me.Line11.Width = 0.0!
    Me.Line11.X1 = 2.865651!
    Me.Line11.X2 = 2.865651!
    Me.Line11.Y1 = 0.0!
    Me.Line11.Y2 = 0.345!
    '
    'GyoNumber
    '
    Me.GyoNumber.CanGrow = False
    Me.GyoNumber.Height = 0.1574803!
    Me.GyoNumber.Left = 1.566!
    Me.GyoNumber.Name = "GyoNumber"
    Me.GyoNumber.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
    Me.GyoNumber.Text = "XXXXXX"
    Me.GyoNumber.Top = 0.09875979!
    Me.GyoNumber.Width = 0.3740157!
    '
    'Line21
    '
    Me.Line21.AnchorBottom = True
    Me.Line21.Height = 0.345!
    Me.Line21.Left = 1.565625!
    Me.Line21.LineWeight = 1.0!
    Me.Line21.Name = "Line21"
    Me.Line21.Top = 0.0!
    Me.Line21.Width = 0.0!
    Me.Line21.X1 = 1.565625!
    Me.Line21.X2 = 1.565625!
    Me.Line21.Y1 = 0.0!
    Me.Line21.Y2 = 0.345!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.lblErrNaiyo, Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.lblVersion_1_0_8, Me.Line2, Me.Line3, Me.lblHi2, Me.lblKariKubun, Me.TimeStampDateMiMi, Me.lblPage, Me.lblTitle2, Me.Line4, Me.Line5, Me.Page, Me.Maisu, Me.lblMai, Me.lblNen1, Me.FromJigyoNendoGGG, Me.FromJigyoNendoMM, Me.FromJigyoNendoYY, Me.lblTsuki1, Me.lblHi1, Me.FromJigyoNendoDD, Me.lblKara, Me.lblNen2, Me.ToJigyoNendoGGG, Me.ToJigyoNendoMM, Me.ToJigyoNendoYY, Me.lblTsuki2, Me.ToJigyoNendoDD, Me.lblUserMei, Me.lblJisshiNichiji, Me.TantoshaName, Me.TimeStampDateMM, Me.TimeStampDateDD, Me.TimeStampDateYYYY, Me.Slash1, Me.Slash2, Me.TimeStampDateHH, Me.Colon, Me.Line6, Me.Line7, Me.HLine1_h, Me.HLine2_h, Me.Line17, Me.Line19, Me.Line20, Me.Line25, Me.Line26, Me.lblDenpyoNo, Me.lblGappi, Me.lblKariKamoku, Me.lblKashiKubun, Me.lblKashiKamoku, Me.lblKingaku, Me.Line, Me.Line27, Me.Line8, Me.Line23, Me.Line22, Me.lblGyoNo})
    Me.PageHeader.Height = 1.777778!
    Me.PageHeader.Name = "PageHeader"
    '
    'Shape1
    '
    Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Shape1.Height = 0.391625!
    Me.Shape1.Left = 0.0!
    Me.Shape1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Shape1.LineWeight = 0.0!
    Me.Shape1.Name = "Shape1"
    Me.Shape1.RoundingRadius = 9.999999!
    Me.Shape1.Top = 1.388!
    Me.Shape1.Width = 6.988!
    '
    'lblErrNaiyo
    '
    Me.lblErrNaiyo.Height = 0.1771653!
    Me.lblErrNaiyo.HyperLink = Nothing
    Me.lblErrNaiyo.Left = 0.2111608!
    Me.lblErrNaiyo.Name = "lblErrNaiyo"
    Me.lblErrNaiyo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
    Me.lblErrNaiyo.Text = "エ ラ ー 内 容"
    Me.lblErrNaiyo.Top = 1.490885!
    Me.lblErrNaiyo.Width = 1.134678!
    '
    'lblTitle1
    '
    Me.lblTitle1.Height = 0.31125!
    Me.lblTitle1.HyperLink = Nothing
    Me.lblTitle1.Left = 1.968307!
    Me.lblTitle1.Name = "lblTitle1"
    Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
    Me.lblTitle1.Text = "仕訳データエラー一覧"
    Me.lblTitle1.Top = 0.2124754!
    Me.lblTitle1.Width = 3.063386!
    '
    'KomonsakiID
    '
    Me.KomonsakiID.CanGrow = False
    Me.KomonsakiID.Height = 0.1968504!
    Me.KomonsakiID.Left = 7.450583E-09!
    Me.KomonsakiID.Name = "KomonsakiID"
    Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
    Me.KomonsakiID.Text = "XXXXX"
    Me.KomonsakiID.Top = 0.8979334!
    Me.KomonsakiID.Width = 0.472441!
    '
    'KomonsakiName
    '
    Me.KomonsakiName.CanGrow = False
    Me.KomonsakiName.Height = 0.1968504!
    Me.KomonsakiName.Left = 0.5493333!
    Me.KomonsakiName.Name = "KomonsakiName"
    Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
    Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
    Me.KomonsakiName.Top = 0.8979334!
    Me.KomonsakiName.Width = 3.542077!
    '
    'lblVersion_1_0_8
    '
    Me.lblVersion_1_0_8.Height = 0.2!
    Me.lblVersion_1_0_8.HyperLink = Nothing
    Me.lblVersion_1_0_8.Left = 0.0!
    Me.lblVersion_1_0_8.Name = "lblVersion_1_0_8"
    Me.lblVersion_1_0_8.Style = ""
    Me.lblVersion_1_0_8.Text = "Label"
    Me.lblVersion_1_0_8.Top = 0.0!
    Me.lblVersion_1_0_8.Visible = False
    Me.lblVersion_1_0_8.Width = 0.2!
    '
    'Line2
    '
    Me.Line2.Height = 0.0!
    Me.Line2.Left = 2.167323!
    Me.Line2.LineWeight = 1.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 0.517!
    Me.Line2.Width = 2.665354!
    Me.Line2.X1 = 2.167323!
    Me.Line2.X2 = 4.832677!
    Me.Line2.Y1 = 0.517!
    Me.Line2.Y2 = 0.517!
    '
    'Line3
    '
    Me.Line3.Height = 0.0!
    Me.Line3.Left = 2.167323!
    Me.Line3.LineWeight = 1.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 0.557!
    Me.Line3.Width = 2.665354!
    Me.Line3.X1 = 2.167323!
    Me.Line3.X2 = 4.832677!
    Me.Line3.Y1 = 0.557!
    Me.Line3.Y2 = 0.557!
    '
    'lblHi2
    '
    Me.lblHi2.Height = 0.1771653!
    Me.lblHi2.HyperLink = Nothing
    Me.lblHi2.Left = 6.354!
    Me.lblHi2.Name = "lblHi2"
    Me.lblHi2.Style = "font-size: 9.75pt"
    Me.lblHi2.Text = "日"
    Me.lblHi2.Top = 0.9175!
    Me.lblHi2.Width = 0.1771653!
    '
    'lblKariKubun
    '
    Me.lblKariKubun.Height = 0.2755906!
    Me.lblKariKubun.HyperLink = Nothing
    Me.lblKariKubun.Left = 4.109853!
    Me.lblKariKubun.Name = "lblKariKubun"
    Me.lblKariKubun.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: midd" &
    "le"
    Me.lblKariKubun.Text = "消費税区分等"
    Me.lblKariKubun.Top = 1.441673!
    Me.lblKariKubun.Width = 0.3740156!
    '
    'TimeStampDateMiMi
    '
    Me.TimeStampDateMiMi.CanGrow = False
    Me.TimeStampDateMiMi.Height = 0.1771653!
    Me.TimeStampDateMiMi.Left = 6.791339!
    Me.TimeStampDateMiMi.Name = "TimeStampDateMiMi"
    Me.TimeStampDateMiMi.OutputFormat = resources.GetString("TimeStampDateMiMi.OutputFormat")
    Me.TimeStampDateMiMi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.TimeStampDateMiMi.Text = "XX"
    Me.TimeStampDateMiMi.Top = 1.105413!
    Me.TimeStampDateMiMi.Width = 0.1692913!
    '
    'lblPage
    '
    Me.lblPage.Height = 0.1771653!
    Me.lblPage.HyperLink = Nothing
    Me.lblPage.Left = 6.771654!
    Me.lblPage.Name = "lblPage"
    Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mi" &
    "ddle"
    Me.lblPage.Text = "頁"
    Me.lblPage.Top = 0.917618!
    Me.lblPage.Width = 0.1771653!
    '
    'lblTitle2
    '
    Me.lblTitle2.Height = 0.1968504!
    Me.lblTitle2.HyperLink = Nothing
    Me.lblTitle2.Left = 2.541637!
    Me.lblTitle2.Name = "lblTitle2"
    Me.lblTitle2.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: midd" &
    "le"
    Me.lblTitle2.Text = "エラー仕訳："
    Me.lblTitle2.Top = 0.6143749!
    Me.lblTitle2.Width = 1.043307!
    '
    'Line4
    '
    Me.Line4.Height = 0.187!
    Me.Line4.Left = 0.007!
    Me.Line4.LineWeight = 2.0!
    Me.Line4.Name = "Line4"
    Me.Line4.Top = 1.094!
    Me.Line4.Width = 0.0!
    Me.Line4.X1 = 0.007!
    Me.Line4.X2 = 0.007!
    Me.Line4.Y1 = 1.094!
    Me.Line4.Y2 = 1.281!
    '
    'Line5
    '
    Me.Line5.Height = 0.187!
    Me.Line5.Left = 6.988!
    Me.Line5.LineWeight = 2.0!
    Me.Line5.Name = "Line5"
    Me.Line5.Top = 1.094!
    Me.Line5.Width = 0.0!
    Me.Line5.X1 = 6.988!
    Me.Line5.X2 = 6.988!
    Me.Line5.Y1 = 1.094!
    Me.Line5.Y2 = 1.281!
    '
    'Page
    '
    Me.Page.CanGrow = False
    Me.Page.Height = 0.1771653!
    Me.Page.Left = 6.555118!
    Me.Page.Name = "Page"
    Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: center; ddo-char-set: 1"
    Me.Page.Text = "XXX"
    Me.Page.Top = 0.917618!
    Me.Page.Width = 0.2362205!
    '
    'Maisu
    '
    Me.Maisu.CanGrow = False
    Me.Maisu.Height = 0.1968504!
    Me.Maisu.Left = 3.583909!
    Me.Maisu.Name = "Maisu"
    Me.Maisu.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: right; ddo-char-set: 1"
    Me.Maisu.Text = "XXXXXX"
    Me.Maisu.Top = 0.6143749!
    Me.Maisu.Width = 0.5765256!
    '
    'lblMai
    '
    Me.lblMai.Height = 0.1968504!
    Me.lblMai.HyperLink = Nothing
    Me.lblMai.Left = 4.18012!
    Me.lblMai.Name = "lblMai"
    Me.lblMai.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: midd" &
    "le"
    Me.lblMai.Text = "枚"
    Me.lblMai.Top = 0.6143749!
    Me.lblMai.Width = 0.1968504!
    '
    'lblNen1
    '
    Me.lblNen1.Height = 0.1771653!
    Me.lblNen1.HyperLink = Nothing
    Me.lblNen1.Left = 4.552916!
    Me.lblNen1.Name = "lblNen1"
    Me.lblNen1.Style = "font-size: 9.75pt"
    Me.lblNen1.Text = "年"
    Me.lblNen1.Top = 0.917618!
    Me.lblNen1.Width = 0.1771653!
    '
    'FromJigyoNendoGGG
    '
    Me.FromJigyoNendoGGG.CanGrow = False
    Me.FromJigyoNendoGGG.Height = 0.1771653!
    Me.FromJigyoNendoGGG.Left = 4.137878!
    Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
    Me.FromJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
    Me.FromJigyoNendoGGG.Text = "平成"
    Me.FromJigyoNendoGGG.Top = 0.917618!
    Me.FromJigyoNendoGGG.Width = 0.3149606!
    '
    'FromJigyoNendoMM
    '
    Me.FromJigyoNendoMM.CanGrow = False
    Me.FromJigyoNendoMM.Height = 0.1771653!
    Me.FromJigyoNendoMM.Left = 4.691537!
    Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
    Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromJigyoNendoMM.Text = "XX"
    Me.FromJigyoNendoMM.Top = 0.917618!
    Me.FromJigyoNendoMM.Width = 0.1771653!
    '
    'FromJigyoNendoYY
    '
    Me.FromJigyoNendoYY.CanGrow = False
    Me.FromJigyoNendoYY.Height = 0.1771653!
    Me.FromJigyoNendoYY.Left = 4.414295!
    Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
    Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromJigyoNendoYY.Text = "XX"
    Me.FromJigyoNendoYY.Top = 0.917618!
    Me.FromJigyoNendoYY.Width = 0.1771653!
    '
    'lblTsuki1
    '
    Me.lblTsuki1.Height = 0.1771653!
    Me.lblTsuki1.HyperLink = Nothing
    Me.lblTsuki1.Left = 4.830157!
    Me.lblTsuki1.Name = "lblTsuki1"
    Me.lblTsuki1.Style = "font-size: 9.75pt"
    Me.lblTsuki1.Text = "月"
    Me.lblTsuki1.Top = 0.917618!
    Me.lblTsuki1.Width = 0.1771653!
    '
    'lblHi1
    '
    Me.lblHi1.Height = 0.1771653!
    Me.lblHi1.HyperLink = Nothing
    Me.lblHi1.Left = 5.107399!
    Me.lblHi1.Name = "lblHi1"
    Me.lblHi1.Style = "font-size: 9.75pt"
    Me.lblHi1.Text = "日"
    Me.lblHi1.Top = 0.917618!
    Me.lblHi1.Width = 0.1771653!
    '
    'FromJigyoNendoDD
    '
    Me.FromJigyoNendoDD.CanGrow = False
    Me.FromJigyoNendoDD.Height = 0.1771653!
    Me.FromJigyoNendoDD.Left = 4.968779!
    Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
    Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.FromJigyoNendoDD.Text = "XX"
    Me.FromJigyoNendoDD.Top = 0.917618!
    Me.FromJigyoNendoDD.Width = 0.1771653!
    '
    'lblKara
    '
    Me.lblKara.Height = 0.1771653!
    Me.lblKara.HyperLink = Nothing
    Me.lblKara.Left = 5.24602!
    Me.lblKara.Name = "lblKara"
    Me.lblKara.Style = "font-size: 9.75pt"
    Me.lblKara.Text = "～"
    Me.lblKara.Top = 0.917618!
    Me.lblKara.Width = 0.1771653!
    '
    'lblNen2
    '
    Me.lblNen2.Height = 0.1771653!
    Me.lblNen2.HyperLink = Nothing
    Me.lblNen2.Left = 5.799678!
    Me.lblNen2.Name = "lblNen2"
    Me.lblNen2.Style = "font-size: 9.75pt"
    Me.lblNen2.Text = "年"
    Me.lblNen2.Top = 0.917618!
    Me.lblNen2.Width = 0.1771653!
    '
    'ToJigyoNendoGGG
    '
    Me.ToJigyoNendoGGG.CanGrow = False
    Me.ToJigyoNendoGGG.Height = 0.1771653!
    Me.ToJigyoNendoGGG.Left = 5.384641!
    Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
    Me.ToJigyoNendoGGG.Style = "font-size: 9.75pt; text-align: center"
    Me.ToJigyoNendoGGG.Text = "平成"
    Me.ToJigyoNendoGGG.Top = 0.917618!
    Me.ToJigyoNendoGGG.Width = 0.3149606!
    '
    'ToJigyoNendoMM
    '
    Me.ToJigyoNendoMM.CanGrow = False
    Me.ToJigyoNendoMM.Height = 0.1771653!
    Me.ToJigyoNendoMM.Left = 5.938299!
    Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
    Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.ToJigyoNendoMM.Text = "XX"
    Me.ToJigyoNendoMM.Top = 0.917618!
    Me.ToJigyoNendoMM.Width = 0.1771653!
    '
    'ToJigyoNendoYY
    '
    Me.ToJigyoNendoYY.CanGrow = False
    Me.ToJigyoNendoYY.Height = 0.1771653!
    Me.ToJigyoNendoYY.Left = 5.661057!
    Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
    Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.ToJigyoNendoYY.Text = "XX"
    Me.ToJigyoNendoYY.Top = 0.917618!
    Me.ToJigyoNendoYY.Width = 0.1771653!
    '
    'lblTsuki2
    '
    Me.lblTsuki2.Height = 0.1771653!
    Me.lblTsuki2.HyperLink = Nothing
    Me.lblTsuki2.Left = 6.076919!
    Me.lblTsuki2.Name = "lblTsuki2"
    Me.lblTsuki2.Style = "font-size: 9.75pt"
    Me.lblTsuki2.Text = "月"
    Me.lblTsuki2.Top = 0.917618!
    Me.lblTsuki2.Width = 0.1771653!
    '
    'ToJigyoNendoDD
    '
    Me.ToJigyoNendoDD.CanGrow = False
    Me.ToJigyoNendoDD.Height = 0.1771653!
    Me.ToJigyoNendoDD.Left = 6.215538!
    Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
    Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.ToJigyoNendoDD.Text = "XX"
    Me.ToJigyoNendoDD.Top = 0.917618!
    Me.ToJigyoNendoDD.Width = 0.1771653!
    '
    'lblUserMei
    '
    Me.lblUserMei.Height = 0.1771653!
    Me.lblUserMei.HyperLink = Nothing
    Me.lblUserMei.Left = 0.05511811!
    Me.lblUserMei.Name = "lblUserMei"
    Me.lblUserMei.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
    Me.lblUserMei.Text = "ユーザ名"
    Me.lblUserMei.Top = 1.105512!
    Me.lblUserMei.Width = 0.6167568!
    '
    'lblJisshiNichiji
    '
    Me.lblJisshiNichiji.Height = 0.1771653!
    Me.lblJisshiNichiji.HyperLink = Nothing
    Me.lblJisshiNichiji.Left = 5.219059!
    Me.lblJisshiNichiji.Name = "lblJisshiNichiji"
    Me.lblJisshiNichiji.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
    Me.lblJisshiNichiji.Text = "実施日時"
    Me.lblJisshiNichiji.Top = 1.105413!
    Me.lblJisshiNichiji.Width = 0.6011318!
    '
    'TantoshaName
    '
    Me.TantoshaName.CanGrow = False
    Me.TantoshaName.Height = 0.1771653!
    Me.TantoshaName.Left = 0.6692914!
    Me.TantoshaName.Name = "TantoshaName"
    Me.TantoshaName.Style = "font-size: 9.75pt; text-align: left"
    Me.TantoshaName.Text = "ＸＸＸＸＸＸＸＸＸ０ＸＸＸＸ５"
    Me.TantoshaName.Top = 1.105512!
    Me.TantoshaName.Width = 2.160679!
    '
    'TimeStampDateMM
    '
    Me.TimeStampDateMM.CanGrow = False
    Me.TimeStampDateMM.Height = 0.1771653!
    Me.TimeStampDateMM.Left = 6.181104!
    Me.TimeStampDateMM.Name = "TimeStampDateMM"
    Me.TimeStampDateMM.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.TimeStampDateMM.Text = "XX"
    Me.TimeStampDateMM.Top = 1.105413!
    Me.TimeStampDateMM.Width = 0.1673228!
    '
    'TimeStampDateDD
    '
    Me.TimeStampDateDD.CanGrow = False
    Me.TimeStampDateDD.Height = 0.1771653!
    Me.TimeStampDateDD.Left = 6.377954!
    Me.TimeStampDateDD.Name = "TimeStampDateDD"
    Me.TimeStampDateDD.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.TimeStampDateDD.Text = "XX"
    Me.TimeStampDateDD.Top = 1.105413!
    Me.TimeStampDateDD.Width = 0.1692913!
    '
    'TimeStampDateYYYY
    '
    Me.TimeStampDateYYYY.CanGrow = False
    Me.TimeStampDateYYYY.Height = 0.1771653!
    Me.TimeStampDateYYYY.Left = 5.805364!
    Me.TimeStampDateYYYY.Name = "TimeStampDateYYYY"
    Me.TimeStampDateYYYY.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.TimeStampDateYYYY.Text = "XXXX"
    Me.TimeStampDateYYYY.Top = 1.105413!
    Me.TimeStampDateYYYY.Width = 0.3304626!
    '
    'Slash1
    '
    Me.Slash1.CanGrow = False
    Me.Slash1.Height = 0.1771653!
    Me.Slash1.Left = 6.117126!
    Me.Slash1.Name = "Slash1"
    Me.Slash1.Style = "font-size: 9.75pt; text-align: center"
    Me.Slash1.Text = "/"
    Me.Slash1.Top = 1.105413!
    Me.Slash1.Width = 0.09842521!
    '
    'Slash2
    '
    Me.Slash2.CanGrow = False
    Me.Slash2.Height = 0.1771653!
    Me.Slash2.Left = 6.323817!
    Me.Slash2.Name = "Slash2"
    Me.Slash2.Style = "font-size: 9.75pt; text-align: center"
    Me.Slash2.Text = "/"
    Me.Slash2.Top = 1.105413!
    Me.Slash2.Width = 0.09842521!
    '
    'TimeStampDateHH
    '
    Me.TimeStampDateHH.CanGrow = False
    Me.TimeStampDateHH.Height = 0.1771653!
    Me.TimeStampDateHH.Left = 6.589569!
    Me.TimeStampDateHH.Name = "TimeStampDateHH"
    Me.TimeStampDateHH.OutputFormat = resources.GetString("TimeStampDateHH.OutputFormat")
    Me.TimeStampDateHH.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; ddo-char-set: 1"
    Me.TimeStampDateHH.Text = "XX"
    Me.TimeStampDateHH.Top = 1.105413!
    Me.TimeStampDateHH.Width = 0.1692913!
    '
    'Colon
    '
    Me.Colon.CanGrow = False
    Me.Colon.Height = 0.1771653!
    Me.Colon.Left = 6.736!
    Me.Colon.Name = "Colon"
    Me.Colon.Style = "font-size: 9.75pt; text-align: center"
    Me.Colon.Text = ":"
    Me.Colon.Top = 1.105!
    Me.Colon.Width = 0.09842521!
    '
    'Line6
    '
    Me.Line6.Height = 0.0!
    Me.Line6.Left = 0.007!
    Me.Line6.LineWeight = 2.0!
    Me.Line6.Name = "Line6"
    Me.Line6.Top = 1.283!
    Me.Line6.Width = 6.98!
    Me.Line6.X1 = 0.007!
    Me.Line6.X2 = 6.987!
    Me.Line6.Y1 = 1.283!
    Me.Line6.Y2 = 1.283!
    '
    'Line7
    '
    Me.Line7.Height = 0.0!
    Me.Line7.Left = 0.007!
    Me.Line7.LineWeight = 2.0!
    Me.Line7.Name = "Line7"
    Me.Line7.Top = 1.095!
    Me.Line7.Width = 6.98!
    Me.Line7.X1 = 0.007!
    Me.Line7.X2 = 6.987!
    Me.Line7.Y1 = 1.095!
    Me.Line7.Y2 = 1.095!
    '
    'HLine1_h
    '
    Me.HLine1_h.Height = 0.0!
    Me.HLine1_h.Left = 0.007!
    Me.HLine1_h.LineWeight = 2.0!
    Me.HLine1_h.Name = "HLine1_h"
    Me.HLine1_h.Top = 1.388!
    Me.HLine1_h.Width = 6.98!
    Me.HLine1_h.X1 = 0.007!
    Me.HLine1_h.X2 = 6.987!
    Me.HLine1_h.Y1 = 1.388!
    Me.HLine1_h.Y2 = 1.388!
    '
    'HLine2_h
    '
    Me.HLine2_h.Height = 0.0!
    Me.HLine2_h.Left = 0.007!
    Me.HLine2_h.LineWeight = 2.0!
    Me.HLine2_h.Name = "HLine2_h"
    Me.HLine2_h.Top = 1.771!
    Me.HLine2_h.Width = 6.98!
    Me.HLine2_h.X1 = 0.007!
    Me.HLine2_h.X2 = 6.987!
    Me.HLine2_h.Y1 = 1.771!
    Me.HLine2_h.Y2 = 1.771!
    '
    'Line17
    '
    Me.Line17.AnchorBottom = True
    Me.Line17.Height = 0.3759999!
    Me.Line17.Left = 5.697341!
    Me.Line17.LineWeight = 1.0!
    Me.Line17.Name = "Line17"
    Me.Line17.Top = 1.388288!
    Me.Line17.Width = 0.0!
    Me.Line17.X1 = 5.697341!
    Me.Line17.X2 = 5.697341!
    Me.Line17.Y1 = 1.388288!
    Me.Line17.Y2 = 1.764288!
    '
    'Line19
    '
    Me.Line19.AnchorBottom = True
    Me.Line19.Height = 0.376!
    Me.Line19.Left = 2.349!
    Me.Line19.LineWeight = 1.0!
    Me.Line19.Name = "Line19"
    Me.Line19.Top = 1.388649!
    Me.Line19.Width = 0.0!
    Me.Line19.X1 = 2.349!
    Me.Line19.X2 = 2.349!
    Me.Line19.Y1 = 1.388649!
    Me.Line19.Y2 = 1.764649!
    '
    'Line20
    '
    Me.Line20.AnchorBottom = True
    Me.Line20.Height = 0.3759999!
    Me.Line20.Left = 2.865651!
    Me.Line20.LineWeight = 1.0!
    Me.Line20.Name = "Line20"
    Me.Line20.Top = 1.388288!
    Me.Line20.Width = 0.0!
    Me.Line20.X1 = 2.865651!
    Me.Line20.X2 = 2.865651!
    Me.Line20.Y1 = 1.388288!
    Me.Line20.Y2 = 1.764288!
    '
    'Line25
    '
    Me.Line25.AnchorBottom = True
    Me.Line25.Height = 0.3759999!
    Me.Line25.Left = 4.084125!
    Me.Line25.LineWeight = 1.0!
    Me.Line25.Name = "Line25"
    Me.Line25.Top = 1.388288!
    Me.Line25.Width = 0.0!
    Me.Line25.X1 = 4.084125!
    Me.Line25.X2 = 4.084125!
    Me.Line25.Y1 = 1.388288!
    Me.Line25.Y2 = 1.764288!
    '
    'Line26
    '
    Me.Line26.AnchorBottom = True
    Me.Line26.Height = 0.3759999!
    Me.Line26.Left = 4.478346!
    Me.Line26.LineWeight = 1.0!
    Me.Line26.Name = "Line26"
    Me.Line26.Top = 1.388288!
    Me.Line26.Width = 0.0!
    Me.Line26.X1 = 4.478346!
    Me.Line26.X2 = 4.478346!
    Me.Line26.Y1 = 1.388288!
    Me.Line26.Y2 = 1.764288!
    '
    'lblDenpyoNo
    '
    Me.lblDenpyoNo.Height = 0.177!
    Me.lblDenpyoNo.HyperLink = Nothing
    Me.lblDenpyoNo.Left = 1.95!
    Me.lblDenpyoNo.Name = "lblDenpyoNo"
    Me.lblDenpyoNo.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: mi" &
    "ddle"
    Me.lblDenpyoNo.Text = "伝票No."
    Me.lblDenpyoNo.Top = 1.491!
    Me.lblDenpyoNo.Width = 0.43475!
    '
    'lblGappi
    '
    Me.lblGappi.Height = 0.1771653!
    Me.lblGappi.HyperLink = Nothing
    Me.lblGappi.Left = 2.412599!
    Me.lblGappi.Name = "lblGappi"
    Me.lblGappi.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
    "e"
    Me.lblGappi.Text = "年月日"
    Me.lblGappi.Top = 1.490885!
    Me.lblGappi.Width = 0.4173229!
    '
    'lblKariKamoku
    '
    Me.lblKariKamoku.Height = 0.1771653!
    Me.lblKariKamoku.HyperLink = Nothing
    Me.lblKariKamoku.Left = 2.975257!
    Me.lblKariKamoku.Name = "lblKariKamoku"
    Me.lblKariKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle" &
    ""
    Me.lblKariKamoku.Text = "借　方　科　目"
    Me.lblKariKamoku.Top = 1.490885!
    Me.lblKariKamoku.Width = 0.9992618!
    '
    'lblKashiKubun
    '
    Me.lblKashiKubun.Height = 0.2755906!
    Me.lblKashiKubun.HyperLink = Nothing
    Me.lblKashiKubun.Left = 5.7176!
    Me.lblKashiKubun.Name = "lblKashiKubun"
    Me.lblKashiKubun.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: midd" &
    "le"
    Me.lblKashiKubun.Text = "消費税区分等"
    Me.lblKashiKubun.Top = 1.441673!
    Me.lblKashiKubun.Width = 0.3740156!
    '
    'lblKashiKamoku
    '
    Me.lblKashiKamoku.Height = 0.1771653!
    Me.lblKashiKamoku.HyperLink = Nothing
    Me.lblKashiKamoku.Left = 4.588213!
    Me.lblKashiKamoku.Name = "lblKashiKamoku"
    Me.lblKashiKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle" &
    ""
    Me.lblKashiKamoku.Text = "貸　方　科　目"
    Me.lblKashiKamoku.Top = 1.490885!
    Me.lblKashiKamoku.Width = 0.9992618!
    '
    'lblKingaku
    '
    Me.lblKingaku.Height = 0.1771653!
    Me.lblKingaku.HyperLink = Nothing
    Me.lblKingaku.Left = 6.244343!
    Me.lblKingaku.Name = "lblKingaku"
    Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle" &
    ""
    Me.lblKingaku.Text = "金　  額"
    Me.lblKingaku.Top = 1.490885!
    Me.lblKingaku.Width = 0.5905511!
    '
    'Line
    '
    Me.Line.AnchorBottom = True
    Me.Line.Height = 0.377952!
    Me.Line.Left = 0.007!
    Me.Line.LineWeight = 2.0!
    Me.Line.Name = "Line"
    Me.Line.Top = 1.388!
    Me.Line.Width = 0.0!
    Me.Line.X1 = 0.007!
    Me.Line.X2 = 0.007!
    Me.Line.Y1 = 1.388!
    Me.Line.Y2 = 1.765952!
    '
    'Line27
    '
    Me.Line27.AnchorBottom = True
    Me.Line27.Height = 0.3759999!
    Me.Line27.Left = 6.091043!
    Me.Line27.LineWeight = 1.0!
    Me.Line27.Name = "Line27"
    Me.Line27.Top = 1.388288!
    Me.Line27.Width = 0.0!
    Me.Line27.X1 = 6.091043!
    Me.Line27.X2 = 6.091043!
    Me.Line27.Y1 = 1.388288!
    Me.Line27.Y2 = 1.764288!
    '
    'Line8
    '
    Me.Line8.AnchorBottom = True
    Me.Line8.Height = 0.375999!
    Me.Line8.Left = 6.988194!
    Me.Line8.LineWeight = 2.0!
    Me.Line8.Name = "Line8"
    Me.Line8.Top = 1.388288!
    Me.Line8.Width = 0.0!
    Me.Line8.X1 = 6.988194!
    Me.Line8.X2 = 6.988194!
    Me.Line8.Y1 = 1.388288!
    Me.Line8.Y2 = 1.764287!
    '
    'Line23
    '
    Me.Line23.AnchorBottom = True
    Me.Line23.Height = 0.377952!
    Me.Line23.Left = 1.951853!
    Me.Line23.LineWeight = 1.0!
    Me.Line23.Name = "Line23"
    Me.Line23.Top = 1.388288!
    Me.Line23.Width = 0.0!
    Me.Line23.X1 = 1.951853!
    Me.Line23.X2 = 1.951853!
    Me.Line23.Y1 = 1.388288!
    Me.Line23.Y2 = 1.76624!
    '
    'Line22
    '
    Me.Line22.AnchorBottom = True
    Me.Line22.Height = 0.377952!
    Me.Line22.Left = 1.565625!
    Me.Line22.LineWeight = 1.0!
    Me.Line22.Name = "Line22"
    Me.Line22.Top = 1.388288!
    Me.Line22.Width = 0.0!
    Me.Line22.X1 = 1.565625!
    Me.Line22.X2 = 1.565625!
    Me.Line22.Y1 = 1.388288!
    Me.Line22.Y2 = 1.76624!
    '
    'lblGyoNo
    '
    Me.lblGyoNo.Height = 0.177!
    Me.lblGyoNo.HyperLink = Nothing
    Me.lblGyoNo.Left = 1.554375!
    Me.lblGyoNo.Name = "lblGyoNo"
    Me.lblGyoNo.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: mid" &
    "dle"
    Me.lblGyoNo.Text = "行番号"
    Me.lblGyoNo.Top = 1.491!
    Me.lblGyoNo.Width = 0.4035!
    '
    'PageFooter
    '
    Me.PageFooter.Height = 0.2!
    Me.PageFooter.Name = "PageFooter"
    '
    'ZaiSpShiwakeDataErrorOutputEdit
    '
    Me.MasterReport = False
    Me.PageSettings.DefaultPaperSize = False
    Me.PageSettings.Margins.Bottom = 0.6!
    Me.PageSettings.Margins.Left = 0.7083333!
    Me.PageSettings.Margins.Right = 0.5!
    Me.PageSettings.Margins.Top = 0.6!
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
    Me.PageSettings.PaperHeight = 11.69291!
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PageSettings.PaperWidth = 8.268056!
    Me.PrintWidth = 7.0!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.PageFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" &
            "ize: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adju" &
            "st: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" &
            "ize: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
    CType(Me.KariHojoName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KariKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiHojoName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ErrNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiKamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KariKamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KariJodan, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KariHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KariKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DenpyoDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KariKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiJodan, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiKamokuCode2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KashiKamokuCode1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblErrNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblHi2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKariKubun, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TimeStampDateMiMi, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTitle2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Maisu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblMai, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNen1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTsuki1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblHi1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKara, System.ComponentModel.ISupportInitialize).EndInit()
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
    CType(Me.lblDenpyoNo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblGappi, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKariKamoku, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKashiKubun, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKashiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblGyoNo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub

#End Region

  ' メンバー
  Private pageNo As Integer
  ''' <summary>
  ''' Index of the next error row that Detail_Format reads; it moves forward by one for each detail
  ''' row formatted.
  ''' </summary>
  Dim meisaiCount As Integer = 0

  ''' <summary>
  ''' Prepares the error data and justification settings before any section is formatted.
  ''' </summary>
  Private Sub ZaiSpShiwakeDataErrorOutputEdit_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    ' OutputInfo.Customize must hold a ZaiSpShiwakeDataErrorOutputResultData, or this cast throws
    ' and the report does not start.
    customInfo = CType(OutputInfo.Customize, ZaiSpShiwakeDataErrorOutputResultData)
    ' Six fields are justified in Detail: KariKamokuName1/2, KashiKamokuName1/2, KariHojoName and
    ' KashiHojoName. Change this count if a justified field is added or removed.
    Me.JustifyFieldCount = 6
    Me.JustifyLength = 30
    ' Uses the count and length set above, so it must stay after them.
    JustifyFieldInit(Detail)

    ' Binding to the first table decides how many detail rows are formatted. Because Detail_Format
    ' reads C_ZaiImportShiwakeDenpyo by meisaiCount, that table needs at least as many rows as
    ' Tables(0), or Item(meisaiCount) fails on the last rows.
    DataSource = customInfo.ShiwakeErrorData.Tables(0)

    ' The first page header shows 1, and PageHeader_Format adds one after each header.
    pageNo = 1

  End Sub
  ''' <summary>
  ''' Data Initialize
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub ZaiSpShiwakeDataErrorOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

    ' These names must match columns in Tables(0). GyoNumber gets its value only from this
    ' binding, because Detail_Format never sets it.
    ErrNaiyo.DataField = "ErrNaiyo"

    GyoNumber.DataField = "GyoNumber"

    ' For this box and every one bound below, Detail_Format assigns Value again from the typed
    ' row, so the printed text comes from that assignment rather than from the binding.
    DenpyoNumber.DataField = "DenpyoNumber"

    DenpyoDate.DataField = "DenpyoDate"

    KariKamokuCode1.DataField = "KariKamokuCode1"
    KariKamokuName1.DataField = "KariKamokuName1"

    KariKamokuCode2.DataField = "KariKamokuCode2"
    KariKamokuName2.DataField = "KariKamokuName2"

    KariHojoCode.DataField = "KariHojoCode"
    KariHojoName.DataField = "KariHojoName"

    KariJodan.DataField = "KariJodan"

    KariZeiritsuKbn.DataField = "KariZeiritsuKbn"

    KashiKamokuCode1.DataField = "KashiKamokuCode1"
    KashiKamokuName1.DataField = "KashiKamokuName1"

    KashiKamokuCode2.DataField = "KashiKamokuCode2"
    KashiKamokuName2.DataField = "KashiKamokuName2"

    KashiHojoCode.DataField = "KashiHojoCode"
    KashiHojoName.DataField = "KashiHojoName"

    KashiJodan.DataField = "KashiJodan"

    KashiZeiritsuKbn.DataField = "KashiZeiritsuKbn"

    Kingaku.DataField = "Kingaku"
  End Sub
#Region "  Function  "

  ''' <summary>
  ''' Fills the header on every page. Apart from the page number, the values are the same on each
  ''' page.
  ''' </summary>
  Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format

    ' This is the number of rows in the error table, not the number of pages. It is the same on
    ' every page.
    Maisu.Value = customInfo.ShiwakeErrorData.C_ZaiImportShiwakeDenpyo.Count

    ' The client ID, name and fiscal period come from UserContext, so they are identical on every
    ' page of one run.
    KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID

    KomonsakiName.Value = UserContext.Komonsaki.Name

    Dim DateUtil As New DateUtil()
    ' The fiscal year start is split into era, year, month and day, each placed in its own box
    ' between the 年, 月 and 日 labels.
    Dim FromJigyoNendo As JapaneseEra = DateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)

    FromJigyoNendoGGG.Value = FromJigyoNendo.Era

    ' Only the year passes through ReplaceGannen before printing. The month and day are printed as
    ' they are.
    FromJigyoNendoYY.Value = ReplaceGannen(FromJigyoNendo.Year)

    FromJigyoNendoMM.Value = FromJigyoNendo.Month

    FromJigyoNendoDD.Value = FromJigyoNendo.Day

    ' Same conversion for the fiscal year end, printed after the ～ label.
    Dim ToJigyoNendo As JapaneseEra = DateUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)

    ToJigyoNendoGGG.Value = ToJigyoNendo.Era

    ToJigyoNendoYY.Value = ReplaceGannen(ToJigyoNendo.Year)

    ToJigyoNendoMM.Value = ToJigyoNendo.Month

    ToJigyoNendoDD.Value = ToJigyoNendo.Day

    ' pageNo is read here before it is advanced at the end of this handler. Example: on page 3,
    ' Page shows 3 and pageNo becomes 4.
    Page.Value = pageNo

    ' When the user name is not printed, both the label and the value are blanked so the header
    ' has no empty caption.
    If customInfo.UserNameOutputKbn Then
      ' The name comes from customInfo, not from UserContext.
      TantoshaName.Value = customInfo.TantoshaName
    Else
      lblUserMei.Visible = False
      TantoshaName.Value = String.Empty
    End If

    ' When the run time is not printed, the label, the slashes and the colon are hidden together
    ' with the values, so no stray separators appear.
    If customInfo.JisshiOutputKbn Then
      ' Each part of JisshiDate goes into its own box. Example: a run at 9:05 on 1 April 2024
      ' prints 2024, 4, 1, then 9 and 5, with the hour and minute boxes using their resource
      ' OutputFormat.
      TimeStampDateYYYY.Value = customInfo.JisshiDate.Year
      ' Both branches set separator visibility, so the result depends only on JisshiOutputKbn and
      ' not on what an earlier page left behind.
      Slash1.Visible = True
      TimeStampDateMM.Value = customInfo.JisshiDate.Month
      Slash2.Visible = True
      TimeStampDateDD.Value = customInfo.JisshiDate.Day
      TimeStampDateHH.Value = customInfo.JisshiDate.Hour
      Colon.Visible = True
      TimeStampDateMiMi.Value = customInfo.JisshiDate.Minute
    Else
      lblJisshiNichiji.Visible = False
      TimeStampDateYYYY.Value = String.Empty
      Slash1.Visible = False
      TimeStampDateMM.Value = String.Empty
      Slash2.Visible = False
      TimeStampDateDD.Value = String.Empty
      TimeStampDateHH.Value = String.Empty
      Colon.Visible = False
      TimeStampDateMiMi.Value = String.Empty
    End If

    ' Done after Page is set, so each header shows its own number and then prepares the next one.
    pageNo = pageNo + 1

  End Sub

  ''' <summary>
  ''' Fills one error row. The row is taken by position from C_ZaiImportShiwakeDenpyo instead of
  ''' from the bound record, so that table must be in the same order as the rows the report
  ''' iterates.
  ''' </summary>
  Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

    ' Called first so the base class can prepare the row before the values below are set.
    MyBase.DetailFormat(sender, e)

    ' A strongly typed row gives access to null checks such as IsKariHojoCodeNull that the bound
    ' record does not offer.
    Dim CZaiImportShiwakeDenpyoData As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow
    ' Item throws if meisaiCount reaches the table's row count, which happens when more detail
    ' rows are formatted than the table holds.
    CZaiImportShiwakeDenpyoData = customInfo.ShiwakeErrorData.C_ZaiImportShiwakeDenpyo.Item(meisaiCount)

    ' The error text takes the left column, ahead of the line and slip numbers.
    ErrNaiyo.Value = CZaiImportShiwakeDenpyoData.ErrorDescription

    DenpyoNumber.Value = CZaiImportShiwakeDenpyoData.DenpyoNumber
    DenpyoDate.Value = CZaiImportShiwakeDenpyoData.DenpyoDate

    ' With no sub-account, the account is printed in the vertically centred slot (Code1/Name1, top
    ' 0.093). With a sub-account, it moves to the upper slot (Code2/Name2, top 0.034) and the
    ' sub-account goes below it (top 0.162). Each branch blanks the slot it does not use, so only
    ' one layout shows per row.
    If CZaiImportShiwakeDenpyoData.IsKariHojoCodeNull Then
      ' Example: a row whose KariHojoCode is null prints its account code and name in Code1/Name1
      ' at top 0.093, and the Code2, Name2 and sub-account boxes print empty.
      KariKamokuCode1.Value = CZaiImportShiwakeDenpyoData.KariKamokuCode

      ' The name field combines the account name and department code into a single text.
      KariKamokuName1.Value = CZaiImportShiwakeDenpyoData.KariKamokuNameAndBumonCode

      ' The name is justified across the field only when the department code is empty. When
      ' KariKamokuNameAndBumonCode carries a department code, it is printed as is.
      If String.Empty.Equals(CZaiImportShiwakeDenpyoData.KariBumonCode) Then
        JustifyFull(KariKamokuName1, True, 5, 0, 0)
      End If

      KariKamokuCode2.Value = String.Empty

      KariKamokuName2.Value = String.Empty


      KariHojoCode.Value = String.Empty
      KariHojoName.Value = String.Empty
    Else
      KariKamokuCode1.Value = String.Empty

      KariKamokuName1.Value = String.Empty

      ' Example: a row with a sub-account prints its account at top 0.034 and its sub-account code
      ' and name at 0.162, while Code1 and Name1 are empty.
      KariKamokuCode2.Value = CZaiImportShiwakeDenpyoData.KariKamokuCode

      KariKamokuName2.Value = CZaiImportShiwakeDenpyoData.KariKamokuNameAndBumonCode

      ' Same department code check as the single-line branch, applied to the upper slot.
      If String.Empty.Equals(CZaiImportShiwakeDenpyoData.KariBumonCode) Then
        JustifyFull(KariKamokuName2, True, 5, 0, 0)
      End If

      KariHojoCode.Value = CZaiImportShiwakeDenpyoData.KariHojoCode
      KariHojoName.Value = CZaiImportShiwakeDenpyoData.KariHojoName


    End If

    ' Upper and lower lines of the tax class column. They are filled the same way whether or not
    ' there is a sub-account.
    KariJodan.Value = CZaiImportShiwakeDenpyoData.KariShohizeiKbnNameJodan
    ' The lower line of the debit tax class prints at top 0.162, under KariJodan.
    KariZeiritsuKbn.Value = CZaiImportShiwakeDenpyoData.KariShohizeiKbnNameGedan

    ' Same layout rule as the debit side, applied to the credit account.
    If CZaiImportShiwakeDenpyoData.IsKashiHojoCodeNull Then
      ' The credit side is handled separately, so a row can have a sub-account on one side only
      ' and use different layouts on the two sides.
      KashiKamokuCode1.Value = CZaiImportShiwakeDenpyoData.KashiKamokuCode

      KashiKamokuName1.Value = CZaiImportShiwakeDenpyoData.KashiKamokuNameAndBumonCode

      If String.Empty.Equals(CZaiImportShiwakeDenpyoData.KashiBumonCode) Then
        JustifyFull(KashiKamokuName1, True, 5, 0, 0)
      End If


      KashiKamokuCode2.Value = String.Empty

      KashiKamokuName2.Value = String.Empty

      KashiHojoCode.Value = String.Empty
      KashiHojoName.Value = String.Empty
    Else
      KashiKamokuCode1.Value = String.Empty

      KashiKamokuName1.Value = String.Empty

      KashiKamokuCode2.Value = CZaiImportShiwakeDenpyoData.KashiKamokuCode

      KashiKamokuName2.Value = CZaiImportShiwakeDenpyoData.KashiKamokuNameAndBumonCode

      If String.Empty.Equals(CZaiImportShiwakeDenpyoData.KashiBumonCode) Then
        JustifyFull(KashiKamokuName2, True, 5, 0, 0)
      End If
      KashiHojoCode.Value = CZaiImportShiwakeDenpyoData.KashiHojoCode
      KashiHojoName.Value = CZaiImportShiwakeDenpyoData.KashiHojoName
    End If

    ' Credit tax class lines, placed in the upper and lower positions used on the debit side.
    KashiJodan.Value = CZaiImportShiwakeDenpyoData.KashiShohizeiKbnNameJodan
    KashiZeiritsuKbn.Value = CZaiImportShiwakeDenpyoData.KashiShohizeiKbnNameGedan

    ' The amount is printed through Kingaku's OutputFormat, so the raw value is assigned without
    ' formatting here.
    Kingaku.Value = CZaiImportShiwakeDenpyoData.Kingaku

    ' Must run exactly once per detail row. If it is skipped or repeated, later rows show another
    ' entry's data.
    meisaiCount += 1

    ' Sub-account names are justified on every row, including rows where they were just blanked.
    JustifyFull(KariHojoName, True, 5, 0, 0)
    ' This runs after meisaiCount has advanced, but it only touches the boxes already filled for
    ' this row.
    JustifyFull(KashiHojoName, True, 5, 0, 0)
  End Sub

#End Region

  ''' <summary>
  ''' Releases the error data at the end of the run. Any handler that runs after this would find
  ''' customInfo set to Nothing.
  ''' </summary>
  Private Sub ZaiSpShiwakeDataErrorOutputEdit_ReportEnd(sender As Object, e As EventArgs) Handles Me.ReportEnd
    ' Drops the reference to the result data once the run ends. A new run gets it again in
    ' ReportStart.
    customInfo = Nothing
  End Sub
End Class
