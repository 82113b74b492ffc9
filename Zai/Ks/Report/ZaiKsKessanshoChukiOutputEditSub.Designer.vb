Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ZaiKsKessanshoChukiOutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private HeaderKomoku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Midashi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Daikomoku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomokuLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Chuki As GrapeCity.ActiveReports.SectionReportModel.RichTextBox
    Private Shokomoku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private JimushoName As GrapeCity.ActiveReports.SectionReportModel.TextBox
#Region "ActiveReports デザイナで生成されたコード"
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoChukiOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HeaderKomoku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Midashi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Daikomoku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomokuLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Chuki = New GrapeCity.ActiveReports.SectionReportModel.RichTextBox()
        Me.Shokomoku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.JimushoName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderKomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Midashi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Daikomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shokomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Chuki, Me.Shokomoku})
        Me.Detail.Height = 0.5!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName, Me.FromJigyoNendo, Me.lblVersion_1_0_5, Me.ToJigyoNendo})
        Me.ReportHeader.Height = 0.4!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.HeaderKomoku})
        Me.GroupHeader1.Height = 0.5729167!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.JimushoName})
        Me.GroupFooter1.Height = 0.1875!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Midashi, Me.Daikomoku, Me.KomokuLine})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader2.Height = 0.4!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'KomonsakiName
        '
        Me.KomonsakiName.Height = 0.1875!
        Me.KomonsakiName.Left = 0.0!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 11pt; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社サンプル９０１２３４５６７８９０"
        Me.KomonsakiName.Top = 0.09375!
        Me.KomonsakiName.Width = 3.09425!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.Height = 0.188!
        Me.FromJigyoNendo.Left = 5.00025!
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-size: 11pt; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成 19 年  4 月  1 日"
        Me.FromJigyoNendo.Top = 0.0!
        Me.FromJigyoNendo.Width = 1.969!
        '
        'lblVersion_1_0_5
        '
        Me.lblVersion_1_0_5.Height = 0.2!
        Me.lblVersion_1_0_5.HyperLink = Nothing
        Me.lblVersion_1_0_5.Left = 0.0!
        Me.lblVersion_1_0_5.Name = "lblVersion_1_0_5"
        Me.lblVersion_1_0_5.Style = ""
        Me.lblVersion_1_0_5.Text = "Label"
        Me.lblVersion_1_0_5.Top = 0.0!
        Me.lblVersion_1_0_5.Visible = False
        Me.lblVersion_1_0_5.Width = 0.2!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.Height = 0.188!
        Me.ToJigyoNendo.Left = 5.00025!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 11pt; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成 20 年  3 月 31 日"
        Me.ToJigyoNendo.Top = 0.1875!
        Me.ToJigyoNendo.Width = 1.969!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.313!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 2.8!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 16pt; ddo-char-set: 1"
        Me.lblTitle.Text = "個別注記表"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 1.4!
        '
        'HeaderKomoku
        '
        Me.HeaderKomoku.Height = 0.1875!
        Me.HeaderKomoku.Left = 0.3!
        Me.HeaderKomoku.Name = "HeaderKomoku"
        Me.HeaderKomoku.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
        Me.HeaderKomoku.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７"
        Me.HeaderKomoku.Top = 0.375!
        Me.HeaderKomoku.Width = 5.6375!
        '
        'Midashi
        '
        Me.Midashi.Height = 0.1875!
        Me.Midashi.Left = 0.0!
        Me.Midashi.Name = "Midashi"
        Me.Midashi.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
        Me.Midashi.Text = "1"
        Me.Midashi.Top = 0.1875!
        Me.Midashi.Width = 0.1835!
        '
        'Daikomoku
        '
        Me.Daikomoku.Height = 0.1875!
        Me.Daikomoku.Left = 0.3!
        Me.Daikomoku.Name = "Daikomoku"
        Me.Daikomoku.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
        Me.Daikomoku.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２国"
        Me.Daikomoku.Top = 0.1875!
        Me.Daikomoku.Width = 5.6375!
        '
        'KomokuLine
        '
        Me.KomokuLine.Height = 0.0!
        Me.KomokuLine.Left = 0.43125!
        Me.KomokuLine.LineWeight = 2.0!
        Me.KomokuLine.Name = "KomokuLine"
        Me.KomokuLine.Top = 0.273125!
        Me.KomokuLine.Width = 6.5!
        Me.KomokuLine.X1 = 0.43125!
        Me.KomokuLine.X2 = 6.93125!
        Me.KomokuLine.Y1 = 0.273125!
        Me.KomokuLine.Y2 = 0.273125!
        '
        'Chuki
        '
        Me.Chuki.AutoReplaceFields = True
        Me.Chuki.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Chuki.Height = 0.1!
        Me.Chuki.Left = 0.75!
        Me.Chuki.Name = "Chuki"
        Me.Chuki.RTF = resources.GetString("Chuki.RTF")
        Me.Chuki.Top = 0.375!
        Me.Chuki.Width = 6.2!
        '
        'Shokomoku
        '
        Me.Shokomoku.Height = 0.1875!
        Me.Shokomoku.Left = 0.45!
        Me.Shokomoku.Name = "Shokomoku"
        Me.Shokomoku.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
        Me.Shokomoku.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３"
        Me.Shokomoku.Top = 0.1875!
        Me.Shokomoku.Width = 5.15625!
        '
        'JimushoName
        '
        Me.JimushoName.Height = 0.1875!
        Me.JimushoName.Left = 2.297!
        Me.JimushoName.Name = "JimushoName"
        Me.JimushoName.Style = "font-size: 11pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.JimushoName.Text = "会計事務所名称８９０１２３４５６７８９０１２３４５６７８９０"
        Me.JimushoName.Top = 0.0!
        Me.JimushoName.Width = 4.6875!
        '
        'ZaiKsKessanshoChukiOutputEditSub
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-siz" & _
                    "e-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderKomoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Midashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Daikomoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shokomoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region


End Class
