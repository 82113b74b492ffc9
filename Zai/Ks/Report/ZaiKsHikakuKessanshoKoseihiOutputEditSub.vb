' Lays out and fills one page of a comparison financial statement as an ActiveReports section
' report. Each detail row shows an account name, current and prior amounts with their composition
' ratios, and the change and change ratio against the prior period. ReportStart reads
' OutputInfo.Customize into m_CustomInfo and branches on OutputShorikbn. It sizes the header,
' builds the footnote subreport for the balance sheet halves, picks the data table, and computes
' one row pitch through GetGyoKan and GetGyoKanHantei, which the header bands and every detail row
' share. DataInitialize binds the amount columns. The header Format handlers write titles, company
' name, dates and units. For each record, FetchData copies the name layout fields into members
' that Detail_Format1 reads to place the name, brackets and underline. m_CustomInfo is set only in
' ReportStart, so every other handler depends on ReportStart having run first.
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' 【処理】
'''   財務会計　決算処理　決算書印刷　作成
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsHikakuKessanshoKoseihiOutputEditSub
       Inherits ZaiFwAREditBase

       Private Sub InitializeComponent()
           Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsHikakuKessanshoKoseihiOutputEditSub))
           Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
           Me.Zenkihi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ZenkiKoseihi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ZenkihiZogengaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName3KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ZenkiZandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.TokiZandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.KamokuName1KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName1KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line2_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.KamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName2KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName2KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KamokuName4KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.TokiKoseihi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
           Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.lblVersion_1_0_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Line1Title = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line2Title = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.KomonsakiNameUe = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line1Title1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line2Title1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Title1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KomonsakiNameShita = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
           Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
           Me.Biko = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
           Me.Title2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line23_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
           Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
           Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.ZenkiLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line14_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
           Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
           Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.TokiZandakaTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ZenkiZandakaTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ZenkihiTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.LblPercent = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
           CType(Me.Zenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ZenkiKoseihi, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ZenkihiZogengaku, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName3KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ZenkiZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.TokiZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName1KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName1KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName2KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName2KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KamokuName4KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.TokiKoseihi, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblVersion_1_0_1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KomonsakiNameUe, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Title1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KomonsakiNameShita, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Biko, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Title2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ZenkiLabel, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.TokiZandakaTanni, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ZenkiZandakaTanni, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ZenkihiTanni, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.LblPercent, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
           '
           'Detail
           '
           Me.Detail.CanGrow = False
           Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Zenkihi, Me.ZenkiKoseihi, Me.ZenkihiZogengaku, Me.KamokuName3KakkoR, Me.ZenkiZandaka, Me.TokiZandaka, Me.KamokuName1, Me.Line, Me.KamokuName1KakkoR, Me.KamokuName1KakkoF, Me.Line8, Me.Line9, Me.Line12, Me.Line2_u, Me.Line1, Me.KamokuName2, Me.KamokuName2KakkoF, Me.KamokuName2KakkoR, Me.KamokuName3, Me.KamokuName4, Me.KamokuName4KakkoF, Me.Line10, Me.TokiKoseihi, Me.Line2, Me.Line14})
           Me.Detail.Height = 0.2188976!
           Me.Detail.Name = "Detail"
           '
           'Zenkihi
           '
           Me.Zenkihi.CanGrow = False
           Me.Zenkihi.Height = 0.188!
           Me.Zenkihi.Left = 6.48189!
           Me.Zenkihi.Name = "Zenkihi"
           Me.Zenkihi.OutputFormat = resources.GetString("Zenkihi.OutputFormat")
           Me.Zenkihi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
   "dle; white-space: nowrap; ddo-char-set: 128"
           Me.Zenkihi.Text = "-8234.8"
           Me.Zenkihi.Top = 0.016!
           Me.Zenkihi.Width = 0.495!
           '
           'ZenkiKoseihi
           '
           Me.ZenkiKoseihi.CanGrow = False
           Me.ZenkiKoseihi.Height = 0.188!
           Me.ZenkiKoseihi.Left = 4.772048!
           Me.ZenkiKoseihi.Name = "ZenkiKoseihi"
           Me.ZenkiKoseihi.OutputFormat = resources.GetString("ZenkiKoseihi.OutputFormat")
           Me.ZenkiKoseihi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
   "dle; white-space: nowrap; ddo-char-set: 128"
           Me.ZenkiKoseihi.Text = "-8234.8"
           Me.ZenkiKoseihi.Top = 0.01614173!
           Me.ZenkiKoseihi.Width = 0.495!
           '
           'ZenkihiZogengaku
           '
           Me.ZenkihiZogengaku.CanGrow = False
           Me.ZenkihiZogengaku.Height = 0.188!
           Me.ZenkihiZogengaku.Left = 5.119291!
           Me.ZenkihiZogengaku.Name = "ZenkihiZogengaku"
           Me.ZenkihiZogengaku.OutputFormat = resources.GetString("ZenkihiZogengaku.OutputFormat")
           Me.ZenkihiZogengaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
   "dle; white-space: nowrap; ddo-char-set: 128"
           Me.ZenkihiZogengaku.Text = "8,234,567,890,123"
           Me.ZenkihiZogengaku.Top = 0.01614173!
           Me.ZenkihiZogengaku.Width = 1.329528!
           '
           'KamokuName3KakkoR
           '
           Me.KamokuName3KakkoR.CanGrow = False
           Me.KamokuName3KakkoR.Height = 0.188!
           Me.KamokuName3KakkoR.Left = 1.768!
           Me.KamokuName3KakkoR.Name = "KamokuName3KakkoR"
           Me.KamokuName3KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
           Me.KamokuName3KakkoR.Text = "】"
           Me.KamokuName3KakkoR.Top = 0.016!
           Me.KamokuName3KakkoR.Width = 0.159!
           '
           'ZenkiZandaka
           '
           Me.ZenkiZandaka.CanGrow = False
           Me.ZenkiZandaka.Height = 0.188!
           Me.ZenkiZandaka.Left = 3.409449!
           Me.ZenkiZandaka.Name = "ZenkiZandaka"
           Me.ZenkiZandaka.OutputFormat = resources.GetString("ZenkiZandaka.OutputFormat")
           Me.ZenkiZandaka.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
   "dle; white-space: nowrap; ddo-char-set: 128"
           Me.ZenkiZandaka.Text = "8,234,567,890,123"
           Me.ZenkiZandaka.Top = 0.01614173!
           Me.ZenkiZandaka.Width = 1.329528!
           '
           'TokiZandaka
           '
           Me.TokiZandaka.CanGrow = False
           Me.TokiZandaka.Height = 0.188!
           Me.TokiZandaka.Left = 1.691339!
           Me.TokiZandaka.Name = "TokiZandaka"
           Me.TokiZandaka.OutputFormat = resources.GetString("TokiZandaka.OutputFormat")
           Me.TokiZandaka.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
   "dle; white-space: nowrap; ddo-char-set: 128"
           Me.TokiZandaka.Text = "8,234,567,890,123"
           Me.TokiZandaka.Top = 0.01614173!
           Me.TokiZandaka.Width = 1.329528!
           '
           'KamokuName1
           '
           Me.KamokuName1.CanGrow = False
           Me.KamokuName1.Height = 0.188!
           Me.KamokuName1.Left = 0.171625!
           Me.KamokuName1.Name = "KamokuName1"
           Me.KamokuName1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
   " ddo-char-set: 1"
           Me.KamokuName1.Text = "＠２３４５６７８９０"
           Me.KamokuName1.Top = 0.016!
           Me.KamokuName1.Width = 1.52!
           '
           'Line
           '
           Me.Line.AnchorBottom = True
           Me.Line.Height = 0.22!
           Me.Line.Left = 5.282677!
           Me.Line.LineWeight = 2.0!
           Me.Line.Name = "Line"
           Me.Line.Top = 0.0!
           Me.Line.Width = 0.0!
           Me.Line.X1 = 5.282677!
           Me.Line.X2 = 5.282677!
           Me.Line.Y1 = 0.0!
           Me.Line.Y2 = 0.22!
           '
           'KamokuName1KakkoR
           '
           Me.KamokuName1KakkoR.CanGrow = False
           Me.KamokuName1KakkoR.Height = 0.188!
           Me.KamokuName1KakkoR.Left = 1.689625!
           Me.KamokuName1KakkoR.Name = "KamokuName1KakkoR"
           Me.KamokuName1KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
           Me.KamokuName1KakkoR.Text = "】"
           Me.KamokuName1KakkoR.Top = 0.016!
           Me.KamokuName1KakkoR.Width = 0.159!
           '
           'KamokuName1KakkoF
           '
           Me.KamokuName1KakkoF.CanGrow = False
           Me.KamokuName1KakkoF.Height = 0.188!
           Me.KamokuName1KakkoF.Left = -0.0005000011!
           Me.KamokuName1KakkoF.Name = "KamokuName1KakkoF"
           Me.KamokuName1KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.KamokuName1KakkoF.Text = "【"
           Me.KamokuName1KakkoF.Top = 0.016!
           Me.KamokuName1KakkoF.Width = 0.159!
           '
           'Line8
           '
           Me.Line8.AnchorBottom = True
           Me.Line8.Height = 0.22!
           Me.Line8.Left = 1.846875!
           Me.Line8.LineWeight = 2.0!
           Me.Line8.Name = "Line8"
           Me.Line8.Top = 0.0!
           Me.Line8.Width = 0.0!
           Me.Line8.X1 = 1.846875!
           Me.Line8.X2 = 1.846875!
           Me.Line8.Y1 = 0.0!
           Me.Line8.Y2 = 0.22!
           '
           'Line9
           '
           Me.Line9.AnchorBottom = True
           Me.Line9.Height = 0.22!
           Me.Line9.Left = 0.009!
           Me.Line9.LineWeight = 3.0!
           Me.Line9.Name = "Line9"
           Me.Line9.Top = 0.0!
           Me.Line9.Width = 0.0!
           Me.Line9.X1 = 0.009!
           Me.Line9.X2 = 0.009!
           Me.Line9.Y1 = 0.0!
           Me.Line9.Y2 = 0.22!
           '
           'Line12
           '
           Me.Line12.AnchorBottom = True
           Me.Line12.Height = 0.22!
           Me.Line12.Left = 3.564961!
           Me.Line12.LineWeight = 2.0!
           Me.Line12.Name = "Line12"
           Me.Line12.Top = 0.0!
           Me.Line12.Width = 0.0!
           Me.Line12.X1 = 3.564961!
           Me.Line12.X2 = 3.564961!
           Me.Line12.Y1 = 0.0!
           Me.Line12.Y2 = 0.22!
           '
           'Line2_u
           '
           Me.Line2_u.Height = 0!
           Me.Line2_u.Left = 0.0!
           Me.Line2_u.LineWeight = 2.0!
           Me.Line2_u.Name = "Line2_u"
           Me.Line2_u.Top = 0.214!
           Me.Line2_u.Width = 6.987008!
           Me.Line2_u.X1 = 0.0!
           Me.Line2_u.X2 = 6.987008!
           Me.Line2_u.Y1 = 0.214!
           Me.Line2_u.Y2 = 0.214!
           '
           'Line1
           '
           Me.Line1.AnchorBottom = True
           Me.Line1.Height = 0.22!
           Me.Line1.Left = 6.471653!
           Me.Line1.LineWeight = 2.0!
           Me.Line1.Name = "Line1"
           Me.Line1.Top = 0.0!
           Me.Line1.Width = 0.0!
           Me.Line1.X1 = 6.471653!
           Me.Line1.X2 = 6.471653!
           Me.Line1.Y1 = 0.0!
           Me.Line1.Y2 = 0.22!
           '
           'KamokuName2
           '
           Me.KamokuName2.CanGrow = False
           Me.KamokuName2.Height = 0.188!
           Me.KamokuName2.Left = 0.40575!
           Me.KamokuName2.Name = "KamokuName2"
           Me.KamokuName2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
   " ddo-char-set: 1"
           Me.KamokuName2.Text = "１２３４５６７８"
           Me.KamokuName2.Top = 0.01600003!
           Me.KamokuName2.Width = 1.22!
           '
           'KamokuName2KakkoF
           '
           Me.KamokuName2KakkoF.CanGrow = False
           Me.KamokuName2KakkoF.Height = 0.188!
           Me.KamokuName2KakkoF.Left = 0.234375!
           Me.KamokuName2KakkoF.Name = "KamokuName2KakkoF"
           Me.KamokuName2KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.KamokuName2KakkoF.Text = "【"
           Me.KamokuName2KakkoF.Top = 0.01600003!
           Me.KamokuName2KakkoF.Width = 0.159!
           '
           'KamokuName2KakkoR
           '
           Me.KamokuName2KakkoR.CanGrow = False
           Me.KamokuName2KakkoR.Height = 0.188!
           Me.KamokuName2KakkoR.Left = 1.61175!
           Me.KamokuName2KakkoR.Name = "KamokuName2KakkoR"
           Me.KamokuName2KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
           Me.KamokuName2KakkoR.Text = "】"
           Me.KamokuName2KakkoR.Top = 0.01600003!
           Me.KamokuName2KakkoR.Width = 0.159!
           '
           'KamokuName3
           '
           Me.KamokuName3.CanGrow = False
           Me.KamokuName3.Height = 0.188!
           Me.KamokuName3.Left = 0.406!
           Me.KamokuName3.Name = "KamokuName3"
           Me.KamokuName3.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
   " ddo-char-set: 1"
           Me.KamokuName3.Text = "１２３４５６７８９"
           Me.KamokuName3.Top = 0.016!
           Me.KamokuName3.Width = 1.365!
           '
           'KamokuName4
           '
           Me.KamokuName4.CanGrow = False
           Me.KamokuName4.Height = 0.188!
           Me.KamokuName4.Left = 0.093!
           Me.KamokuName4.Name = "KamokuName4"
           Me.KamokuName4.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
   " ddo-char-set: 1"
           Me.KamokuName4.Text = "＠０１２３４５６７８９"
           Me.KamokuName4.Top = 0.016!
           Me.KamokuName4.Width = 1.688!
           '
           'KamokuName4KakkoF
           '
           Me.KamokuName4KakkoF.CanGrow = False
           Me.KamokuName4KakkoF.Height = 0.188!
           Me.KamokuName4KakkoF.Left = -0.063!
           Me.KamokuName4KakkoF.Name = "KamokuName4KakkoF"
           Me.KamokuName4KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.KamokuName4KakkoF.Text = "【"
           Me.KamokuName4KakkoF.Top = 0.016!
           Me.KamokuName4KakkoF.Width = 0.159!
           '
           'Line10
           '
           Me.Line10.AnchorBottom = True
           Me.Line10.Height = 0.22!
           Me.Line10.Left = 6.987008!
           Me.Line10.LineWeight = 3.0!
           Me.Line10.Name = "Line10"
           Me.Line10.Top = 0.0!
           Me.Line10.Width = 0.0!
           Me.Line10.X1 = 6.987008!
           Me.Line10.X2 = 6.987008!
           Me.Line10.Y1 = 0.0!
           Me.Line10.Y2 = 0.22!
           '
           'TokiKoseihi
           '
           Me.TokiKoseihi.CanGrow = False
           Me.TokiKoseihi.Height = 0.188!
           Me.TokiKoseihi.Left = 3.051969!
           Me.TokiKoseihi.Name = "TokiKoseihi"
           Me.TokiKoseihi.OutputFormat = resources.GetString("TokiKoseihi.OutputFormat")
           Me.TokiKoseihi.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" &
   "dle; white-space: nowrap; ddo-char-set: 128"
           Me.TokiKoseihi.Text = "-8234.8"
           Me.TokiKoseihi.Top = 0.01614173!
           Me.TokiKoseihi.Width = 0.495!
           '
           'Line2
           '
           Me.Line2.AnchorBottom = True
           Me.Line2.Height = 0.22!
           Me.Line2.Left = 3.040158!
           Me.Line2.LineWeight = 1.0!
           Me.Line2.Name = "Line2"
           Me.Line2.Top = 0.0!
           Me.Line2.Width = 0.0!
           Me.Line2.X1 = 3.040158!
           Me.Line2.X2 = 3.040158!
           Me.Line2.Y1 = 0.0!
           Me.Line2.Y2 = 0.22!
           '
           'Line14
           '
           Me.Line14.AnchorBottom = True
           Me.Line14.Height = 0.22!
           Me.Line14.Left = 4.758661!
           Me.Line14.LineWeight = 1.0!
           Me.Line14.Name = "Line14"
           Me.Line14.Top = 0.0!
           Me.Line14.Width = 0.0!
           Me.Line14.X1 = 4.758661!
           Me.Line14.X2 = 4.758661!
           Me.Line14.Y1 = 0.0!
           Me.Line14.Y2 = 0.22!
           '
           'ReportHeader
           '
           Me.ReportHeader.CanGrow = False
           Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName, Me.lblVersion_1_0_1, Me.Line1Title, Me.Line2Title, Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title, Me.Line18, Me.KomonsakiNameUe, Me.Line1Title1, Me.Line2Title1, Me.Title1, Me.KomonsakiNameShita})
           Me.ReportHeader.Height = 0.85!
           Me.ReportHeader.Name = "ReportHeader"
           '
           'KomonsakiName
           '
           Me.KomonsakiName.CanGrow = False
           Me.KomonsakiName.Height = 0.188!
           Me.KomonsakiName.Left = 0.078125!
           Me.KomonsakiName.Name = "KomonsakiName"
           Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
           Me.KomonsakiName.Text = "株式会社　サンプルＸ１２３４５６７８９＠"
           Me.KomonsakiName.Top = 0.5449063!
           Me.KomonsakiName.Width = 3.109!
           '
           'lblVersion_1_0_1
           '
           Me.lblVersion_1_0_1.Height = 0.2!
           Me.lblVersion_1_0_1.HyperLink = Nothing
           Me.lblVersion_1_0_1.Left = 0.0!
           Me.lblVersion_1_0_1.Name = "lblVersion_1_0_1"
           Me.lblVersion_1_0_1.Style = ""
           Me.lblVersion_1_0_1.Text = "Label1"
           Me.lblVersion_1_0_1.Top = 0.0!
           Me.lblVersion_1_0_1.Visible = False
           Me.lblVersion_1_0_1.Width = 0.2!
           '
           'Line1Title
           '
           Me.Line1Title.Height = 0.0!
           Me.Line1Title.Left = 1.968012!
           Me.Line1Title.LineWeight = 1.0!
           Me.Line1Title.Name = "Line1Title"
           Me.Line1Title.Top = 0.296!
           Me.Line1Title.Width = 3.131988!
           Me.Line1Title.X1 = 1.968012!
           Me.Line1Title.X2 = 5.1!
           Me.Line1Title.Y1 = 0.296!
           Me.Line1Title.Y2 = 0.296!
           '
           'Line2Title
           '
           Me.Line2Title.Height = 0.0!
           Me.Line2Title.Left = 1.968!
           Me.Line2Title.LineWeight = 1.0!
           Me.Line2Title.Name = "Line2Title"
           Me.Line2Title.Top = 0.326!
           Me.Line2Title.Width = 3.131988!
           Me.Line2Title.X1 = 1.968!
           Me.Line2Title.X2 = 5.099988!
           Me.Line2Title.Y1 = 0.326!
           Me.Line2Title.Y2 = 0.326!
           '
           'FromJigyoNendo
           '
           Me.FromJigyoNendo.CanGrow = False
           Me.FromJigyoNendo.Height = 0.197!
           Me.FromJigyoNendo.Left = 4.625!
           Me.FromJigyoNendo.Name = "FromJigyoNendo"
           Me.FromJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.FromJigyoNendo.Text = "自 平成19年 4月 1日現在"
           Me.FromJigyoNendo.Top = 0.46875!
           Me.FromJigyoNendo.Width = 2.256875!
           '
           'ToJigyoNendo
           '
           Me.ToJigyoNendo.CanGrow = False
           Me.ToJigyoNendo.Height = 0.197!
           Me.ToJigyoNendo.Left = 4.625!
           Me.ToJigyoNendo.Name = "ToJigyoNendo"
           Me.ToJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.ToJigyoNendo.Text = "至 平成20年 3月31日現在"
           Me.ToJigyoNendo.Top = 0.634!
           Me.ToJigyoNendo.Width = 2.257!
           '
           'Title
           '
           Me.Title.CanGrow = False
           Me.Title.Height = 0.252!
           Me.Title.Left = 2.0!
           Me.Title.Name = "Title"
           Me.Title.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
           Me.Title.Text = "販売費及び一般管理費比較表"
           Me.Title.Top = 0.0!
           Me.Title.Width = 3.0625!
           '
           'Line18
           '
           Me.Line18.Height = 0.0!
           Me.Line18.Left = 0.0!
           Me.Line18.LineWeight = 3.0!
           Me.Line18.Name = "Line18"
           Me.Line18.Top = 0.85!
           Me.Line18.Width = 6.995669!
           Me.Line18.X1 = 0.0!
           Me.Line18.X2 = 6.995669!
           Me.Line18.Y1 = 0.85!
           Me.Line18.Y2 = 0.85!
           '
           'KomonsakiNameUe
           '
           Me.KomonsakiNameUe.CanGrow = False
           Me.KomonsakiNameUe.Height = 0.188!
           Me.KomonsakiNameUe.Left = 0.078!
           Me.KomonsakiNameUe.Name = "KomonsakiNameUe"
           Me.KomonsakiNameUe.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
           Me.KomonsakiNameUe.Text = "株式会社　サンプルＸ１２３４５６７８９＠"
           Me.KomonsakiNameUe.Top = 0.469!
           Me.KomonsakiNameUe.Width = 3.109!
           '
           'Line1Title1
           '
           Me.Line1Title1.Height = 0.0!
           Me.Line1Title1.Left = 1.968012!
           Me.Line1Title1.LineWeight = 1.0!
           Me.Line1Title1.Name = "Line1Title1"
           Me.Line1Title1.Top = 0.450125!
           Me.Line1Title1.Width = 3.131988!
           Me.Line1Title1.X1 = 1.968012!
           Me.Line1Title1.X2 = 5.1!
           Me.Line1Title1.Y1 = 0.450125!
           Me.Line1Title1.Y2 = 0.450125!
           '
           'Line2Title1
           '
           Me.Line2Title1.Height = 0.0!
           Me.Line2Title1.Left = 1.968!
           Me.Line2Title1.LineWeight = 1.0!
           Me.Line2Title1.Name = "Line2Title1"
           Me.Line2Title1.Top = 0.480125!
           Me.Line2Title1.Width = 3.131988!
           Me.Line2Title1.X1 = 1.968!
           Me.Line2Title1.X2 = 5.099988!
           Me.Line2Title1.Y1 = 0.480125!
           Me.Line2Title1.Y2 = 0.480125!
           '
           'Title1
           '
           Me.Title1.CanGrow = False
           Me.Title1.Height = 0.252!
           Me.Title1.Left = 2.0!
           Me.Title1.Name = "Title1"
           Me.Title1.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
           Me.Title1.Text = "販売費及び一般管理費比較表"
           Me.Title1.Top = 0.154125!
           Me.Title1.Width = 3.0625!
           '
           'KomonsakiNameShita
           '
           Me.KomonsakiNameShita.CanGrow = False
           Me.KomonsakiNameShita.Height = 0.188!
           Me.KomonsakiNameShita.Left = 0.078!
           Me.KomonsakiNameShita.Name = "KomonsakiNameShita"
           Me.KomonsakiNameShita.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
           Me.KomonsakiNameShita.Text = "株式会社　サンプルＸ１２３４５６７８９＠"
           Me.KomonsakiNameShita.Top = 0.634!
           Me.KomonsakiNameShita.Width = 3.109!
           '
           'ReportFooter
           '
           Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport, Me.Biko, Me.Label4})
           Me.ReportFooter.Height = 0.1875!
           Me.ReportFooter.Name = "ReportFooter"
           '
           'SubReport
           '
           Me.SubReport.CloseBorder = False
           Me.SubReport.Height = 0.1875!
           Me.SubReport.Left = 0.0!
           Me.SubReport.Name = "SubReport"
           Me.SubReport.Report = Nothing
           Me.SubReport.ReportName = "ZaiKsHikakuKessanshoOutputEditSub2"
           Me.SubReport.Top = 0.0!
           Me.SubReport.Width = 6.9375!
           '
           'Biko
           '
           Me.Biko.CanGrow = False
           Me.Biko.Height = 0.188!
           Me.Biko.Left = 0.5154999!
           Me.Biko.Name = "Biko"
           Me.Biko.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
           Me.Biko.Text = "１２３４５６７８９０１２３４５６７８"
           Me.Biko.Top = 0.0005000011!
           Me.Biko.Width = 2.797!
           '
           'Label4
           '
           Me.Label4.Height = 0.1875!
           Me.Label4.HyperLink = Nothing
           Me.Label4.Left = 0.0625!
           Me.Label4.Name = "Label4"
           Me.Label4.Style = "font-size: 10.8pt; ddo-char-set: 1"
           Me.Label4.Text = "（注）"
           Me.Label4.Top = 0.0!
           Me.Label4.Width = 0.5!
           '
           'GroupHeader1
           '
           Me.GroupHeader1.CanGrow = False
           Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title2, Me.Line23_u, Me.Line24, Me.Line25})
           Me.GroupHeader1.Height = 0.21875!
           Me.GroupHeader1.Name = "GroupHeader1"
           '
           'Title2
           '
           Me.Title2.CanGrow = False
           Me.Title2.Height = 0.2007874!
           Me.Title2.Left = 1.564097!
           Me.Title2.Name = "Title2"
           Me.Title2.Style = "font-size: 12pt; text-align: center; vertical-align: bottom; ddo-char-set: 1"
           Me.Title2.Text = "負 　債 　及 　び 　純 　資 　産 　の 　部"
           Me.Title2.Top = 0.01!
           Me.Title2.Width = 3.855807!
           '
           'Line23_u
           '
           Me.Line23_u.Height = 0!
           Me.Line23_u.Left = 0.0!
           Me.Line23_u.LineWeight = 2.0!
           Me.Line23_u.Name = "Line23_u"
           Me.Line23_u.Top = 0.214!
           Me.Line23_u.Width = 6.987008!
           Me.Line23_u.X1 = 0.0!
           Me.Line23_u.X2 = 6.987008!
           Me.Line23_u.Y1 = 0.214!
           Me.Line23_u.Y2 = 0.214!
           '
           'Line24
           '
           Me.Line24.AnchorBottom = True
           Me.Line24.Height = 0.22!
           Me.Line24.Left = 0.009!
           Me.Line24.LineWeight = 3.0!
           Me.Line24.Name = "Line24"
           Me.Line24.Top = 0.0!
           Me.Line24.Width = 0.0!
           Me.Line24.X1 = 0.009!
           Me.Line24.X2 = 0.009!
           Me.Line24.Y1 = 0.0!
           Me.Line24.Y2 = 0.22!
           '
           'Line25
           '
           Me.Line25.AnchorBottom = True
           Me.Line25.Height = 0.22!
           Me.Line25.Left = 6.987009!
           Me.Line25.LineWeight = 3.0!
           Me.Line25.Name = "Line25"
           Me.Line25.Top = 0.0!
           Me.Line25.Width = 0.0!
           Me.Line25.X1 = 6.987009!
           Me.Line25.X2 = 6.987009!
           Me.Line25.Y1 = 0.0!
           Me.Line25.Y2 = 0.22!
           '
           'GroupFooter1
           '
           Me.GroupFooter1.Height = 0.0!
           Me.GroupFooter1.Name = "GroupFooter1"
           '
           'GroupHeader2
           '
           Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label2, Me.Label1, Me.Label5, Me.Label3, Me.ZenkiLabel, Me.Line3, Me.Line4, Me.Label, Me.Line5, Me.Line6, Me.Line11, Me.Line13, Me.Line14_u, Me.Line16, Me.Line26})
           Me.GroupHeader2.Height = 0.2188976!
           Me.GroupHeader2.Name = "GroupHeader2"
           '
           'Label6
           '
           Me.Label6.Height = 0.188!
           Me.Label6.HyperLink = Nothing
           Me.Label6.Left = 4.740551!
           Me.Label6.Name = "Label6"
           Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: bo" &
   "ttom; ddo-char-set: 1"
           Me.Label6.Text = "構成比"
           Me.Label6.Top = 0.01614173!
           Me.Label6.Width = 0.5602363!
           '
           'Label2
           '
           Me.Label2.Height = 0.188!
           Me.Label2.HyperLink = Nothing
           Me.Label2.Left = 5.286614!
           Me.Label2.Name = "Label2"
           Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: bo" &
   "ttom; ddo-char-set: 1"
           Me.Label2.Text = "前期比増減額"
           Me.Label2.Top = 0.01614173!
           Me.Label2.Width = 1.162599!
           '
           'Label1
           '
           Me.Label1.Height = 0.188!
           Me.Label1.HyperLink = Nothing
           Me.Label1.Left = 1.864567!
           Me.Label1.Name = "Label1"
           Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: bo" &
   "ttom; ddo-char-set: 1"
           Me.Label1.Text = "当　　　　期"
           Me.Label1.Top = 0.01614173!
           Me.Label1.Width = 1.167717!
           '
           'Label5
           '
           Me.Label5.Height = 0.188!
           Me.Label5.HyperLink = Nothing
           Me.Label5.Left = 3.028347!
           Me.Label5.Name = "Label5"
           Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: bo" &
   "ttom; ddo-char-set: 1"
           Me.Label5.Text = "構成比"
           Me.Label5.Top = 0.01614173!
           Me.Label5.Width = 0.5602363!
           '
           'Label3
           '
           Me.Label3.Height = 0.188!
           Me.Label3.HyperLink = Nothing
           Me.Label3.Left = 6.461023!
           Me.Label3.Name = "Label3"
           Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: bo" &
   "ttom; ddo-char-set: 1"
           Me.Label3.Text = "前期比"
           Me.Label3.Top = 0.01614173!
           Me.Label3.Width = 0.547!
           '
           'ZenkiLabel
           '
           Me.ZenkiLabel.CanGrow = False
           Me.ZenkiLabel.Height = 0.188!
           Me.ZenkiLabel.Left = 3.572835!
           Me.ZenkiLabel.Name = "ZenkiLabel"
           Me.ZenkiLabel.Style = "font-size: 10.8pt; text-align: center; vertical-align: bottom; ddo-char-set: 1"
           Me.ZenkiLabel.Text = "前　期　同　月"
           Me.ZenkiLabel.Top = 0.01614173!
           Me.ZenkiLabel.Width = 1.167717!
           '
           'Line3
           '
           Me.Line3.AnchorBottom = True
           Me.Line3.Height = 0.22!
           Me.Line3.Left = 0.009!
           Me.Line3.LineWeight = 3.0!
           Me.Line3.Name = "Line3"
           Me.Line3.Top = 0.0!
           Me.Line3.Width = 0.0!
           Me.Line3.X1 = 0.009!
           Me.Line3.X2 = 0.009!
           Me.Line3.Y1 = 0.0!
           Me.Line3.Y2 = 0.22!
           '
           'Line4
           '
           Me.Line4.AnchorBottom = True
           Me.Line4.Height = 0.22!
           Me.Line4.Left = 6.987008!
           Me.Line4.LineWeight = 3.0!
           Me.Line4.Name = "Line4"
           Me.Line4.Top = 0.0!
           Me.Line4.Width = 0.0!
           Me.Line4.X1 = 6.987008!
           Me.Line4.X2 = 6.987008!
           Me.Line4.Y1 = 0.0!
           Me.Line4.Y2 = 0.22!
           '
           'Label
           '
           Me.Label.Height = 0.188!
           Me.Label.HyperLink = Nothing
           Me.Label.Left = 0.046875!
           Me.Label.Name = "Label"
           Me.Label.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: bo" &
   "ttom; ddo-char-set: 1"
           Me.Label.Text = "科　　　   　目"
           Me.Label.Top = 0.016!
           Me.Label.Width = 1.75!
           '
           'Line5
           '
           Me.Line5.AnchorBottom = True
           Me.Line5.Height = 0.22!
           Me.Line5.Left = 1.847375!
           Me.Line5.LineWeight = 2.0!
           Me.Line5.Name = "Line5"
           Me.Line5.Top = 0.0!
           Me.Line5.Width = 0.0!
           Me.Line5.X1 = 1.847375!
           Me.Line5.X2 = 1.847375!
           Me.Line5.Y1 = 0.0!
           Me.Line5.Y2 = 0.22!
           '
           'Line6
           '
           Me.Line6.AnchorBottom = True
           Me.Line6.Height = 0.22!
           Me.Line6.Left = 3.564961!
           Me.Line6.LineWeight = 2.0!
           Me.Line6.Name = "Line6"
           Me.Line6.Top = 0.0001417324!
           Me.Line6.Width = 0.0!
           Me.Line6.X1 = 3.564961!
           Me.Line6.X2 = 3.564961!
           Me.Line6.Y1 = 0.0001417324!
           Me.Line6.Y2 = 0.2201417!
           '
           'Line11
           '
           Me.Line11.AnchorBottom = True
           Me.Line11.Height = 0.22!
           Me.Line11.Left = 4.758661!
           Me.Line11.LineWeight = 1.0!
           Me.Line11.Name = "Line11"
           Me.Line11.Top = 0.0!
           Me.Line11.Width = 0.0!
           Me.Line11.X1 = 4.758661!
           Me.Line11.X2 = 4.758661!
           Me.Line11.Y1 = 0.0!
           Me.Line11.Y2 = 0.22!
           '
           'Line13
           '
           Me.Line13.AnchorBottom = True
           Me.Line13.Height = 0.22!
           Me.Line13.Left = 6.471653!
           Me.Line13.LineWeight = 2.0!
           Me.Line13.Name = "Line13"
           Me.Line13.Top = 0.0!
           Me.Line13.Width = 0.0!
           Me.Line13.X1 = 6.471653!
           Me.Line13.X2 = 6.471653!
           Me.Line13.Y1 = 0.0!
           Me.Line13.Y2 = 0.22!
           '
           'Line14_u
           '
           Me.Line14_u.Height = 0!
           Me.Line14_u.Left = 0.0!
           Me.Line14_u.LineWeight = 2.0!
           Me.Line14_u.Name = "Line14_u"
           Me.Line14_u.Top = 0.214!
           Me.Line14_u.Width = 6.987008!
           Me.Line14_u.X1 = 0.0!
           Me.Line14_u.X2 = 6.987008!
           Me.Line14_u.Y1 = 0.214!
           Me.Line14_u.Y2 = 0.214!
           '
           'Line16
           '
           Me.Line16.AnchorBottom = True
           Me.Line16.Height = 0.22!
           Me.Line16.Left = 3.040158!
           Me.Line16.LineWeight = 1.0!
           Me.Line16.Name = "Line16"
           Me.Line16.Top = 0.0!
           Me.Line16.Width = 0.0!
           Me.Line16.X1 = 3.040158!
           Me.Line16.X2 = 3.040158!
           Me.Line16.Y1 = 0.0!
           Me.Line16.Y2 = 0.22!
           '
           'Line26
           '
           Me.Line26.AnchorBottom = True
           Me.Line26.Height = 0.22!
           Me.Line26.Left = 5.282677!
           Me.Line26.LineWeight = 2.0!
           Me.Line26.Name = "Line26"
           Me.Line26.Top = 0.0!
           Me.Line26.Width = 0.0!
           Me.Line26.X1 = 5.282677!
           Me.Line26.X2 = 5.282677!
           Me.Line26.Y1 = 0.0!
           Me.Line26.Y2 = 0.22!
           '
           'GroupFooter2
           '
           Me.GroupFooter2.Height = 0.0!
           Me.GroupFooter2.Name = "GroupFooter2"
           '
           'GroupHeader3
           '
           Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line7, Me.Line15, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.TokiZandakaTanni, Me.ZenkiZandakaTanni, Me.ZenkihiTanni, Me.LblPercent, Me.Line17, Me.Line23, Me.Label7, Me.Label8})
           Me.GroupHeader3.Height = 0.2188976!
           Me.GroupHeader3.Name = "GroupHeader3"
           '
           'Line7
           '
           Me.Line7.AnchorBottom = True
           Me.Line7.Height = 0.22!
           Me.Line7.Left = 0.009!
           Me.Line7.LineWeight = 3.0!
           Me.Line7.Name = "Line7"
           Me.Line7.Top = 0.0!
           Me.Line7.Width = 0.0!
           Me.Line7.X1 = 0.009!
           Me.Line7.X2 = 0.009!
           Me.Line7.Y1 = 0.0!
           Me.Line7.Y2 = 0.22!
           '
           'Line15
           '
           Me.Line15.AnchorBottom = True
           Me.Line15.Height = 0.22!
           Me.Line15.Left = 1.847375!
           Me.Line15.LineWeight = 2.0!
           Me.Line15.Name = "Line15"
           Me.Line15.Top = 0.0!
           Me.Line15.Width = 0.0!
           Me.Line15.X1 = 1.847375!
           Me.Line15.X2 = 1.847375!
           Me.Line15.Y1 = 0.0!
           Me.Line15.Y2 = 0.22!
           '
           'Line19
           '
           Me.Line19.AnchorBottom = True
           Me.Line19.Height = 0.22!
           Me.Line19.Left = 3.040158!
           Me.Line19.LineWeight = 1.0!
           Me.Line19.Name = "Line19"
           Me.Line19.Top = 0.0001417324!
           Me.Line19.Width = 0.0!
           Me.Line19.X1 = 3.040158!
           Me.Line19.X2 = 3.040158!
           Me.Line19.Y1 = 0.0001417324!
           Me.Line19.Y2 = 0.2201417!
           '
           'Line20
           '
           Me.Line20.AnchorBottom = True
           Me.Line20.Height = 0.22!
           Me.Line20.Left = 4.758661!
           Me.Line20.LineWeight = 1.0!
           Me.Line20.Name = "Line20"
           Me.Line20.Top = 0.0001417324!
           Me.Line20.Width = 0.0!
           Me.Line20.X1 = 4.758661!
           Me.Line20.X2 = 4.758661!
           Me.Line20.Y1 = 0.0001417324!
           Me.Line20.Y2 = 0.2201417!
           '
           'Line21
           '
           Me.Line21.AnchorBottom = True
           Me.Line21.Height = 0.22!
           Me.Line21.Left = 6.471653!
           Me.Line21.LineWeight = 2.0!
           Me.Line21.Name = "Line21"
           Me.Line21.Top = 0.0!
           Me.Line21.Width = 0.0!
           Me.Line21.X1 = 6.471653!
           Me.Line21.X2 = 6.471653!
           Me.Line21.Y1 = 0.0!
           Me.Line21.Y2 = 0.22!
           '
           'Line22
           '
           Me.Line22.AnchorBottom = True
           Me.Line22.Height = 0.22!
           Me.Line22.Left = 6.987008!
           Me.Line22.LineWeight = 3.0!
           Me.Line22.Name = "Line22"
           Me.Line22.Top = 0.0!
           Me.Line22.Width = 0.0!
           Me.Line22.X1 = 6.987008!
           Me.Line22.X2 = 6.987008!
           Me.Line22.Y1 = 0.0!
           Me.Line22.Y2 = 0.22!
           '
           'TokiZandakaTanni
           '
           Me.TokiZandakaTanni.CanGrow = False
           Me.TokiZandakaTanni.Height = 0.188!
           Me.TokiZandakaTanni.Left = 2.622441!
           Me.TokiZandakaTanni.Name = "TokiZandakaTanni"
           Me.TokiZandakaTanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.TokiZandakaTanni.Text = "千円"
           Me.TokiZandakaTanni.Top = 0.01614173!
           Me.TokiZandakaTanni.Width = 0.375!
           '
           'ZenkiZandakaTanni
           '
           Me.ZenkiZandakaTanni.CanGrow = False
           Me.ZenkiZandakaTanni.Height = 0.188!
           Me.ZenkiZandakaTanni.Left = 4.332283!
           Me.ZenkiZandakaTanni.Name = "ZenkiZandakaTanni"
           Me.ZenkiZandakaTanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.ZenkiZandakaTanni.Text = "千円"
           Me.ZenkiZandakaTanni.Top = 0.01614173!
           Me.ZenkiZandakaTanni.Width = 0.375!
           '
           'ZenkihiTanni
           '
           Me.ZenkihiTanni.CanGrow = False
           Me.ZenkihiTanni.Height = 0.188!
           Me.ZenkihiTanni.Left = 6.038189!
           Me.ZenkihiTanni.Name = "ZenkihiTanni"
           Me.ZenkihiTanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
           Me.ZenkihiTanni.Text = "千円"
           Me.ZenkihiTanni.Top = 0.01614173!
           Me.ZenkihiTanni.Width = 0.375!
           '
           'LblPercent
           '
           Me.LblPercent.Height = 0.188!
           Me.LblPercent.HyperLink = Nothing
           Me.LblPercent.Left = 6.511811!
           Me.LblPercent.Name = "LblPercent"
           Me.LblPercent.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: mid" &
   "dle; ddo-char-set: 1"
           Me.LblPercent.Text = "％"
           Me.LblPercent.Top = 0.016!
           Me.LblPercent.Width = 0.437!
           '
           'Line17
           '
           Me.Line17.AnchorBottom = True
           Me.Line17.Height = 0.22!
           Me.Line17.Left = 3.564961!
           Me.Line17.LineWeight = 2.0!
           Me.Line17.Name = "Line17"
           Me.Line17.Top = -2.910383E-11!
           Me.Line17.Width = 0.0!
           Me.Line17.X1 = 3.564961!
           Me.Line17.X2 = 3.564961!
           Me.Line17.Y1 = -2.910383E-11!
           Me.Line17.Y2 = 0.22!
           '
           'Line23
           '
           Me.Line23.AnchorBottom = True
           Me.Line23.Height = 0.22!
           Me.Line23.Left = 5.282677!
           Me.Line23.LineWeight = 2.0!
           Me.Line23.Name = "Line23"
           Me.Line23.Top = -2.910383E-11!
           Me.Line23.Width = 0.0!
           Me.Line23.X1 = 5.282677!
           Me.Line23.X2 = 5.282677!
           Me.Line23.Y1 = -2.910383E-11!
           Me.Line23.Y2 = 0.22!
           '
           'Label7
           '
           Me.Label7.Height = 0.188!
           Me.Label7.HyperLink = Nothing
           Me.Label7.Left = 3.109843!
           Me.Label7.Name = "Label7"
           Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: midd" &
   "le; ddo-char-set: 1"
           Me.Label7.Text = "％"
           Me.Label7.Top = 0.01614173!
           Me.Label7.Width = 0.437!
           '
           'Label8
           '
           Me.Label8.Height = 0.188!
           Me.Label8.HyperLink = Nothing
           Me.Label8.Left = 4.81811!
           Me.Label8.Name = "Label8"
           Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: midd" &
   "le; ddo-char-set: 1"
           Me.Label8.Text = "％"
           Me.Label8.Top = 0.01614173!
           Me.Label8.Width = 0.437!
           '
           'GroupFooter3
           '
           Me.GroupFooter3.Height = 0.0!
           Me.GroupFooter3.Name = "GroupFooter3"
           '
           'ZaiKsHikakuKessanshoKoseihiOutputEditSub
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
           Me.Sections.Add(Me.GroupHeader1)
           Me.Sections.Add(Me.GroupHeader2)
           Me.Sections.Add(Me.GroupHeader3)
           Me.Sections.Add(Me.Detail)
           Me.Sections.Add(Me.GroupFooter3)
           Me.Sections.Add(Me.GroupFooter2)
           Me.Sections.Add(Me.GroupFooter1)
           Me.Sections.Add(Me.ReportFooter)
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
           "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font" &
           "-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
           "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
           CType(Me.Zenkihi, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ZenkiKoseihi, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ZenkihiZogengaku, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName3KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ZenkiZandaka, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.TokiZandaka, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName1KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName1KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName2KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName2KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KamokuName4KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.TokiKoseihi, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblVersion_1_0_1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KomonsakiNameUe, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Title1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KomonsakiNameShita, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Biko, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Title2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ZenkiLabel, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.TokiZandakaTanni, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ZenkiZandakaTanni, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ZenkihiTanni, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.LblPercent, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

       End Sub
#Region "コントロール宣言"
       ''' <summary>
       ''' These sections are WithEvents because the Format handlers below attach to them through
       ''' Handles.
       ''' </summary>
       Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
       Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
       Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
       Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
       Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
       Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
       Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
       Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
       Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
       Private WithEvents ZenkiKoseihi As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private WithEvents TokiKoseihi As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
       ''' <summary>
       ''' KomonsakiName, KomonsakiNameUe and KomonsakiNameShita are three company name slots at
       ''' heights 0.545, 0.469 and 0.634 in the report header. ReportHeader_Format fills at most
       ''' one of them, depending on the output kind.
       ''' </summary>
       Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private lblVersion_1_0_1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Line1Title As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line2Title As GrapeCity.ActiveReports.SectionReportModel.Line
       Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private KomonsakiNameUe As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Line1Title1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line2Title1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Title1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KomonsakiNameShita As GrapeCity.ActiveReports.SectionReportModel.TextBox
       ''' <summary>
       ''' Title2 is the section caption in GroupHeader1. Only the asset half and the liabilities
       ''' and net assets half give it text.
       ''' </summary>
       Private Title2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Line23_u As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
       ''' <summary>
       ''' ZenkiLabel heads the prior amount column. GroupHeader2_Format overwrites its designer
       ''' text when ZenkiOutputKingaku is 0 or 1.
       ''' </summary>
       Private ZenkiLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Line14_u As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
       ''' <summary>
       ''' TokiZandakaTanni, ZenkiZandakaTanni and ZenkihiTanni are the unit captions over the three
       ''' amount columns. GroupHeader3_Format sets them from m_CustomInfo.Tanni.
       ''' </summary>
       Private TokiZandakaTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ZenkiZandakaTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ZenkihiTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private LblPercent As GrapeCity.ActiveReports.SectionReportModel.Label
       ''' <summary>
       ''' KamokuName1 to KamokuName4 are alternative name slots in Detail with different left edges
       ''' and widths. Detail_Format1 puts the row's name into exactly one of them and clears the
       ''' others.
       ''' </summary>
       Private KamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
       Private KamokuName1KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private TokiZandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName1KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
       ''' <summary>
       ''' Line2_u is the full-width underline at 0.214 in the detail band. Detail_Format1 shows or
       ''' hides it and sets its weight for each row from KasenKbnL.
       ''' </summary>
       Private Line2_u As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Zenkihi As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ZenkihiZogengaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ZenkiZandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName2KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName2KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName3KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KamokuName4KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
       ''' <summary>
       ''' SubReport starts with Report set to Nothing. For the two balance sheet halves,
       ''' ReportStart assigns a footnote report built over m_GetDataRow.
       ''' </summary>
       Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
       ''' <summary>
       ''' Biko holds the income statement note text in the report footer. ReportFooter_Format fills
       ''' it for the income statement and clears it for every other kind.
       ''' </summary>
       Private Biko As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

#Region "コンストラクタ"
       ''' <summary>
       ''' コンストラクタ
       ''' </summary>
       ''' <remarks></remarks>
       Public Sub New()
           ' Base construction runs first. InitializeComponent then creates every section and
           ' control, so the Format handlers can rely on these fields being set.
           MyBase.New()
           InitializeComponent()
           ' This is assigned after the base constructor and InitializeComponent, so it overrides
           ' any value they set.
           BoldOutputPermit = False
       End Sub
#End Region

#Region "定数/変数定義"
       '''<summary>決算書レコード</summary>
       Private m_CustomInfo As ZaiKsKessanshoResultData

       '''<summary>科目名の括弧（F）</summary>
       Private m_NameKakkoKbn As String
       '''<summary>科目名の下線（L）</summary>
       Private m_KasenKbnL As String
       '''<summary>科目名の下線（一般）</summary>
       Private m_KasenKbn As String
       '''<summary>科目名</summary>
       Private m_NameL As String

       '''<summary>取得レコード配列</summary>
       Private m_GetDataRow() As DataRow
       '''<summary>データソース</summary>
       Private m_DataSource As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable

       '''<summary>科目名出力位置</summary>
       Private m_NameOutPutPos As Integer

       '''<summary>行幅</summary>
       Private m_gyoKanLv As Single

       '''<summary>表題（貸借対照表）</summary>
       Private Const Taishaku As String = "比較貸借対照表"
       '''<summary>表題（損益計算書）</summary>
       Private Const Soneki As String = "比較損益計算書"
       '''<summary>表題（販売費及び一般管理費）</summary>
       Private Const HanKanhi As String = "販売費及び一般管理費比較表"
       '''<summary>表題（棚卸資産の内訳）</summary>
       Private Const TanaOroshi As String = "棚卸資産の内訳比較表"
       '''<summary>表題（製造原価）</summary>
       Private Const SeizoGenka As String = "比較"
       '''<summary>資産の部（見出し）</summary>
       Private Const Shisan As String = "資 　　　　産 　　　　の　　　　 部"
       '''<summary>負債及び純資産の部（見出し）</summary>
       Private Const FusaiJunShisan As String = "負 　債 　及 　び 　純 　資 　産 　の 　部"
       '''<summary>前期（見出し）</summary>
       Private Const Zenki As String = "前　　　　期"
       '''<summary>前期同月（見出し）</summary>
       Private Const ZenkiDougetsu As String = "前 期 同 月"

       '''<summary>前期出力金額（前期）</summary>
       Private Const OutputZenki As Integer = 0
       '''<summary>前期出力金額（前期同月）</summary>
       Private Const OutputZenkiDougetsu As Integer = 1

       '''<summary>出力処理区分（資産の部）</summary>
       Private Const OutputKbnShisan As Integer = 13
       '''<summary>出力処理区分（負債及び純資産の部）</summary>
       Private Const OutputKbnFusaiJunShisan As Integer = 14
       '''<summary>出力処理区分（損益計算書）</summary>
       Private Const OutputKbnSoneki As Integer = 23
       '''<summary>出力処理区分（販売費及び一般管理費）</summary>
       Private Const OutputKbnHankanhi As Integer = 33
       '''<summary>出力処理区分（棚卸資産の内訳）</summary>
       Private Const OutputKbnTanaOroshi As Integer = 43
       '''<summary>出力処理区分（製造原価）</summary>
       Private Const OutputKbnSeizoGenka As Integer = 53

       '''<summary>均等割付の項目数</summary>
       Private Const KintouWaritukeCount As Integer = 1
       '''<summary>均等割付の長さ</summary>
       Private Const KintouWaritukeLength As Integer = 26
       '''<summary>均等割付のフォントサイズ</summary>
       Private Const KintouWaritukeFontSize As Single = 5.0!

       '''<summary>サブレポート明細の高さ</summary>
       Private Const subReport3DetailHeight As Single = 0.2

       '''<summary>資産、負債及び純資産の部（見出し）行幅切り替わる部分</summary>
       Private Const ReportHeaderHeight1 As Single = 0.66
       '''<summary>資産、負債及び純資産の部（見出し）行幅切り替わる部分の線位置</summary>
       Private Const ReportHeaderUnderLinePosition1 As Single = 0.651
       '''<summary>資産、負債及び純資産の部（見出し）行幅</summary>
       Private Const ReportHeaderHeight2 As Single = 0.85
       '''<summary>資産、負債及び純資産の部（見出し）行幅線位置</summary>
       Private Const ReportHeaderUnderLinePosition2 As Single = 0.841


       '''<summary>行幅１</summary>
       Private Const GyoKanLv1 As Single = 0.4
       '''<summary>行幅２</summary>
       Private Const GyoKanLv2 As Single = 0.28
       '''<summary>行幅３</summary>
       Private Const GyoKanLv3 As Single = 0.22
       '''<summary>行幅４</summary>
       Private Const GyoKanLv4 As Single = 0.208
#End Region

#Region "ケタ詰め時の定義"

       '''<summary>科目名ケタ詰め１６バイト</summary>
       Private Const KamokumeiByte16 As Integer = 16
       '''<summary>科目名ケタ詰め１７バイト</summary>
       Private Const KamokumeiByte17 As Integer = 17
       '''<summary>科目名ケタ詰め２０バイト</summary>
       Private Const KamokumeiByte20 As Integer = 20
       '''<summary>科目名ケタ詰め２１バイト</summary>
       Private Const KamokumeiByte21 As Integer = 21

#End Region

#Region "勘定科目括弧"

       '''<summary>勘定科目名括弧０</summary>
       Private Const MeishoKakkoKbnZero As String = "0"
       '''<summary>勘定科目名括弧１</summary>
       Private Const MeishoKakkoKbnIti As String = "1"
       '''<summary>勘定科目名括弧２</summary>
       Private Const MeishoKakkoKbnNi As String = "2"
       '''<summary>勘定科目名括弧３</summary>
       Private Const MeishoKakkoKbnSan As String = "3"
       '''<summary>勘定科目名括弧の前括弧【１</summary>
       Private Const MeishoKakkoFront1 As String = "【"
       '''<summary>勘定科目名括弧の前括弧【２</summary>
       Private Const MeishoKakkoFront2 As String = "〔"
       '''<summary>勘定科目名括弧の前括弧【３</summary>
       Private Const MeishoKakkoFront3 As String = "（"
       '''<summary>勘定科目名括弧の後括弧】１</summary>
       Private Const MeishoKakkoBack1 As String = "】"
       '''<summary>勘定科目名括弧の後括弧】２</summary>
       Private Const MeishoKakkoBack2 As String = "〕"
       '''<summary>勘定科目名括弧の後括弧】３</summary>
       Private Const MeishoKakkoBack3 As String = "）"

#End Region

#Region "その他定数"

       '''<summary>科目名出力位置level0</summary>
       Private Const NameOutPutPosLv0 As Integer = 0


