' Prints a report built from a list of integer codes, one Detail section per code, and drives the
' output of a multi-part financial statement. The first class's ReportStart must run before
' FetchData and Detail_Format, because it fills the code list, the row arrays, the index and the
' flags from the parent report. Each Detail then picks the row array that matches its code, writes
' a heading into every row's TitleName, and binds that array to the inner subreport. The second
' class runs a balance editor, a loss editor and a detail editor once for each header dataset,
' with a shared counter advanced after each pass.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 報告書式貸借対照表・活動計算書出力 Detailサブレポート
''' </summary>
<ClassVersion("1.3.0")>
Public Class ZaiGtHokokushikiShisanhyoOutputEditSubR
    Inherits ZaiFwAREditBase

    ''' <summary>
    ''' Replaced in ReportStart by this report's DataSource; its Count decides when FetchData
    ''' reports EOF, and each element is a code that Detail_Format looks up.
    ''' </summary>
    Private cntData As New ArrayList
    ''' <summary>
    ''' Index into cntData of the code for the next Detail; only Detail_Format advances it.
    ''' </summary>
    Private i As Integer = 0

    ''' <summary>
    ''' The array chosen for the current Detail; its rows get their TitleName rewritten before it is
    ''' bound to the inner subreport.
    ''' </summary>
    Private setShisanhyoHakushiMeisaiRow() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow

    ''' <summary>
    ''' Codes 1, 2, 3 and 12 select Row1, Row2, Row3 and Row12, and codes 101 to 110 select Row011
    ''' to Row020; the unsuffixed array is bound only when cntData is empty.
    ''' </summary>
    Private shisanhyoHakushiMeisaiRow() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow1() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow2() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow12() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow3() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow011() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow012() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow013() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow014() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow015() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow016() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow017() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow018() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow019() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private shisanhyoHakushiMeisaiRow020() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    ''' <summary>
    ''' Set on each Detail: True for codes 101 to 110 and False for 1, 2, 3 and 12; it picks which
    ''' titling loop runs.
    ''' </summary>
    Public uchiwakeFlag As Boolean = False
    ''' <summary>
    ''' True only while the first Detail is formatted, and False from the second Detail onward.
    ''' </summary>
    Public pageStartFlag As Boolean
    Private shosaiSeizogenkaHyodai As String
    ''' <summary>
    ''' Supplies the row arrays, the shared title text and isPage1And2.
    ''' </summary>
    Private parentEdit As ZaiGtHokokushikiShisanhyoOutputEdit

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private lblVersion_1_0_7 As GrapeCity.ActiveReports.SectionReportModel.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtHokokushikiShisanhyoOutputEditSubR))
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
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Height = 0!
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
        'ZaiGtHokokushikiShisanhyoOutputEditSubR
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
                "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit" &
                "; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
                "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Gives the inner report this report's UserContext and an empty script, then copies state from
    ''' ParentReport, which must be a ZaiGtHokokushikiShisanhyoOutputEdit for the implicit
    ''' conversion to succeed.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSubR_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim editSubReport As New ZaiGtHokokushikiShisanhyoOutputEditSub
        editSubReport.UserContext = Me.UserContext
        editSubReport.Script = ""
        SubReport.Report = editSubReport
        parentEdit = Me.ParentReport

        '科目リストのセット
        cntData = Me.DataSource

        ' Arrays are reference types, so these fields point at the parent's own arrays, and
        ' TitleName edits made later show up there too.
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


        ' Reset here so that each run starts from the first code with the page-start flag set.
        i = 0
        pageStartFlag = True
    End Sub

    ''' <summary>
    ''' One record is offered per code. For example, with Count 2: fetch at i=0, format sets i=1;
    ''' fetch at i=1, format sets i=2; the third fetch reports EOF.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSubR_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        If i = cntData.Count Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    ''' <summary>
    ''' Chooses the row array for code cntData(i), titles its rows, then binds it to the inner
    ''' subreport.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '【至急パッチ】明細が0件の場合のデータを作成
        If cntData.Count = 0 Then
            ' With no codes, the base array is bound and the section is hidden, and the index and
            ' flag steps are skipped.
            SubReport.Report.DataSource = shisanhyoHakushiMeisaiRow
            Detail.Visible = False
            Return
        End If
        Detail.Visible = True
        ' For example, cntData = {1, 101} gives Row1 untitled by breakdown first, then Row011 with
        ' uchiwakeFlag True. A code not listed here keeps the previous Detail's array and flag.
        Select Case NullReplace.NInt(cntData(i))
            Case 1
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow1
                uchiwakeFlag = False
            Case 2
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow2
                uchiwakeFlag = False
            Case 3
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow3
                uchiwakeFlag = False
            Case 12
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow12
                uchiwakeFlag = False
            Case 101
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow011
                uchiwakeFlag = True
            Case 102
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow012
                uchiwakeFlag = True
            Case 103
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow013
                uchiwakeFlag = True
            Case 104
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow014
                uchiwakeFlag = True
            Case 105
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow015
                uchiwakeFlag = True
            Case 106
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow016
                uchiwakeFlag = True
            Case 107
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow017
                uchiwakeFlag = True
            Case 108
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow018
                uchiwakeFlag = True
            Case 109
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow019
                uchiwakeFlag = True
            Case 110
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow020
                uchiwakeFlag = True
        End Select

        ' In breakdown arrays, rows whose UchiwakeNumber is 10 take the shared title, and every
        ' other row takes its own UchiwakeHyodai.
        If uchiwakeFlag = True Then '内訳の場合
            For j As Integer = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                With setShisanhyoHakushiMeisaiRow(j)
                    If .UchiwakeNumber = 10 Then       '該当行が合計の場合
                        .TitleName = shosaiSeizogenkaHyodai
                    Else
                        .TitleName = setShisanhyoHakushiMeisaiRow(j).UchiwakeHyodai
                    End If
                End With
            Next
        Else                                '非内訳の場合
            For k As Integer = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                With setShisanhyoHakushiMeisaiRow(k)
                    ' HyoKbn 1 and 2 get one common heading when the parent's isPage1And2 is True,
                    ' and otherwise separate asset and liability/net-asset headings. HyoKbn 3 uses
                    ' the shared title only when UchiwakeNumber is 10. Rows with any other HyoKbn
                    ' keep their existing TitleName.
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
        ' Checked before the increment, so the flag is cleared only on the second and later
        ' Details.
        If i <> 0 Then
            pageStartFlag = False
        End If

        ' The index is advanced here, not in FetchData, so the next fetch compares against the
        ' count of Details already formatted.
        i += 1
        SubReport.Report.DataSource = setShisanhyoHakushiMeisaiRow
    End Sub

    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSubR_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

    End Sub

