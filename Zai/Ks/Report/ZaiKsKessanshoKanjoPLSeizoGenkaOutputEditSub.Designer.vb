Partial Public Class ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub
    Inherits Zai.Fw.Report.ZaiFwAREditBase

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line4_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Number As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineKingakuL_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineKingakuR_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuNameL1KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL1KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL2KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL2KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameL3KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameRKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameRKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuLKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuLKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuRKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuRKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LineUnder_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Biko As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Number = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineKingakuL_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineKingakuR_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuNameL1KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL1KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL2KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL2KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameL3KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameRKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameRKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuLKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuLKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuRKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuRKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LineUnder_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Biko = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL2KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameL3KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameRKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameRKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuLKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuLKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuRKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuRKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Biko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KingakuR, Me.KingakuL, Me.Number, Me.Line8, Me.Line9, Me.Line10, Me.LineKingakuL_u, Me.Line12, Me.LineKingakuR_u, Me.KamokuNameL1KakkoF, Me.KamokuNameL1KakkoR, Me.KamokuNameL1, Me.KamokuNameL2, Me.KamokuNameL3, Me.KamokuNameR, Me.KamokuNameL2KakkoF, Me.KamokuNameL2KakkoR, Me.KamokuNameL3KakkoR, Me.KamokuNameRKakkoF, Me.KamokuNameRKakkoR, Me.KingakuLKakkoF, Me.KingakuLKakkoR, Me.KingakuRKakkoF, Me.KingakuRKakkoR, Me.LineUnder_u})
        Me.Detail.Height = 0.21875!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName, Me.lblVersion_1_0_8, Me.Line16, Me.Line17, Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title})
        Me.ReportHeader.Height = 0.81875!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Biko})
        Me.ReportFooter.Height = 0.1875!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line, Me.Line1, Me.Line2, Me.Line3, Me.lblKamoku, Me.lblKingaku, Me.Line4_u})
        Me.GroupHeader1.Height = 0.21875!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line5, Me.Line6, Me.Line13, Me.Line23, Me.Tanni})
        Me.GroupHeader2.Height = 0.21875!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.197!
        Me.KomonsakiName.Left = 0.328125!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸ５６７８９０"
        Me.KomonsakiName.Top = 0.5449063!
        Me.KomonsakiName.Width = 3.1!
        '
        'lblVersion_1_0_8
        '
        Me.lblVersion_1_0_8.Height = 0.2!
        Me.lblVersion_1_0_8.HyperLink = Nothing
        Me.lblVersion_1_0_8.Left = 0!
        Me.lblVersion_1_0_8.Name = "lblVersion_1_0_8"
        Me.lblVersion_1_0_8.Style = ""
        Me.lblVersion_1_0_8.Text = "Label1"
        Me.lblVersion_1_0_8.Top = 0!
        Me.lblVersion_1_0_8.Visible = False
        Me.lblVersion_1_0_8.Width = 0.2!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 1.843012!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.296!
        Me.Line16.Width = 3.188976!
        Me.Line16.X1 = 1.843012!
        Me.Line16.X2 = 5.031988!
        Me.Line16.Y1 = 0.296!
        Me.Line16.Y2 = 0.296!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 1.843012!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.319375!
        Me.Line17.Width = 3.188976!
        Me.Line17.X1 = 1.843012!
        Me.Line17.X2 = 5.031988!
        Me.Line17.Y1 = 0.319375!
        Me.Line17.Y2 = 0.319375!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.197!
        Me.FromJigyoNendo.Left = 4.8125!
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日"
        Me.FromJigyoNendo.Top = 0.46875!
        Me.FromJigyoNendo.Width = 2.0!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.197!
        Me.ToJigyoNendo.Left = 4.8125!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.6343504!
        Me.ToJigyoNendo.Width = 2.0!
        '
        'Title
        '
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 1.9615!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title.Text = "製 造 原 価 報 告 書"
        Me.Title.Top = 0!
        Me.Title.Width = 2.953!
        '
        'Line
        '
        Me.Line.AnchorBottom = True
        Me.Line.Height = 0.216!
        Me.Line.Left = 0.2505!
        Me.Line.LineWeight = 3.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.004!
        Me.Line.Width = 0!
        Me.Line.X1 = 0.2505!
        Me.Line.X2 = 0.2505!
        Me.Line.Y1 = 0.004!
        Me.Line.Y2 = 0.22!
        '
        'Line1
        '
        Me.Line1.AnchorBottom = True
        Me.Line1.Height = 0.216!
        Me.Line1.Left = 3.6255!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.004!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 3.6255!
        Me.Line1.X2 = 3.6255!
        Me.Line1.Y1 = 0.004!
        Me.Line1.Y2 = 0.22!
        '
        'Line2
        '
        Me.Line2.AnchorBottom = True
        Me.Line2.Height = 0.216!
        Me.Line2.Left = 6.8725!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.004!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 6.8725!
        Me.Line2.X2 = 6.8725!
        Me.Line2.Y1 = 0.004!
        Me.Line2.Y2 = 0.22!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.2505!
        Me.Line3.LineWeight = 3.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.009!
        Me.Line3.Width = 6.622!
        Me.Line3.X1 = 0.2505!
        Me.Line3.X2 = 6.8725!
        Me.Line3.Y1 = 0.009!
        Me.Line3.Y2 = 0.009!
        '
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.1875!
        Me.lblKamoku.HyperLink = Nothing
        Me.lblKamoku.Left = 0.3135!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middl" &