#End Region

#Region "帳票初期設定"
       ''' <summary>
       ''' 帳票を初期化する時に実行
       ''' </summary>
       ''' <param name="sender">イベント発生元</param>
       ''' <param name="e">イベント引数</param>
       ''' <remarks></remarks>
       Private Sub ZaiKsHikakuKessanshoKoseihiOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

           ' The steps run in a fixed order, once per run and before any record is fetched: set
           ' the header size, choose the data table and compute the pitch, apply the pitch to the
           ' header bands, then set up the justification.
           Try

               '引き渡した決算書情報の取得
               m_CustomInfo = OutputInfo.Customize

               ' Only one of these two is built per run. The asset half uses Sub2 as its footnote
               ' layout, and the liabilities and net assets half uses Sub3.
               Dim report As ZaiKsHikakuKessanshoOutputEditSub2              '比較貸借対照表帳票(SubReport用)
               Dim reportSub3 As ZaiKsHikakuKessanshoOutputEditSub3              '比較貸借対照表帳票(SubReport用)
               ' i walks the footnote table. j counts the rows kept so far and is also the next
               ' free index in m_GetDataRow.
               Dim i As Integer
               Dim j As Integer

               ' Header height and the position of Line18 are set here, before GetGyoKan runs
               ' below, because GetGyoKan reads ReportHeader.Height. The heavy rule stays 0.009
               ' above the header bottom: 0.651 in 0.66, 0.841 in 0.85.
               Select Case m_CustomInfo.OutputShorikbn
                   ' Both balance sheet halves use the shorter 0.66 header, because GroupHeader1
                   ' adds a caption band under it.
                   Case OutputKbnShisan, OutputKbnFusaiJunShisan
                       '固定の大きさに設定
                       Me.ReportHeader.CanGrow = False
                       Me.ReportHeader.Height = ReportHeaderHeight1
                       Me.Line18.Y1 = ReportHeaderUnderLinePosition1
                       Me.Line18.Y2 = ReportHeaderUnderLinePosition1
                   ' These three kinds keep the designer height of 0.85. Line18 is still moved
                   ' from its designer position of 0.85 up to 0.841.
                   Case OutputKbnSeizoGenka, OutputKbnHankanhi, OutputKbnSoneki
                       '固定の大きさに設定
                       Me.ReportHeader.CanGrow = False
                       Me.ReportHeader.Height = ReportHeaderHeight2
                       Me.Line18.Y1 = ReportHeaderUnderLinePosition2
                       Me.Line18.Y2 = ReportHeaderUnderLinePosition2
                   ' When the inventory table follows selling costs on the next page, it uses the
                   ' short header with the title at the top. Otherwise it uses the tall header,
                   ' where ReportHeader_Format places title, company name and date lower. CanGrow
                   ' keeps the designer value False.
                   Case OutputKbnTanaOroshi
                       '棚卸資産の内訳の場合は２ページ目から販売費による
                       If m_CustomInfo.HanbaihiNextPageKbn = True Then
                           Me.ReportHeader.Height = ReportHeaderHeight1
                           Me.Line18.Y1 = ReportHeaderUnderLinePosition1
                           Me.Line18.Y2 = ReportHeaderUnderLinePosition1
                       Else
                           Me.ReportHeader.Height = ReportHeaderHeight2
                           Me.Line18.Y1 = ReportHeaderUnderLinePosition2
                           Me.Line18.Y2 = ReportHeaderUnderLinePosition2
                       End If
               End Select


               ' Each branch must set m_DataSource, and for the balance sheet halves
               ' m_GetDataRow, before calling GetGyoKan, which counts both. For an output code
               ' matched by no branch, m_DataSource stays Nothing and m_gyoKanLv stays 0.
               Select Case True
                   ' Select Case True checks each case in order and runs only the first one whose
                   ' condition is True.
                   Case m_CustomInfo.OutputShorikbn = OutputKbnShisan    '資産の部
                       '注記表を別印刷しない場合
                       If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then
                           '表示する
                           Me.ReportFooter.Visible = True
                           j = 0
                           ' This is a zero-length array, so Length is 0 when nothing qualifies,
                           ' and ReDim Preserve grows it one element at a time.
                           ReDim m_GetDataRow(-1)
                           ' When the footnote table is empty, the loop runs 0 To -1, does not
                           ' execute, and leaves m_GetDataRow with length 0.
                           For i = 0 To m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Count - 1
                               ' An asset footnote is kept when either the current or the prior
                               ' amount is nonzero: (0, 0) is skipped, (0, 500) is kept.
                               If (m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(i).KyakuchuKanjoToukiKingaku = 0) = False _
                               Or (m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(i).KyakuchuKanjoZenkiKingaku = 0) = False Then


                                   'データがある場合
                                   ReDim Preserve m_GetDataRow(j)
                                   ' The typed footnote row is stored as a DataRow, so the
                                   ' subreport reads the same row objects and not copies of the
                                   ' table.
                                   m_GetDataRow(j) = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(i)
                                   j = j + 1
                               End If
                           Next

                           ' ｻﾌﾞﾚﾎﾟｰﾄ設定
                           report = New ZaiKsHikakuKessanshoOutputEditSub2
                           ' The subreport gets the same UserContext and the same m_CustomInfo
                           ' object, so it reads the same result data as this page.
                           report.UserContext = UserContext
                           report.OutputInfo.Customize = m_CustomInfo
                           ' The filtered array is the subreport's data source, not the whole
                           ' footnote table, so it prints only the rows kept above.
                           report.DataSource = m_GetDataRow
                           ' Clearing Script makes the subreport run with no script code.
                           report.Script = ""

                           'サブレポートにセット
                           Me.SubReport.Report = report

                       ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = True Then
                           ' When notes print on a separate sheet, m_GetDataRow is not rebuilt.
                           ' GetGyoKan checks the same flag before it reads the array.
                           Me.ReportFooter.Visible = False
                       End If

                       ' GroupHeader1 shows for both balance sheet halves, and GetGyoKan counts
                       ' three header bands for them.
                       Me.GroupHeader1.Visible = True

                       '配列に資産の明細を代入
                       m_DataSource = m_CustomInfo.ShisanDs.C_ZaiKessanshoZandaka

                       '行幅設定
                       m_gyoKanLv = GetGyoKan()


                   ' This branch filters the same footnote table as the asset branch, but with a
                   ' text-based rule, and it builds a Sub3 subreport instead of Sub2.
                   Case m_CustomInfo.OutputShorikbn = OutputKbnFusaiJunShisan    '負債及び純資産の部
                       '注記表を別印刷しない場合
                       If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then
                           '表示する
                           Me.ReportFooter.Visible = True

                           ReDim m_GetDataRow(-1)
                           j = 0
                           ' Rows.Count gives the same row count that the asset branch reads
                           ' through the typed table's Count.
                           For i = 0 To m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Rows.Count - 1
                               ' Liabilities and net assets footnotes use a different rule: a row
                               ' is kept only when its note text is not empty.
                               If m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(i).KyakuchuChui.Equals(String.Empty) = False Then
                                   'データがある場合
                                   ReDim Preserve m_GetDataRow(j)
                                   m_GetDataRow(j) = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(i)
                                   j = j + 1
                               End If
                           Next

                           ' With no qualifying note, the footer is hidden even though notes
                           ' print on the same sheet. GetGyoKan then counts zero footnote rows.
                           If m_GetDataRow.Length = 0 Then
                               ' Even with the footer hidden, the subreport below is still built
                               ' and attached, over an empty array.
                               Me.ReportFooter.Visible = False
                           End If

                           ' ｻﾌﾞﾚﾎﾟｰﾄ設定
                           reportSub3 = New ZaiKsHikakuKessanshoOutputEditSub3
                           reportSub3.UserContext = UserContext
                           reportSub3.OutputInfo.Customize = m_CustomInfo
                           reportSub3.DataSource = m_GetDataRow
                           ' As in the asset branch, the subreport's Script is cleared before it
                           ' is attached.
                           reportSub3.Script = ""

                           'サブレポートにセット
                           Me.SubReport.Report = reportSub3

                       ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = True Then
                           Me.ReportFooter.Visible = False
                       End If


                       ' The caption band shows here too. GroupHeader1_Format gives it the
                       ' liabilities and net assets text.
                       Me.GroupHeader1.Visible = True

                       '資産負債及び純資産の部表示対象範囲
                       '配列に純資産の部を代入
                       m_DataSource = m_CustomInfo.FusaiJunshisanDs.C_ZaiKessanshoZandaka

                       '行幅設定
                       m_gyoKanLv = GetGyoKan()

                   Case m_CustomInfo.OutputShorikbn = OutputKbnSoneki   '損益計算書
                       ' For the income statement, the footer shows only when notes are not
                       ' printed separately and the PL note text is not empty. Equals is called
                       ' on String.Empty, so a Nothing note compares as not equal without
                       ' throwing.
                       If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False AndAlso _
                           String.Empty.Equals(m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui) = False Then
                           '表示する

                           Me.ReportFooter.Visible = True
                       Else
                           Me.ReportFooter.Visible = False
                       End If


                       ' The income statement footer uses only Biko and Label4; the subreport is
                       ' not shown.
                       Me.SubReport.Visible = False
                       ' With GroupHeader1 hidden, GetGyoKan estimates only two header bands for
                       ' the income statement.
                       Me.GroupHeader1.Visible = False

                       '配列に損益計算書を代入
                       m_DataSource = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka

                       '行幅設定
                       m_gyoKanLv = GetGyoKan()

                   ' A comma list in a Select Case True case matches when any one of the listed
                   ' expressions is True.
                   Case m_CustomInfo.OutputShorikbn = OutputKbnHankanhi, _
                        m_CustomInfo.OutputShorikbn = OutputKbnTanaOroshi, _
                        m_CustomInfo.OutputShorikbn = OutputKbnSeizoGenka
                       'フッターを非表示にする
                       Me.ReportFooter.Visible = False
                       ' These three kinds print neither a footer nor the caption band, so
                       ' GetGyoKan estimates their footer height as 0.
                       Me.GroupHeader1.Visible = False

                       ' Each of these kinds reads its own table, and the pitch is computed from
                       ' that table's row count.
                       If m_CustomInfo.OutputShorikbn = OutputKbnSeizoGenka Then
                           ' Each assignment comes before its own GetGyoKan call, because
                           ' GetGyoKan counts the rows of m_DataSource.
                           m_DataSource = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka
                           '行幅設定
                           m_gyoKanLv = GetGyoKan()


                       ElseIf m_CustomInfo.OutputShorikbn = OutputKbnTanaOroshi Then
                           m_DataSource = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka
                           '行幅設定
                           m_gyoKanLv = GetGyoKan()

                       ElseIf m_CustomInfo.OutputShorikbn = OutputKbnHankanhi Then
                           m_DataSource = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka
                           '行幅設定
                           m_gyoKanLv = GetGyoKan()
                       End If

               End Select

               '行幅設定
               SetSectionHeightAndArrangement(Me.GroupHeader1, m_gyoKanLv)
               ' Header bands take the same pitch as detail rows. Their vertical lines are marked
               ' AnchorBottom, so they stretch with the band.
               SetSectionHeightAndArrangement(Me.GroupHeader2, m_gyoKanLv)
               ' GroupHeader1 gets the pitch as well, even for kinds that hide it, so its height
               ' is the one GetGyoKan already multiplied by the band count.
               SetSectionHeightAndArrangement(Me.GroupHeader3, m_gyoKanLv)

               '空文字のケタ詰め
               JustifyFieldCount = 1   '１つ
               ' These literals equal KintouWaritukeCount and KintouWaritukeLength; keep them in
               ' step.
               JustifyLength = 26
               ' These are set here in ReportStart, before any Format event in which JustifyFull
               ' is applied to fields of these sections.
               JustifyFieldInit(Me.ReportHeader)
               ' ReportHeader and Detail hold the fields later passed to JustifyFull: Title and
               ' Title1 in the header, and KamokuName1 to KamokuName4 in the detail.
               JustifyFieldInit(Me.GroupHeader1)
               JustifyFieldInit(Me.Detail)

           Catch ex As Exception
               ' Throw with no argument rethrows the caught exception and keeps its original stack
               ' trace. The other handlers below do the same.
               Throw
           End Try

       End Sub

       ''' <summary>
       ''' データソースにリンク
       ''' </summary>
       ''' <param name="sender">イベント発生元</param>
       ''' <param name="e">イベント引数</param>
       ''' <remarks></remarks>
       Private Sub ZaiKsHikakuKessanshoKoseihiOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

           ' The column name is spelled "ZenkihiZogenkaku", unlike the control. It must match the
           ' data table column, not the control name.
           Try
               '当期残高
               Me.TokiZandaka.DataField = "TokiZandaka"
               '当期構成比
               Me.TokiKoseihi.DataField = "TokiKoseihi"

               '前期残高
               Me.ZenkiZandaka.DataField = "ZenkiZandaka"
               '前期構成比
               Me.ZenkiKoseihi.DataField = "ZenkiKoseihi"

               '前年比増減
               Me.ZenkihiZogengaku.DataField = "ZenkihiZogenkaku"
               '前年比増減率
               Me.Zenkihi.DataField = "Zenkihi"

           Catch ex As Exception
               Throw
           End Try

       End Sub
