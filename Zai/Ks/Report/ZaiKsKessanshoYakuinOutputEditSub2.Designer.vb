Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class ZaiKsKessanshoYakuinOutputEditSub2
  Inherits Global.Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Private Yakushoku1 As TextBox

    Private Name As TextBox

    Private Yakushoku2 As TextBox
  Private lblVersion_1_0_2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoYakuinOutputEditSub2))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.Yakushoku1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Name = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Yakushoku2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblVersion_1_0_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    CType(Me.Yakushoku1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Name, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Yakushoku2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVersion_1_0_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    ' 
    ' Detail
    ' 
    Me.Detail.ColumnSpacing = 0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Yakushoku1, Me.Name, Me.Yakushoku2, Me.lblVersion_1_0_2})
    Me.Detail.Height = 0.3930556!
    Me.Detail.Name = "Detail"
    ' 
    ' Yakushoku1
    ' 
    Me.Yakushoku1.Height = 0.1875!
    Me.Yakushoku1.Left = 0!
    Me.Yakushoku1.Name = "Yakushoku1"
    Me.Yakushoku1.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: right; ddo-char-set: 128"
    Me.Yakushoku1.Text = "＠＠＠＠―――――――"
    Me.Yakushoku1.Top = 0!
    Me.Yakushoku1.Width = 1.875!
    ' 
    ' Name
    ' 
    Me.Name.Height = 0.1875!
    Me.Name.Left = 2.063!
    Me.Name.Name = "Name"
    Me.Name.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: left; ddo-char-set: 128"
    Me.Name.Text = "サンプル太郎７８９０１２３４５"
    Me.Name.Top = 0!
    Me.Name.Width = 2.562!
    ' 
    ' Yakushoku2
    ' 
    Me.Yakushoku2.Height = 0.1875!
    Me.Yakushoku2.Left = 1.015625!
    Me.Yakushoku2.Name = "Yakushoku2"
    Me.Yakushoku2.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center; ddo-char-set: 128"
    Me.Yakushoku2.Text = "ＡＢＣＤＥ"
    Me.Yakushoku2.Top = 0!
    Me.Yakushoku2.Width = 0.875!
    ' 
    ' lblVersion_1_0_2
    ' 
    Me.lblVersion_1_0_2.Height = 0.2!
    Me.lblVersion_1_0_2.HyperLink = Nothing
    Me.lblVersion_1_0_2.Left = 0!
    Me.lblVersion_1_0_2.Name = "lblVersion_1_0_2"
    Me.lblVersion_1_0_2.Style = ""
    Me.lblVersion_1_0_2.Text = "Label"
    Me.lblVersion_1_0_2.Top = 0!
    Me.lblVersion_1_0_2.Visible = False
    Me.lblVersion_1_0_2.Width = 0.2!
    ' 
    ' ZaiKsKessanshoYakuinOutputEditSub2
    ' 
    Me.MasterReport = False
    Me.PageSettings.DefaultPaperSize = False
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
    Me.PageSettings.PaperHeight = 11.69306F
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PageSettings.PaperWidth = 8.268056F
    Me.PrintWidth = 4.65!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.Detail)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; fon" & "t-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
    CType(Me.Yakushoku1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Name, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Yakushoku2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVersion_1_0_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
  End Sub

End Class
