' Lays out the KamokuCode and Haifuritsu text boxes, with a hyphen label between them, as a
' subreport whose detail section fills columns across and then down. Before rows bind,
' DataInitialize reads HaifuKijunCode from the parent report, sets the column count to 8 or 16,
' and binds both text boxes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Report

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.8.60")> _
Public Class ZaiBmHaifuritsuOutputEditSub
    Inherits ZaiFwAREditBase

#Region "ActiveReports Designer generated code"
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private Haifuritsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private LblHaifun As GrapeCity.ActiveReports.SectionReportModel.Label
  Private lblVersion_1_0_4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Public Sub New()
    MyBase.New()
    InitializeComponent()
  End Sub
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiBmHaifuritsuOutputEditSub))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.Haifuritsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.LblHaifun = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblVersion_1_0_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    CType(Me.Haifuritsu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LblHaifun, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnCount = 8
    Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
    Me.Detail.ColumnSpacing = 0.0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Haifuritsu, Me.KamokuCode, Me.LblHaifun, Me.lblVersion_1_0_4})
    Me.Detail.Height = 0.1798611!
    Me.Detail.Name = "Detail"
    '
    'Haifuritsu
    '
    Me.Haifuritsu.CanGrow = False
    Me.Haifuritsu.Height = 0.181!
    Me.Haifuritsu.Left = 0.65625!
    Me.Haifuritsu.Name = "Haifuritsu"
    Me.Haifuritsu.OutputFormat = resources.GetString("Haifuritsu.OutputFormat")
    Me.Haifuritsu.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
    Me.Haifuritsu.Text = "100.0%"
    Me.Haifuritsu.Top = 0.0!
    Me.Haifuritsu.Width = 0.453!
    '
    'KamokuCode
    '
    Me.KamokuCode.CanGrow = False
    Me.KamokuCode.Height = 0.181!
    Me.KamokuCode.Left = 0.234375!
    Me.KamokuCode.Name = "KamokuCode"
    Me.KamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; vertical-align: midd" & _
    "le; ddo-char-set: 1"
    Me.KamokuCode.Text = "XXXX"
    Me.KamokuCode.Top = 0.0!
    Me.KamokuCode.Width = 0.3125!
    '
    'LblHaifun
    '
    Me.LblHaifun.Height = 0.181!
    Me.LblHaifun.HyperLink = Nothing
    Me.LblHaifun.Left = 0.5677083!
    Me.LblHaifun.Name = "LblHaifun"
    Me.LblHaifun.Style = "text-align: left"
    Me.LblHaifun.Text = "-"
    Me.LblHaifun.Top = 0.0!
    Me.LblHaifun.Width = 0.1354167!
    '
    'lblVersion_1_0_4
    '
    Me.lblVersion_1_0_4.Height = 0.15!
    Me.lblVersion_1_0_4.HyperLink = Nothing
    Me.lblVersion_1_0_4.Left = 0.0!
    Me.lblVersion_1_0_4.Name = "lblVersion_1_0_4"
    Me.lblVersion_1_0_4.Style = ""
    Me.lblVersion_1_0_4.Text = "Label"
    Me.lblVersion_1_0_4.Top = 0.0!
    Me.lblVersion_1_0_4.Visible = False
    Me.lblVersion_1_0_4.Width = 0.2!
    '
    'ZaiBmHaifuritsuOutputEditSub
    '
    Me.MasterReport = False
    Me.PageSettings.DefaultPaperSize = False
    Me.PageSettings.Margins.Bottom = 0.5902778!
    Me.PageSettings.Margins.Left = 0.7!
    Me.PageSettings.Margins.Right = 0.5!
    Me.PageSettings.Margins.Top = 0.6!
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
    Me.PageSettings.PaperHeight = 11.69306!
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PageSettings.PaperWidth = 8.268056!
    Me.PrintWidth = 8.938!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.Detail)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
            "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-ad" & _
            "just: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
            "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
    CType(Me.Haifuritsu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LblHaifun, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVersion_1_0_4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
  End Sub
#End Region

  ''' <summary>
  ''' ParentReport must be set and must expose a HaifuKijunCode field. DirectCast throws if that
  ''' field's value is neither Nothing nor a String.
  ''' </summary>
  Private Sub ZaiBmHaifuritsuOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
    ' Runs before rows are bound, so the column count and field bindings set here take effect for
    ' this run.
    Dim haifuKijunCode As String = DirectCast(ParentReport.Fields.Item("HaifuKijunCode").Value, String)

    ' Anything but "1", including a missing or empty code, gives 16 columns.
    If haifuKijunCode = "1" Then
      '配賦基準コード=1:部門マスタ表示名
      Detail.ColumnCount = 8
    Else
      '配賦基準コード<>1:補助科目・部課コード
      Detail.ColumnCount = 16
    End If

    ' These must match field names in the subreport's data source.
    KamokuCode.DataField = "ShiteiKamokuCode"
    Haifuritsu.DataField = "Haifuritsu"

  End Sub
End Class
