' Lays out and fills a landscape A4 section report that lists data department by department, one
' detail row per record, each labelled by SetteiKbnName with up to twelve period values and a
' closing-month value. ReportStart takes the output data from OutputInfo.Customize, binds its
' detail table as the data source and resets the counters. DataInitialize reads customInfo, so it
' depends on ReportStart having run first; it fills the twelve column headings from the first
' header row and binds only the detail boxes whose period has a year. PageHeader_Format writes the
' client code and name on every page. Detail_Format1 uses the counters and a per-department row
' count to rule a line under each department's last row, and ReportEnd releases customInfo.
Imports GrapeCity.ActiveReports

''' <summary>
''' UserContext, read in PageHeader_Format, is not declared in this class, so it comes through
''' ZaiFwAREditBase.
''' </summary>
Public Class ZaiBmNinzuMensekiOutputEdit
    Inherits Zai.Fw.Report.ZaiFwAREditBase

#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' InitializeComponent runs inside the constructor, so every control and section exists before
    ''' ReportStart or DataInitialize looks them up by name.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' DataInitialize sets this header's DataField to BumonCode, so it prints once each time the
    ''' code changes. GroupKeepTogether.All keeps a department and its rows on one page where they
    ''' fit, and UnderlayNext prints the header beneath the next section, so the code and name share
    ''' a line with the department's first detail row.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Holds SetteiKbn, the thirteen value boxes and Line4. Its height of about 0.189 inch matches
    ''' GroupHeader1, which keeps the underlaid department code and name level with the first row.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Height 0 with CanGrow off, so a group ends without adding space; Line4 in the detail rows is
    ''' what separates departments.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblTitle1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' KomonsakiID and KomonsakiName are not bound to data; PageHeader_Format sets them from
    ''' UserContext on each page.
    ''' </summary>
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Set to a running page count in ReportStart; "XXX" is only what shows before that.
    ''' </summary>
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKyoutuhiBumonMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNen1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each period n has an Era, Nen and Tsuki box plus fixed 年 and 月 labels. DataInitialize finds
    ''' the boxes by building the names "Era" &amp; n, "Nen" &amp; n and "Tsuki" &amp; n, so the
    ''' digit suffixes carry meaning.
    ''' </summary>
    Private Nen1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNen12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTuki12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsuki12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKessan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private BumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private BumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The twelve value columns sit about 0.623 inch apart starting at Left 2.37, so column n is at
    ''' 2.37 + 0.623 × (n − 1); SetteiTsuki13 at 2.37 + 0.623 × 12 = 9.846 continues the same pitch
    ''' under the 決算月 label.
    ''' </summary>
    Private SetteiTsuki1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SetteiTsuki12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to the SetteiKbnName column in DataInitialize; it is the only detail box that is
    ''' always bound.
    ''' </summary>
    Private SetteiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to Tsuki13 only when the header's KessanTsukiKbn is True; otherwise its placeholder is
    ''' cleared.
    ''' </summary>
    Private SetteiTsuki13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Starts hidden; Detail_Format1 turns it on for the last row of a department and off again for
    ''' every other row.
    ''' </summary>
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Each Era box holds placeholder text that DataInitialize overwrites from the header row's Era
    ''' column of the same number.
    ''' </summary>
    Private Era1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era12 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiBmNinzuMensekiOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.SetteiTsuki1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SetteiTsuki13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKyoutuhiBumonMeisyou = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVersion_1_0_19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNen1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNen12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuki12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Nen12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsuki12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKessan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Era1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Era12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.BumonName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BumonCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.SetteiTsuki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetteiTsuki13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKyoutuhiBumonMeisyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNen12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuki12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nen12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsuki12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SetteiTsuki1, Me.SetteiTsuki2, Me.SetteiTsuki3, Me.SetteiTsuki4, Me.SetteiTsuki5, Me.SetteiTsuki6, Me.SetteiTsuki7, Me.SetteiTsuki8, Me.SetteiTsuki9, Me.SetteiTsuki10, Me.SetteiTsuki11, Me.SetteiTsuki12, Me.SetteiKbn, Me.SetteiTsuki13, Me.Line4})
        Me.Detail.Height = 0.1888889!
        Me.Detail.Name = "Detail"
        '
        'SetteiTsuki1
        '
        Me.SetteiTsuki1.CanGrow = False
        Me.SetteiTsuki1.Height = 0.1574803!
        Me.SetteiTsuki1.Left = 2.37!
        Me.SetteiTsuki1.Name = "SetteiTsuki1"
        Me.SetteiTsuki1.OutputFormat = resources.GetString("SetteiTsuki1.OutputFormat")
        Me.SetteiTsuki1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki1.Text = "XX,XXX.XX"
        Me.SetteiTsuki1.Top = 0.012!
        Me.SetteiTsuki1.Width = 0.6102362!
        '
        'SetteiTsuki2
        '
        Me.SetteiTsuki2.CanGrow = False
        Me.SetteiTsuki2.Height = 0.1574803!
        Me.SetteiTsuki2.Left = 2.993!
        Me.SetteiTsuki2.Name = "SetteiTsuki2"
        Me.SetteiTsuki2.OutputFormat = resources.GetString("SetteiTsuki2.OutputFormat")
        Me.SetteiTsuki2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki2.Text = "XX,XXX.XX"
        Me.SetteiTsuki2.Top = 0.012!
        Me.SetteiTsuki2.Width = 0.6102362!
        '
        'SetteiTsuki3
        '
        Me.SetteiTsuki3.CanGrow = False
        Me.SetteiTsuki3.Height = 0.1574803!
        Me.SetteiTsuki3.Left = 3.616!
        Me.SetteiTsuki3.Name = "SetteiTsuki3"
        Me.SetteiTsuki3.OutputFormat = resources.GetString("SetteiTsuki3.OutputFormat")
        Me.SetteiTsuki3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki3.Text = "XX,XXX.XX"
        Me.SetteiTsuki3.Top = 0.012!
        Me.SetteiTsuki3.Width = 0.6102362!
        '
        'SetteiTsuki4
        '
        Me.SetteiTsuki4.CanGrow = False
        Me.SetteiTsuki4.Height = 0.1574803!
        Me.SetteiTsuki4.Left = 4.239001!
        Me.SetteiTsuki4.Name = "SetteiTsuki4"
        Me.SetteiTsuki4.OutputFormat = resources.GetString("SetteiTsuki4.OutputFormat")
        Me.SetteiTsuki4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki4.Text = "XX,XXX.XX"
        Me.SetteiTsuki4.Top = 0.012!
        Me.SetteiTsuki4.Width = 0.6102362!
        '
        'SetteiTsuki5
        '
        Me.SetteiTsuki5.CanGrow = False
        Me.SetteiTsuki5.Height = 0.1574803!
        Me.SetteiTsuki5.Left = 4.862!
        Me.SetteiTsuki5.Name = "SetteiTsuki5"
        Me.SetteiTsuki5.OutputFormat = resources.GetString("SetteiTsuki5.OutputFormat")
        Me.SetteiTsuki5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki5.Text = "XX,XXX.XX"
        Me.SetteiTsuki5.Top = 0.012!
        Me.SetteiTsuki5.Width = 0.6102362!
        '
        'SetteiTsuki6
        '
        Me.SetteiTsuki6.CanGrow = False
        Me.SetteiTsuki6.Height = 0.1574803!
        Me.SetteiTsuki6.Left = 5.485!
        Me.SetteiTsuki6.Name = "SetteiTsuki6"
        Me.SetteiTsuki6.OutputFormat = resources.GetString("SetteiTsuki6.OutputFormat")
        Me.SetteiTsuki6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki6.Text = "XX,XXX.XX"
        Me.SetteiTsuki6.Top = 0.012!
        Me.SetteiTsuki6.Width = 0.6102362!
        '
        'SetteiTsuki7
        '
        Me.SetteiTsuki7.CanGrow = False
        Me.SetteiTsuki7.Height = 0.1574803!
        Me.SetteiTsuki7.Left = 6.108!
        Me.SetteiTsuki7.Name = "SetteiTsuki7"
        Me.SetteiTsuki7.OutputFormat = resources.GetString("SetteiTsuki7.OutputFormat")
        Me.SetteiTsuki7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki7.Text = "XX,XXX.XX"
        Me.SetteiTsuki7.Top = 0.012!
        Me.SetteiTsuki7.Width = 0.6102362!
        '
        'SetteiTsuki8
        '
        Me.SetteiTsuki8.CanGrow = False
        Me.SetteiTsuki8.Height = 0.1574803!
        Me.SetteiTsuki8.Left = 6.731!
        Me.SetteiTsuki8.Name = "SetteiTsuki8"
        Me.SetteiTsuki8.OutputFormat = resources.GetString("SetteiTsuki8.OutputFormat")
        Me.SetteiTsuki8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki8.Text = "XX,XXX.XX"
        Me.SetteiTsuki8.Top = 0.012!
        Me.SetteiTsuki8.Width = 0.6102362!
        '
        'SetteiTsuki9
        '
        Me.SetteiTsuki9.CanGrow = False
        Me.SetteiTsuki9.Height = 0.1574803!
        Me.SetteiTsuki9.Left = 7.354!
        Me.SetteiTsuki9.Name = "SetteiTsuki9"
        Me.SetteiTsuki9.OutputFormat = resources.GetString("SetteiTsuki9.OutputFormat")
        Me.SetteiTsuki9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki9.Text = "XX,XXX.XX"
        Me.SetteiTsuki9.Top = 0.012!
        Me.SetteiTsuki9.Width = 0.6102362!
        '
        'SetteiTsuki10
        '
        Me.SetteiTsuki10.CanGrow = False
        Me.SetteiTsuki10.Height = 0.1574803!
        Me.SetteiTsuki10.Left = 7.977!
        Me.SetteiTsuki10.Name = "SetteiTsuki10"
        Me.SetteiTsuki10.OutputFormat = resources.GetString("SetteiTsuki10.OutputFormat")
        Me.SetteiTsuki10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki10.Text = "XX,XXX.XX"
        Me.SetteiTsuki10.Top = 0.012!
        Me.SetteiTsuki10.Width = 0.6102362!
        '
        'SetteiTsuki11
        '
        Me.SetteiTsuki11.CanGrow = False
        Me.SetteiTsuki11.Height = 0.1574803!
        Me.SetteiTsuki11.Left = 8.6!
        Me.SetteiTsuki11.Name = "SetteiTsuki11"
        Me.SetteiTsuki11.OutputFormat = resources.GetString("SetteiTsuki11.OutputFormat")
        Me.SetteiTsuki11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki11.Text = "XX,XXX.XX"
        Me.SetteiTsuki11.Top = 0.012!
        Me.SetteiTsuki11.Width = 0.6102362!
        '
        'SetteiTsuki12
        '
        Me.SetteiTsuki12.CanGrow = False
        Me.SetteiTsuki12.Height = 0.1574803!
        Me.SetteiTsuki12.Left = 9.223001!
        Me.SetteiTsuki12.Name = "SetteiTsuki12"
        Me.SetteiTsuki12.OutputFormat = resources.GetString("SetteiTsuki12.OutputFormat")
        Me.SetteiTsuki12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki12.Text = "XX,XXX.XX"
        Me.SetteiTsuki12.Top = 0.012!
        Me.SetteiTsuki12.Width = 0.6102362!
        '
        'SetteiKbn
        '
        Me.SetteiKbn.Height = 0.157!
        Me.SetteiKbn.Left = 2.03!
        Me.SetteiKbn.Name = "SetteiKbn"
        Me.SetteiKbn.Text = "ＸＸ"
        Me.SetteiKbn.Top = 0.012!
        Me.SetteiKbn.Width = 0.315!
        '
        'SetteiTsuki13
        '
        Me.SetteiTsuki13.CanGrow = False
        Me.SetteiTsuki13.Height = 0.1574803!
        Me.SetteiTsuki13.Left = 9.846!
        Me.SetteiTsuki13.Name = "SetteiTsuki13"
        Me.SetteiTsuki13.OutputFormat = resources.GetString("SetteiTsuki13.OutputFormat")
        Me.SetteiTsuki13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.SetteiTsuki13.Text = "XX,XXX.XX"
        Me.SetteiTsuki13.Top = 0.01199999!
        Me.SetteiTsuki13.Width = 0.6102362!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.185!
        Me.Line4.Visible = False
        Me.Line4.Width = 10.48!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.48!
        Me.Line4.Y1 = 0.185!
        Me.Line4.Y2 = 0.185!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle1, Me.KomonsakiID, Me.KomonsakiName, Me.Page, Me.lblPage, Me.lblKyoutuhiBumonMeisyou, Me.lblVersion_1_0_19, Me.Line2, Me.Line3, Me.lblCode, Me.lblNen1, Me.lblTuki1, Me.Nen1, Me.Tsuki1, Me.lblNen2, Me.lblTuki2, Me.Nen2, Me.Tsuki2, Me.lblNen3, Me.lblTuki3, Me.Nen3, Me.Tsuki3, Me.lblNen4, Me.lblTuki4, Me.Nen4, Me.Tsuki4, Me.lblNen5, Me.lblTuki5, Me.Nen5, Me.Tsuki5, Me.lblNen6, Me.lblTuki6, Me.Nen6, Me.Tsuki6, Me.lblNen7, Me.lblTuki7, Me.Nen7, Me.Tsuki7, Me.lblNen8, Me.lblTuki8, Me.Nen8, Me.Tsuki8, Me.lblNen9, Me.lblTuki9, Me.Nen9, Me.Tsuki9, Me.lblNen10, Me.lblTuki10, Me.Nen10, Me.Tsuki10, Me.lblNen11, Me.lblTuki11, Me.Nen11, Me.Tsuki11, Me.lblNen12, Me.lblTuki12, Me.Nen12, Me.Tsuki12, Me.lblKessan, Me.Era1, Me.Era2, Me.Era3, Me.Era4, Me.Era5, Me.Era6, Me.Era7, Me.Era8, Me.Era9, Me.Era10, Me.Era11, Me.Era12, Me.Line1, Me.Line})
        Me.PageHeader.Height = 1.313101!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.34375!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 3.177873!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.lblTitle1.Text = "部 門 別 人 数 ・ 面 積 一 覧 表"
        Me.lblTitle1.Top = 0.1499754!
        Me.lblTitle1.Width = 4.134254!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1968504!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiID.Text = "00001"
        Me.KomonsakiID.Top = 0.7480313!
        Me.KomonsakiID.Width = 0.472441!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1968504!
        Me.KomonsakiName.Left = 0.5905511!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.7480313!
        Me.KomonsakiName.Width = 3.542077!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1574803!
        Me.Page.Left = 10.0246!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.7874014!
        Me.Page.Width = 0.2362205!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1574803!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 10.26082!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.7874014!
        Me.lblPage.Width = 0.1574803!
        '
        'lblKyoutuhiBumonMeisyou
        '
        Me.lblKyoutuhiBumonMeisyou.Height = 0.1968504!
        Me.lblKyoutuhiBumonMeisyou.HyperLink = Nothing
        Me.lblKyoutuhiBumonMeisyou.Left = 0.8183757!
        Me.lblKyoutuhiBumonMeisyou.Name = "lblKyoutuhiBumonMeisyou"
        Me.lblKyoutuhiBumonMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblKyoutuhiBumonMeisyou.Text = "部　門　名　称"
        Me.lblKyoutuhiBumonMeisyou.Top = 1.024!
        Me.lblKyoutuhiBumonMeisyou.Width = 1.043307!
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
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 3.097364!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 4.295275!
        Me.Line2.X1 = 3.097364!
        Me.Line2.X2 = 7.392639!
        Me.Line2.Y1 = 0.492126!
        Me.Line2.Y2 = 0.492126!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 3.097364!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5314962!
        Me.Line3.Width = 4.295275!
        Me.Line3.X1 = 3.097364!
        Me.Line3.X2 = 7.392639!
        Me.Line3.Y1 = 0.5314962!
        Me.Line3.Y2 = 0.5314962!
        '
        'lblCode
        '
        Me.lblCode.Height = 0.1968504!
        Me.lblCode.HyperLink = Nothing
        Me.lblCode.Left = 0.06!
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblCode.Text = "部門ｺｰﾄﾞ"
        Me.lblCode.Top = 1.024!
        Me.lblCode.Width = 0.5905511!
        '
        'lblNen1
        '
        Me.lblNen1.Height = 0.1968504!
        Me.lblNen1.HyperLink = Nothing
        Me.lblNen1.Left = 2.780709!
        Me.lblNen1.Name = "lblNen1"
        Me.lblNen1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen1.Text = "年"
        Me.lblNen1.Top = 0.9452757!
        Me.lblNen1.Width = 0.1968504!
        '
        'lblTuki1
        '
        Me.lblTuki1.Height = 0.1968504!
        Me.lblTuki1.HyperLink = Nothing
        Me.lblTuki1.Left = 2.653567!
        Me.lblTuki1.Name = "lblTuki1"
        Me.lblTuki1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki1.Text = "月"
        Me.lblTuki1.Top = 1.102362!
        Me.lblTuki1.Width = 0.1968504!
        '
        'Nen1
        '
        Me.Nen1.CanGrow = False
        Me.Nen1.Height = 0.1968504!
        Me.Nen1.Left = 2.641732!
        Me.Nen1.Name = "Nen1"
        Me.Nen1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen1.Text = "XX"
        Me.Nen1.Top = 0.944882!
        Me.Nen1.Width = 0.1771653!
        '
        'Tsuki1
        '
        Me.Tsuki1.CanGrow = False
        Me.Tsuki1.Height = 0.1968504!
        Me.Tsuki1.Left = 2.514567!
        Me.Tsuki1.Name = "Tsuki1"
        Me.Tsuki1.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki1.Text = "XX"
        Me.Tsuki1.Top = 1.102362!
        Me.Tsuki1.Width = 0.1771653!
        '
        'lblNen2
        '
        Me.lblNen2.Height = 0.1968504!
        Me.lblNen2.HyperLink = Nothing
        Me.lblNen2.Left = 3.420103!
        Me.lblNen2.Name = "lblNen2"
        Me.lblNen2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen2.Text = "年"
        Me.lblNen2.Top = 0.9456537!
        Me.lblNen2.Width = 0.1968504!
        '
        'lblTuki2
        '
        Me.lblTuki2.Height = 0.1968504!
        Me.lblTuki2.HyperLink = Nothing
        Me.lblTuki2.Left = 3.296087!
        Me.lblTuki2.Name = "lblTuki2"
        Me.lblTuki2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki2.Text = "月"
        Me.lblTuki2.Top = 1.102362!
        Me.lblTuki2.Width = 0.1968504!
        '
        'Nen2
        '
        Me.Nen2.CanGrow = False
        Me.Nen2.Height = 0.1968504!
        Me.Nen2.Left = 3.281103!
        Me.Nen2.Name = "Nen2"
        Me.Nen2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen2.Text = "XX"
        Me.Nen2.Top = 0.9452757!
        Me.Nen2.Width = 0.1771653!
        '
        'Tsuki2
        '
        Me.Tsuki2.CanGrow = False
        Me.Tsuki2.Height = 0.1968504!
        Me.Tsuki2.Left = 3.157087!
        Me.Tsuki2.Name = "Tsuki2"
        Me.Tsuki2.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki2.Text = "XX"
        Me.Tsuki2.Top = 1.102362!
        Me.Tsuki2.Width = 0.1771653!
        '
        'lblNen3
        '
        Me.lblNen3.Height = 0.1968504!
        Me.lblNen3.HyperLink = Nothing
        Me.lblNen3.Left = 4.019685!
        Me.lblNen3.Name = "lblNen3"
        Me.lblNen3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen3.Text = "年"
        Me.lblNen3.Top = 0.944882!
        Me.lblNen3.Width = 0.1968504!
        '
        'lblTuki3
        '
        Me.lblTuki3.Height = 0.1968504!
        Me.lblTuki3.HyperLink = Nothing
        Me.lblTuki3.Left = 3.888606!
        Me.lblTuki3.Name = "lblTuki3"
        Me.lblTuki3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki3.Text = "月"
        Me.lblTuki3.Top = 1.102362!
        Me.lblTuki3.Width = 0.1968504!
        '
        'Nen3
        '
        Me.Nen3.CanGrow = False
        Me.Nen3.Height = 0.1968504!
        Me.Nen3.Left = 3.880709!
        Me.Nen3.Name = "Nen3"
        Me.Nen3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen3.Text = "XX"
        Me.Nen3.Top = 0.9444882!
        Me.Nen3.Width = 0.1771653!
        '
        'Tsuki3
        '
        Me.Tsuki3.CanGrow = False
        Me.Tsuki3.Height = 0.1968504!
        Me.Tsuki3.Left = 3.749607!
        Me.Tsuki3.Name = "Tsuki3"
        Me.Tsuki3.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki3.Text = "XX"
        Me.Tsuki3.Top = 1.102362!
        Me.Tsuki3.Width = 0.1771653!
        '
        'lblNen4
        '
        Me.lblNen4.Height = 0.1968504!
        Me.lblNen4.HyperLink = Nothing
        Me.lblNen4.Left = 4.658291!
        Me.lblNen4.Name = "lblNen4"
        Me.lblNen4.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen4.Text = "年"
        Me.lblNen4.Top = 0.9460474!
        Me.lblNen4.Width = 0.1968504!
        '
        'lblTuki4
        '
        Me.lblTuki4.Height = 0.1968504!
        Me.lblTuki4.HyperLink = Nothing
        Me.lblTuki4.Left = 4.523647!
        Me.lblTuki4.Name = "lblTuki4"
        Me.lblTuki4.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki4.Text = "月"
        Me.lblTuki4.Top = 1.102362!
        Me.lblTuki4.Width = 0.1968504!
        '
        'Nen4
        '
        Me.Nen4.CanGrow = False
        Me.Nen4.Height = 0.1968504!
        Me.Nen4.Left = 4.519292!
        Me.Nen4.Name = "Nen4"
        Me.Nen4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen4.Text = "XX"
        Me.Nen4.Top = 0.9456694!
        Me.Nen4.Width = 0.1771653!
        '
        'Tsuki4
        '
        Me.Tsuki4.CanGrow = False
        Me.Tsuki4.Height = 0.1968504!
        Me.Tsuki4.Left = 4.384646!
        Me.Tsuki4.Name = "Tsuki4"
        Me.Tsuki4.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki4.Text = "XX"
        Me.Tsuki4.Top = 1.102362!
        Me.Tsuki4.Width = 0.1771653!
        '
        'lblNen5
        '
        Me.lblNen5.Height = 0.1968504!
        Me.lblNen5.HyperLink = Nothing
        Me.lblNen5.Left = 5.269315!
        Me.lblNen5.Name = "lblNen5"
        Me.lblNen5.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen5.Text = "年"
        Me.lblNen5.Top = 0.94526!
        Me.lblNen5.Width = 0.1968504!
        '
        'lblTuki5
        '
        Me.lblTuki5.Height = 0.1968504!
        Me.lblTuki5.HyperLink = Nothing
        Me.lblTuki5.Left = 5.150024!
        Me.lblTuki5.Name = "lblTuki5"
        Me.lblTuki5.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki5.Text = "月"
        Me.lblTuki5.Top = 1.102362!
        Me.lblTuki5.Width = 0.1968504!
        '
        'Nen5
        '
        Me.Nen5.CanGrow = False
        Me.Nen5.Height = 0.1968504!
        Me.Nen5.Left = 5.130315!
        Me.Nen5.Name = "Nen5"
        Me.Nen5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen5.Text = "XX"
        Me.Nen5.Top = 0.944882!
        Me.Nen5.Width = 0.1771653!
        '
        'Tsuki5
        '
        Me.Tsuki5.CanGrow = False
        Me.Tsuki5.Height = 0.1968504!
        Me.Tsuki5.Left = 5.011024!
        Me.Tsuki5.Name = "Tsuki5"
        Me.Tsuki5.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki5.Text = "XX"
        Me.Tsuki5.Top = 1.102362!
        Me.Tsuki5.Width = 0.1771653!
        '
        'lblNen6
        '
        Me.lblNen6.Height = 0.1968504!
        Me.lblNen6.HyperLink = Nothing
        Me.lblNen6.Left = 5.884646!
        Me.lblNen6.Name = "lblNen6"
        Me.lblNen6.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen6.Text = "年"
        Me.lblNen6.Top = 0.9464567!
        Me.lblNen6.Width = 0.1968504!
        '
        'lblTuki6
        '
        Me.lblTuki6.Height = 0.1968504!
        Me.lblTuki6.HyperLink = Nothing
        Me.lblTuki6.Left = 5.773252!
        Me.lblTuki6.Name = "lblTuki6"
        Me.lblTuki6.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki6.Text = "月"
        Me.lblTuki6.Top = 1.102362!
        Me.lblTuki6.Width = 0.1968504!
        '
        'Nen6
        '
        Me.Nen6.CanGrow = False
        Me.Nen6.Height = 0.1968504!
        Me.Nen6.Left = 5.74567!
        Me.Nen6.Name = "Nen6"
        Me.Nen6.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen6.Text = "XX"
        Me.Nen6.Top = 0.946063!
        Me.Nen6.Width = 0.1771653!
        '
        'Tsuki6
        '
        Me.Tsuki6.CanGrow = False
        Me.Tsuki6.Height = 0.1968504!
        Me.Tsuki6.Left = 5.634253!
        Me.Tsuki6.Name = "Tsuki6"
        Me.Tsuki6.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki6.Text = "XX"
        Me.Tsuki6.Top = 1.102362!
        Me.Tsuki6.Width = 0.1771653!
        '
        'lblNen7
        '
        Me.lblNen7.Height = 0.1968504!
        Me.lblNen7.HyperLink = Nothing
        Me.lblNen7.Left = 6.51538!
        Me.lblNen7.Name = "lblNen7"
        Me.lblNen7.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen7.Text = "年"
        Me.lblNen7.Top = 0.9456537!
        Me.lblNen7.Width = 0.1968504!
        '
        'lblTuki7
        '
        Me.lblTuki7.Height = 0.1968504!
        Me.lblTuki7.HyperLink = Nothing
        Me.lblTuki7.Left = 6.400024!
        Me.lblTuki7.Name = "lblTuki7"
        Me.lblTuki7.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki7.Text = "月"
        Me.lblTuki7.Top = 1.102362!
        Me.lblTuki7.Width = 0.1968504!
        '
        'Nen7
        '
        Me.Nen7.CanGrow = False
        Me.Nen7.Height = 0.1968504!
        Me.Nen7.Left = 6.376379!
        Me.Nen7.Name = "Nen7"
        Me.Nen7.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen7.Text = "XX"
        Me.Nen7.Top = 0.9452757!
        Me.Nen7.Width = 0.1771653!
        '
        'Tsuki7
        '
        Me.Tsuki7.CanGrow = False
        Me.Tsuki7.Height = 0.1968504!
        Me.Tsuki7.Left = 6.261024!
        Me.Tsuki7.Name = "Tsuki7"
        Me.Tsuki7.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki7.Text = "XX"
        Me.Tsuki7.Top = 1.102362!
        Me.Tsuki7.Width = 0.1771653!
        '
        'lblNen8
        '
        Me.lblNen8.Height = 0.1968504!
        Me.lblNen8.HyperLink = Nothing
        Me.lblNen8.Left = 7.138607!
        Me.lblNen8.Name = "lblNen8"
        Me.lblNen8.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen8.Text = "年"
        Me.lblNen8.Top = 0.9468347!
        Me.lblNen8.Width = 0.1968504!
        '
        'lblTuki8
        '
        Me.lblTuki8.Height = 0.1968504!
        Me.lblTuki8.HyperLink = Nothing
        Me.lblTuki8.Left = 7.023252!
        Me.lblTuki8.Name = "lblTuki8"
        Me.lblTuki8.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki8.Text = "月"
        Me.lblTuki8.Top = 1.102362!
        Me.lblTuki8.Width = 0.1968504!
        '
        'Nen8
        '
        Me.Nen8.CanGrow = False
        Me.Nen8.Height = 0.1968504!
        Me.Nen8.Left = 6.999607!
        Me.Nen8.Name = "Nen8"
        Me.Nen8.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen8.Text = "XX"
        Me.Nen8.Top = 0.9464567!
        Me.Nen8.Width = 0.1771653!
        '
        'Tsuki8
        '
        Me.Tsuki8.CanGrow = False
        Me.Tsuki8.Height = 0.1968504!
        Me.Tsuki8.Left = 6.884253!
        Me.Tsuki8.Name = "Tsuki8"
        Me.Tsuki8.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki8.Text = "XX"
        Me.Tsuki8.Top = 1.102362!
        Me.Tsuki8.Width = 0.1771653!
        '
        'lblNen9
        '
        Me.lblNen9.Height = 0.1968504!
        Me.lblNen9.HyperLink = Nothing
        Me.lblNen9.Left = 7.761441!
        Me.lblNen9.Name = "lblNen9"
        Me.lblNen9.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen9.Text = "年"
        Me.lblNen9.Top = 0.9472285!
        Me.lblNen9.Width = 0.1968504!
        '
        'lblTuki9
        '
        Me.lblTuki9.Height = 0.1968504!
        Me.lblTuki9.HyperLink = Nothing
        Me.lblTuki9.Left = 7.650024!
        Me.lblTuki9.Name = "lblTuki9"
        Me.lblTuki9.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki9.Text = "月"
        Me.lblTuki9.Top = 1.102362!
        Me.lblTuki9.Width = 0.1968504!
        '
        'Nen9
        '
        Me.Nen9.CanGrow = False
        Me.Nen9.Height = 0.1968504!
        Me.Nen9.Left = 7.622441!
        Me.Nen9.Name = "Nen9"
        Me.Nen9.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen9.Text = "XX"
        Me.Nen9.Top = 0.9468505!
        Me.Nen9.Width = 0.1771653!
        '
        'Tsuki9
        '
        Me.Tsuki9.CanGrow = False
        Me.Tsuki9.Height = 0.1968504!
        Me.Tsuki9.Left = 7.511024!
        Me.Tsuki9.Name = "Tsuki9"
        Me.Tsuki9.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki9.Text = "XX"
        Me.Tsuki9.Top = 1.102362!
        Me.Tsuki9.Width = 0.1771653!
        '
        'lblNen10
        '
        Me.lblNen10.Height = 0.1968504!
        Me.lblNen10.HyperLink = Nothing
        Me.lblNen10.Left = 8.384276!
        Me.lblNen10.Name = "lblNen10"
        Me.lblNen10.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen10.Text = "年"
        Me.lblNen10.Top = 0.9476222!
        Me.lblNen10.Width = 0.1968504!
        '
        'lblTuki10
        '
        Me.lblTuki10.Height = 0.1968504!
        Me.lblTuki10.HyperLink = Nothing
        Me.lblTuki10.Left = 8.272835!
        Me.lblTuki10.Name = "lblTuki10"
        Me.lblTuki10.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki10.Text = "月"
        Me.lblTuki10.Top = 1.102362!
        Me.lblTuki10.Width = 0.1968504!
        '
        'Nen10
        '
        Me.Nen10.CanGrow = False
        Me.Nen10.Height = 0.1968504!
        Me.Nen10.Left = 8.245276!
        Me.Nen10.Name = "Nen10"
        Me.Nen10.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen10.Text = "XX"
        Me.Nen10.Top = 0.9472442!
        Me.Nen10.Width = 0.1771653!
        '
        'Tsuki10
        '
        Me.Tsuki10.CanGrow = False
        Me.Tsuki10.Height = 0.1968504!
        Me.Tsuki10.Left = 8.133834!
        Me.Tsuki10.Name = "Tsuki10"
        Me.Tsuki10.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki10.Text = "XX"
        Me.Tsuki10.Top = 1.102362!
        Me.Tsuki10.Width = 0.1771653!
        '
        'lblNen11
        '
        Me.lblNen11.Height = 0.1968504!
        Me.lblNen11.HyperLink = Nothing
        Me.lblNen11.Left = 9.023252!
        Me.lblNen11.Name = "lblNen11"
        Me.lblNen11.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen11.Text = "年"
        Me.lblNen11.Top = 0.9480159!
        Me.lblNen11.Width = 0.1968504!
        '
        'lblTuki11
        '
        Me.lblTuki11.Height = 0.1968504!
        Me.lblTuki11.HyperLink = Nothing
        Me.lblTuki11.Left = 8.89215!
        Me.lblTuki11.Name = "lblTuki11"
        Me.lblTuki11.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki11.Text = "月"
        Me.lblTuki11.Top = 1.102362!
        Me.lblTuki11.Width = 0.1968504!
        '
        'Nen11
        '
        Me.Nen11.CanGrow = False
        Me.Nen11.Height = 0.1968504!
        Me.Nen11.Left = 8.884253!
        Me.Nen11.Name = "Nen11"
        Me.Nen11.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen11.Text = "XX"
        Me.Nen11.Top = 0.9476379!
        Me.Nen11.Width = 0.1771653!
        '
        'Tsuki11
        '
        Me.Tsuki11.CanGrow = False
        Me.Tsuki11.Height = 0.1968504!
        Me.Tsuki11.Left = 8.75315!
        Me.Tsuki11.Name = "Tsuki11"
        Me.Tsuki11.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki11.Text = "XX"
        Me.Tsuki11.Top = 1.102362!
        Me.Tsuki11.Width = 0.1771653!
        '
        'lblNen12
        '
        Me.lblNen12.Height = 0.1968504!
        Me.lblNen12.HyperLink = Nothing
        Me.lblNen12.Left = 9.622441!
        Me.lblNen12.Name = "lblNen12"
        Me.lblNen12.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblNen12.Text = "年"
        Me.lblNen12.Top = 0.9484253!
        Me.lblNen12.Width = 0.1968504!
        '
        'lblTuki12
        '
        Me.lblTuki12.Height = 0.1968504!
        Me.lblTuki12.HyperLink = Nothing
        Me.lblTuki12.Left = 9.526009!
        Me.lblTuki12.Name = "lblTuki12"
        Me.lblTuki12.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.lblTuki12.Text = "月"
        Me.lblTuki12.Top = 1.102362!
        Me.lblTuki12.Width = 0.1968504!
        '
        'Nen12
        '
        Me.Nen12.CanGrow = False
        Me.Nen12.Height = 0.1968504!
        Me.Nen12.Left = 9.483465!
        Me.Nen12.Name = "Nen12"
        Me.Nen12.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Nen12.Text = "XX"
        Me.Nen12.Top = 0.9480315!
        Me.Nen12.Width = 0.1771653!
        '
        'Tsuki12
        '
        Me.Tsuki12.CanGrow = False
        Me.Tsuki12.Height = 0.1968504!
        Me.Tsuki12.Left = 9.387009!
        Me.Tsuki12.Name = "Tsuki12"
        Me.Tsuki12.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Tsuki12.Text = "XX"
        Me.Tsuki12.Top = 1.102362!
        Me.Tsuki12.Width = 0.1771653!
        '
        'lblKessan
        '
        Me.lblKessan.Height = 0.1875!
        Me.lblKessan.HyperLink = Nothing
        Me.lblKessan.Left = 9.932368!
        Me.lblKessan.Name = "lblKessan"
        Me.lblKessan.Style = ""
        Me.lblKessan.Text = "決算月"
        Me.lblKessan.Top = 1.024!
        Me.lblKessan.Width = 0.4375!
        '
        'Era1
        '
        Me.Era1.CanGrow = False
        Me.Era1.Height = 0.1968504!
        Me.Era1.Left = 2.377953!
        Me.Era1.Name = "Era1"
        Me.Era1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era1.Text = "譲位"
        Me.Era1.Top = 0.9452757!
        Me.Era1.Width = 0.3070866!
        '
        'Era2
        '
        Me.Era2.CanGrow = False
        Me.Era2.Height = 0.1968504!
        Me.Era2.Left = 3.016536!
        Me.Era2.Name = "Era2"
        Me.Era2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era2.Text = "譲位"
        Me.Era2.Top = 0.9452757!
        Me.Era2.Width = 0.3070866!
        '
        'Era3
        '
        Me.Era3.CanGrow = False
        Me.Era3.Height = 0.1968504!
        Me.Era3.Left = 3.624016!
        Me.Era3.Name = "Era3"
        Me.Era3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era3.Text = "譲位"
        Me.Era3.Top = 0.944882!
        Me.Era3.Width = 0.3070866!
        '
        'Era4
        '
        Me.Era4.CanGrow = False
        Me.Era4.Height = 0.1968504!
        Me.Era4.Left = 4.255906!
        Me.Era4.Name = "Era4"
        Me.Era4.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era4.Text = "譲位"
        Me.Era4.Top = 0.9456694!
        Me.Era4.Width = 0.3070866!
        '
        'Era5
        '
        Me.Era5.CanGrow = False
        Me.Era5.Height = 0.1968504!
        Me.Era5.Left = 4.869685!
        Me.Era5.Name = "Era5"
        Me.Era5.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era5.Text = "譲位"
        Me.Era5.Top = 0.9444882!
        Me.Era5.Width = 0.3070866!
        '
        'Era6
        '
        Me.Era6.CanGrow = False
        Me.Era6.Height = 0.1968504!
        Me.Era6.Left = 5.489764!
        Me.Era6.Name = "Era6"
        Me.Era6.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era6.Text = "譲位"
        Me.Era6.Top = 0.946063!
        Me.Era6.Width = 0.3070866!
        '
        'Era7
        '
        Me.Era7.CanGrow = False
        Me.Era7.Height = 0.1968504!
        Me.Era7.Left = 6.115748!
        Me.Era7.Name = "Era7"
        Me.Era7.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era7.Text = "譲位"
        Me.Era7.Top = 0.9444882!
        Me.Era7.Width = 0.3070866!
        '
        'Era8
        '
        Me.Era8.CanGrow = False
        Me.Era8.Height = 0.1968504!
        Me.Era8.Left = 6.738977!
        Me.Era8.Name = "Era8"
        Me.Era8.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era8.Text = "譲位"
        Me.Era8.Top = 0.9444882!
        Me.Era8.Width = 0.3070866!
        '
        'Era9
        '
        Me.Era9.CanGrow = False
        Me.Era9.Height = 0.1968504!
        Me.Era9.Left = 7.361812!
        Me.Era9.Name = "Era9"
        Me.Era9.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era9.Text = "譲位"
        Me.Era9.Top = 0.9444882!
        Me.Era9.Width = 0.3070866!
        '
        'Era10
        '
        Me.Era10.CanGrow = False
        Me.Era10.Height = 0.1968504!
        Me.Era10.Left = 7.98504!
        Me.Era10.Name = "Era10"
        Me.Era10.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era10.Text = "譲位"
        Me.Era10.Top = 0.9444882!
        Me.Era10.Width = 0.3070866!
        '
        'Era11
        '
        Me.Era11.CanGrow = False
        Me.Era11.Height = 0.1968504!
        Me.Era11.Left = 8.616536!
        Me.Era11.Name = "Era11"
        Me.Era11.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era11.Text = "譲位"
        Me.Era11.Top = 0.9444882!
        Me.Era11.Width = 0.3070866!
        '
        'Era12
        '
        Me.Era12.CanGrow = False
        Me.Era12.Height = 0.1968504!
        Me.Era12.Left = 9.230709!
        Me.Era12.Name = "Era12"
        Me.Era12.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Era12.Text = "譲位"
        Me.Era12.Top = 0.9444882!
        Me.Era12.Width = 0.3070866!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.944882!
        Me.Line1.Width = 10.48!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.48!
        Me.Line1.Y1 = 0.944882!
        Me.Line1.Y2 = 0.944882!
        '
        'Line
        '
        Me.Line.Height = 0!
        Me.Line.Left = 0!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 1.299212!
        Me.Line.Width = 10.48!
        Me.Line.X1 = 0!
        Me.Line.X2 = 10.48!
        Me.Line.Y1 = 1.299212!
        Me.Line.Y2 = 1.299212!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BumonName, Me.BumonCode})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.1888889!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.UnderlayNext = True
        '
        'BumonName
        '
        Me.BumonName.CanGrow = False
        Me.BumonName.Height = 0.157!
        Me.BumonName.Left = 0.67!
        Me.BumonName.Name = "BumonName"
        Me.BumonName.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.BumonName.Text = "東北地区ＸＸＸＸＸＸ"
        Me.BumonName.Top = 0.012!
        Me.BumonName.Width = 1.371309!
        '
        'BumonCode
        '
        Me.BumonCode.CanGrow = False
        Me.BumonCode.Height = 0.1574803!
        Me.BumonCode.Left = 0.06!
        Me.BumonCode.Name = "BumonCode"
        Me.BumonCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.BumonCode.Text = "XXXX"
        Me.BumonCode.Top = 0.012!
        Me.BumonCode.Width = 0.3149606!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ZaiBmNinzuMensekiOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.48!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.SetteiTsuki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetteiTsuki13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKyoutuhiBumonMeisyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNen12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuki12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nen12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsuki12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


    'レポートの StartUp や Shutdown などのイベントは、
    'ActiveReports 7 ユーザー ガイドの 「Sections and Events」にリストされています

#End Region

#Region "メンバー"

    ' 出力結果データセット
    Private customInfo As Bm.Data.ZaiBmNinzuMensekiOutputResultData
    ''' <summary>
    ''' Number of rows in the current department, as counted in Detail_Format1.
    ''' </summary>
    Private detailCount As Integer
    ''' <summary>
    ''' Rows of the current department printed so far; restarts at each new BumonCode.
    ''' </summary>
    Private outputCount As Integer
    ''' <summary>
    ''' Starts empty so the first detail row always triggers a recount.
    ''' </summary>
    Private prevBumonCode As String

    ''' <summary>
    ''' Refers to the same dataset whose table is the DataSource, so the Select in Detail_Format1
    ''' sees exactly the rows being printed.
    ''' </summary>
    Private outputData As Fw2.Data.CZaiBumonNinzuMensekiOutputMeisaiData