#End Region

#Region "グループヘッダ１　資産、負債及び純資産の部"
       ''' <summary>
       ''' レポートヘッダ印刷前
       ''' </summary>
       ''' <param name="sender">イベント発生元</param>
       ''' <param name="e">イベント引数</param>
       ''' <remarks></remarks>
       Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
           ' The header is rebuilt from m_CustomInfo each time it is formatted. The title, rules,
           ' company name and dates are all cleared first and then refilled for the current output
           ' kind.
           Try
               ' Everything is reset after the base call, so only the slots chosen below carry
               ' text and rules.
               Call MyBase.ReportHeaderFormat(sender, e)

               '値を初期化する
               Me.Title.Value = ""
               Me.Title1.Value = ""

               ' All four title rules are hidden first. Each case below then shows only the pair
               ' under the slot it fills.
               Me.Line1Title.Visible = False
               Me.Line2Title.Visible = False

               Me.Line1Title1.Visible = False
               Me.Line2Title1.Visible = False

               ' An output code matched by no case leaves both titles empty and all rules hidden.
               Select Case m_CustomInfo.OutputShorikbn
                   Case OutputKbnShisan, OutputKbnFusaiJunShisan         '資産の部、負債及び純資産の部の場合

                       ' Both balance sheet halves share one title. The caption in GroupHeader1
                       ' tells them apart.
                       Me.Title.Value = Taishaku
                       Me.Line1Title.Visible = True
                       Me.Line2Title.Visible = True

                   Case OutputKbnSoneki                       '損益計算書を表示する

                       ' The income statement uses the upper slot, matching the 0.85 header set
                       ' for it in ReportStart.
                       Me.Title.Value = Soneki
                       Me.Line1Title.Visible = True
                       Me.Line2Title.Visible = True

                   Case OutputKbnHankanhi                     '販売費および一般管理費を表示する

                       ' Selling and general administrative costs also use the upper title slot
                       ' with its double rule.
                       Me.Title.Value = HanKanhi
                       Me.Line1Title.Visible = True
                       Me.Line2Title.Visible = True

                   ' Title is the upper title slot and Title1 the lower one, each with its own
                   ' double rule. Exactly one is filled and underlined.
                   Case OutputKbnTanaOroshi                       '棚卸資産を表示する

                       ' This test uses the same flag ReportStart used to choose the header
                       ' height, so the title slot always matches the band size.
                       If m_CustomInfo.HanbaihiNextPageKbn = True Then      '販売費の次ページに表示する設定の場合

                           Me.Title.Value = TanaOroshi
                           Me.Title1.Value = ""
                           Me.Line1Title.Visible = True
                           Me.Line2Title.Visible = True

                       Else
                           Me.Title.Value = ""
                           Me.Title1.Value = TanaOroshi
                           Me.Line1Title1.Visible = True
                           Me.Line2Title1.Visible = True

                       End If

                   ' Like the other non-inventory kinds, manufacturing cost uses the upper slot
                   ' and its double rule.
                   Case OutputKbnSeizoGenka                           '製造原価を表示する

                       ' The manufacturing cost title is "比較" followed by the title configured in
                       ' the output style.
                       Me.Title.Value = SeizoGenka & m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai
                       Me.Line1Title.Visible = True
                       Me.Line2Title.Visible = True

               End Select

               ' Both slots are justified even when one is empty. The literal 5 equals
               ' KintouWaritukeFontSize.
               JustifyFull(Me.Title, True, 5, 0, 0)
               JustifyFull(Me.Title1, True, 5, 0, 0)

               '値を初期化する
               Me.KomonsakiName.Value = ""
               ' Clearing all five slots first means any slot this run does not choose prints
               ' blank.
               Me.KomonsakiNameUe.Value = ""
               Me.KomonsakiNameShita.Value = ""
               Me.FromJigyoNendo.Value = ""
               Me.ToJigyoNendo.Value = ""

               ' The balance sheet halves show a single date followed by "現在". Period reports
               ' show a 自/至 pair, with the company name in KomonsakiName at 0.545, between the
               ' date lines at 0.469 and 0.634.
               Select Case m_CustomInfo.OutputShorikbn
                   ' Balance sheet halves print the company name in the upper slot and one closing
                   ' date in FromJigyoNendo. The other date slot stays empty.
                   Case OutputKbnShisan, OutputKbnFusaiJunShisan         '資産の部、負債及び純資産の部の場合

                       '法人名
                       Me.KomonsakiNameUe.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

                       '事業年度
                       Me.FromJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"

                   ' Name and date go to the upper or lower row to match the title slot and
                   ' header height chosen for the same HanbaihiNextPageKbn value.
                   Case OutputKbnTanaOroshi
                       '棚卸資産の内訳の場合は２ページ目から販売費による
                       If m_CustomInfo.HanbaihiNextPageKbn = True Then
                           '法人名
                           Me.KomonsakiNameUe.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

                           '事業年度
                           Me.FromJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"

                       Else
                           '法人名
                           Me.KomonsakiNameShita.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

                           '事業年度
                           Me.ToJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"
                       End If

                   ' Period statements put the company name in the middle slot and a 自/至 date pair
                   ' in the two date slots beside it.
                   Case OutputKbnSoneki, _
                        OutputKbnHankanhi, _
                        OutputKbnSeizoGenka

                       '法人名
                       Me.KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

                       '事業年度
                       Me.FromJigyoNendo.Value = "自 " & ChangeGannen(m_CustomInfo.FromNendo)
                       ' Both ends of the period go through ChangeGannen, so either one can show
                       ' 元年.
                       Me.ToJigyoNendo.Value = "至 " & ChangeGannen(m_CustomInfo.ToNendo)

               End Select

           Catch ex As Exception
               Throw
           End Try

       End Sub
       ''' <summary>
       ''' Formats the caption band. Only the two balance sheet halves give it text.
       ''' </summary>
       Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

           Try
               ' For kinds other than the two balance sheet halves, the caption is cleared.
               ' ReportStart also hides this band for them.
               If m_CustomInfo.OutputShorikbn = OutputKbnShisan Then
                   '資産の部を表示する
                   Me.Title2.Value = Shisan
               ElseIf m_CustomInfo.OutputShorikbn = OutputKbnFusaiJunShisan Then
                   '負債及び純資産の部を表示する
                   Me.Title2.Value = FusaiJunShisan
               Else
                   Me.Title2.Value = ""
               End If

           Catch ex As Exception
               Throw
           End Try

       End Sub

       ''' <summary>
       ''' Sets the prior column heading from the instruction setting in
       ''' m_CustomInfo.KessanshoShiji.
       ''' </summary>
       Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format

           Try
               ' 0 shows 前期 and 1 shows 前期同月. Any other value keeps the designer text.
               If m_CustomInfo.KessanshoShiji.ZenkiOutputKingaku = OutputZenki Then
                   ' Zenki and ZenkiDougetsu are spaced to span the column heading.
                   Me.ZenkiLabel.Value = Zenki
               ElseIf m_CustomInfo.KessanshoShiji.ZenkiOutputKingaku = OutputZenkiDougetsu Then
                   Me.ZenkiLabel.Value = ZenkiDougetsu
               End If

           Catch ex As Exception
               Throw
           End Try
       End Sub

       ''' <summary>
       ''' Writes the amount unit over the current, prior and change amount columns.
       ''' </summary>
       Private Sub GroupHeader3_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader3.Format

           Try
               ' The same unit text heads all three amount columns.
               Me.TokiZandakaTanni.Value = m_CustomInfo.Tanni
               Me.ZenkiZandakaTanni.Value = m_CustomInfo.Tanni
               Me.ZenkihiTanni.Value = m_CustomInfo.Tanni

           Catch ex As Exception
               Throw
           End Try
       End Sub