"e; ddo-char-set: 1"
        Me.lblKamoku.Text = "科　　　 　     　    　目"
        Me.lblKamoku.Top = 0.02!
        Me.lblKamoku.Width = 3.249!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.188!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 3.6875!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: middl" &
"e; ddo-char-set: 1"
        Me.lblKingaku.Text = "金　  　 　額"
        Me.lblKingaku.Top = 0.02!
        Me.lblKingaku.Width = 3.019125!
        '
        'Line4_u
        '
        Me.Line4_u.Height = 0!
        Me.Line4_u.Left = 0.2505!
        Me.Line4_u.LineWeight = 2.0!
        Me.Line4_u.Name = "Line4_u"
        Me.Line4_u.Top = 0.214!
        Me.Line4_u.Width = 6.622!
        Me.Line4_u.X1 = 0.2505!
        Me.Line4_u.X2 = 6.8725!
        Me.Line4_u.Y1 = 0.214!
        Me.Line4_u.Y2 = 0.214!
        '
        'Line5
        '
        Me.Line5.AnchorBottom = True
        Me.Line5.Height = 0.22!
        Me.Line5.Left = 0.2505!
        Me.Line5.LineWeight = 3.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 0.2505!
        Me.Line5.X2 = 0.2505!
        Me.Line5.Y1 = 0!
        Me.Line5.Y2 = 0.22!
        '
        'Line6
        '
        Me.Line6.AnchorBottom = True
        Me.Line6.Height = 0.22!
        Me.Line6.Left = 3.6255!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 3.6255!
        Me.Line6.X2 = 3.6255!
        Me.Line6.Y1 = 0!
        Me.Line6.Y2 = 0.22!
        '
        'Line13
        '
        Me.Line13.AnchorBottom = True
        Me.Line13.Height = 0.22!
        Me.Line13.Left = 6.8725!
        Me.Line13.LineWeight = 3.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 6.8725!
        Me.Line13.X2 = 6.8725!
        Me.Line13.Y1 = 0!
        Me.Line13.Y2 = 0.22!
        '
        'Line23
        '
        Me.Line23.AnchorBottom = True
        Me.Line23.Height = 0.22!
        Me.Line23.Left = 5.245!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0!
        Me.Line23.Width = 0!
        Me.Line23.X1 = 5.245!
        Me.Line23.X2 = 5.245!
        Me.Line23.Y1 = 0!
        Me.Line23.Y2 = 0.22!
        '
        'Tanni
        '
        Me.Tanni.Height = 0.1875!
        Me.Tanni.Left = 6.4905!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 10.8pt; text-align: right; ddo-char-set: 1"
        Me.Tanni.Text = "千円"
        Me.Tanni.Top = 0.016!
        Me.Tanni.Width = 0.3493748!
        '
        'KingakuR
        '
        Me.KingakuR.CanGrow = False
        Me.KingakuR.Height = 0.177!
        Me.KingakuR.Left = 5.295!
        Me.KingakuR.Name = "KingakuR"
        Me.KingakuR.OutputFormat = resources.GetString("KingakuR.OutputFormat")
        Me.KingakuR.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap" &
