Partial Public Class ZaiKsKessanshoKanjoBSOutputEditSub2
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'レイアウトデータ
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblVersion_1_0_7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKingaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuName4KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuKakko2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineUnder_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Number As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName1KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName1KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KingakuKakko1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName3KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName2KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName2KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKanjoBSOutputEditSub2))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVersion_1_0_7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKingaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuName4KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuKakko2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineUnder_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Number = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName1KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName1KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuKakko1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName3KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName2KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName2KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName4KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName1KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName1KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName3KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName2KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName2KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuName4KakkoF, Me.KamokuName4, Me.KamokuName1, Me.KingakuKakko2, Me.Line1, Me.LineUnder_u, Me.Line2, Me.Line11, Me.Number, Me.KamokuName1KakkoF, Me.KamokuName1KakkoR, Me.Kingaku, Me.KingakuKakko1, Me.KamokuName2, Me.KamokuName3, Me.KamokuName3KakkoR, Me.KamokuName2KakkoF, Me.KamokuName2KakkoR})
        Me.Detail.Height = 0.21875!
        Me.Detail.Name = "Detail"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title, Me.Line12, Me.Line18, Me.Line3_u, Me.lblVersion_1_0_7})
        Me.GroupHeader1.Height = 0.21875!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line7, Me.Line8, Me.Line9_u, Me.Line10, Me.lblKamoku, Me.lblKingaku})
        Me.GroupHeader2.Height = 0.21875!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4, Me.Line5, Me.Tanni, Me.Line6})
        Me.GroupHeader3.Height = 0.21875!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Title
        '
        Me.Title.Height = 0.188!
        Me.Title.Left = 0.113!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.Title.Text = "資　　産　　の　　部"
        Me.Title.Top = 0.016!
        Me.Title.Width = 3.25!
        '
        'Line12
        '
        Me.Line12.AnchorBottom = True
        Me.Line12.Height = 0.22!
        Me.Line12.Left = 0.009!
        Me.Line12.LineWeight = 3.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.0!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 0.009!
        Me.Line12.X2 = 0.009!
        Me.Line12.Y1 = 0.0!
        Me.Line12.Y2 = 0.22!
        '
        'Line18
        '
        Me.Line18.AnchorBottom = True
        Me.Line18.Height = 0.22!
        Me.Line18.Left = 3.491!
        Me.Line18.LineWeight = 3.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 3.491!
        Me.Line18.X2 = 3.491!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 0.22!
        '
        'Line3_u
        '
        Me.Line3_u.Height = 0.0!
        Me.Line3_u.Left = 0.0!
        Me.Line3_u.LineWeight = 2.0!
        Me.Line3_u.Name = "Line3_u"
        Me.Line3_u.Top = 0.214!
        Me.Line3_u.Width = 3.5!
        Me.Line3_u.X1 = 0.0!
        Me.Line3_u.X2 = 3.5!
        Me.Line3_u.Y1 = 0.214!
        Me.Line3_u.Y2 = 0.214!
        '
        'lblVersion_1_0_7
        '
        Me.lblVersion_1_0_7.Height = 0.2!
        Me.lblVersion_1_0_7.HyperLink = Nothing
        Me.lblVersion_1_0_7.Left = 0.0!
        Me.lblVersion_1_0_7.Name = "lblVersion_1_0_7"
        Me.lblVersion_1_0_7.Style = ""
        Me.lblVersion_1_0_7.Text = "Label1"
        Me.lblVersion_1_0_7.Top = 0.0!
        Me.lblVersion_1_0_7.Visible = False
        Me.lblVersion_1_0_7.Width = 0.2!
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
        'Line8
        '
        Me.Line8.AnchorBottom = True
        Me.Line8.Height = 0.22!
        Me.Line8.Left = 3.491!
        Me.Line8.LineWeight = 3.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.491!
        Me.Line8.X2 = 3.491!
        Me.Line8.Y1 = 0.0!
        Me.Line8.Y2 = 0.22!
        '
        'Line9_u
        '
        Me.Line9_u.Height = 0.0!
        Me.Line9_u.Left = 0.0!
        Me.Line9_u.LineWeight = 2.0!
        Me.Line9_u.Name = "Line9_u"
        Me.Line9_u.Top = 0.214!
        Me.Line9_u.Width = 3.5!
        Me.Line9_u.X1 = 0.0!
        Me.Line9_u.X2 = 3.5!
        Me.Line9_u.Y1 = 0.214!
        Me.Line9_u.Y2 = 0.214!
        '
        'Line10
        '
        Me.Line10.AnchorBottom = True
        Me.Line10.Height = 0.22!
        Me.Line10.Left = 1.97!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 1.97!
        Me.Line10.X2 = 1.97!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.22!
        '
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.1875!
        Me.lblKamoku.HyperLink = Nothing
        Me.lblKamoku.Left = 0.0625!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.lblKamoku.Text = "科　　     目"
        Me.lblKamoku.Top = 0.015625!
        Me.lblKamoku.Width = 1.8125!
        '
        'lblKingaku
        '
        Me.lblKingaku.Height = 0.1875!
        Me.lblKingaku.HyperLink = Nothing
        Me.lblKingaku.Left = 1.975!
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.lblKingaku.Text = "金　　 額"
        Me.lblKingaku.Top = 0.016!
        Me.lblKingaku.Width = 1.5!
        '
        'Line4
        '
        Me.Line4.AnchorBottom = True
        Me.Line4.Height = 0.22!
        Me.Line4.Left = 0.009!
        Me.Line4.LineWeight = 3.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 0.009!
        Me.Line4.X2 = 0.009!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 0.22!
        '
        'Line5
        '
        Me.Line5.AnchorBottom = True
        Me.Line5.Height = 0.22!
        Me.Line5.Left = 3.491!
        Me.Line5.LineWeight = 3.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 3.491!
        Me.Line5.X2 = 3.491!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.22!
        '
        'Tanni
        '
        Me.Tanni.Height = 0.1875!
        Me.Tanni.Left = 3.115!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; ddo-char-set: 1"
        Me.Tanni.Text = "千円"
        Me.Tanni.Top = 0.016!
        Me.Tanni.Width = 0.3493748!
        '
        'Line6
        '
        Me.Line6.AnchorBottom = True
        Me.Line6.Height = 0.22!
        Me.Line6.Left = 1.97!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.0!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 1.97!
        Me.Line6.X2 = 1.97!
        Me.Line6.Y1 = 0.0!
        Me.Line6.Y2 = 0.22!
        '
        'KamokuName4KakkoF
        '
        Me.KamokuName4KakkoF.CanGrow = False
        Me.KamokuName4KakkoF.Height = 0.188!
        Me.KamokuName4KakkoF.Left = 0.025!
        Me.KamokuName4KakkoF.Name = "KamokuName4KakkoF"
        Me.KamokuName4KakkoF.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.KamokuName4KakkoF.Text = "【"
        Me.KamokuName4KakkoF.Top = 0.016!
        Me.KamokuName4KakkoF.Width = 0.172!
        '
        'KamokuName4
        '
        Me.KamokuName4.CanGrow = False
        Me.KamokuName4.Height = 0.188!
        Me.KamokuName4.Left = 0.188!
        Me.KamokuName4.Name = "KamokuName4"
        Me.KamokuName4.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuName4.Text = "＠２３４５６７８９０１"
        Me.KamokuName4.Top = 0.016!
        Me.KamokuName4.Width = 1.6875!
        '
        'KamokuName1
        '
        Me.KamokuName1.CanGrow = False
        Me.KamokuName1.Height = 0.188!
        Me.KamokuName1.Left = 0.291!
        Me.KamokuName1.Name = "KamokuName1"
        Me.KamokuName1.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuName1.Text = "１２３４５６７８９０"
        Me.KamokuName1.Top = 0.016!
        Me.KamokuName1.Width = 1.52!
        '
        'KingakuKakko2
        '
        Me.KingakuKakko2.CanGrow = False
        Me.KingakuKakko2.Height = 0.188!
        Me.KingakuKakko2.Left = 3.381!
        Me.KingakuKakko2.Name = "KingakuKakko2"
        Me.KingakuKakko2.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KingakuKakko2.Text = "】"
        Me.KingakuKakko2.Top = 0.016!
        Me.KingakuKakko2.Width = 0.172!
        '
        'Line1
        '
        Me.Line1.AnchorBottom = True
        Me.Line1.Height = 0.22!
        Me.Line1.Left = 0.009!
        Me.Line1.LineWeight = 3.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 0.009!
        Me.Line1.X2 = 0.009!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.22!
        '
        'LineUnder_u
        '
        Me.LineUnder_u.Height = 0.0!
        Me.LineUnder_u.Left = 0.0!
        Me.LineUnder_u.LineWeight = 2.0!
        Me.LineUnder_u.Name = "LineUnder_u"
        Me.LineUnder_u.Top = 0.214!
        Me.LineUnder_u.Width = 3.5!
        Me.LineUnder_u.X1 = 0.0!
        Me.LineUnder_u.X2 = 3.5!
        Me.LineUnder_u.Y1 = 0.214!
        Me.LineUnder_u.Y2 = 0.214!
        '
        'Line2
        '
        Me.Line2.AnchorBottom = True
        Me.Line2.Height = 0.22!
        Me.Line2.Left = 3.491!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 3.491!
        Me.Line2.X2 = 3.491!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.22!
        '
        'Line11
        '
        Me.Line11.AnchorBottom = True
        Me.Line11.Height = 0.22!
        Me.Line11.Left = 1.97!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 1.97!
        Me.Line11.X2 = 1.97!
        Me.Line11.Y1 = 0.0!
        Me.Line11.Y2 = 0.22!
        '
        'Number
        '
        Me.Number.CanGrow = False
        Me.Number.Height = 0.188!
        Me.Number.Left = 0.025125!
        Me.Number.Name = "Number"
        Me.Number.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.Number.Text = "Ⅲ"
        Me.Number.Top = 0.016!
        Me.Number.Width = 0.1875!
        '
        'KamokuName1KakkoF
        '
        Me.KamokuName1KakkoF.CanGrow = False
        Me.KamokuName1KakkoF.Height = 0.188!
        Me.KamokuName1KakkoF.Left = 0.135!
        Me.KamokuName1KakkoF.Name = "KamokuName1KakkoF"
        Me.KamokuName1KakkoF.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.KamokuName1KakkoF.Text = "【"
        Me.KamokuName1KakkoF.Top = 0.016!
        Me.KamokuName1KakkoF.Width = 0.172!
        '
        'KamokuName1KakkoR
        '
        Me.KamokuName1KakkoR.CanGrow = False
        Me.KamokuName1KakkoR.Height = 0.188!
        Me.KamokuName1KakkoR.Left = 1.797!
        Me.KamokuName1KakkoR.Name = "KamokuName1KakkoR"
        Me.KamokuName1KakkoR.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KamokuName1KakkoR.Text = "】"
        Me.KamokuName1KakkoR.Top = 0.016!
        Me.KamokuName1KakkoR.Width = 0.172!
        '
        'Kingaku
        '
        Me.Kingaku.CanGrow = False
        Me.Kingaku.Height = 0.188!
        Me.Kingaku.Left = 1.88!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowra" &
    "p; ddo-char-set: 1"
        Me.Kingaku.Text = "△012,345,678,900"
        Me.Kingaku.Top = 0.016!
        Me.Kingaku.Width = 1.5!
        '
        'KingakuKakko1
        '
        Me.KingakuKakko1.CanGrow = False
        Me.KingakuKakko1.Height = 0.18!
        Me.KingakuKakko1.Left = 1.928!
        Me.KingakuKakko1.Name = "KingakuKakko1"
        Me.KingakuKakko1.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.KingakuKakko1.Text = "【"
        Me.KingakuKakko1.Top = 0.016!
        Me.KingakuKakko1.Width = 0.172!
        '
        'KamokuName2
        '
        Me.KamokuName2.CanGrow = False
        Me.KamokuName2.Height = 0.188!
        Me.KamokuName2.Left = 0.435!
        Me.KamokuName2.Name = "KamokuName2"
        Me.KamokuName2.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuName2.Text = "１２３４５６７８"
        Me.KamokuName2.Top = 0.016!
        Me.KamokuName2.Width = 1.31!
        '
        'KamokuName3
        '
        Me.KamokuName3.CanGrow = False
        Me.KamokuName3.Height = 0.188!
        Me.KamokuName3.Left = 0.435!
        Me.KamokuName3.Name = "KamokuName3"
        Me.KamokuName3.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.KamokuName3.Text = "１２３４５６７８９"
        Me.KamokuName3.Top = 0.016!
        Me.KamokuName3.Width = 1.46!
        '
        'KamokuName3KakkoR
        '
        Me.KamokuName3KakkoR.CanGrow = False
        Me.KamokuName3KakkoR.Height = 0.188!
        Me.KamokuName3KakkoR.Left = 1.859!
        Me.KamokuName3KakkoR.Name = "KamokuName3KakkoR"
        Me.KamokuName3KakkoR.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KamokuName3KakkoR.Text = "】"
        Me.KamokuName3KakkoR.Top = 0.016!
        Me.KamokuName3KakkoR.Width = 0.172!
        '
        'KamokuName2KakkoF
        '
        Me.KamokuName2KakkoF.CanGrow = False
        Me.KamokuName2KakkoF.Height = 0.188!
        Me.KamokuName2KakkoF.Left = 0.278!
        Me.KamokuName2KakkoF.Name = "KamokuName2KakkoF"
        Me.KamokuName2KakkoF.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.KamokuName2KakkoF.Text = "【"
        Me.KamokuName2KakkoF.Top = 0.016!
        Me.KamokuName2KakkoF.Width = 0.172!
        '
        'KamokuName2KakkoR
        '
        Me.KamokuName2KakkoR.CanGrow = False
        Me.KamokuName2KakkoR.Height = 0.188!
        Me.KamokuName2KakkoR.Left = 1.718!
        Me.KamokuName2KakkoR.Name = "KamokuName2KakkoR"
        Me.KamokuName2KakkoR.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: mid" &
    "dle; ddo-char-set: 1"
        Me.KamokuName2KakkoR.Text = "】"
        Me.KamokuName2KakkoR.Top = 0.016!
        Me.KamokuName2KakkoR.Width = 0.172!
        '
        'ZaiKsKessanshoKanjoBSOutputEditSub2
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 3.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" &
            "-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-st" &
            "retch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" &
            "-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName4KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName1KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName1KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName3KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName2KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName2KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