#End Region

#Region "レコード印刷時の処理"

       ''' <summary>
       ''' レコード印刷時の処理
       ''' </summary>
       ''' <param name="sender">イベント発生元</param>
       ''' <param name="eArgs">イベント引数</param>
       ''' <remarks></remarks>
       Private Sub ZaiKsHikakuKessanshoKoseihiOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
           ' Values are copied here per record, so Detail_Format1, which runs after FetchData for
           ' the same record, sees the current row.
           Try

               '科目名の括弧
               m_NameKakkoKbn = NullReplace.NStr(Fields("NameKakkoKbn").Value)
               ' ２＆３の下線
               m_KasenKbnL = NullReplace.NStr(Fields("KasenKbnL").Value)
               ' ４の下線
               m_KasenKbn = NullReplace.NStr(Fields("KasenKbn").Value)
               '科目名
               m_NameL = NullReplace.NStr(Fields("NameL").Value)

               '科目名出力位置
               m_NameOutPutPos = NullReplace.NInt(Fields("NameOutPutPos").Value)


           Catch ex As Exception
               Throw
           End Try
       End Sub

       ''' <summary>
       ''' 明細、表題の印刷時の処理
       ''' </summary>
       ''' <param name="sender">イベント発生元</param>
       ''' <param name="e">イベント引数</param>
       ''' <remarks></remarks>
       Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
           ' Runs once for each detail row, after FetchData has filled the name, bracket,
           ' underline and position members for that record.
           Try
               ' The base detail formatting runs first, so every value set below takes effect over
               ' anything it sets.
               Call MyBase.DetailFormat(sender, e)

               '科目名出力位置が０の場合のみ科目名出力
               If m_NameOutPutPos = 0 Then
                   ' A name at position 0 uses KamokuName1, starting nearest the left border,
                   ' with its own bracket pair. The other name slots are cleared for the same
                   ' reason.
                   Me.KamokuName1.Value = m_NameL
                   Me.KamokuName2.Value = ""
                   Me.KamokuName3.Value = ""
                   Me.KamokuName4.Value = ""

                   ' The bracket pair comes from the row's NameKakkoKbn. Codes outside "1" to "3"
                   ' give Nothing for both sides.
                   Me.KamokuName1KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                   Me.KamokuName1KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)

               Else

                   ' All four slots are cleared first so exactly one is refilled. A name that
                   ' matches no branch below would leave all four empty.
                   Me.KamokuName1.Value = ""
                   Me.KamokuName2.Value = ""
                   Me.KamokuName3.Value = ""
                   Me.KamokuName4.Value = ""
                   ' Names at a NameOutPutPos other than 0 go to the slot that fits their
                   ' Shift_JIS byte length. Up to 16 bytes go to KamokuName2 (width 1.22), 17 to
                   ' 20 to KamokuName3 (1.365), and 21 or more to KamokuName4 (1.688, starting
                   ' further left). Example: 8 full-width characters are 16 bytes, 9 are 18, 11
                   ' are 22.
                   If (GetByte(m_NameL) < KamokumeiByte17) Then '科目名が16バイト以下なら
                       ' Example: 16 bytes goes to KamokuName2, 17 and 20 go to KamokuName3, and
                       ' 21 goes to KamokuName4. An empty name counts as 0 bytes and goes to
                       ' KamokuName2.
                       Me.KamokuName2.Value = m_NameL
                   ElseIf (GetByte(m_NameL) > KamokumeiByte16) And (GetByte(m_NameL) < KamokumeiByte21) Then
                       Me.KamokuName3.Value = m_NameL
                   ElseIf (GetByte(m_NameL) > KamokumeiByte20) Then
                       Me.KamokuName4.Value = m_NameL
                   End If
                   ' Indented names use the secondary bracket controls, so the primary pair beside
                   ' KamokuName1 is cleared.
                   Me.KamokuName1KakkoF.Value = ""
                   Me.KamokuName1KakkoR.Value = ""

               End If

               '科目名に括弧を付ける

               If m_NameOutPutPos = NameOutPutPosLv0 Then

                   ' Every secondary bracket is cleared because the controls keep the previous
                   ' row's values between records.
                   Me.KamokuName2KakkoF.Value = String.Empty
                   Me.KamokuName2KakkoF.Value = String.Empty
                   Me.KamokuName2KakkoR.Value = String.Empty
                   Me.KamokuName3KakkoR.Value = String.Empty
                   ' With the name in KamokuName1, only KamokuName1KakkoF and KamokuName1KakkoR
                   ' carry brackets.
                   Me.KamokuName4KakkoF.Value = String.Empty
               Else
                   '１番目の位置の場合文字番号２０文字未満の時括弧（F）を出力する
                   If (GetByte(m_NameL) < KamokumeiByte21) Then
                       ' The front bracket goes in KamokuName2KakkoF up to 20 bytes, else in
                       ' KamokuName4KakkoF. The back bracket goes in KamokuName2KakkoR up to 16
                       ' bytes, else in KamokuName3KakkoR. Every length gets exactly one front
                       ' and one back bracket, matching the slot chosen above.
                       Me.KamokuName2KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)

                   Else
                       Me.KamokuName2KakkoF.Value = String.Empty
                   End If
                   '１番目の位置の場合文字番号１６文字未満の時括弧（R）を出力する
                   If (GetByte(m_NameL) < KamokumeiByte17) Then
                       Me.KamokuName2KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                   Else
                       Me.KamokuName2KakkoR.Value = String.Empty

                   End If
                   '２番目の位置の場合文字番号１６文字以上の時括弧（R）を出力する
                   If (KamokumeiByte16 < GetByte(m_NameL)) Then
                       ' Example with code "1": an 18-byte name gets 【 in KamokuName2KakkoF and 】
                       ' in KamokuName3KakkoR. A 22-byte name gets 【 in KamokuName4KakkoF and 】 in
                       ' KamokuName3KakkoR.
                       Me.KamokuName3KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                   Else
                       Me.KamokuName3KakkoR.Value = String.Empty

                   End If
                   ' ３番目の位置の場合文字番号２０文字以上の時括弧（F）を出力する
                   If KamokumeiByte20 < GetByte(m_NameL) Then
                       ' Only names over 20 bytes, which sit in the further-left KamokuName4, get
                       ' their front bracket in KamokuName4KakkoF.
                       Me.KamokuName4KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                   Else
                       Me.KamokuName4KakkoF.Value = String.Empty

                   End If
               End If
               '２＆３の科目の線
               If m_KasenKbnL.Equals(MeishoKakkoKbnZero) Then
                   ' The underline codes share the bracket constants: "0" hides Line2_u, "1"
                   ' draws a normal line, "2" a thick one. Any other value leaves Line2_u as it
                   ' was for the previous row.
                   Me.Line2_u.Visible = False

               ElseIf m_KasenKbnL.Equals(MeishoKakkoKbnIti) Then
                   Me.Line2_u.Visible = True
                   ' SetLineWeight with Hutsu gives the normal underline. Code "2" below uses
                   ' Futoi for the thick one.
                   SetLineWeight(Me.Line2_u, FwkConst.LineWeight.Hutsu)

               ElseIf m_KasenKbnL.Equals(MeishoKakkoKbnNi) Then
                   Me.Line2_u.Visible = True
                   SetLineWeight(Me.Line2_u, FwkConst.LineWeight.Futoi)

               End If

               '科目名をケタ詰め
               JustifyFull(Me.KamokuName1, True, 5, 0, 0)
               ' Empty slots are justified as well. Each call works only on the control it is
               ' given.
               JustifyFull(Me.KamokuName2, True, 5, 0, 0)
               JustifyFull(Me.KamokuName3, True, 5, 0, 0)
               JustifyFull(Me.KamokuName4, True, 5, 0, 0)

               ' This is applied on every row after its contents are set, using the pitch chosen
               ' in ReportStart.
               SetSectionHeightAndArrangement(Me.Detail, m_gyoKanLv)

           Catch ex As Exception
               Throw
           End Try
       End Sub