"; ddo-char-set: 1"
        Me.KingakuR.Text = "△1,901,234,567,890"
        Me.KingakuR.Top = 0.016!
        Me.KingakuR.Width = 1.506!
        '
        'KingakuL
        '
        Me.KingakuL.CanGrow = False
        Me.KingakuL.Height = 0.177!
        Me.KingakuL.Left = 3.675!
        Me.KingakuL.Name = "KingakuL"
        Me.KingakuL.OutputFormat = resources.GetString("KingakuL.OutputFormat")
        Me.KingakuL.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap" &
"; ddo-char-set: 1"
        Me.KingakuL.Text = "△1,901,234,567,890"
        Me.KingakuL.Top = 0.016!
        Me.KingakuL.Width = 1.506!
        '
        'Number
        '
        Me.Number.CanGrow = False
        Me.Number.Height = 0.188!
        Me.Number.Left = 0.3284999!
        Me.Number.Name = "Number"
        Me.Number.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Number.Text = "Ⅲ"
        Me.Number.Top = 0.016!
        Me.Number.Width = 0.1875!
        '
        'Line8
        '
        Me.Line8.AnchorBottom = True
        Me.Line8.Height = 0.22!
        Me.Line8.Left = 3.6255!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 3.6255!
        Me.Line8.X2 = 3.6255!
        Me.Line8.Y1 = 0!
        Me.Line8.Y2 = 0.22!
        '
        'Line9
        '
        Me.Line9.AnchorBottom = True
        Me.Line9.Height = 0.22!
        Me.Line9.Left = 0.2505!
        Me.Line9.LineWeight = 3.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 0.2505!
        Me.Line9.X2 = 0.2505!
        Me.Line9.Y1 = 0!
        Me.Line9.Y2 = 0.22!
        '
        'Line10
        '
        Me.Line10.AnchorBottom = True
        Me.Line10.Height = 0.22!
        Me.Line10.Left = 6.8725!
        Me.Line10.LineWeight = 3.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 6.8725!
        Me.Line10.X2 = 6.8725!
        Me.Line10.Y1 = 0!
        Me.Line10.Y2 = 0.22!
        '
        'LineKingakuL_u
        '
        Me.LineKingakuL_u.Height = 0!
        Me.LineKingakuL_u.Left = 3.626!
        Me.LineKingakuL_u.LineWeight = 2.0!
        Me.LineKingakuL_u.Name = "LineKingakuL_u"
        Me.LineKingakuL_u.Top = 0.214!
        Me.LineKingakuL_u.Width = 1.6195!
        Me.LineKingakuL_u.X1 = 3.626!
        Me.LineKingakuL_u.X2 = 5.2455!
        Me.LineKingakuL_u.Y1 = 0.214!
        Me.LineKingakuL_u.Y2 = 0.214!
        '
        'Line12
        '
        Me.Line12.AnchorBottom = True
        Me.Line12.Height = 0.22!
        Me.Line12.Left = 5.245!
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 5.245!
        Me.Line12.X2 = 5.245!
        Me.Line12.Y1 = 0!
        Me.Line12.Y2 = 0.22!
        '
        'LineKingakuR_u
        '
        Me.LineKingakuR_u.Height = 0!
        Me.LineKingakuR_u.Left = 5.245!
        Me.LineKingakuR_u.LineWeight = 2.0!
        Me.LineKingakuR_u.Name = "LineKingakuR_u"
        Me.LineKingakuR_u.Top = 0.214!
        Me.LineKingakuR_u.Width = 1.627501!
        Me.LineKingakuR_u.X1 = 5.245!
        Me.LineKingakuR_u.X2 = 6.8725!
        Me.LineKingakuR_u.Y1 = 0.214!
        Me.LineKingakuR_u.Y2 = 0.214!
        '
        'KamokuNameL1KakkoF
        '
        Me.KamokuNameL1KakkoF.CanGrow = False
        Me.KamokuNameL1KakkoF.Height = 0.188!
        Me.KamokuNameL1KakkoF.Left = 0.546875!
        Me.KamokuNameL1KakkoF.Name = "KamokuNameL1KakkoF"
        Me.KamokuNameL1KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL1KakkoF.Text = "【"
        Me.KamokuNameL1KakkoF.Top = 0.015625!
        Me.KamokuNameL1KakkoF.Width = 0.1715!
        '
        'KamokuNameL1KakkoR
        '
        Me.KamokuNameL1KakkoR.CanGrow = False
        Me.KamokuNameL1KakkoR.Height = 0.188!
        Me.KamokuNameL1KakkoR.Left = 2.51375!
        Me.KamokuNameL1KakkoR.Name = "KamokuNameL1KakkoR"
        Me.KamokuNameL1KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL1KakkoR.Text = "】"
        Me.KamokuNameL1KakkoR.Top = 0.016!
        Me.KamokuNameL1KakkoR.Width = 0.1715!
        '
        'KamokuNameL1
        '
        Me.KamokuNameL1.CanGrow = False
        Me.KamokuNameL1.Height = 0.188!
        Me.KamokuNameL1.Left = 0.731875!
        Me.KamokuNameL1.Name = "KamokuNameL1"
        Me.KamokuNameL1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
