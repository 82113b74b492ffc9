''' <summary>
''' Section report laid out in inches: page header, serial-number group header, detail, a
''' zero-height group footer and an empty page footer. The Detail section and all its boxes have
''' CanGrow off, so each row is a fixed 0.399 inch high and text past three lines is clipped.
''' The Page box uses a running PageCount summary.
''' </summary>
Public Class ZaiSpDenshiChoboHistoryOutputEdit
    Inherits Fw.Report.ZaiFwAREditBase

    ''' <summary>
    ''' ActiveReports pairs each group header with a group footer; this one has zero height and no
    ''' controls, so it adds no space after a serial-number group.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LineGroupHeaderUnder_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Because SerialNumber sits in GroupHeader1, it prints once per group. With RepeatStyle
    ''' OnPageIncludeNoDetail it prints again at the top of every page the group spans.
    ''' </summary>
    Private WithEvents SerialNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblDenpyoNo_c2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1_b1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' PageFooter has no controls, but its 0.2 inch height still reserves a blank strip at the foot
    ''' of every page, which shortens the space left for detail rows.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line26_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LinePageHeaderUnder_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LinePageHeaderOver_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' SummaryType PageCount with SummaryRunning All makes the value count pages up to the current
    ''' one, so the third page shows 3 rather than the report total.
    ''' </summary>
    Private WithEvents Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' KomonsakiID and KomonsakiName have no DataField. ReportStart fills them from UserContext
    ''' instead of from the row data.
    ''' </summary>
    Private WithEvents KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shape_b3 is a grey (192,192,192) band with a transparent border, drawn behind the column
    ''' captions between LinePageHeaderOver_c1 and LinePageHeaderUnder_c1.
    ''' </summary>
    Private WithEvents Shape_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line24_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Kessan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Renban As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents OpeNaiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' OpeDateTime takes the top 0.261 inch of the first column for date and time, and OpeNaiyo
    ''' starts at 0.247 inch for the operation text, so both fit in one 0.399 inch row.
    ''' </summary>
    Private WithEvents OpeDateTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DenpyoDateMonthDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DenpyoNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' AnchorBottom keeps this separator on the bottom edge of the Detail section, at 0.396 inch.
    ''' It spans the full 10.458 inch print width, so each row is closed by a line.
    ''' </summary>
    Private WithEvents LineDetailUnder_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents UserID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Tekiyo is char-wrapped and fills the space above dotted Line22_c1 at 0.257 inch.
    ''' InvoceAddName and UserID share the strip below that line, split by Line28_c1 at 7.643 inch.
    ''' </summary>
    Private WithEvents Tekiyo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Kingaku and Shohizeigaku have the same left edge and width as the Label13_c3 caption. This
    ''' stacks the amount over the tax in one column between Line20_c1 (5.520) and Line21_c1
    ''' (6.504).
    ''' </summary>
    Private WithEvents Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KashiCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each side's tax block has three rows: the input type at the top, the rate at 0.130 inch, and
    ''' the taxation code and invoice name side by side at 0.247 inch. The debit block starts at
    ''' 3.181 inch and the credit block at 5.072 inch.
    ''' </summary>
    Private WithEvents KariInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KariName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KariCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KashiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KashiInputKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KashiZeiritsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KashiKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KashiSeikyuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KariZeiritsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KariKazeiKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents KariSeikyuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVersion_1_0_0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents DenpyoDateEra As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DenpyoDateYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents OpeDateEra As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' ShrinkToFit together with nowrap makes a long name shrink its font to fit the 1.135 inch box
    ''' rather than wrap or grow the row.
    ''' </summary>
    Private WithEvents InvoceAddName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shohizeigaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line28_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    ''' <summary>
    ''' Set in ReportStart and cleared in ReportEnd, so it is only valid during a run.
    ''' </summary>
    Private reportData As Sp.Data.ZaiSpDenshiChoboResultData

    'メモ: 以下のプロシージャは Data Dynamics ActiveReports デザイナーに必要です
    '変更するには、Data Dynamics ActiveReports デザイナーを使って行ってください。
    'コード エディターは使用しないでください。
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ZaiSpDenshiChoboHistoryOutputEdit))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.KariName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDateEra = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiZeiritsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiSeikyuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariInputKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariZeiritsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariKazeiKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariSeikyuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KariCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KashiCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tekiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.UserID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineDetailUnder_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.DenpyoNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DenpyoDateMonthDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.OpeDateTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.OpeNaiyo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Renban = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kessan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.DenpyoDateYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.OpeDateEra = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InvoceAddName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shohizeigaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line28_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label15_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LinePageHeaderOver_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LinePageHeaderUnder_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVersion_1_0_0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1_b1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblDenpyoNo_c2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SerialNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineGroupHeaderUnder_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.KariName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateEra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiSeikyuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariSeikyuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KariCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KashiCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateMonthDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpeDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpeNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renban, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kessan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenpyoDateYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpeDateEra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoceAddName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyoNo_c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KariName, Me.DenpyoDateEra, Me.KashiInputKbn, Me.KashiZeiritsu, Me.KashiKazeiKbn, Me.KashiSeikyuName, Me.KariInputKbn, Me.KariZeiritsu, Me.KariKazeiKbn, Me.KariSeikyuName, Me.KashiName, Me.KariCode, Me.KashiCode, Me.Kingaku, Me.Tekiyo, Me.UserID, Me.LineDetailUnder_c1, Me.DenpyoNumber, Me.DenpyoDateMonthDay, Me.OpeDateTime, Me.OpeNaiyo, Me.Renban, Me.Kessan, Me.Line16_c1, Me.Line17_c1, Me.Line18_c1, Me.Line19_c1, Me.Line20_c1, Me.Line21_c1, Me.Line22_c1, Me.Line23_c1, Me.Line24_c1, Me.DenpyoDateYear, Me.OpeDateEra, Me.InvoceAddName, Me.Shohizeigaku, Me.Line28_c1})
        Me.Detail.Height = 0.3992126!
        Me.Detail.Name = "Detail"
        '
        'KariName
        '
        Me.KariName.CanGrow = False
        Me.KariName.Height = 0.4055118!
        Me.KariName.Left = 2.003543!
        Me.KariName.LineSpacing = 1.0!
        Me.KariName.Name = "KariName"
        Me.KariName.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.KariName.Text = "＠＠＠＠＠＠＠＠＠國" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＠＠＠＠＠＠＠＠＠國" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＠＠＠＠＠＠＠＠＠國"
        Me.KariName.Top = 0.0!
        Me.KariName.Width = 1.177165!
        '
        'DenpyoDateEra
        '
        Me.DenpyoDateEra.CanGrow = False
        Me.DenpyoDateEra.Height = 0.1326772!
        Me.DenpyoDateEra.Left = 1.225197!
        Me.DenpyoDateEra.Name = "DenpyoDateEra"
        Me.DenpyoDateEra.OutputFormat = resources.GetString("DenpyoDateEra.OutputFormat")
        Me.DenpyoDateEra.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; white-space: nowrap; ddo-ch" & _
    "ar-set: 1; ddo-wrap-mode: nowrap"
        Me.DenpyoDateEra.Text = "令和"
        Me.DenpyoDateEra.Top = 0.1326772!
        Me.DenpyoDateEra.Width = 0.2799213!
        '
        'KashiInputKbn
        '
        Me.KashiInputKbn.CanGrow = False
        Me.KashiInputKbn.Height = 0.1464567!
        Me.KashiInputKbn.Left = 5.072442!
        Me.KashiInputKbn.Name = "KashiInputKbn"
        Me.KashiInputKbn.OutputFormat = resources.GetString("KashiInputKbn.OutputFormat")
        Me.KashiInputKbn.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center"
        Me.KashiInputKbn.Text = "税込"
        Me.KashiInputKbn.Top = 2.220446E-16!
        Me.KashiInputKbn.Width = 0.4559054!
        '
        'KashiZeiritsu
        '
        Me.KashiZeiritsu.CanGrow = False
        Me.KashiZeiritsu.Height = 0.1377953!
        Me.KashiZeiritsu.Left = 5.072442!
        Me.KashiZeiritsu.Name = "KashiZeiritsu"
        Me.KashiZeiritsu.OutputFormat = resources.GetString("KashiZeiritsu.OutputFormat")
        Me.KashiZeiritsu.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: center; vertical-align: top;" & _
    " ddo-char-set: 1"
        Me.KashiZeiritsu.Text = "10.0%"
        Me.KashiZeiritsu.Top = 0.130315!
        Me.KashiZeiritsu.Width = 0.4559056!
        '
        'KashiKazeiKbn
        '
        Me.KashiKazeiKbn.CanGrow = False
        Me.KashiKazeiKbn.Height = 0.1377953!
        Me.KashiKazeiKbn.Left = 5.072442!
        Me.KashiKazeiKbn.Name = "KashiKazeiKbn"
        Me.KashiKazeiKbn.OutputFormat = resources.GetString("KashiKazeiKbn.OutputFormat")
        Me.KashiKazeiKbn.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: center; vertical-align: top;" & _
    " ddo-char-set: 1"
        Me.KashiKazeiKbn.Text = "99"
        Me.KashiKazeiKbn.Top = 0.2472441!
        Me.KashiKazeiKbn.Width = 0.180315!
        '
        'KashiSeikyuName
        '
        Me.KashiSeikyuName.CanGrow = False
        Me.KashiSeikyuName.Height = 0.1366142!
        Me.KashiSeikyuName.Left = 5.223229!
        Me.KashiSeikyuName.Name = "KashiSeikyuName"
        Me.KashiSeikyuName.OutputFormat = resources.GetString("KashiSeikyuName.OutputFormat")
        Me.KashiSeikyuName.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center"
        Me.KashiSeikyuName.Text = "以外"
        Me.KashiSeikyuName.Top = 0.2472441!
        Me.KashiSeikyuName.Width = 0.3051183!
        '
        'KariInputKbn
        '
        Me.KariInputKbn.CanGrow = False
        Me.KariInputKbn.Height = 0.1464567!
        Me.KariInputKbn.Left = 3.180709!
        Me.KariInputKbn.Name = "KariInputKbn"
        Me.KariInputKbn.OutputFormat = resources.GetString("KariInputKbn.OutputFormat")
        Me.KariInputKbn.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center"
        Me.KariInputKbn.Text = "税込"
        Me.KariInputKbn.Top = 2.220446E-16!
        Me.KariInputKbn.Width = 0.4559054!
        '
        'KariZeiritsu
        '
        Me.KariZeiritsu.CanGrow = False
        Me.KariZeiritsu.Height = 0.1377953!
        Me.KariZeiritsu.Left = 3.180709!
        Me.KariZeiritsu.Name = "KariZeiritsu"
        Me.KariZeiritsu.OutputFormat = resources.GetString("KariZeiritsu.OutputFormat")
        Me.KariZeiritsu.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: center; vertical-align: top;" & _
    " ddo-char-set: 1"
        Me.KariZeiritsu.Text = "10.0%"
        Me.KariZeiritsu.Top = 0.130315!
        Me.KariZeiritsu.Width = 0.4559055!
        '
        'KariKazeiKbn
        '
        Me.KariKazeiKbn.CanGrow = False
        Me.KariKazeiKbn.Height = 0.1377953!
        Me.KariKazeiKbn.Left = 3.180709!
        Me.KariKazeiKbn.Name = "KariKazeiKbn"
        Me.KariKazeiKbn.OutputFormat = resources.GetString("KariKazeiKbn.OutputFormat")
        Me.KariKazeiKbn.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: center; vertical-align: top;" & _
    " ddo-char-set: 1"
        Me.KariKazeiKbn.Text = "99"
        Me.KariKazeiKbn.Top = 0.2472441!
        Me.KariKazeiKbn.Width = 0.180315!
        '
        'KariSeikyuName
        '
        Me.KariSeikyuName.CanGrow = False
        Me.KariSeikyuName.Height = 0.1366142!
        Me.KariSeikyuName.Left = 3.333465!
        Me.KariSeikyuName.Name = "KariSeikyuName"
        Me.KariSeikyuName.OutputFormat = resources.GetString("KariSeikyuName.OutputFormat")
        Me.KariSeikyuName.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center"
        Me.KariSeikyuName.Text = "以外"
        Me.KariSeikyuName.Top = 0.2472441!
        Me.KariSeikyuName.Width = 0.3051182!
        '
        'KashiName
        '
        Me.KashiName.CanGrow = False
        Me.KashiName.Height = 0.4055118!
        Me.KashiName.Left = 3.895276!
        Me.KashiName.LineSpacing = 1.0!
        Me.KashiName.Name = "KashiName"
        Me.KashiName.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.KashiName.Text = "＠＠＠＠＠＠＠＠＠國" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＠＠＠＠＠＠＠＠＠國" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＠＠＠＠＠＠＠＠＠國"
        Me.KashiName.Top = 0.0!
        Me.KashiName.Width = 1.177165!
        '
        'KariCode
        '
        Me.KariCode.CanGrow = False
        Me.KariCode.Height = 0.4055118!
        Me.KariCode.Left = 1.73189!
        Me.KariCode.LineSpacing = 1.0!
        Me.KariCode.Name = "KariCode"
        Me.KariCode.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 1"
        Me.KariCode.Text = "XXXX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "XXXX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "XXXX"
        Me.KariCode.Top = 0.0!
        Me.KariCode.Width = 0.2677166!
        '
        'KashiCode
        '
        Me.KashiCode.CanGrow = False
        Me.KashiCode.Height = 0.4055118!
        Me.KashiCode.Left = 3.627559!
        Me.KashiCode.LineSpacing = 1.0!
        Me.KashiCode.Name = "KashiCode"
        Me.KashiCode.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 1"
        Me.KashiCode.Text = "XXXX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "XXXX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "XXXX"
        Me.KashiCode.Top = 0.0!
        Me.KashiCode.Width = 0.2677166!
        '
        'Kingaku
        '
        Me.Kingaku.CanGrow = False
        Me.Kingaku.Height = 0.157!
        Me.Kingaku.Left = 5.540552!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; white-space: nowrap; d" & _
    "do-char-set: 1"
        Me.Kingaku.Text = "△12,345,678,901"
        Me.Kingaku.Top = 0.126378!
        Me.Kingaku.Width = 0.947625!
        '
        'Tekiyo
        '
        Me.Tekiyo.CanGrow = False
        Me.Tekiyo.Height = 0.2834646!
        Me.Tekiyo.Left = 6.50748!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white" & _
    "-space: inherit; ddo-wrap-mode: char-wrap"
        Me.Tekiyo.Text = "＠＠＠＠＠＠＠＠＠０＠＠＠＠＠＠＠＠＠０＠＠@jalnorex.example＠０＠＠＠＠＠６"
        Me.Tekiyo.Top = -0.01574803!
        Me.Tekiyo.Width = 2.294095!
        '
        'UserID
        '
        Me.UserID.CanGrow = False
        Me.UserID.Height = 0.1417323!
        Me.UserID.Left = 7.642914!
        Me.UserID.Name = "UserID"
        Me.UserID.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: top; white" & _
    "-space: nowrap; ddo-wrap-mode: nowrap"
        Me.UserID.Text = "＠＠＠＠aaaaaaaaaaaaaaaaa@jalnorex.example"
        Me.UserID.Top = 0.2637796!
        Me.UserID.Width = 2.801575!
        '
        'LineDetailUnder_c1
        '
        Me.LineDetailUnder_c1.AnchorBottom = True
        Me.LineDetailUnder_c1.Height = 0.0!
        Me.LineDetailUnder_c1.Left = 0.0!
        Me.LineDetailUnder_c1.LineWeight = 1.0!
        Me.LineDetailUnder_c1.Name = "LineDetailUnder_c1"
        Me.LineDetailUnder_c1.Top = 0.396063!
        Me.LineDetailUnder_c1.Width = 10.45815!
        Me.LineDetailUnder_c1.X1 = 0.0!
        Me.LineDetailUnder_c1.X2 = 10.45815!
        Me.LineDetailUnder_c1.Y1 = 0.396063!
        Me.LineDetailUnder_c1.Y2 = 0.396063!
        '
        'DenpyoNumber
        '
        Me.DenpyoNumber.CanGrow = False
        Me.DenpyoNumber.Height = 0.126378!
        Me.DenpyoNumber.Left = 1.225197!
        Me.DenpyoNumber.Name = "DenpyoNumber"
        Me.DenpyoNumber.OutputFormat = resources.GetString("DenpyoNumber.OutputFormat")
        Me.DenpyoNumber.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoNumber.Text = "987654"
        Me.DenpyoNumber.Top = 0.0!
        Me.DenpyoNumber.Width = 0.4909449!
        '
        'DenpyoDateMonthDay
        '
        Me.DenpyoDateMonthDay.CanGrow = False
        Me.DenpyoDateMonthDay.Height = 0.1326772!
        Me.DenpyoDateMonthDay.Left = 1.225197!
        Me.DenpyoDateMonthDay.Name = "DenpyoDateMonthDay"
        Me.DenpyoDateMonthDay.OutputFormat = resources.GetString("DenpyoDateMonthDay.OutputFormat")
        Me.DenpyoDateMonthDay.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: center; ddo-char-set: 1"
        Me.DenpyoDateMonthDay.Text = "99.99"
        Me.DenpyoDateMonthDay.Top = 0.2574803!
        Me.DenpyoDateMonthDay.Width = 0.4909449!
        '
        'OpeDateTime
        '
        Me.OpeDateTime.CanGrow = False
        Me.OpeDateTime.Height = 0.2610236!
        Me.OpeDateTime.Left = 0.0!
        Me.OpeDateTime.Name = "OpeDateTime"
        Me.OpeDateTime.OutputFormat = resources.GetString("OpeDateTime.OutputFormat")
        Me.OpeDateTime.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: center; vertical-align: top;" & _
    " ddo-char-set: 1"
        Me.OpeDateTime.Text = "令和21.12.31" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "23:59:59" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.OpeDateTime.Top = 0.0!
        Me.OpeDateTime.Width = 0.718504!
        '
        'OpeNaiyo
        '
        Me.OpeNaiyo.CanGrow = False
        Me.OpeNaiyo.Height = 0.1405512!
        Me.OpeNaiyo.Left = 0.01023622!
        Me.OpeNaiyo.Name = "OpeNaiyo"
        Me.OpeNaiyo.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center"
        Me.OpeNaiyo.Text = "訂正：訂正"
        Me.OpeNaiyo.Top = 0.2472441!
        Me.OpeNaiyo.Width = 0.7023623!
        '
        'Renban
        '
        Me.Renban.CanGrow = False
        Me.Renban.Height = 0.1263779!
        Me.Renban.Left = 0.722441!
        Me.Renban.Name = "Renban"
        Me.Renban.OutputFormat = resources.GetString("Renban.OutputFormat")
        Me.Renban.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
        Me.Renban.Text = "9876543"
        Me.Renban.Top = 0.02007874!
        Me.Renban.Width = 0.4972445!
        '
        'Kessan
        '
        Me.Kessan.CanGrow = False
        Me.Kessan.Height = 0.1403544!
        Me.Kessan.Left = 0.722441!
        Me.Kessan.Name = "Kessan"
        Me.Kessan.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center"
        Me.Kessan.Text = "月次決算"
        Me.Kessan.Top = 0.2405512!
        Me.Kessan.Width = 0.4972442!
        '
        'Line16_c1
        '
        Me.Line16_c1.AnchorBottom = True
        Me.Line16_c1.Height = 0.3937008!
        Me.Line16_c1.Left = 0.722441!
        Me.Line16_c1.LineWeight = 1.0!
        Me.Line16_c1.Name = "Line16_c1"
        Me.Line16_c1.Top = 0.0!
        Me.Line16_c1.Width = 0.0!
        Me.Line16_c1.X1 = 0.722441!
        Me.Line16_c1.X2 = 0.722441!
        Me.Line16_c1.Y1 = 0.0!
        Me.Line16_c1.Y2 = 0.3937008!
        '
        'Line17_c1
        '
        Me.Line17_c1.AnchorBottom = True
        Me.Line17_c1.Height = 0.3937008!
        Me.Line17_c1.Left = 1.219685!
        Me.Line17_c1.LineWeight = 1.0!
        Me.Line17_c1.Name = "Line17_c1"
        Me.Line17_c1.Top = 0.0!
        Me.Line17_c1.Width = 0.0!
        Me.Line17_c1.X1 = 1.219685!
        Me.Line17_c1.X2 = 1.219685!
        Me.Line17_c1.Y1 = 0.0!
        Me.Line17_c1.Y2 = 0.3937008!
        '
        'Line18_c1
        '
        Me.Line18_c1.AnchorBottom = True
        Me.Line18_c1.Height = 0.3937008!
        Me.Line18_c1.Left = 1.716142!
        Me.Line18_c1.LineWeight = 1.0!
        Me.Line18_c1.Name = "Line18_c1"
        Me.Line18_c1.Top = 0.0!
        Me.Line18_c1.Width = 0.0!
        Me.Line18_c1.X1 = 1.716142!
        Me.Line18_c1.X2 = 1.716142!
        Me.Line18_c1.Y1 = 0.0!
        Me.Line18_c1.Y2 = 0.3937008!
        '
        'Line19_c1
        '
        Me.Line19_c1.AnchorBottom = True
        Me.Line19_c1.Height = 0.3937008!
        Me.Line19_c1.Left = 3.62874!
        Me.Line19_c1.LineWeight = 1.0!
        Me.Line19_c1.Name = "Line19_c1"
        Me.Line19_c1.Top = 2.220446E-16!
        Me.Line19_c1.Width = 0.0!
        Me.Line19_c1.X1 = 3.62874!
        Me.Line19_c1.X2 = 3.62874!
        Me.Line19_c1.Y1 = 2.220446E-16!
        Me.Line19_c1.Y2 = 0.3937008!
        '
        'Line20_c1
        '
        Me.Line20_c1.AnchorBottom = True
        Me.Line20_c1.Height = 0.3937008!
        Me.Line20_c1.Left = 5.520473!
        Me.Line20_c1.LineWeight = 1.0!
        Me.Line20_c1.Name = "Line20_c1"
        Me.Line20_c1.Top = 0.0!
        Me.Line20_c1.Width = 0.0!
        Me.Line20_c1.X1 = 5.520473!
        Me.Line20_c1.X2 = 5.520473!
        Me.Line20_c1.Y1 = 0.0!
        Me.Line20_c1.Y2 = 0.3937008!
        '
        'Line21_c1
        '
        Me.Line21_c1.AnchorBottom = True
        Me.Line21_c1.Height = 0.3937008!
        Me.Line21_c1.Left = 6.503544!
        Me.Line21_c1.LineWeight = 1.0!
        Me.Line21_c1.Name = "Line21_c1"
        Me.Line21_c1.Top = 0.0!
        Me.Line21_c1.Width = 0.0!
        Me.Line21_c1.X1 = 6.503544!
        Me.Line21_c1.X2 = 6.503544!
        Me.Line21_c1.Y1 = 0.0!
        Me.Line21_c1.Y2 = 0.3937008!
        '
        'Line22_c1
        '
        Me.Line22_c1.Height = 0.0!
        Me.Line22_c1.Left = 6.503544!
        Me.Line22_c1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line22_c1.LineWeight = 1.0!
        Me.Line22_c1.Name = "Line22_c1"
        Me.Line22_c1.Top = 0.2570866!
        Me.Line22_c1.Width = 3.954726!
        Me.Line22_c1.X1 = 6.503544!
        Me.Line22_c1.X2 = 10.45827!
        Me.Line22_c1.Y1 = 0.2570866!
        Me.Line22_c1.Y2 = 0.2570866!
        '
        'Line23_c1
        '
        Me.Line23_c1.AnchorBottom = True
        Me.Line23_c1.Height = 0.3937008!
        Me.Line23_c1.Left = 3.180709!
        Me.Line23_c1.LineWeight = 1.0!
        Me.Line23_c1.Name = "Line23_c1"
        Me.Line23_c1.Top = 0.0!
        Me.Line23_c1.Width = 0.0!
        Me.Line23_c1.X1 = 3.180709!
        Me.Line23_c1.X2 = 3.180709!
        Me.Line23_c1.Y1 = 0.0!
        Me.Line23_c1.Y2 = 0.3937008!
        '
        'Line24_c1
        '
        Me.Line24_c1.AnchorBottom = True
        Me.Line24_c1.Height = 0.3858268!
        Me.Line24_c1.Left = 5.072442!
        Me.Line24_c1.LineWeight = 1.0!
        Me.Line24_c1.Name = "Line24_c1"
        Me.Line24_c1.Top = 0.0!
        Me.Line24_c1.Width = 0.0!
        Me.Line24_c1.X1 = 5.072442!
        Me.Line24_c1.X2 = 5.072442!
        Me.Line24_c1.Y1 = 0.0!
        Me.Line24_c1.Y2 = 0.3858268!
        '
        'DenpyoDateYear
        '
        Me.DenpyoDateYear.CanGrow = False
        Me.DenpyoDateYear.Height = 0.1326772!
        Me.DenpyoDateYear.Left = 1.461811!
        Me.DenpyoDateYear.Name = "DenpyoDateYear"
        Me.DenpyoDateYear.OutputFormat = resources.GetString("DenpyoDateYear.OutputFormat")
        Me.DenpyoDateYear.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; ddo-char-set: 1"
        Me.DenpyoDateYear.Text = "99."
        Me.DenpyoDateYear.Top = 0.1405512!
        Me.DenpyoDateYear.Width = 0.2110234!
        '
        'OpeDateEra
        '
        Me.OpeDateEra.CanGrow = False
        Me.OpeDateEra.Height = 0.1326772!
        Me.OpeDateEra.Left = -1.192093E-07!
        Me.OpeDateEra.Name = "OpeDateEra"
        Me.OpeDateEra.OutputFormat = resources.GetString("OpeDateEra.OutputFormat")
        Me.OpeDateEra.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; white-space: nowrap; ddo" & _
    "-char-set: 1; ddo-wrap-mode: nowrap"
        Me.OpeDateEra.Text = "令和"
        Me.OpeDateEra.Top = 7.450581E-09!
        Me.OpeDateEra.Width = 0.2799213!
        '
        'InvoceAddName
        '
        Me.InvoceAddName.CanGrow = False
        Me.InvoceAddName.Height = 0.1417323!
        Me.InvoceAddName.Left = 6.507481!
        Me.InvoceAddName.Name = "InvoceAddName"
        Me.InvoceAddName.ShrinkToFit = True
        Me.InvoceAddName.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; whi" & _
    "te-space: nowrap; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.InvoceAddName.Text = "＠＠＠＠aaaaaaaaaa"
        Me.InvoceAddName.Top = 0.2637796!
        Me.InvoceAddName.Width = 1.135433!
        '
        'Shohizeigaku
        '
        Me.Shohizeigaku.CanGrow = False
        Me.Shohizeigaku.Height = 0.157!
        Me.Shohizeigaku.Left = 5.540552!
        Me.Shohizeigaku.Name = "Shohizeigaku"
        Me.Shohizeigaku.OutputFormat = resources.GetString("Shohizeigaku.OutputFormat")
        Me.Shohizeigaku.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; white-space: nowrap; " & _
    "ddo-char-set: 1"
        Me.Shohizeigaku.Text = "(△12,345,678,901)"
        Me.Shohizeigaku.Top = 0.2602362!
        Me.Shohizeigaku.Width = 0.947625!
        '
        'Line28_c1
        '
        Me.Line28_c1.AnchorBottom = True
        Me.Line28_c1.Height = 0.1318896!
        Me.Line28_c1.Left = 7.642914!
        Me.Line28_c1.LineWeight = 1.0!
        Me.Line28_c1.Name = "Line28_c1"
        Me.Line28_c1.Top = 0.2574803!
        Me.Line28_c1.Width = 3.099442E-05!
        Me.Line28_c1.X1 = 7.642914!
        Me.Line28_c1.X2 = 7.642945!
        Me.Line28_c1.Y1 = 0.2574803!
        Me.Line28_c1.Y2 = 0.3893699!
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1_c1, Me.Shape_b3, Me.Label15_c3, Me.Line2_c1, Me.Line3_c1, Me.KomonsakiID, Me.KomonsakiName, Me.lblPage, Me.Page, Me.Label3_c3, Me.Label2_c3, Me.Label4_c3, Me.Label5_c3, Me.Label7_c3, Me.Label8_c3, Me.Label9_c3, Me.Label6_c3, Me.Label10_c3, Me.Label11_c3, Me.Label12_c3, Me.Label13_c3, Me.Label14_c3, Me.LinePageHeaderOver_c1, Me.LinePageHeaderUnder_c1, Me.Line8_c1, Me.Line9_c1, Me.Line10_c1, Me.Line11_c1, Me.Line12_c1, Me.Line13_c1, Me.Line14_c1, Me.Line15_c1, Me.Line25_c1, Me.Line26_c1, Me.lblVersion_1_0_0, Me.Label16_c3, Me.Line27_c1})
        Me.PageHeader.Height = 0.722441!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1_c1
        '
        Me.Label1_c1.Height = 0.2082677!
        Me.Label1_c1.HyperLink = Nothing
        Me.Label1_c1.Left = 4.312205!
        Me.Label1_c1.Name = "Label1_c1"
        Me.Label1_c1.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: justify; text-justify: distribut" & _
    "e-all-lines; vertical-align: middle"
        Me.Label1_c1.Text = "仕訳伝票履歴"
        Me.Label1_c1.Top = 0.03267717!
        Me.Label1_c1.Width = 1.146063!
        '
        'Shape_b3
        '
        Me.Shape_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape_b3.Height = 0.3543307!
        Me.Shape_b3.Left = 0.0!
        Me.Shape_b3.LineColor = System.Drawing.Color.White
        Me.Shape_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape_b3.LineWeight = 0.0!
        Me.Shape_b3.Name = "Shape_b3"
        Me.Shape_b3.RoundingRadius = 9.999999!
        Me.Shape_b3.Top = 0.3889764!
        Me.Shape_b3.Width = 10.45826!
        '
        'Label15_c3
        '
        Me.Label15_c3.Height = 0.1665354!
        Me.Label15_c3.HyperLink = Nothing
        Me.Label15_c3.Left = 8.644095!
        Me.Label15_c3.Name = "Label15_c3"
        Me.Label15_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label15_c3.Text = "操　作　者"
        Me.Label15_c3.Top = 0.5779528!
        Me.Label15_c3.Width = 0.8204718!
        '
        'Line2_c1
        '
        Me.Line2_c1.Height = 0.0!
        Me.Line2_c1.Left = 4.312205!
        Me.Line2_c1.LineWeight = 1.0!
        Me.Line2_c1.Name = "Line2_c1"
        Me.Line2_c1.Top = 0.2329922!
        Me.Line2_c1.Width = 1.146062!
        Me.Line2_c1.X1 = 4.312205!
        Me.Line2_c1.X2 = 5.458267!
        Me.Line2_c1.Y1 = 0.2329922!
        Me.Line2_c1.Y2 = 0.2329922!
        '
        'Line3_c1
        '
        Me.Line3_c1.Height = 0.0!
        Me.Line3_c1.Left = 4.312205!
        Me.Line3_c1.LineWeight = 1.0!
        Me.Line3_c1.Name = "Line3_c1"
        Me.Line3_c1.Top = 0.2476378!
        Me.Line3_c1.Width = 1.146062!
        Me.Line3_c1.X1 = 4.312205!
        Me.Line3_c1.X2 = 5.458267!
        Me.Line3_c1.Y1 = 0.2476378!
        Me.Line3_c1.Y2 = 0.2476378!
        '
        'KomonsakiID
        '
        Me.KomonsakiID.CanGrow = False
        Me.KomonsakiID.Height = 0.1653543!
        Me.KomonsakiID.Left = 0.05866142!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.KomonsakiID.Text = "XXXXX"
        Me.KomonsakiID.Top = 0.1984252!
        Me.KomonsakiID.Width = 0.3889764!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.1653543!
        Me.KomonsakiName.Left = 0.4826772!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ"
        Me.KomonsakiName.Top = 0.1984252!
        Me.KomonsakiName.Width = 2.76378!
        '
        'lblPage
        '
        Me.lblPage.Height = 0.1653543!
        Me.lblPage.HyperLink = Nothing
        Me.lblPage.Left = 10.22677!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.1984252!
        Me.lblPage.Width = 0.1771653!
        '
        'Page
        '
        Me.Page.CanGrow = False
        Me.Page.Height = 0.1653543!
        Me.Page.Left = 9.843701!
        Me.Page.Name = "Page"
        Me.Page.OutputFormat = resources.GetString("Page.OutputFormat")
        Me.Page.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: middle;" & _
    " ddo-char-set: 1"
        Me.Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Page.Text = "XXX"
        Me.Page.Top = 0.1984252!
        Me.Page.Width = 0.4027605!
        '
        'Label3_c3
        '
        Me.Label3_c3.Height = 0.2913386!
        Me.Label3_c3.HyperLink = Nothing
        Me.Label3_c3.Left = 0.01299213!
        Me.Label3_c3.Name = "Label3_c3"
        Me.Label3_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label3_c3.Text = "操作日時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "操作内容"
        Me.Label3_c3.Top = 0.4102362!
        Me.Label3_c3.Width = 0.7055119!
        '
        'Label2_c3
        '
        Me.Label2_c3.Height = 0.2913385!
        Me.Label2_c3.HyperLink = Nothing
        Me.Label2_c3.Left = 0.7125985!
        Me.Label2_c3.Name = "Label2_c3"
        Me.Label2_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label2_c3.Text = "操作番号" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "決算区分"
        Me.Label2_c3.Top = 0.4102362!
        Me.Label2_c3.Width = 0.5070865!
        '
        'Label4_c3
        '
        Me.Label4_c3.Height = 0.2913386!
        Me.Label4_c3.HyperLink = Nothing
        Me.Label4_c3.Left = 1.219685!
        Me.Label4_c3.Name = "Label4_c3"
        Me.Label4_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle;" & _
    " ddo-char-set: 1"
        Me.Label4_c3.Text = "伝票番号" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "伝票日付"
        Me.Label4_c3.Top = 0.4102362!
        Me.Label4_c3.Width = 0.4964568!
        '
        'Label5_c3
        '
        Me.Label5_c3.Height = 0.1460629!
        Me.Label5_c3.HyperLink = Nothing
        Me.Label5_c3.Left = 1.73189!
        Me.Label5_c3.Name = "Label5_c3"
        Me.Label5_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label5_c3.Text = "借　方"
        Me.Label5_c3.Top = 0.3968504!
        Me.Label5_c3.Width = 1.899607!
        '
        'Label7_c3
        '
        Me.Label7_c3.Height = 0.146063!
        Me.Label7_c3.HyperLink = Nothing
        Me.Label7_c3.Left = 1.724016!
        Me.Label7_c3.Name = "Label7_c3"
        Me.Label7_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label7_c3.Text = "ｺｰﾄﾞ"
        Me.Label7_c3.Top = 0.5661418!
        Me.Label7_c3.Width = 0.2755906!
        '
        'Label8_c3
        '
        Me.Label8_c3.Height = 0.146063!
        Me.Label8_c3.HyperLink = Nothing
        Me.Label8_c3.Left = 2.012599!
        Me.Label8_c3.Name = "Label8_c3"
        Me.Label8_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label8_c3.Text = "名　称"
        Me.Label8_c3.Top = 0.5661418!
        Me.Label8_c3.Width = 1.168111!
        '
        'Label9_c3
        '
        Me.Label9_c3.Height = 0.2003937!
        Me.Label9_c3.HyperLink = Nothing
        Me.Label9_c3.Left = 3.180709!
        Me.Label9_c3.Name = "Label9_c3"
        Me.Label9_c3.Style = "font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label9_c3.Text = "入力/税率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "課税 請求"
        Me.Label9_c3.Top = 0.5350394!
        Me.Label9_c3.Width = 0.4559056!
        '
        'Label6_c3
        '
        Me.Label6_c3.Height = 0.2003937!
        Me.Label6_c3.HyperLink = Nothing
        Me.Label6_c3.Left = 5.05315!
        Me.Label6_c3.Name = "Label6_c3"
        Me.Label6_c3.Style = "font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label6_c3.Text = "入力/税率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "課税 請求"
        Me.Label6_c3.Top = 0.5350394!
        Me.Label6_c3.Width = 0.4874016!
        '
        'Label10_c3
        '
        Me.Label10_c3.Height = 0.146063!
        Me.Label10_c3.HyperLink = Nothing
        Me.Label10_c3.Left = 3.904331!
        Me.Label10_c3.Name = "Label10_c3"
        Me.Label10_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label10_c3.Text = "名　称"
        Me.Label10_c3.Top = 0.5661418!
        Me.Label10_c3.Width = 1.168111!
        '
        'Label11_c3
        '
        Me.Label11_c3.Height = 0.1460629!
        Me.Label11_c3.HyperLink = Nothing
        Me.Label11_c3.Left = 3.62874!
        Me.Label11_c3.Name = "Label11_c3"
        Me.Label11_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label11_c3.Text = "貸　方"
        Me.Label11_c3.Top = 0.3968504!
        Me.Label11_c3.Width = 1.891732!
        '
        'Label12_c3
        '
        Me.Label12_c3.Height = 0.146063!
        Me.Label12_c3.HyperLink = Nothing
        Me.Label12_c3.Left = 3.62874!
        Me.Label12_c3.Name = "Label12_c3"
        Me.Label12_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label12_c3.Text = "ｺｰﾄﾞ"
        Me.Label12_c3.Top = 0.5661418!
        Me.Label12_c3.Width = 0.2755906!
        '
        'Label13_c3
        '
        Me.Label13_c3.Height = 0.1665353!
        Me.Label13_c3.HyperLink = Nothing
        Me.Label13_c3.Left = 5.540552!
        Me.Label13_c3.Name = "Label13_c3"
        Me.Label13_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label13_c3.Text = "金　額"
        Me.Label13_c3.Top = 0.4874016!
        Me.Label13_c3.Width = 0.9476377!
        '
        'Label14_c3
        '
        Me.Label14_c3.Height = 0.1665353!
        Me.Label14_c3.HyperLink = Nothing
        Me.Label14_c3.Left = 7.48937!
        Me.Label14_c3.Name = "Label14_c3"
        Me.Label14_c3.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label14_c3.Text = "摘　　要"
        Me.Label14_c3.Top = 0.3996063!
        Me.Label14_c3.Width = 1.43504!
        '
        'LinePageHeaderOver_c1
        '
        Me.LinePageHeaderOver_c1.Height = 0.0!
        Me.LinePageHeaderOver_c1.Left = 0.0!
        Me.LinePageHeaderOver_c1.LineWeight = 1.0!
        Me.LinePageHeaderOver_c1.Name = "LinePageHeaderOver_c1"
        Me.LinePageHeaderOver_c1.Top = 0.3897638!
        Me.LinePageHeaderOver_c1.Width = 10.45826!
        Me.LinePageHeaderOver_c1.X1 = 0.0!
        Me.LinePageHeaderOver_c1.X2 = 10.45826!
        Me.LinePageHeaderOver_c1.Y1 = 0.3897638!
        Me.LinePageHeaderOver_c1.Y2 = 0.3897638!
        '
        'LinePageHeaderUnder_c1
        '
        Me.LinePageHeaderUnder_c1.Height = 0.0!
        Me.LinePageHeaderUnder_c1.Left = 0.0!
        Me.LinePageHeaderUnder_c1.LineWeight = 1.0!
        Me.LinePageHeaderUnder_c1.Name = "LinePageHeaderUnder_c1"
        Me.LinePageHeaderUnder_c1.Top = 0.7181103!
        Me.LinePageHeaderUnder_c1.Width = 10.45826!
        Me.LinePageHeaderUnder_c1.X1 = 0.0!
        Me.LinePageHeaderUnder_c1.X2 = 10.45826!
        Me.LinePageHeaderUnder_c1.Y1 = 0.7181103!
        Me.LinePageHeaderUnder_c1.Y2 = 0.7181103!
        '
        'Line8_c1
        '
        Me.Line8_c1.Height = 0.3326772!
        Me.Line8_c1.Left = 0.722441!
        Me.Line8_c1.LineWeight = 1.0!
        Me.Line8_c1.Name = "Line8_c1"
        Me.Line8_c1.Top = 0.3897638!
        Me.Line8_c1.Width = 0.0!
        Me.Line8_c1.X1 = 0.722441!
        Me.Line8_c1.X2 = 0.722441!
        Me.Line8_c1.Y1 = 0.3897638!
        Me.Line8_c1.Y2 = 0.722441!
        '
        'Line9_c1
        '
        Me.Line9_c1.Height = 0.3326772!
        Me.Line9_c1.Left = 5.520473!
        Me.Line9_c1.LineWeight = 1.0!
        Me.Line9_c1.Name = "Line9_c1"
        Me.Line9_c1.Top = 0.3897638!
        Me.Line9_c1.Width = 0.0!
        Me.Line9_c1.X1 = 5.520473!
        Me.Line9_c1.X2 = 5.520473!
        Me.Line9_c1.Y1 = 0.3897638!
        Me.Line9_c1.Y2 = 0.722441!
        '
        'Line10_c1
        '
        Me.Line10_c1.AnchorBottom = True
        Me.Line10_c1.Height = 0.3326772!
        Me.Line10_c1.Left = 6.503544!
        Me.Line10_c1.LineWeight = 1.0!
        Me.Line10_c1.Name = "Line10_c1"
        Me.Line10_c1.Top = 0.3897638!
        Me.Line10_c1.Width = 0.0!
        Me.Line10_c1.X1 = 6.503544!
        Me.Line10_c1.X2 = 6.503544!
        Me.Line10_c1.Y1 = 0.3897638!
        Me.Line10_c1.Y2 = 0.722441!
        '
        'Line11_c1
        '
        Me.Line11_c1.Height = 0.3326772!
        Me.Line11_c1.Left = 3.62874!
        Me.Line11_c1.LineWeight = 1.0!
        Me.Line11_c1.Name = "Line11_c1"
        Me.Line11_c1.Top = 0.3897638!
        Me.Line11_c1.Width = 0.0!
        Me.Line11_c1.X1 = 3.62874!
        Me.Line11_c1.X2 = 3.62874!
        Me.Line11_c1.Y1 = 0.3897638!
        Me.Line11_c1.Y2 = 0.722441!
        '
        'Line12_c1
        '
        Me.Line12_c1.Height = 0.3326772!
        Me.Line12_c1.Left = 1.716142!
        Me.Line12_c1.LineWeight = 1.0!
        Me.Line12_c1.Name = "Line12_c1"
        Me.Line12_c1.Top = 0.3897638!
        Me.Line12_c1.Width = 0.0!
        Me.Line12_c1.X1 = 1.716142!
        Me.Line12_c1.X2 = 1.716142!
        Me.Line12_c1.Y1 = 0.3897638!
        Me.Line12_c1.Y2 = 0.722441!
        '
        'Line13_c1
        '
        Me.Line13_c1.Height = 0.3326772!
        Me.Line13_c1.Left = 1.219685!
        Me.Line13_c1.LineWeight = 1.0!
        Me.Line13_c1.Name = "Line13_c1"
        Me.Line13_c1.Top = 0.3897638!
        Me.Line13_c1.Width = 0.0!
        Me.Line13_c1.X1 = 1.219685!
        Me.Line13_c1.X2 = 1.219685!
        Me.Line13_c1.Y1 = 0.3897638!
        Me.Line13_c1.Y2 = 0.722441!
        '
        'Line14_c1
        '
        Me.Line14_c1.Height = 0.0!
        Me.Line14_c1.Left = 1.716142!
        Me.Line14_c1.LineWeight = 1.0!
        Me.Line14_c1.Name = "Line14_c1"
        Me.Line14_c1.Top = 0.5350394!
        Me.Line14_c1.Width = 3.800393!
        Me.Line14_c1.X1 = 1.716142!
        Me.Line14_c1.X2 = 5.516535!
        Me.Line14_c1.Y1 = 0.5350394!
        Me.Line14_c1.Y2 = 0.5350394!
        '
        'Line15_c1
        '
        Me.Line15_c1.Height = 0.0!
        Me.Line15_c1.Left = 6.503544!
        Me.Line15_c1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line15_c1.LineWeight = 1.0!
        Me.Line15_c1.Name = "Line15_c1"
        Me.Line15_c1.Top = 0.5854331!
        Me.Line15_c1.Width = 3.954726!
        Me.Line15_c1.X1 = 6.503544!
        Me.Line15_c1.X2 = 10.45827!
        Me.Line15_c1.Y1 = 0.5854331!
        Me.Line15_c1.Y2 = 0.5854331!
        '
        'Line25_c1
        '
        Me.Line25_c1.Height = 0.1874016!
        Me.Line25_c1.Left = 5.072442!
        Me.Line25_c1.LineWeight = 1.0!
        Me.Line25_c1.Name = "Line25_c1"
        Me.Line25_c1.Top = 0.5350394!
        Me.Line25_c1.Width = 0.0!
        Me.Line25_c1.X1 = 5.072442!
        Me.Line25_c1.X2 = 5.072442!
        Me.Line25_c1.Y1 = 0.5350394!
        Me.Line25_c1.Y2 = 0.722441!
        '
        'Line26_c1
        '
        Me.Line26_c1.Height = 0.1874016!
        Me.Line26_c1.Left = 3.180709!
        Me.Line26_c1.LineWeight = 1.0!
        Me.Line26_c1.Name = "Line26_c1"
        Me.Line26_c1.Top = 0.5350394!
        Me.Line26_c1.Width = 0.0!
        Me.Line26_c1.X1 = 3.180709!
        Me.Line26_c1.X2 = 3.180709!
        Me.Line26_c1.Y1 = 0.5350394!
        Me.Line26_c1.Y2 = 0.722441!
        '
        'lblVersion_1_0_0
        '
        Me.lblVersion_1_0_0.Height = 0.2!
        Me.lblVersion_1_0_0.HyperLink = Nothing
        Me.lblVersion_1_0_0.Left = 0.0!
        Me.lblVersion_1_0_0.Name = "lblVersion_1_0_0"
        Me.lblVersion_1_0_0.Style = ""
        Me.lblVersion_1_0_0.Text = "Label"
        Me.lblVersion_1_0_0.Top = 0.0!
        Me.lblVersion_1_0_0.Visible = False
        Me.lblVersion_1_0_0.Width = 0.2!
        '
        'Label16_c3
        '
        Me.Label16_c3.Height = 0.1665354!
        Me.Label16_c3.HyperLink = Nothing
        Me.Label16_c3.Left = 6.507481!
        Me.Label16_c3.Name = "Label16_c3"
        Me.Label16_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label16_c3.Text = "帳簿のみ保存の特例"
        Me.Label16_c3.Top = 0.5767717!
        Me.Label16_c3.Width = 1.135433!
        '
        'Line27_c1
        '
        Me.Line27_c1.Height = 0.1318896!
        Me.Line27_c1.Left = 7.642914!
        Me.Line27_c1.LineWeight = 1.0!
        Me.Line27_c1.Name = "Line27_c1"
        Me.Line27_c1.Top = 0.5854331!
        Me.Line27_c1.Width = 2.717972E-05!
        Me.Line27_c1.X1 = 7.642914!
        Me.Line27_c1.X2 = 7.642941!
        Me.Line27_c1.Y1 = 0.5854331!
        Me.Line27_c1.Y2 = 0.7173227!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2007874!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1_b1, Me.lblDenpyoNo_c2, Me.SerialNumber, Me.LineGroupHeaderUnder_c1})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.1417323!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'Shape1_b1
        '
        Me.Shape1_b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Shape1_b1.Height = 0.1771653!
        Me.Shape1_b1.Left = 0.0!
        Me.Shape1_b1.LineColor = System.Drawing.Color.White
        Me.Shape1_b1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1_b1.LineWeight = 0.0!
        Me.Shape1_b1.Name = "Shape1_b1"
        Me.Shape1_b1.RoundingRadius = 9.999999!
        Me.Shape1_b1.Top = 0.0!
        Me.Shape1_b1.Width = 10.45826!
        '
        'lblDenpyoNo_c2
        '
        Me.lblDenpyoNo_c2.Height = 0.1417323!
        Me.lblDenpyoNo_c2.HyperLink = Nothing
        Me.lblDenpyoNo_c2.Left = 0.0129919!
        Me.lblDenpyoNo_c2.Name = "lblDenpyoNo_c2"
        Me.lblDenpyoNo_c2.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: top"
        Me.lblDenpyoNo_c2.Text = "一連番号："
        Me.lblDenpyoNo_c2.Top = 0.0!
        Me.lblDenpyoNo_c2.Width = 0.6744095!
        '
        'SerialNumber
        '
        Me.SerialNumber.CanGrow = False
        Me.SerialNumber.Height = 0.1574803!
        Me.SerialNumber.Left = 0.6874016!
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.OutputFormat = resources.GetString("SerialNumber.OutputFormat")
        Me.SerialNumber.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; ddo-char-set: 1"
        Me.SerialNumber.Text = "XXXXXXXX"
        Me.SerialNumber.Top = 0.0!
        Me.SerialNumber.Width = 0.5177167!
        '
        'LineGroupHeaderUnder_c1
        '
        Me.LineGroupHeaderUnder_c1.AnchorBottom = True
        Me.LineGroupHeaderUnder_c1.Height = 0.0!
        Me.LineGroupHeaderUnder_c1.Left = 0.0!
        Me.LineGroupHeaderUnder_c1.LineWeight = 1.0!
        Me.LineGroupHeaderUnder_c1.Name = "LineGroupHeaderUnder_c1"
        Me.LineGroupHeaderUnder_c1.Top = 0.1409449!
        Me.LineGroupHeaderUnder_c1.Width = 10.45826!
        Me.LineGroupHeaderUnder_c1.X1 = 0.0!
        Me.LineGroupHeaderUnder_c1.X2 = 10.45826!
        Me.LineGroupHeaderUnder_c1.Y1 = 0.1409449!
        Me.LineGroupHeaderUnder_c1.Y2 = 0.1409449!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ZaiSpDenshiChoboHistoryOutputEdit
        '
        Me.MasterReport = False
        Me.Category = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Category.Report
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5986111!
        Me.PageSettings.Margins.Left = 0.7083333!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5986111!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.45833!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: MS UI Gothic; font-style: normal; text-decoration: none; font-weight: " & _
            "normal; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo" & _
            "-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: MS UI Gothic; font-size: 16pt; font-style: normal; font-weight: bold", "He" & _
            "ading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: MS UI Gothic; font-size: 14pt; font-style: normal; font-weight: bold", "He" & _
            "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: MS UI Gothic; font-size: 13pt; font-style: normal; font-weight: bold", "He" & _
            "ading3", "Normal"))
        CType(Me.KariName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateEra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiSeikyuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariSeikyuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KariCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KashiCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateMonthDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpeDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpeNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renban, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kessan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenpyoDateYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpeDateEra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoceAddName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyoNo_c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The constructor only builds the layout. Data bindings are deferred to DataInitialize.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' The whole C_ZaiSpHistoryDenpyoOut table becomes the DataSource, and ActiveReports prints one
    ''' Detail section per row in the table's order, so the row order here is the printed order.
    ''' </summary>
    Private Sub ZaiSpDenshiChoboHistoryOutputEdit_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' ReportStart runs before DataInitialize, so reportData and DataSource are ready
        ' before any field is bound. The next line reads reportData, so this assignment must
        ' come first.
        reportData = Me.OutputInfo.Customize

        ' 出力データソースの設定
        Me.DataSource = reportData.historyDenpyoOutData.C_ZaiSpHistoryDenpyoOut

        ' 顧問先の設定
        KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
        ' These are set once per run, not per row, so every page header shows the same client.
        KomonsakiName.Value = UserContext.Komonsaki.Name
    End Sub

    ''' <summary>
    ''' Each string must match a column name of C_ZaiSpHistoryDenpyoOut. The designer sample
    ''' texts only show in the layout editor.
    ''' </summary>
    Private Sub ZaiSpDenshiChoboHistoryOutputEdit_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' Grouping by SerialNumber starts a new group whenever the value differs from the
        ' previous row, so rows must arrive sorted by SerialNumber. If they are not, one
        ' serial number prints under several headers. The designer settings repeat this header
        ' on every page and keep it with its first detail row.
        GroupHeader1.DataField = "SerialNumber"
        ' The header box is bound to the same column as the group key, so the text it shows always
        ' equals the key of the group it heads.
        SerialNumber.DataField = "SerialNumber"

        ' The era comes from its own column rather than from formatting OpeDate, so the data
        ' source decides which era text is printed.
        OpeDateEra.DataField = "OpeDateEra"
        ' The column is OpeDate, even though the box is named OpeDateTime. The box shows date
        ' and time on two lines within its fixed height.
        OpeDateTime.DataField = "OpeDate"
        OpeNaiyo.DataField = "OpeNaiyo"
        ' Renban and Kessan stack in the column between Line16_c1 and Line17_c1, with the number
        ' on top and the settlement type below.
        Renban.DataField = "Renban"
        Kessan.DataField = "Kessan"

        ' DenpyoNumber is the top entry of the column between Line17_c1 and Line18_c1; the three
        ' date parts are placed under it.
        DenpyoNumber.DataField = "DenpyoNumber"

        ' The voucher date is split across three columns and three boxes, each with its own
        ' OutputFormat from resources. A change to how the date is split needs the data source and
        ' these three boxes changed together.
        DenpyoDateEra.DataField = "DenpyoDateEra"
        DenpyoDateYear.DataField = "DenpyoDateYear"
        DenpyoDateMonthDay.DataField = "DenpyoDateMonthDay"

        KariCode.DataField = "KariCode"
        KariName.DataField = "KariName"
        ' Input, invoice and both account sides bind to the *Name columns, so the boxes show
        ' text rather than codes. KazeiKbn binds to the raw value.
        KariInputKbn.DataField = "KariInputKbnName"
        ' The rate is bound as a raw value, so how it reads on paper depends on the OutputFormat
        ' loaded from resources for this box.
        KariZeiritsu.DataField = "KariZeiritsu"
        KariKazeiKbn.DataField = "KariKazeiKbn"
        KariSeikyuName.DataField = "KariSeikyuKbnName"
        ' The credit bindings mirror the debit bindings one for one. A column added to one side
        ' needs the same change on the other, or the two blocks stop lining up.
        KashiCode.DataField = "KashiCode"
        KashiName.DataField = "KashiName"
        KashiInputKbn.DataField = "KashiInputKbnName"
        KashiZeiritsu.DataField = "KashiZeiritsu"
        KashiKazeiKbn.DataField = "KashiKazeiKbn"
        KashiSeikyuName.DataField = "KashiSeikyuKbnName"

        ' This replaces the OutputFormat loaded from resources in InitializeComponent. Setting
        ' it here, after the designer code, is what makes it take effect.
        Kingaku.OutputFormat = Me.GetOutputFormat("#,##0")
        ' The pattern passed in is #,##0, which in .NET turns 1234567 into 1,234,567 and drops
        ' decimals by rounding. GetOutputFormat decides what is wrapped around that pattern.
        Kingaku.DataField = "Kingaku"
        ' The bracketed variant prints the tax in parentheses on the line under the amount, so
        ' it can be told apart from Kingaku in the same column.
        Shohizeigaku.OutputFormat = Me.GetOutputFormatWithBrackets("#,##0")
        Shohizeigaku.DataField = "Shohizeigaku"
        ' Tekiyo and InvoceAddName both start at 6.507 inch. Tekiyo sits above the dotted line and
        ' InvoceAddName sits below it, left of Line28_c1.
        Tekiyo.DataField = "Tekiyo"
        InvoceAddName.DataField = "InvoceAddName"

        ' UserID is nowrap with CanGrow off, so an ID wider than its 2.80 inch box is cut rather
        ' than wrapped onto a taller row.
        UserID.DataField = "UserID"
    End Sub

    ''' <summary>
    ''' Clearing the field stops the finished report instance from holding the result data.
    ''' reportData is Nothing outside a run.
    ''' </summary>
    Private Sub ZaiSpDenshiChoboHistoryOutputEdit_ReportEnd(sender As Object, e As EventArgs) Handles MyBase.ReportEnd
        ' インスタンス終了処理
        reportData = Nothing
    End Sub
End Class