#End Region

    ''' <summary>
    ''' Sets every piece of shared state the later handlers read: DataInitialize needs customInfo,
    ''' and Detail_Format1 needs outputData and the three counters.
    ''' </summary>
    Private Sub ZaiBmNinzuMensekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '==============================================================================
        '機能： ページヘッダー初回印刷時処理 <イベント>
        '
        '引数：sender : イベント発行元
        '      e      : イベント引数
        '
        '戻値：なし
        '==============================================================================

        customInfo = OutputInfo.Customize
        ' The same dataset as the DataSource is kept here so Detail_Format1 can count a
        ' department's rows ahead of printing them.
        outputData = customInfo.NinniShukeisakiOutputMeisaiDs

        ' Each row of this table becomes one detail line. The DataField names set in
        ' DataInitialize and the Fields lookups in Detail_Format1 must match columns of this
        ' table.
        Me.DataSource = customInfo.NinniShukeisakiOutputMeisaiDs.C_ZaiBumonNinzuMensekiOutputMeisai
        ' With SummaryRunning.All and PageCount, the Page box shows the running page number beside
        ' the "頁" label.
        Page.SummaryRunning = SectionReportModel.SummaryRunning.All
        Page.SummaryType = SectionReportModel.SummaryType.PageCount

        ' Counters are reset here so a second run of the same instance starts from the first
        ' department.
        detailCount = 0
        outputCount = 0
        prevBumonCode = String.Empty

    End Sub

    ''' <summary>
    ''' Fills the twelve period headings and binds the detail boxes before any data is read. Period
    ''' columns that have no year get no binding.
    ''' </summary>
    Private Sub ZaiBmNinzuMensekiOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        '==============================================================================
        '機能： レイアウト定義時処理 <イベント>
        '
        '引数：sender : イベント発行元
        '      e      : イベント引数
        '
        '戻値：なし
        '==============================================================================

        ' ヘッダー情報
        Dim header As Fw2.Data.CZaiBumonNinzuMensekiOutputHeaderData.C_ZaiBumonNinzuMensekiOutputHeaderRow
        ' The header table must hold at least one row, or this index throws. Only the first row is
        ' read.
        header = customInfo.NinniShukeisakiOutputHeaderDs.C_ZaiBumonNinzuMensekiOutputHeader(0)

        ' Control names Era1–Era12, Nen1–Nen12 and Tsuki1–Tsuki12 must match the header columns of
        ' the same names. If a control is renamed, the lookup returns Nothing and setting Value
        ' fails.
        For idx As Integer = 1 To 12
            ' ヘッダー：元号
            DirectCast(PageHeader.Controls("Era" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = header.Item(String.Format("Era{0}", idx.ToString))

            ' ヘッダー：年
            DirectCast(PageHeader.Controls("Nen" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = ReplaceGannen(Framework.Library.NullReplace.NInt(header.Item(String.Format("Nen{0}", idx.ToString))))

            ' ヘッダー：月
            DirectCast(PageHeader.Controls("Tsuki" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = header.Item(String.Format("Tsuki{0}", idx.ToString))

            ' ヘッダー：空白を消す
            If DirectCast(PageHeader.Controls("Nen" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "" Then
                ' When a period has no year, its era and month are blanked too, so the whole
                ' column heading is empty.
                DirectCast(PageHeader.Controls("Era" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = ""
                ' Era is cleared through Value but Nen and Tsuki through Text; the second loop
                ' tests Nen.Text, so Text is the property that has to be empty here.
                DirectCast(PageHeader.Controls("Nen" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
                DirectCast(PageHeader.Controls("Tsuki" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            End If
        Next

        ' 部門コード
        BumonCode.DataField = "BumonCode"

        ' 部門名称
        BumonName.DataField = "BumonName"

        ' 部門コードでグルーピング
        GroupHeader1.DataField = "BumonCode"

        ' 設定区分
        SetteiKbn.DataField = "SetteiKbnName"

        '<IF>データボックス設定
        For idx As Integer = 1 To 12
            ' This relies on the first loop having already blanked the Nen text for unused
            ' periods, so it must run after that loop. An unused period leaves its detail box
            ' unbound. Clearing Text stops the designer placeholder "XX,XXX.XX" from printing in
            ' that column.
            If DirectCast(PageHeader.Controls("Nen" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "" Then
                DirectCast(Detail.Controls("SetteiTsuki" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            Else
                ' The detail value for period n comes from the data column Tsuki & n, so
                ' SetteiTsuki3 reads column Tsuki3 under heading column 3. The header's Tsuki
                ' boxes read a different table.
                DirectCast(Detail.Controls("SetteiTsuki" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).DataField = "Tsuki" & idx.ToString
                ' For example, 12345.6 prints as "12,345.60" and 0 prints as "0.00".
                DirectCast(Detail.Controls("SetteiTsuki" & idx.ToString), GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = "##,##0.00"
            End If
        Next
        '</IF>

        ' 決算月区分
        If header.KessanTsukiKbn = False Then
            ' When there is no closing-month figure, the placeholder is cleared so the last column
            ' prints empty.
            SetteiTsuki13.Text = String.Empty
        Else
            ' Only this branch binds the closing-month box, so its values print only when the
            ' header marks a closing month.
            SetteiTsuki13.DataField = "Tsuki13"
            SetteiTsuki13.OutputFormat = "##,##0.00"
        End If

    End Sub

    ''' <summary>
    ''' Runs for every page, so the client code and name appear on each page header.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        '==============================================================================
        '機能： ページヘッダー毎印刷時処理 <イベント>
        '
        '引数：sender : イベント発行元
        '      e      : イベント引数
        '
        '戻値：なし
        '==============================================================================

        KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
        ' Both client fields are read again on every page rather than once, so each page header
        ' carries them.
        KomonsakiName.Value = Me.UserContext.Komonsaki.Name

    End Sub

    ''' <summary>
    ''' Draws Line4 under the last row of each department, so each department is ruled off where it
    ''' ends. Rows must arrive sorted by BumonCode. GroupHeader1 only starts a group when the key
    ''' changes and does not sort. If a department's rows are split up, the count restarts and the
    ''' rule lands inside the department.
    ''' </summary>
    Private Sub Detail_Format1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        '==============================================================================
        '機能： ディテール毎印刷時処理 <イベント>
        '
        '引数：sender : イベント発行元
        '      e      : イベント引数
        '
        '戻値：なし
        '==============================================================================

        If Not prevBumonCode.Equals(Me.Fields("BumonCode").Value) Then
            ' Counts every row of this department in the same table that feeds the report. For a
            ' department with 3 rows, detailCount is 3 and the rule shows only when outputCount
            ' reaches 3.
            detailCount = outputData.C_ZaiBumonNinzuMensekiOutputMeisai.Select(String.Concat("BumonCode = '", Framework.Library.NullReplace.NStr(Me.Fields("BumonCode").Value), "'")).Length
            ' Zero here becomes 1 at the increment below, so a department's first row always
            ' counts as row 1.
            outputCount = 0
        End If
        ' Example for a department of 2 rows: the first row gives outputCount 1 against
        ' detailCount 2 and the line stays hidden; the second gives 2 = 2 and the line shows.
        outputCount += 1

        ' If the count comes back 0, the rule is drawn on every row rather than never.
        If detailCount = 0 OrElse detailCount = outputCount Then
            Line4.Visible = True
        Else
            ' The Detail section is reused for every row, so Visible must be set on each pass;
            ' without this branch the line would stay on for every row after the first department
            ' end.
            Line4.Visible = False
        End If
        ' This must stay after the comparison above, because it marks the department just handled.
        ' String.Equals returns False for a non-String field value, so such rows recount every
        ' time.
        prevBumonCode = Framework.Library.NullReplace.NStr(Me.Fields("BumonCode").Value)

    End Sub

    ''' <summary>
    ''' Drops the reference to the output data once the report has finished.
    ''' </summary>
    Private Sub ZaiBmNinzuMensekiOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        '==============================================================================
        '機能： ページフッター最終印刷時処理 <イベント>
        '
        '引数：sender : イベント発行元
        '      e      : イベント引数
        '
        '戻値：なし
        '==============================================================================

        customInfo = Nothing

    End Sub
End Class