" ddo-char-set: 1"
        Me.KamokuNameL1.Text = "＠２３４５６７８９０１２"
        Me.KamokuNameL1.Top = 0.01649999!
        Me.KamokuNameL1.Width = 1.8!
        '
        'KamokuNameL2
        '
        Me.KamokuNameL2.CanGrow = False
        Me.KamokuNameL2.Height = 0.188!
        Me.KamokuNameL2.Left = 0.919375!
        Me.KamokuNameL2.Name = "KamokuNameL2"
        Me.KamokuNameL2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
" ddo-char-set: 1"
        Me.KamokuNameL2.Text = "＠２３４５６７８９０"
        Me.KamokuNameL2.Top = 0.01699996!
        Me.KamokuNameL2.Width = 1.52!
        '
        'KamokuNameL3
        '
        Me.KamokuNameL3.CanGrow = False
        Me.KamokuNameL3.Height = 0.188!
        Me.KamokuNameL3.Left = 0.919375!
        Me.KamokuNameL3.Name = "KamokuNameL3"
        Me.KamokuNameL3.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
" ddo-char-set: 1"
        Me.KamokuNameL3.Text = "＠２３４５６７８９０１２"
        Me.KamokuNameL3.Top = 0.01749992!
        Me.KamokuNameL3.Width = 1.8!
        '
        'KamokuNameR
        '
        Me.KamokuNameR.CanGrow = False
        Me.KamokuNameR.Height = 0.188!
        Me.KamokuNameR.Left = 1.606875!
        Me.KamokuNameR.Name = "KamokuNameR"
        Me.KamokuNameR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" &
