Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
' 2016/05/17 #23448 M2.帳簿／財務諸表(修正依頼№110)開始
Partial Public Class ZaiKsKessanshoYakuinOutputEditSub
	Inherits Global.Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

	Private YakuinText1 As TextBox

	Private YakuinText3 As TextBox

	Private YakuinText2 As TextBox

	Private SubReport1 As SubReport

	Private SubReport2 As SubReport

	' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
	Private YakuinKessanDate1 As TextBox

	Private KomonsakiName As TextBox

	Private YakuinKessanDate2 As TextBox
	' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了
	Private lblVersion_1_0_3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoYakuinOutputEditSub))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.YakuinText1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.YakuinText3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.YakuinText2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
		Me.SubReport2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
		' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
		Me.YakuinKessanDate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.YakuinKessanDate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了
		Me.lblVersion_1_0_3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		CType(Me.YakuinText1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.YakuinText3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.YakuinText2, System.ComponentModel.ISupportInitialize).BeginInit()
		' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
		CType(Me.YakuinKessanDate1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.YakuinKessanDate2, System.ComponentModel.ISupportInitialize).BeginInit()
		' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了
		CType(Me.lblVersion_1_0_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		' 
		' Detail
		' 
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.YakuinText1, Me.YakuinText3, Me.YakuinText2, Me.SubReport1, Me.SubReport2, Me.YakuinKessanDate1, Me.KomonsakiName, Me.YakuinKessanDate2, Me.lblVersion_1_0_3})
		Me.Detail.Height = 4.739583!
		Me.Detail.Name = "Detail"
		' 
		' YakuinText1
		' 
		Me.YakuinText1.Height = 0.25!
		Me.YakuinText1.Left = 1!
		Me.YakuinText1.MultiLine = False
		Me.YakuinText1.Name = "YakuinText1"
		Me.YakuinText1.Style = "font-size: 10.8pt; text-align: left; white-space: nowrap; ddo-char-set: 1"
		Me.YakuinText1.Text = "以上の通り提出します。２３４＠"
		Me.YakuinText1.Top = 0.5625!
		Me.YakuinText1.Width = 2.375!
		' 
		' YakuinText3
		' 
		Me.YakuinText3.CanGrow = False
		Me.YakuinText3.Height = 0.25!
		Me.YakuinText3.Left = 1!
		Me.YakuinText3.MultiLine = False
		Me.YakuinText3.Name = "YakuinText3"
		Me.YakuinText3.Style = "font-size: 10.8pt; text-align: left; white-space: nowrap; ddo-char-set: 1"
		Me.YakuinText3.Text = "＠２３４５６７８９０１２３４いずれも適法正確なる事を証明する。＠"
		Me.YakuinText3.Top = 3.28125!
		Me.YakuinText3.Width = 5.03125!
		' 
		' YakuinText2
		' 
		Me.YakuinText2.CanGrow = False
		Me.YakuinText2.Height = 0.25!
		Me.YakuinText2.Left = 1!
		Me.YakuinText2.MultiLine = False
		Me.YakuinText2.Name = "YakuinText2"
		Me.YakuinText2.Style = "font-size: 10.8pt; text-align: left; white-space: nowrap; ddo-char-set: 1"
		Me.YakuinText2.Text = "以上の決算書を公正妥当な監査基準により監査し３４５６７８９０１＠"
		Me.YakuinText2.Top = 3.03125!
		Me.YakuinText2.Width = 5.03125!
		' 
		' SubReport1
		' 
		Me.SubReport1.CloseBorder = False
		Me.SubReport1.Height = 0.25!
		Me.SubReport1.Left = 2.3135!
		Me.SubReport1.Name = "SubReport1"
		Me.SubReport1.Report = Nothing
		Me.SubReport1.ReportName = "ZaiKsKessanshoYakuinOutputEditSub2"
		Me.SubReport1.Top = 2.1875!
		Me.SubReport1.Width = 4.65!
		' 
		' SubReport2
		' 
		Me.SubReport2.CloseBorder = False
		Me.SubReport2.Height = 0.25!
		Me.SubReport2.Left = 2.314!
		Me.SubReport2.Name = "SubReport2"
		Me.SubReport2.Report = Nothing
		Me.SubReport2.ReportName = "ZaiKsKessanshoYakuinOutputEditSub2"
		Me.SubReport2.Top = 4.446!
		Me.SubReport2.Width = 4.65!
		' 
		' YakuinKessanDate1
		' 
		Me.YakuinKessanDate1.Height = 0.25!
		Me.YakuinKessanDate1.Left = 1.547!
		Me.YakuinKessanDate1.Name = "YakuinKessanDate1"
		Me.YakuinKessanDate1.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
		Me.YakuinKessanDate1.Text = "平成19年12月31日"
		Me.YakuinKessanDate1.Top = 1.2505!
		Me.YakuinKessanDate1.Width = 2!
		' 
		' KomonsakiName
		' 
		Me.KomonsakiName.Height = 0.25!
		Me.KomonsakiName.Left = 2.313!
		Me.KomonsakiName.Name = "KomonsakiName"
		Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
		Me.KomonsakiName.Text = "株式会社サンプル９０１２３４５６７８９＠"
		Me.KomonsakiName.Top = 1.7185!
		Me.KomonsakiName.Width = 3.1!
		' 
		' YakuinKessanDate2
		' 
		Me.YakuinKessanDate2.Height = 0.25!
		Me.YakuinKessanDate2.Left = 1.547!
		Me.YakuinKessanDate2.Name = "YakuinKessanDate2"
		Me.YakuinKessanDate2.Style = "font-size: 10.8pt; text-align: left; ddo-char-set: 1"
		Me.YakuinKessanDate2.Text = "平成19年12月31日"
		Me.YakuinKessanDate2.Top = 3.9755!
		Me.YakuinKessanDate2.Width = 2!
		' 
		' lblVersion_1_0_3
		' 
		Me.lblVersion_1_0_3.Height = 0.2!
		Me.lblVersion_1_0_3.HyperLink = Nothing
		Me.lblVersion_1_0_3.Left = 0!
		Me.lblVersion_1_0_3.Name = "lblVersion_1_0_3"
		Me.lblVersion_1_0_3.Style = ""
		Me.lblVersion_1_0_3.Text = "Label"
		Me.lblVersion_1_0_3.Top = 0!
		Me.lblVersion_1_0_3.Visible = False
		Me.lblVersion_1_0_3.Width = 0.2!
		' 
		' ZaiKsKessanshoYakuinOutputEditSub
		' 
		Me.MasterReport = False
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.6!
		Me.PageSettings.Margins.Left = 0.7!
		Me.PageSettings.Margins.Right = 0.5!
		Me.PageSettings.Margins.Top = 0.6!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69306F
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.268056F
		Me.PrintWidth = 7!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.Detail)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size" & "-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
		CType(Me.YakuinText1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.YakuinText3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.YakuinText2, System.ComponentModel.ISupportInitialize).EndInit()
		' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
		CType(Me.YakuinKessanDate1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.YakuinKessanDate2, System.ComponentModel.ISupportInitialize).EndInit()
		' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了
		CType(Me.lblVersion_1_0_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub

End Class
' 2016/05/17 #23448 M2.帳簿／財務諸表(修正依頼№110)終了