End Class

''' <summary>
''' 貸借対照表・活動計算書帳票 出力イベント処理クラス
''' </summary>
<ClassVersion("10.1.0")>
Public Class ZaiGtHokokuShisanhyoFormOutputEditControl
    Inherits ZaiFwEditBase

    ' クラス名
    Private Const ClassName As String = "ZaiGtHokokuShisanhyoFormOutputEditControl"


    ''' <summary>
    ''' Taken from info.Customize. Its HairetsuNumber is the counter reset and advanced by
    ''' OutputEdit.
    ''' </summary>
    Private customInfo As ZaiGtShisanhyoFormOutputResultData


    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Starts HairetsuNumber at 0 and adds 1 after each header, so during each pass it equals the
    ''' loop index i. In each pass the editors run in a fixed order (balance, loss, detail), and
    ''' each receives the same Report and info. A flag value of 0 enables that editor.
    ''' </summary>
    Public Overloads Overrides Sub OutputEdit(ByVal Report As EngineBase, _
                                           ByVal info As OutputInfoItem)

        customInfo = info.Customize
        customInfo.HairetsuNumber = 0

        For i As Integer = 0 To customInfo.ShisanhyoFormHeaderDs.Length - 1

            If customInfo.OutputTaiKbn.Equals(0) Then
                Dim editTai As New ZaiGtHokokuShisanhyoFormTaiOutputEdit
                editTai.UserContext = Me.UserContext
                editTai.OutputEdit(Report, info)
            End If

            If customInfo.OutputSonKbn.Equals(0) Then
                Dim editSon As New ZaiGtHokokuShisanhyoFormSonOutputEdit
                editSon.UserContext = Me.UserContext
                editSon.OutputEdit(Report, info)
            End If

            If customInfo.OutputMeisaiKbn.Equals(0) Then
                ' The detail editor runs when OutputDataFlg is False, or when the i-th breakdown
                ' dataset has rows; for example, with OutputDataFlg True and zero rows, it is
                ' skipped.
                If False = customInfo.OutputDataFlg OrElse Not 0 = customInfo.ShisanhyoFormUchiMeisaiDs(i).C_ZaiShisanhyoFormUchiMeisai.Count Then
                    Dim editMeisai As New ZaiGtShisanhyoFormMeisaiOutputEdit
                    editMeisai.UserContext = Me.UserContext
                    editMeisai.OutputEdit(Report, info)
                End If
            End If
            customInfo.HairetsuNumber += 1
        Next
    End Sub

End Class