" ddo-char-set: 1"
        Me.KamokuNameR.Text = "＠２３４５６７８９０１２"
        Me.KamokuNameR.Top = 0.01799989!
        Me.KamokuNameR.Width = 1.8!
        '
        'KamokuNameL2KakkoF
        '
        Me.KamokuNameL2KakkoF.CanGrow = False
        Me.KamokuNameL2KakkoF.Height = 0.188!
        Me.KamokuNameL2KakkoF.Left = 0.734375!
        Me.KamokuNameL2KakkoF.Name = "KamokuNameL2KakkoF"
        Me.KamokuNameL2KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL2KakkoF.Text = "【"
        Me.KamokuNameL2KakkoF.Top = 0.01612497!
        Me.KamokuNameL2KakkoF.Width = 0.1715!
        '
        'KamokuNameL2KakkoR
        '
        Me.KamokuNameL2KakkoR.CanGrow = False
        Me.KamokuNameL2KakkoR.Height = 0.188!
        Me.KamokuNameL2KakkoR.Left = 2.45125!
        Me.KamokuNameL2KakkoR.Name = "KamokuNameL2KakkoR"
        Me.KamokuNameL2KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL2KakkoR.Text = "】"
        Me.KamokuNameL2KakkoR.Top = 0.01649999!
        Me.KamokuNameL2KakkoR.Width = 0.1715!
        '
        'KamokuNameL3KakkoR
        '
        Me.KamokuNameL3KakkoR.CanGrow = False
        Me.KamokuNameL3KakkoR.Height = 0.188!
        Me.KamokuNameL3KakkoR.Left = 2.7325!
        Me.KamokuNameL3KakkoR.Name = "KamokuNameL3KakkoR"
        Me.KamokuNameL3KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameL3KakkoR.Text = "】"
        Me.KamokuNameL3KakkoR.Top = 0.01699996!
        Me.KamokuNameL3KakkoR.Width = 0.1715!
        '
        'KamokuNameRKakkoF
        '
        Me.KamokuNameRKakkoF.CanGrow = False
        Me.KamokuNameRKakkoF.Height = 0.188!
        Me.KamokuNameRKakkoF.Left = 1.421875!
        Me.KamokuNameRKakkoF.Name = "KamokuNameRKakkoF"
        Me.KamokuNameRKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameRKakkoF.Text = "【"
        Me.KamokuNameRKakkoF.Top = 0.01662493!
        Me.KamokuNameRKakkoF.Width = 0.1715!
        '
        'KamokuNameRKakkoR
        '
        Me.KamokuNameRKakkoR.CanGrow = False
        Me.KamokuNameRKakkoR.Height = 0.188!
        Me.KamokuNameRKakkoR.Left = 3.42!
        Me.KamokuNameRKakkoR.Name = "KamokuNameRKakkoR"
        Me.KamokuNameRKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameRKakkoR.Text = "】"
        Me.KamokuNameRKakkoR.Top = 0.01699996!
        Me.KamokuNameRKakkoR.Width = 0.1715!
        '
        'KingakuLKakkoF
        '
        Me.KingakuLKakkoF.CanGrow = False
        Me.KingakuLKakkoF.Height = 0.188!
        Me.KingakuLKakkoF.Left = 3.563!
        Me.KingakuLKakkoF.Name = "KingakuLKakkoF"
        Me.KingakuLKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuLKakkoF.Text = "【"
        Me.KingakuLKakkoF.Top = 0.017!
        Me.KingakuLKakkoF.Width = 0.1715!
        '
        'KingakuLKakkoR
        '
        Me.KingakuLKakkoR.CanGrow = False
        Me.KingakuLKakkoR.Height = 0.188!
        Me.KingakuLKakkoR.Left = 5.1855!
        Me.KingakuLKakkoR.Name = "KingakuLKakkoR"
        Me.KingakuLKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuLKakkoR.Text = "】"
        Me.KingakuLKakkoR.Top = 0.017!
        Me.KingakuLKakkoR.Width = 0.1715!
        '
        'KingakuRKakkoF
        '
        Me.KingakuRKakkoF.CanGrow = False
        Me.KingakuRKakkoF.Height = 0.188!
        Me.KingakuRKakkoF.Left = 5.172375!
        Me.KingakuRKakkoF.Name = "KingakuRKakkoF"
        Me.KingakuRKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuRKakkoF.Text = "【"
        Me.KingakuRKakkoF.Top = 0.01749999!
        Me.KingakuRKakkoF.Width = 0.1715!
        '
        'KingakuRKakkoR
        '
        Me.KingakuRKakkoR.CanGrow = False
        Me.KingakuRKakkoR.Height = 0.188!
        Me.KingakuRKakkoR.Left = 6.794875!
        Me.KingakuRKakkoR.Name = "KingakuRKakkoR"
        Me.KingakuRKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuRKakkoR.Text = "】"
        Me.KingakuRKakkoR.Top = 0.01749999!
        Me.KingakuRKakkoR.Width = 0.1715!
        '
        'LineUnder_u
        '
        Me.LineUnder_u.Height = 0!
        Me.LineUnder_u.Left = 0.2505!
        Me.LineUnder_u.LineWeight = 3.0!
        Me.LineUnder_u.Name = "LineUnder_u"
        Me.LineUnder_u.Top = 0.211!
        Me.LineUnder_u.Width = 6.622!
        Me.LineUnder_u.X1 = 0.2505!
        Me.LineUnder_u.X2 = 6.8725!
        Me.LineUnder_u.Y1 = 0.211!
        Me.LineUnder_u.Y2 = 0.211!
        '
        'Biko
        '
        Me.Biko.CanGrow = False
        Me.Biko.Height = 0.188!
        Me.Biko.Left = 0.3279999!
        Me.Biko.Name = "Biko"
        Me.Biko.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Biko.Text = "１２３４５６７８９０１２３４５６７８"
        Me.Biko.Top = 0.0005000011!
        Me.Biko.Width = 2.797!
        '
        'ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " &
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-si" &
                    "ze-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " &
                    "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL2KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameL3KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameRKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameRKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuLKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuLKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuRKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuRKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Biko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
