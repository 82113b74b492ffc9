Partial Class ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1Title1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2Title1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Title1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiNameShita As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1Title2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2Title2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Title2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiNameUe As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line4_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineUnder_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameKakkoR1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameKakkoR2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuKakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1Title1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2Title1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiNameShita = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1Title2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2Title2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Title2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiNameUe = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineUnder_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameKakkoR1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameKakkoR2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuKakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiNameShita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiNameUe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameKakkoR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameKakkoR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuKakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuName2, Me.Line8, Me.Kingaku, Me.Line9, Me.Line10, Me.LineUnder_u, Me.KamokuName1, Me.KamokuNameKakkoF, Me.KamokuNameKakkoR1, Me.KamokuNameKakkoR2, Me.KingakuKakkoF, Me.KingakuKakkoR})
        Me.Detail.Height = 0.21875!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName, Me.lblVersion_1_0_7, Me.Line1Title1, Me.Line2Title1, Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title1, Me.KomonsakiNameShita, Me.Line1Title2, Me.Line2Title2, Me.Title2, Me.KomonsakiNameUe})
        Me.ReportHeader.Height = 0.8277778!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblKingaku, Me.Line, Me.Line1, Me.Line2, Me.Line3, Me.lblKamoku, Me.Line4_u})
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
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line5, Me.Line6, Me.Line7, Me.Tanni})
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
        Me.KomonsakiName.Left = 0.984375!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社　サンプル０１２３４５６７８９０"
        Me.KomonsakiName.Top = 0.5449063!
        Me.KomonsakiName.Width = 3.1!
        '
        'lblVersion_1_0_7
        '
        Me.lblVersion_1_0_7.Height = 0.2!
        Me.lblVersion_1_0_7.HyperLink = Nothing
        Me.lblVersion_1_0_7.Left = 0!
        Me.lblVersion_1_0_7.Name = "lblVersion_1_0_7"
        Me.lblVersion_1_0_7.Style = ""
        Me.lblVersion_1_0_7.Text = "Label1"
        Me.lblVersion_1_0_7.Top = 0!
        Me.lblVersion_1_0_7.Visible = False
        Me.lblVersion_1_0_7.Width = 0.2!
        '
        'Line1Title1
        '
        Me.Line1Title1.Height = 0!
        Me.Line1Title1.Left = 1.968!
        Me.Line1Title1.LineWeight = 1.0!
        Me.Line1Title1.Name = "Line1Title1"
        Me.Line1Title1.Top = 0.296!
        Me.Line1Title1.Width = 3.132!
        Me.Line1Title1.X1 = 1.968!
        Me.Line1Title1.X2 = 5.1!
        Me.Line1Title1.Y1 = 0.296!
        Me.Line1Title1.Y2 = 0.296!
        '
        'Line2Title1
        '
        Me.Line2Title1.Height = 0!
        Me.Line2Title1.Left = 1.968!
        Me.Line2Title1.LineWeight = 1.0!
        Me.Line2Title1.Name = "Line2Title1"
        Me.Line2Title1.Top = 0.326!
        Me.Line2Title1.Width = 3.132!
        Me.Line2Title1.X1 = 1.968!
        Me.Line2Title1.X2 = 5.1!
        Me.Line2Title1.Y1 = 0.326!
        Me.Line2Title1.Y2 = 0.326!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.188!
        Me.FromJigyoNendo.Left = 4.140625!
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日"
        Me.FromJigyoNendo.Top = 0.46875!
        Me.FromJigyoNendo.Width = 2.0!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.188!
        Me.ToJigyoNendo.Left = 4.140625!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.6343504!
        Me.ToJigyoNendo.Width = 2.0!
        '
        'Title1
        '
        Me.Title1.CanGrow = False
        Me.Title1.Height = 0.252!
        Me.Title1.Left = 2.0!
        Me.Title1.Name = "Title1"
        Me.Title1.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title1.Text = "販売費及び一般管理費"
        Me.Title1.Top = 0!
        Me.Title1.Width = 3.063!
        '
        'KomonsakiNameShita
        '
        Me.KomonsakiNameShita.CanGrow = False
        Me.KomonsakiNameShita.Height = 0.197!
        Me.KomonsakiNameShita.Left = 0.984!
        Me.KomonsakiNameShita.Name = "KomonsakiNameShita"
        Me.KomonsakiNameShita.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiNameShita.Text = "株式会社　サンプル０１２３４５６７８９０"
        Me.KomonsakiNameShita.Top = 0.634!
        Me.KomonsakiNameShita.Width = 3.1!
        '
        'Line1Title2
        '
        Me.Line1Title2.Height = 0!
        Me.Line1Title2.Left = 1.968!
        Me.Line1Title2.LineWeight = 1.0!
        Me.Line1Title2.Name = "Line1Title2"
        Me.Line1Title2.Top = 0.450125!
        Me.Line1Title2.Width = 3.132!
        Me.Line1Title2.X1 = 1.968!
        Me.Line1Title2.X2 = 5.1!
        Me.Line1Title2.Y1 = 0.450125!
        Me.Line1Title2.Y2 = 0.450125!
        '
        'Line2Title2
        '
        Me.Line2Title2.Height = 0!
        Me.Line2Title2.Left = 1.968!
        Me.Line2Title2.LineWeight = 1.0!
        Me.Line2Title2.Name = "Line2Title2"
        Me.Line2Title2.Top = 0.480125!
        Me.Line2Title2.Width = 3.132!
        Me.Line2Title2.X1 = 1.968!
        Me.Line2Title2.X2 = 5.1!
        Me.Line2Title2.Y1 = 0.480125!
        Me.Line2Title2.Y2 = 0.480125!
        '
        'Title2
        '
        Me.Title2.CanGrow = False
        Me.Title2.Height = 0.252!
        Me.Title2.Left = 2.0!
        Me.Title2.Name = "Title2"
        Me.Title2.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title2.Text = "販売費及び一般管理費"
        Me.Title2.Top = 0.154125!
        Me.Title2.Width = 3.063!
        '
        'KomonsakiNameUe
        '
        Me.KomonsakiNameUe.CanGrow = False
        Me.KomonsakiNameUe.Height = 0.197!
        Me.KomonsakiNameUe.Left = 0.984!
        Me.KomonsakiNameUe.Name = "KomonsakiNameUe"
        Me.KomonsakiNameUe.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiNameUe.Text = "株式会社　サンプル０１２３４５６７８９０"
        Me.KomonsakiNameUe.Top = 0.469!
        Me.KomonsakiNameUe.Width = 3.1!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.184!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 3.8!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.lblKingaku.Text = "金　 　　 額"
        Me.lblKingaku.Top = 0.025!
        Me.lblKingaku.Width = 2.313!
        '
        'Line
        '
        Me.Line.AnchorBottom = True
        Me.Line.Height = 0.214!
        Me.Line.Left = 0.915!
        Me.Line.LineWeight = 3.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.006!
        Me.Line.Width = 0!
        Me.Line.X1 = 0.915!
        Me.Line.X2 = 0.915!
        Me.Line.Y1 = 0.006!
        Me.Line.Y2 = 0.22!
        '
        'Line1
        '
        Me.Line1.AnchorBottom = True
        Me.Line1.Height = 0.214!
        Me.Line1.Left = 3.734!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.006!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 3.734!
        Me.Line1.X2 = 3.734!
        Me.Line1.Y1 = 0.006!
        Me.Line1.Y2 = 0.22!
        '
        'Line2
        '
        Me.Line2.AnchorBottom = True
        Me.Line2.Height = 0.214!
        Me.Line2.Left = 6.154!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.006!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 6.154!
        Me.Line2.X2 = 6.154!
        Me.Line2.Y1 = 0.006!
        Me.Line2.Y2 = 0.22!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.913!
        Me.Line3.LineWeight = 3.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.009!
        Me.Line3.Width = 5.25!
        Me.Line3.X1 = 0.913!
        Me.Line3.X2 = 6.163!
        Me.Line3.Y1 = 0.009!
        Me.Line3.Y2 = 0.009!
        '
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.184!
        Me.lblKamoku.HyperLink = Nothing
        Me.lblKamoku.Left = 0.938!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.lblKamoku.Text = "科　　　 　　目"
        Me.lblKamoku.Top = 0.025!
        Me.lblKamoku.Width = 2.748!
        '
        'Line4_u
        '
        Me.Line4_u.Height = 0!
        Me.Line4_u.Left = 0.915!
        Me.Line4_u.LineWeight = 2.0!
        Me.Line4_u.Name = "Line4_u"
        Me.Line4_u.Top = 0.214!
        Me.Line4_u.Width = 5.239!
        Me.Line4_u.X1 = 0.915!
        Me.Line4_u.X2 = 6.154!
        Me.Line4_u.Y1 = 0.214!
        Me.Line4_u.Y2 = 0.214!
        '
        'Line5
        '
        Me.Line5.AnchorBottom = True
        Me.Line5.Height = 0.22!
        Me.Line5.Left = 0.915!
        Me.Line5.LineWeight = 3.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 0.915!
        Me.Line5.X2 = 0.915!
        Me.Line5.Y1 = 0!
        Me.Line5.Y2 = 0.22!
        '
        'Line6
        '
        Me.Line6.AnchorBottom = True
        Me.Line6.Height = 0.22!
        Me.Line6.Left = 3.734!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 3.734!
        Me.Line6.X2 = 3.734!
        Me.Line6.Y1 = 0!
        Me.Line6.Y2 = 0.22!
        '
        'Line7
        '
        Me.Line7.AnchorBottom = True
        Me.Line7.Height = 0.22!
        Me.Line7.Left = 6.154!
        Me.Line7.LineWeight = 3.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 6.154!
        Me.Line7.X2 = 6.154!
        Me.Line7.Y1 = 0!
        Me.Line7.Y2 = 0.22!
        '
        'Tanni
        '
        Me.Tanni.Height = 0.1875!
        Me.Tanni.Left = 5.757!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 10.8pt; text-align: right; ddo-char-set: 1"
        Me.Tanni.Text = "千円"
        Me.Tanni.Top = 0.016!
        Me.Tanni.Width = 0.3493748!
        '
        'KamokuName2
        '
        Me.KamokuName2.CanGrow = False
        Me.KamokuName2.Height = 0.188!
        Me.KamokuName2.Left = 1.563!
        Me.KamokuName2.Name = "KamokuName2"
        Me.KamokuName2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.KamokuName2.Text = "科目名４５６７８９０１２"
        Me.KamokuName2.Top = 0.01699996!
        Me.KamokuName2.Width = 1.8!
        '
        'Line8
        '
        Me.Line8.AnchorBottom = True
        Me.Line8.Height = 0.22!
        Me.Line8.Left = 3.734!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 3.734!
        Me.Line8.X2 = 3.734!
        Me.Line8.Y1 = 0!
        Me.Line8.Y2 = 0.22!
        '
        'Kingaku
        '
        Me.Kingaku.CanGrow = False
        Me.Kingaku.Height = 0.188!
        Me.Kingaku.Left = 4.25!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap" & _
            "; ddo-char-set: 1"
        Me.Kingaku.Text = "△1,234,567,890,123"
        Me.Kingaku.Top = 0.016!
        Me.Kingaku.Width = 1.514!
        '
        'Line9
        '
        Me.Line9.AnchorBottom = True
        Me.Line9.Height = 0.22!
        Me.Line9.Left = 0.915!
        Me.Line9.LineWeight = 3.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 0.915!
        Me.Line9.X2 = 0.915!
        Me.Line9.Y1 = 0!
        Me.Line9.Y2 = 0.22!
        '
        'Line10
        '
        Me.Line10.AnchorBottom = True
        Me.Line10.Height = 0.22!
        Me.Line10.Left = 6.154!
        Me.Line10.LineWeight = 3.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 6.154!
        Me.Line10.X2 = 6.154!
        Me.Line10.Y1 = 0!
        Me.Line10.Y2 = 0.22!
        '
        'LineUnder_u
        '
        Me.LineUnder_u.Height = 0!
        Me.LineUnder_u.Left = 0.915!
        Me.LineUnder_u.LineWeight = 2.0!
        Me.LineUnder_u.Name = "LineUnder_u"
        Me.LineUnder_u.Top = 0.214!
        Me.LineUnder_u.Width = 5.239!
        Me.LineUnder_u.X1 = 0.915!
        Me.LineUnder_u.X2 = 6.154!
        Me.LineUnder_u.Y1 = 0.214!
        Me.LineUnder_u.Y2 = 0.214!
        '
        'KamokuName1
        '
        Me.KamokuName1.CanGrow = False
        Me.KamokuName1.Height = 0.188!
        Me.KamokuName1.Left = 1.563!
        Me.KamokuName1.Name = "KamokuName1"
        Me.KamokuName1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.KamokuName1.Text = "科目名４５６７８９０"
        Me.KamokuName1.Top = 0.01649999!
        Me.KamokuName1.Width = 1.52!
        '
        'KamokuNameKakkoF
        '
        Me.KamokuNameKakkoF.CanGrow = False
        Me.KamokuNameKakkoF.Height = 0.188!
        Me.KamokuNameKakkoF.Left = 1.39075!
        Me.KamokuNameKakkoF.Name = "KamokuNameKakkoF"
        Me.KamokuNameKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameKakkoF.Text = "【"
        Me.KamokuNameKakkoF.Top = 0.016!
        Me.KamokuNameKakkoF.Width = 0.1715!
        '
        'KamokuNameKakkoR1
        '
        Me.KamokuNameKakkoR1.CanGrow = False
        Me.KamokuNameKakkoR1.Height = 0.188!
        Me.KamokuNameKakkoR1.Left = 3.091875!
        Me.KamokuNameKakkoR1.Name = "KamokuNameKakkoR1"
        Me.KamokuNameKakkoR1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameKakkoR1.Text = "】"
        Me.KamokuNameKakkoR1.Top = 0.01700002!
        Me.KamokuNameKakkoR1.Width = 0.1715!
        '
        'KamokuNameKakkoR2
        '
        Me.KamokuNameKakkoR2.CanGrow = False
        Me.KamokuNameKakkoR2.Height = 0.188!
        Me.KamokuNameKakkoR2.Left = 3.373125!
        Me.KamokuNameKakkoR2.Name = "KamokuNameKakkoR2"
        Me.KamokuNameKakkoR2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuNameKakkoR2.Text = "】"
        Me.KamokuNameKakkoR2.Top = 0.01750004!
        Me.KamokuNameKakkoR2.Width = 0.1715!
        '
        'KingakuKakkoF
        '
        Me.KingakuKakkoF.CanGrow = False
        Me.KingakuKakkoF.Height = 0.188!
        Me.KingakuKakkoF.Left = 4.07825!
        Me.KingakuKakkoF.Name = "KingakuKakkoF"
        Me.KingakuKakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuKakkoF.Text = "【"
        Me.KingakuKakkoF.Top = 0.01649999!
        Me.KingakuKakkoF.Width = 0.1715!
        '
        'KingakuKakkoR
        '
        Me.KingakuKakkoR.CanGrow = False
        Me.KingakuKakkoR.Height = 0.188!
        Me.KingakuKakkoR.Left = 5.76375!
        Me.KingakuKakkoR.Name = "KingakuKakkoR"
        Me.KingakuKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KingakuKakkoR.Text = "】"
        Me.KingakuKakkoR.Top = 0.01800003!
        Me.KingakuKakkoR.Width = 0.1715!
        '
        'ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: b" & _
                        "old; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; fo" & _
                        "nt-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: b" & _
                        "old; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiNameShita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiNameUe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameKakkoR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameKakkoR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuKakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
