Partial Public Class ZaiHjHibetsuShukei2OutputEditSub2
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'メモ: 以下のプロシージャは Report Designer で必要です
    'Report Designer を使用して変更できます。  
    'Code Editor を使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiHjHibetsuShukei2OutputEditSub2))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblVersion_1_0_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblZandaka_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHassei_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape_b1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Hassei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Zandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line50_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZandaka_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHassei_c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hassei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b1, Me.Hassei, Me.Zandaka, Me.Line50_c1, Me.Line2_c1, Me.Line6_c1})
        Me.Detail.Height = 0.26875!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVersion_1_0_5})
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1_b3, Me.lblZandaka_c3, Me.lblHassei_c3, Me.KamokuName, Me.Line1_c1, Me.KamokuCode, Me.Line3_c1, Me.Line_c1, Me.Line5_c1, Me.Line4_c1})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.3958333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblVersion_1_0_5
        '
        Me.lblVersion_1_0_5.Height = 0.2!
        Me.lblVersion_1_0_5.HyperLink = Nothing
        Me.lblVersion_1_0_5.Left = 0.0!
        Me.lblVersion_1_0_5.Name = "lblVersion_1_0_5"
        Me.lblVersion_1_0_5.Style = ""
        Me.lblVersion_1_0_5.Text = "Label1"
        Me.lblVersion_1_0_5.Top = 0.0!
        Me.lblVersion_1_0_5.Visible = False
        Me.lblVersion_1_0_5.Width = 0.2!
        '
        'Shape1_b3
        '
        Me.Shape1_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1_b3.Height = 0.383!
        Me.Shape1_b3.Left = 0.0!
        Me.Shape1_b3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
        Me.Shape1_b3.LineWeight = 0.0!
        Me.Shape1_b3.Name = "Shape1_b3"
        Me.Shape1_b3.RoundingRadius = 9.999999!
        Me.Shape1_b3.Top = 0.012!
        Me.Shape1_b3.Width = 2.394!
        '
        'lblZandaka_c3
        '
        Me.lblZandaka_c3.Height = 0.185!
        Me.lblZandaka_c3.HyperLink = Nothing
        Me.lblZandaka_c3.Left = 1.452375!
        Me.lblZandaka_c3.Name = "lblZandaka_c3"
        Me.lblZandaka_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblZandaka_c3.Text = "残   高"
        Me.lblZandaka_c3.Top = 0.201!
        Me.lblZandaka_c3.Width = 0.564!
        '
        'lblHassei_c3
        '
        Me.lblHassei_c3.Height = 0.185!
        Me.lblHassei_c3.HyperLink = Nothing
        Me.lblHassei_c3.Left = 0.268!
        Me.lblHassei_c3.Name = "lblHassei_c3"
        Me.lblHassei_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.lblHassei_c3.Text = "発   生"
        Me.lblHassei_c3.Top = 0.201!
        Me.lblHassei_c3.Width = 0.564!
        '
        'KamokuName
        '
        Me.KamokuName.Height = 0.185!
        Me.KamokuName.Left = 0.556!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middle" &
    ""
        Me.KamokuName.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KamokuName.Top = 0.013!
        Me.KamokuName.Width = 1.126!
        '
        'Line1_c1
        '
        Me.Line1_c1.Height = 0.0!
        Me.Line1_c1.Left = 0.0!
        Me.Line1_c1.LineWeight = 3.0!
        Me.Line1_c1.Name = "Line1_c1"
        Me.Line1_c1.Top = 0.387!
        Me.Line1_c1.Width = 2.4!
        Me.Line1_c1.X1 = 0.0!
        Me.Line1_c1.X2 = 2.4!
        Me.Line1_c1.Y1 = 0.387!
        Me.Line1_c1.Y2 = 0.387!
        '
        'KamokuCode
        '
        Me.KamokuCode.Height = 0.185!
        Me.KamokuCode.Left = 0.007!
        Me.KamokuCode.Name = "KamokuCode"
        Me.KamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.KamokuCode.Text = "XXXX"
        Me.KamokuCode.Top = 0.013!
        Me.KamokuCode.Width = 0.315!
        '
        'Line3_c1
        '
        Me.Line3_c1.Height = 0.196!
        Me.Line3_c1.Left = 1.1!
        Me.Line3_c1.LineWeight = 2.0!
        Me.Line3_c1.Name = "Line3_c1"
        Me.Line3_c1.Top = 0.2!
        Me.Line3_c1.Width = 0.0!
        Me.Line3_c1.X1 = 1.1!
        Me.Line3_c1.X2 = 1.1!
        Me.Line3_c1.Y1 = 0.2!
        Me.Line3_c1.Y2 = 0.396!
        '
        'Line_c1
        '
        Me.Line_c1.Height = 0.0!
        Me.Line_c1.Left = 0.0!
        Me.Line_c1.LineWeight = 3.0!
        Me.Line_c1.Name = "Line_c1"
        Me.Line_c1.Top = 0.012!
        Me.Line_c1.Width = 2.4!
        Me.Line_c1.X1 = 0.0!
        Me.Line_c1.X2 = 2.4!
        Me.Line_c1.Y1 = 0.012!
        Me.Line_c1.Y2 = 0.012!
        '
        'Line5_c1
        '
        Me.Line5_c1.Height = 0.0!
        Me.Line5_c1.Left = 0.0!
        Me.Line5_c1.LineWeight = 2.0!
        Me.Line5_c1.Name = "Line5_c1"
        Me.Line5_c1.Top = 0.196!
        Me.Line5_c1.Width = 2.394!
        Me.Line5_c1.X1 = 0.0!
        Me.Line5_c1.X2 = 2.394!
        Me.Line5_c1.Y1 = 0.196!
        Me.Line5_c1.Y2 = 0.196!
        '
        'Line4_c1
        '
        Me.Line4_c1.Height = 0.383!
        Me.Line4_c1.Left = 2.392!
        Me.Line4_c1.LineWeight = 2.0!
        Me.Line4_c1.Name = "Line4_c1"
        Me.Line4_c1.Top = 0.012!
        Me.Line4_c1.Width = 0.0!
        Me.Line4_c1.X1 = 2.392!
        Me.Line4_c1.X2 = 2.392!
        Me.Line4_c1.Y1 = 0.012!
        Me.Line4_c1.Y2 = 0.395!
        '
        'Shape_b1
        '
        Me.Shape_b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape_b1.Height = 0.269!
        Me.Shape_b1.Left = 0.0!
        Me.Shape_b1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape_b1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
        Me.Shape_b1.LineWeight = 0.0!
        Me.Shape_b1.Name = "Shape_b1"
        Me.Shape_b1.RoundingRadius = 9.999999!
        Me.Shape_b1.Top = 0.0!
        Me.Shape_b1.Width = 2.394!
        '
        'Hassei
        '
        Me.Hassei.CanGrow = False
        Me.Hassei.Height = 0.181!
        Me.Hassei.Left = -0.035!
        Me.Hassei.Name = "Hassei"
        Me.Hassei.OutputFormat = resources.GetString("Hassei.OutputFormat")
        Me.Hassei.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 1"
        Me.Hassei.Text = "△99,999,999,999"
        Me.Hassei.Top = 0.054!
        Me.Hassei.Width = 1.115625!
        '
        'Zandaka
        '
        Me.Zandaka.CanGrow = False
        Me.Zandaka.Height = 0.181!
        Me.Zandaka.Left = 1.04!
        Me.Zandaka.Name = "Zandaka"
        Me.Zandaka.OutputFormat = resources.GetString("Zandaka.OutputFormat")
        Me.Zandaka.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 1"
        Me.Zandaka.Text = "△9,999,999,999,999"
        Me.Zandaka.Top = 0.054!
        Me.Zandaka.Width = 1.331!
        '
        'Line50_c1
        '
        Me.Line50_c1.Height = 0.0!
        Me.Line50_c1.Left = 0.0!
        Me.Line50_c1.LineWeight = 1.0!
        Me.Line50_c1.Name = "Line50_c1"
        Me.Line50_c1.Top = 0.263!
        Me.Line50_c1.Width = 2.4!
        Me.Line50_c1.X1 = 0.0!
        Me.Line50_c1.X2 = 2.4!
        Me.Line50_c1.Y1 = 0.263!
        Me.Line50_c1.Y2 = 0.263!
        '
        'Line2_c1
        '
        Me.Line2_c1.Height = 0.269!
        Me.Line2_c1.Left = 1.1!
        Me.Line2_c1.LineWeight = 2.0!
        Me.Line2_c1.Name = "Line2_c1"
        Me.Line2_c1.Top = 0.0!
        Me.Line2_c1.Width = 0.0!
        Me.Line2_c1.X1 = 1.1!
        Me.Line2_c1.X2 = 1.1!
        Me.Line2_c1.Y1 = 0.0!
        Me.Line2_c1.Y2 = 0.269!
        '
        'Line6_c1
        '
        Me.Line6_c1.Height = 0.269!
        Me.Line6_c1.Left = 2.392!
        Me.Line6_c1.LineWeight = 2.0!
        Me.Line6_c1.Name = "Line6_c1"
        Me.Line6_c1.Top = 0.0!
        Me.Line6_c1.Width = 0.0!
        Me.Line6_c1.X1 = 2.392!
        Me.Line6_c1.X2 = 2.392!
        Me.Line6_c1.Y1 = 0.0!
        Me.Line6_c1.Y2 = 0.269!
        '
        'ZaiHjHibetsuShukei2OutputEditSub2
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 2.4!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust:" &
            " inherit; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZandaka_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHassei_c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hassei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private lblVersion_1_0_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Shape1_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private lblZandaka_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHassei_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Shape_b1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private Hassei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Zandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line50_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