#End Region

#Region "リポートフッター印刷時の処理"

       ''' <summary>
       ''' フッター印刷時の処理
       ''' </summary>
       ''' <param name="sender">イベント発生元</param>
       ''' <param name="e">イベント引数</param>
       ''' <remarks></remarks>
       Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format

           ' Runs once when the report footer prints. It only adjusts visibility and text; the
           ' subreport itself was attached in ReportStart.
           Try

               ' ｻﾌﾞﾚﾎﾟｰﾄの変数宣言
               Dim report As New ZaiKsHikakuKessanshoOutputEditSub2
               Dim reportSub3 As New ZaiKsHikakuKessanshoOutputEditSub3

               '２回目以降の改ページ数値設定・・・該当なし

               '資産の部、負債及び純資産の部以外の場合
               If m_CustomInfo.OutputShorikbn <> OutputKbnShisan _
                   AndAlso m_CustomInfo.OutputShorikbn <> OutputKbnFusaiJunShisan Then
                   ' Only the balance sheet halves use the subreport; it is hidden for the other
                   ' kinds.
                   Me.SubReport.Visible = False
               End If

               '損益の場合
               If m_CustomInfo.OutputShorikbn = OutputKbnSoneki Then

                   ' Biko carries the PL note text only for the income statement and is cleared
                   ' otherwise.
                   Me.Biko.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui
               Else
                   ' Clearing Biko matters for the asset half, whose footer is visible while the
                   ' note belongs only to the income statement.
                   Me.Biko.Value = ""
               End If

               '負債及び純資産、損益計算書の場合
               If m_CustomInfo.OutputShorikbn = OutputKbnFusaiJunShisan Or _
                    m_CustomInfo.OutputShorikbn = OutputKbnSoneki Then

                   ' The （注） caption shows only for liabilities and net assets and for the income
                   ' statement. The assets footer prints without it.
                   Me.Label4.Visible = True

               Else
                   ' Label4 is hidden for the asset half and for kinds whose footer ReportStart
                   ' already hides.
                   Me.Label4.Visible = False
               End If


           Catch ex As Exception
               Throw
           End Try

       End Sub
