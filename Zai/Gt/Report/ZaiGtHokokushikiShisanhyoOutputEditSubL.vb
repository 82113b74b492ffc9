' Prints one embedded inner report per item of this report's data source, with each item a code
' that chooses which row array the inner report shows. ReportStart builds the inner report and
' takes the parent report's row arrays, its manufacturing-cost title and its page-layout flag.
' FetchData ends the report once the counter i reaches the item count. Detail_Format reads the
' code at i, picks the matching array, rewrites each row's TitleName and hands the array to the
' inner report. ReportStart must run first, because it sets parentEdit and resets i and
' pageStartFlag.
Imports Jalnorex.Ixvorio.Framework.Library.CmCastCommon
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports GrapeCity.ActiveReports

<ClassVersionAttribute("1.3.0")> _
Public Class ZaiGtHokokushikiShisanhyoOutputEditSubL
    Inherits Zai.Fw.Report.ZaiFwAREditBase

#Region "変数定義"

    ''' <summary>
    ''' Replaced in ReportStart by the report's DataSource; each item is read with NInt as a code,
    ''' and its Count bounds the fetch loop.
    ''' </summary>
    Private cntData As New ArrayList
    ''' <summary>
    ''' Index of the next code in cntData; Detail_Format advances it by one per detail, and
    ''' FetchData compares it with cntData.Count.
    ''' </summary>
    Private i As Integer = 0
    ''' <summary>
    ''' Array picked for the current detail; its rows' TitleName values are rewritten in place
    ''' before it becomes the inner report's data source.
    ''' </summary>
    Dim setShisanhyoHakushiMeisaiRow() As C_ZaiShisanhyoHakushiMeisaiRow

    '内訳の判別用
    Dim shisanhyoHakushiMeisaiRow1() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow2() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow12() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow3() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow011() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow012() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow013() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow014() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow015() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow016() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow017() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow018() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow019() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow020() As C_ZaiShisanhyoHakushiMeisaiRow
    ''' <summary>
    ''' True for codes 101 to 110 and False for 1, 2, 3 and 12; a code outside these values leaves
    ''' both this flag and the picked array as the previous detail set them.
    ''' </summary>
    Public uchiwakeFlag As Boolean = False
    ''' <summary>
    ''' True from ReportStart through the first detail, then False from the second detail on.
    ''' </summary>
    Public pageStartFlag As Boolean
    Private shosaiSeizogenkaHyodai As String

    ''' <summary>
    ''' Parent report that supplies the row arrays, shosaiSeizogenkaHyodai and isPage1And2.
    ''' </summary>
    Private parentEdit As ZaiGtHokokushikiShisanhyoOutputEdit
#End Region
#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtHokokushikiShisanhyoOutputEditSubL))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblVersion_1_0_7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblVersion_1_0_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport, Me.lblVersion_1_0_7})
        Me.Detail.Height = 0.5!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.5!
        Me.SubReport.Left = 0!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiGtHokokushikiShisanhyoOutputEditSub"
        Me.SubReport.Top = 0!
        Me.SubReport.Width = 7.547!
        '
        'lblVersion_1_0_7
        '
        Me.lblVersion_1_0_7.Height = 0.15!
        Me.lblVersion_1_0_7.HyperLink = Nothing
        Me.lblVersion_1_0_7.Left = 0!
        Me.lblVersion_1_0_7.Name = "lblVersion_1_0_7"
        Me.lblVersion_1_0_7.Style = ""
        Me.lblVersion_1_0_7.Text = "Label"
        Me.lblVersion_1_0_7.Top = 0!
        Me.lblVersion_1_0_7.Visible = False
        Me.lblVersion_1_0_7.Width = 0.2!
        '
        'ZaiGtHokokushikiShisanhyoOutputEditSubL
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.552!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " &
                        "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; " &
                        "font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; " &
                        "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private lblVersion_1_0_7 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

    ''' <summary>
    ''' A new inner report is built on every run and gets this report's UserContext before being
    ''' placed in the SubReport control.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSubL_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim reportSub As New ZaiGtHokokushikiShisanhyoOutputEditSub
        '基底クラスへ設定情報を連携する
        reportSub.UserContext = UserContext
        reportSub.Script = ""
        SubReport.Report = reportSub

        parentEdit = ParentReport

#Region "プロパティ"
        cntData = DataSource
        shisanhyoHakushiMeisaiRow = parentEdit.shisanhyoHakushiMeisaiRow
        shisanhyoHakushiMeisaiRow1 = parentEdit.shisanhyoHakushiMeisaiRow1
        shisanhyoHakushiMeisaiRow2 = parentEdit.shisanhyoHakushiMeisaiRow2
        shisanhyoHakushiMeisaiRow3 = parentEdit.shisanhyoHakushiMeisaiRow3
        shisanhyoHakushiMeisaiRow12 = parentEdit.shisanhyoHakushiMeisaiRow12
        shisanhyoHakushiMeisaiRow011 = parentEdit.shisanhyoHakushiMeisaiRow011
        shisanhyoHakushiMeisaiRow012 = parentEdit.shisanhyoHakushiMeisaiRow012
        shisanhyoHakushiMeisaiRow013 = parentEdit.shisanhyoHakushiMeisaiRow013
        shisanhyoHakushiMeisaiRow014 = parentEdit.shisanhyoHakushiMeisaiRow014
        shisanhyoHakushiMeisaiRow015 = parentEdit.shisanhyoHakushiMeisaiRow015
        shisanhyoHakushiMeisaiRow016 = parentEdit.shisanhyoHakushiMeisaiRow016
        shisanhyoHakushiMeisaiRow017 = parentEdit.shisanhyoHakushiMeisaiRow017
        shisanhyoHakushiMeisaiRow018 = parentEdit.shisanhyoHakushiMeisaiRow018
        shisanhyoHakushiMeisaiRow019 = parentEdit.shisanhyoHakushiMeisaiRow019
        shisanhyoHakushiMeisaiRow020 = parentEdit.shisanhyoHakushiMeisaiRow020

        shosaiSeizogenkaHyodai = parentEdit.shosaiSeizogenkaHyodai

#End Region

        ' Resetting here makes a rerun start again from the first code with pageStartFlag set.
        i = 0
        pageStartFlag = True
    End Sub

    '行数処理
    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSubL_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Because Detail_Format adds one to i per detail, one detail is printed per code; with 3
        ' codes, fetches at i = 0, 1 and 2 continue and the fetch at i = 3 ends the report.
        If i = cntData.Count Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub


    '中間処理
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' With an empty code list, the inner report gets the parent's base array and the detail
        ' section is hidden.
        If cntData.Count = 0 Then
            SubReport.Report.DataSource = shisanhyoHakushiMeisaiRow
            Detail.Visible = False
        Else
            Detail.Visible = True

            '内訳取得
            Dim uchiwake As Integer = NInt(cntData.Item(i))
            ' Codes map to arrays directly: 1, 2, 3 and 12 to Row1, Row2, Row3 and Row12, and 101
            ' to 110 to Row011 to Row020, so 105 picks Row015.
            If uchiwake = 1 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow1
                uchiwakeFlag = False
            ElseIf uchiwake = 2 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow2
                uchiwakeFlag = False
            ElseIf uchiwake = 3 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow3
                uchiwakeFlag = False
            ElseIf uchiwake = 12 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow12
                uchiwakeFlag = False

                '内訳科目のグルーピング
            ElseIf uchiwake = 101 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow011
                uchiwakeFlag = True
            ElseIf uchiwake = 102 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow012
                uchiwakeFlag = True
            ElseIf uchiwake = 103 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow013
                uchiwakeFlag = True
            ElseIf uchiwake = 104 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow014
                uchiwakeFlag = True
            ElseIf uchiwake = 105 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow015
                uchiwakeFlag = True
            ElseIf uchiwake = 106 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow016
                uchiwakeFlag = True
            ElseIf uchiwake = 107 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow017
                uchiwakeFlag = True
            ElseIf uchiwake = 108 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow018
                uchiwakeFlag = True
            ElseIf uchiwake = 109 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow019
                uchiwakeFlag = True
            ElseIf uchiwake = 110 Then
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow020
                uchiwakeFlag = True
            End If

            ' Inside a breakdown group, a row with UchiwakeNumber 10 takes the parent's
            ' manufacturing-cost title and every other row takes its own UchiwakeHyodai.
            If uchiwakeFlag = True Then
                For x As Integer = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                    With setShisanhyoHakushiMeisaiRow(x)
                        If .UchiwakeNumber = 10 Then
                            .TitleName = shosaiSeizogenkaHyodai
                        Else
                            .TitleName = setShisanhyoHakushiMeisaiRow(x).UchiwakeHyodai
                        End If
                    End With
                Next
            Else
                '表区分による出力制御
                For x As Integer = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                    With setShisanhyoHakushiMeisaiRow(x)
                        ' HyoKbn 1 and 2 get one shared balance-sheet heading when the parent
                        ' prints both pages together, and otherwise separate asset and
                        ' liabilities-and-net-assets headings. HyoKbn 3 gets the income-statement
                        ' heading unless UchiwakeNumber is 10. Any other HyoKbn keeps its current
                        ' TitleName.
                        Select Case .HyoKbn
                            Case 1
                                If parentEdit.isPage1And2 = True Then
                                    .TitleName = "貸 借 対 照 表"
                                Else
                                    .TitleName = "資 産 の 部"
                                End If
                            Case 2
                                If parentEdit.isPage1And2 = True Then
                                    .TitleName = "貸 借 対 照 表"
                                Else
                                    .TitleName = "負 債 ・ 純 資 産 の 部"
                                End If
                            Case 3
                                If .UchiwakeNumber <> 10 Then
                                    .TitleName = "損 益 計 算 書"
                                Else
                                    .TitleName = shosaiSeizogenkaHyodai
                                End If
                        End Select
                    End With
                Next
            End If

            ' Checked before i is increased, so only the detail for the first code (i = 0) keeps
            ' pageStartFlag True.
            If i <> 0 Then
                pageStartFlag = False
            End If

            ' Must follow the title rewrite and come before the next FetchData, which compares i
            ' with the count to decide whether to end the report.
            i += 1

            ' Set after the titles are rewritten so the inner report prints the updated TitleName
            ' values.
            SubReport.Report.DataSource = setShisanhyoHakushiMeisaiRow

        End If
    End Sub

    ''' <summary>
    ''' No work is done at report end; all per-run state is reset in ReportStart instead.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSubL_ReportEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

    End Sub

End Class