#End Region

#Region "行幅取得"

       ''' <summary>
       ''' データの行幅取得処理
       ''' </summary>
       ''' <returns>行幅（Single型）</returns>
       ''' <remarks></remarks>
       Private Function GetGyoKan() As Single
           'サブレポート格納用関数
           Dim report As ZaiKsKessanshoOutputEdit 'リボン帳票(gyokan取得用)
           Dim reportSub3 As ZaiKsHikakuKessanshoOutputEditSub3    'サブレポート3(gyokan取得用)

           '桁数
           Dim pageCnt As Integer
           '計算用行幅
           Dim keisanPageHeight As Single
           '行幅用印刷可能ページ幅
           Dim pagePrintHeight As Single

           ' Estimates the page count for the chosen table and the height used on the last page,
           ' then hands both to GetGyoKanHantei. Header, footer and row heights are approximations
           ' built from design heights.
           Try
               '初期化
               pagePrintHeight = 0

               ' This instance is built only to read its page settings and the heights of its
               ' PageHeader and PageFooter sections. Both section names must exist there, or the
               ' height lookup fails.
               report = New ZaiKsKessanshoOutputEdit
               reportSub3 = New ZaiKsHikakuKessanshoOutputEditSub3

               '印刷可能ページ幅の取得
               'デフォルトの用紙縦幅（紙サイズ、方向が決まると自動で変わる）
               pagePrintHeight = report.PageSettings.PaperWidth _
                   - report.Sections("PageHeader").Height _
                   - report.Sections("PageFooter").Height _
                   - report.PageSettings.Margins.Top _
                   - report.PageSettings.Margins.Bottom

               'データソースがある場合
               'DETAILレコードの高さを取得
               Dim myDetailHeight As Single = Me.Detail.Height + 0.0001
               'フッターの高さ
               Dim myReportFooterHeight As Single = Me.ReportFooter.Height
               'ヘッダーの高さ
               Dim myReportHeaderHeight As Single
               ' These are estimated heights. Footer: each footnote row counts 0.2 for assets and
               ' 0.2001 for liabilities and net assets. The income statement counts the designed
               ' footer once, and the other kinds have no footer. Header: GroupHeader1.Height
               ' times the number of header bands shown. That is three for the balance sheet
               ' halves (0.21875 × 3 = 0.65625) and two where GroupHeader1 is hidden.
               Select Case m_CustomInfo.OutputShorikbn
                   ' Asset half: the footer estimate grows with the number of kept footnote rows,
                   ' and three header bands are counted.
                   Case OutputKbnShisan                                              '資産の部を表示する
                       If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then
                           ' m_GetDataRow is filled in ReportStart under the same
                           ' KessanChukiBesshiKbn = False condition, so it is set here. Under
                           ' True it may be Nothing and is not read.
                           pageCnt = m_GetDataRow.Length
                           ' Example: five kept footnotes give 0.2 × 5 = 1.0 inch of footer.
                           myReportFooterHeight = subReport3DetailHeight * pageCnt
                       Else
                           myReportFooterHeight = 0
                       End If
                       myReportHeaderHeight = Me.GroupHeader1.Height * 3 '３行分の高さ

                   Case OutputKbnFusaiJunShisan                               '負債及び純資産の部を表示する
                       If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then

                           pageCnt = m_GetDataRow.Length
                           ' Example: five notes give 0.2001 × 5 = 1.0005 inch. When the array is
                           ' empty, the estimate is 0 while the footer is hidden.
                           myReportFooterHeight = 0.2001 * pageCnt

                       Else
                           ' With notes printed separately, no footer height is counted for this
                           ' half.
                           pageCnt = 0
                           myReportFooterHeight = 0

                       End If

                       myReportHeaderHeight = Me.GroupHeader1.Height * 3 '３行分の高さ

                   Case OutputKbnSoneki                                               '損益計算書を表示する

                       If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then

                           pageCnt = 1
                           ' The designed footer height of 0.1875 counts once, whatever the length
                           ' of the note text.
                           myReportFooterHeight = Me.ReportFooter.Height

                       Else
                           pageCnt = 0
                           myReportFooterHeight = 0
                       End If

                       ' Example: 0.21875 × 2 = 0.4375 for GroupHeader2 and GroupHeader3.
                       myReportHeaderHeight = Me.GroupHeader1.Height * 2 '２行分の高さ

                   Case OutputKbnHankanhi, OutputKbnTanaOroshi, OutputKbnSeizoGenka                               '販売費および一般管理費を表示する

                       pageCnt = 0
                       myReportFooterHeight = 0
                       ' These kinds hide the footer in ReportStart, so it adds no height here.
                       myReportHeaderHeight = Me.GroupHeader1.Height * 2 '２行分の高さ

               End Select

               'セクションの高さを取得
               Dim myRepotHeaderHeight As Single = Me.ReportHeader.Height + myReportHeaderHeight

               ' With no data table, zero rows are counted and the result depends only on header
               ' and footer.
               Dim DetailRowCount As Integer
               If (m_DataSource Is Nothing) = False Then
                   ' Count on the typed table is its row count. Every row counts once, whether or
                   ' not it prints a name.
                   DetailRowCount = m_DataSource.Count
               Else
                   DetailRowCount = 0
               End If

               'とりあえず原本の行数が存在する場合、操作欄に入る前と一緒にしてみる（第一段階）
               If m_CustomInfo.OutputGyosu > 0 Then

                   'データの高さ（追加行を含む）＋ヘッダー２行分
                   Dim tmpHeigt As Single = (DetailRowCount + m_CustomInfo.OutputGyosu) * myDetailHeight + myRepotHeaderHeight * 2 + myReportFooterHeight * 2

                   ' A positive OutputGyosu adds that many rows to the count only when rows,
                   ' extra rows, and twice the header and footer fit on one page. The doubled
                   ' header and footer then carry into the page count. Example: 20 rows plus 5
                   ' extra at about 0.219 is about 5.48, and a header of 0.85 + 0.4375 doubled is
                   ' 2.575.
                   If tmpHeigt <= pagePrintHeight Then
                       ' Extra rows are counted only when everything fits on one page. Otherwise
                       ' the real row count and the single header and footer are kept.
                       DetailRowCount = DetailRowCount + m_CustomInfo.OutputGyosu
                       myRepotHeaderHeight = myRepotHeaderHeight * 2
                       myReportFooterHeight = myReportFooterHeight * 2
                   End If
               End If

               'ページ加算１スタート
               pageCnt = 1
               '計算用行幅にヘッダーの高さを入れておく
               keisanPageHeight = myRepotHeaderHeight
               'データの中身の数だけループで回す
               For i As Integer = 1 To DetailRowCount
                   '1行加算してみて印刷可能幅を超えたら
                   If (pagePrintHeight < keisanPageHeight + myDetailHeight) Then
                       'ページ総数に１加算する
                       pageCnt = pageCnt + 1
                       '印刷ページ幅を０にする
                       keisanPageHeight = 0
                       '印刷ページ幅に一行加える
                       keisanPageHeight = keisanPageHeight + myDetailHeight
                   Else
                       '行を加算しても大丈夫なら、印刷ページ幅に１行加える
                       keisanPageHeight = keisanPageHeight + myDetailHeight
                   End If
               Next
               'データ分の計算も終わったので、フッター
               If (pagePrintHeight < keisanPageHeight + myReportFooterHeight) Then
                   ' The footer follows the same rule as a row: if it does not fit under the last
                   ' row, it starts a new page. keisanPageHeight ends as the height used on the
                   ' last page, which GetGyoKanHantei weighs.
                   pageCnt = pageCnt + 1
                   '印刷ページ幅を０にする
                   keisanPageHeight = 0
                   '印刷ページ幅にフッター分を加える
                   keisanPageHeight = keisanPageHeight + myReportFooterHeight
               Else
                   '行を加算しても大丈夫なら、印刷ページ幅にフッター分を加える
                   keisanPageHeight = keisanPageHeight + myReportFooterHeight
               End If

               '行幅の取得
               Dim GetGyoKanInfo As Single

               'データの高さがある少ない場合
               GetGyoKanInfo = GetGyoKanHantei(pageCnt, keisanPageHeight, pagePrintHeight, myRepotHeaderHeight, myReportFooterHeight, myDetailHeight)

               ' Worked example: printable height 9, header 1.2875, row 0.2189976. Page one holds
               ' 35 rows, since 1.2875 + 35 × 0.2189976 ≈ 8.952. A 36th row opens page 2 with
               ' keisanPageHeight ≈ 0.219, so the pitch becomes 0.208, and 36 × 0.208 = 7.488 fits
               ' under 7.7125.
               Return GetGyoKanInfo

           Catch ex As Exception
               Throw
           End Try
       End Function

       ''' <summary>
       ''' 決算正味仮定科目行幅取得（行幅判定）処理
       ''' 
       ''' 【説明】
       '''   印刷可能ページ高さの制限を考慮し、行幅判定を行う処理
       ''' </summary>
       ''' <param name="pageCnt">ページ数</param>
       ''' <param name="keisanPageHeight">計算上のページ高さ</param>
       ''' <param name="pagePrintHeight">印刷可能ページ高さ</param>
       ''' <param name="myReportHeaderHeight">自レポートのヘッダー部の高さ</param>
       ''' <param name="myReportFooterHeight">自レポートのフッダー部の高さ</param>
       ''' <param name="detailHeight">明細部の高さ</param>
       ''' <returns>行幅（Single型）</returns>
       ''' <remarks></remarks>
       Private Function GetGyoKanHantei(ByVal pageCnt As Integer, _
                                        ByVal keisanPageHeight As Single, _
                                        ByVal pagePrintHeight As Single, _
                                        ByVal myReportHeaderHeight As Single, _
                                        ByVal myReportFooterHeight As Single, _
                                        ByVal detailHeight As Single _
                                        ) As Single
           ' ReturnGyoKan is the pitch that ReportStart applies to the header bands and that
           ' Detail_Format1 applies to every row.
           Dim ReturnGyoKan As Single
           Try

               ' pageCnt comes from GetGyoKan and is always at least 1, so one of the two
               ' branches always assigns the result.
               If pageCnt = 1 Then
                   ' On a single page the rows may spread out. Only the body below the header is
                   ' measured. If rows and footer fill at most 45% of it, pitch 0.4 is used; at
                   ' most 70%, pitch 0.28. With the 0.219 design row, 45% grows by 0.4 / 0.219 to
                   ' about 82%, and 70% grows by 0.28 / 0.219 to about 90%, so the enlarged rows
                   ' still fit.
                   If (keisanPageHeight - myReportHeaderHeight) <= (pagePrintHeight - myReportHeaderHeight) * 0.45 Then
                       ' Example: printable 10 and header 1.5 leave a body of 8.5, and 45% of it
                       ' is 3.825. Rows and footer totalling 3.0 give pitch 0.4.
                       ReturnGyoKan = GyoKanLv1
                   ElseIf (keisanPageHeight - myReportHeaderHeight) <= (pagePrintHeight - myReportHeaderHeight) * 0.7 Then
                       ' With the same numbers, a total of 5.0 is over 3.825 but at most 5.95, so
                       ' it gives pitch 0.28.
                       ReturnGyoKan = GyoKanLv2
                   Else
                       ' detailHeight is Detail.Height + 0.0001, so a fuller single page keeps the
                       ' design pitch of about 0.219.
                       ReturnGyoKan = detailHeight
                   End If
               End If
               '２ページ以降は行幅Lv4とする
               If 1 < pageCnt Then
                   ' When the data runs onto another page by no more than two rows' height, the
                   ' pitch drops to GyoKanLv4 (0.208). Each row then saves about 0.011; over 40
                   ' rows that is about 0.44, roughly two rows, which can pull the overflow back
                   ' onto the previous page. Otherwise the design height is kept.
                   If keisanPageHeight <= detailHeight * 2 Then
                       ReturnGyoKan = GyoKanLv4
                   Else
                       ' Example: a last page holding 1.095 inches of rows and footer is more than
                       ' 2 × 0.219, so the design pitch is kept.
                       ReturnGyoKan = detailHeight
                   End If
               End If

               Return ReturnGyoKan
           Catch ex As Exception
               Throw
           End Try
       End Function

       ''' <summary>
       ''' 元年判定
       ''' </summary>
       ''' <param name="text">表示期間文字列</param>
       ''' <returns>文字列（String型）</returns>
       ''' <remarks></remarks>
       Private Function ChangeGannen(ByVal text As String) As String
           ' Only a year written as a space followed by 1 is replaced, so " 1年" becomes "元年". "
           ' 11年" is untouched because the character before "1年" is "1", not a space. text must
           ' not be Nothing.
           text = text.Replace(" 1年", "元年")
           ' Replace affects every " 1年" in the string, so in a text holding two such years, both
           ' would change.
           Return text
       End Function

       '''<summary>
       ''' バイト数を返す
       ''' </summary>
       ''' <param name="stTarget">漢字・英字・数字などの混ざった文字列</param>
       ''' <returns></returns>
       ''' <remarks></remarks>
       Private Function GetByte(ByVal stTarget As String) As Integer

           ' Bytes are counted in Shift_JIS: half-width characters count 1 and full-width
           ' characters 2, so "ABC" is 3 and three full-width characters are 6. Nothing or an
           ' empty string counts as 0.
           If stTarget IsNot Nothing Then
               Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
               ' GetByteCount measures the encoded length without building the byte array. Every
               ' name-length comparison in Detail_Format1 goes through it.
               Dim intByteCount As Integer = enc.GetByteCount(stTarget)

               Return intByteCount
           Else
               Return 0
           End If

       End Function


       ''' <summary>
       ''' 科目名の前括弧を設定
       ''' </summary>
       ''' <param name="meishoKakkoKbn">勘定科目名括弧の区分</param>
       ''' <returns>前括弧文字列（String型）</returns>
       ''' <remarks></remarks>
       Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String
           '決算書書式（見出し設定）（M_ZaiMidashiSettei）

           Dim kakkof As String


           ' Code "1" gives 【, "2" gives 〔, "3" gives （. For "0" or any other code, kakkof is
           ' never assigned and Nothing is returned. meishoKakkoKbn must not be Nothing, since
           ' Equals is called on it.
           If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then '区分１の場合
               ' 【 pairs with 】 from GetMeishoKakkoR for the same code, so the front and back
               ' brackets on a row always match.
               kakkof = MeishoKakkoFront1

           ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then '区分２の場合
               kakkof = MeishoKakkoFront2

           ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then '区分３の場合
               kakkof = MeishoKakkoFront3

           End If

           ' The result goes straight into a bracket text box's Value, including Nothing for
           ' unmatched codes.
           Return kakkof

       End Function

       ''' <summary>
       ''' 科目名の後括弧を設定
       ''' </summary>
       ''' <param name="meishoKakkoKbn">勘定科目名括弧の区分</param>
       ''' <returns>後括弧文字列（String型）</returns>
       ''' <remarks></remarks>
       Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String
           '決算書書式（見出し設定）（M_ZaiMidashiSettei）

           Dim kakkor As String

           ' This uses the same mapping as GetMeishoKakkoF for closing brackets: 】, 〕, ）. Other
           ' codes return Nothing.
           If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then '区分１の場合

               kakkor = MeishoKakkoBack1

           ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then '区分２の場合

               kakkor = MeishoKakkoBack2

           ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then '区分３の場合

               kakkor = MeishoKakkoBack3

           End If


           ' Detail_Format1 calls this with the same m_NameKakkoKbn as GetMeishoKakkoF, so both
           ' sides of a name come from one code.
           Return kakkor
       End Function
#End Region

   End Class
