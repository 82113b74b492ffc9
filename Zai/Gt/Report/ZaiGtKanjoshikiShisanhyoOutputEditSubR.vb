' Renders a list of section codes as a series of embedded sub-report passes, one per code.
' ReportStart creates the inner report, attaches it to the SubReport control, takes the code list
' from DataSource and copies the parent report's row-array references. FetchData ends the run once
' the counter reaches the list length. Detail_Format picks the row array for the current code,
' writes a title into each of its rows, sets the page-start and blank-output flags, advances the
' counter and binds the array to the inner report.
Imports System.Text
Imports System.Collections
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports GrapeCity.ActiveReports.Document
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Collections.Generic
Imports GrapeCity.ActiveReports
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.ActiveReports.Document.Section
''' <summary>
''' The parent report must be ZaiGtKanjoshikiShisanhyoOutputEdit, because both ReportStart and
''' Detail_Format cast ParentReport to that type and fail on any other parent.
''' </summary>
<ClassVersion("1.3.0")>
Public Class ZaiGtKanjoshikiShisanhyoOutputEditSubR
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
#Region " Member Variables "

    ''' <summary>
    ''' Holds the section codes and is replaced by DataSource in ReportStart. Detail_Format reads
    ''' the current entry with NullReplace.NInt and the look-ahead entry with CInt.
    ''' </summary>
    Dim cntData As New System.Collections.ArrayList
    ''' <summary>
    ''' Index of the entry being formatted. It is reset in ReportStart, incremented once per
    ''' Detail_Format pass and compared with cntData.Count in FetchData.
    ''' </summary>
    Dim i As Integer = 0
    ''' <summary>
    ''' The array chosen for the current entry. It is kept between passes, so a code outside 1 to 4
    ''' and 101 to 110 renders the previous entry's array again.
    ''' </summary>
    Dim setShisanhyoHakushiMeisaiRow() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow

    ''' <summary>
    ''' Bound to the inner report only when the code list is empty.
    ''' </summary>
    Dim shisanhyoHakushiMeisaiRow() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow1() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow2() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow201() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow202() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow3() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow4() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    '内訳内訳書
    Dim shisanhyoHakushiMeisaiRow011() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow012() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow013() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow014() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow015() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow016() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow017() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow018() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow019() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow020() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow

    ''' <summary>
    ''' Title given to breakdown rows whose UchiwakeNumber is 10. It is copied from the parent in
    ''' ReportStart.
    ''' </summary>
    Dim shosaiSeizogenkaHyodai As String

    ''' <summary>
    ''' True for codes 101 to 110 and False for codes 1 to 4. It decides which of the two titling
    ''' loops runs.
    ''' </summary>
    Public uchiwakeFlag As Boolean = False

    ''' <summary>
    ''' Set to True in ReportStart and cleared from the second entry on.
    ''' </summary>
    Public pageStartFlag As Boolean

    ''' <summary>
    ''' Recomputed on every detail pass by the look-ahead and by the last-entry check.
    ''' </summary>
    Public blankOutputKbn As Boolean = False
    '空欄出力区分
    Public blankWakuOutputKbn As Boolean
    '空欄枠出力区分
#End Region

    ''' <summary>
    ''' The SubReport control's Report is Nothing after InitializeComponent. ReportStart must run
    ''' before Detail_Format, which sets SubReport.Report.DataSource.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs once per report run. The entry counter, the first-page flag and every row array
    ''' reference are reloaded from the parent here, so state from an earlier run is not carried
    ''' over.
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSubR_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' A fresh inner report is created for each run, so no data binding carries over from an
        ' earlier run.
        Dim cntReport As New ZaiGtKanjoshikiShisanhyoOutputEditSub
        cntReport.UserContext = UserContext
        cntReport.Script = ""
        Me.SubReport.Report = cntReport

        Dim parReport As ZaiGtKanjoshikiShisanhyoOutputEdit

        'レポートの親インスタンスを取得し、親に定義されているプロパティへの参照をつくる
        parReport = CType(ParentReport, ZaiGtKanjoshikiShisanhyoOutputEdit)

        ' Each entry is a section code: 1 to 4 for the main statements, 101 to 110 for breakdown
        ' statements. Each code is rendered as one detail pass.
        cntData = DataSource

        ' Arrays are reference types, so these fields share the parent's arrays. Titles written
        ' into their rows in Detail_Format are visible through the parent's fields too.
        shisanhyoHakushiMeisaiRow = parReport.shisanhyoHakushiMeisaiRow
        '資産の部の簿価純資産価額
        shisanhyoHakushiMeisaiRow1 = parReport.shisanhyoHakushiMeisaiRow1
        shisanhyoHakushiMeisaiRow2 = parReport.shisanhyoHakushiMeisaiRow2
        shisanhyoHakushiMeisaiRow201 = parReport.shisanhyoHakushiMeisaiRow201
        shisanhyoHakushiMeisaiRow202 = parReport.shisanhyoHakushiMeisaiRow202
        shisanhyoHakushiMeisaiRow3 = parReport.shisanhyoHakushiMeisaiRow3
        shisanhyoHakushiMeisaiRow4 = parReport.shisanhyoHakushiMeisaiRow4
        '内訳内訳書
        shisanhyoHakushiMeisaiRow011 = parReport.shisanhyoHakushiMeisaiRow011
        shisanhyoHakushiMeisaiRow012 = parReport.shisanhyoHakushiMeisaiRow012
        shisanhyoHakushiMeisaiRow013 = parReport.shisanhyoHakushiMeisaiRow013
        shisanhyoHakushiMeisaiRow014 = parReport.shisanhyoHakushiMeisaiRow014
        shisanhyoHakushiMeisaiRow015 = parReport.shisanhyoHakushiMeisaiRow015
        shisanhyoHakushiMeisaiRow016 = parReport.shisanhyoHakushiMeisaiRow016
        shisanhyoHakushiMeisaiRow017 = parReport.shisanhyoHakushiMeisaiRow017
        shisanhyoHakushiMeisaiRow018 = parReport.shisanhyoHakushiMeisaiRow018
        shisanhyoHakushiMeisaiRow019 = parReport.shisanhyoHakushiMeisaiRow019
        shisanhyoHakushiMeisaiRow020 = parReport.shisanhyoHakushiMeisaiRow020
        shosaiSeizogenkaHyodai = parReport.shosaiSeizogenkaHyodai
        i = 0
        pageStartFlag = True


    End Sub
    ''' <summary>
    ''' i is advanced only in Detail_Format, so EOF comes after exactly one detail per entry in
    ''' cntData. An empty list reports EOF on the first fetch.
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSubR_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        If i = cntData.Count Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

#Region " Properties "

    ''' <summary>
    ''' The sections are declared WithEvents so that Detail_Format can handle Detail.Format through
    ''' its Handles clause.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private lblVersion_1_0_6 As GrapeCity.ActiveReports.SectionReportModel.Label

#End Region

#Region " 自動生成 "

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiGtKanjoshikiShisanhyoOutputEditSubR))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblVersion_1_0_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport, Me.lblVersion_1_0_6})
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
        Me.SubReport.ReportName = "ZaiGtKanjoshikiShisanhyoOutputEditSub"
        Me.SubReport.Top = 0!
        Me.SubReport.Width = 7.547!
        '
        'lblVersion_1_0_6
        '
        Me.lblVersion_1_0_6.Height = 0.15!
        Me.lblVersion_1_0_6.HyperLink = Nothing
        Me.lblVersion_1_0_6.Left = 0!
        Me.lblVersion_1_0_6.Name = "lblVersion_1_0_6"
        Me.lblVersion_1_0_6.Style = ""
        Me.lblVersion_1_0_6.Text = "Label"
        Me.lblVersion_1_0_6.Top = 0.125!
        Me.lblVersion_1_0_6.Visible = False
        Me.lblVersion_1_0_6.Width = 0.2!
        '
        'ZaiGtKanjoshikiShisanhyoOutputEditSubR
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inher" &
            "it; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region
    ''' <summary>
    ''' Runs once for each entry that FetchData did not mark as EOF. The order of steps matters: the
    ''' array is chosen and titled using the current i, and only then is i advanced, so the
    ''' look-ahead and last-entry checks see the next position.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        'Detail_Formatイベントから呼び出されたサブルーチンをコールする。
        If cntData.Count = 0 Then
            'データがない
            Me.SubReport.Report.DataSource = shisanhyoHakushiMeisaiRow
            ' With an empty list, the hidden detail prints nothing, and cntData(i) below is never
            ' reached.
            Detail.Visible = False
        Else
            Detail.Visible = True
            Dim loop1 As Integer
            Dim loop2 As Integer
            ' The current entry is read as an integer code. It decides both the row array and the
            ' titling mode.
            Dim InfoCode = NullReplace.NInt((cntData(i)))
            ' Code 101 maps to row array 011, up to 110 mapping to 020. Any other code leaves both
            ' the array and uchiwakeFlag as they were for the previous entry.
            If InfoCode = 1 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow1
                uchiwakeFlag = False
            ElseIf InfoCode = 2 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow2
                uchiwakeFlag = False
            ElseIf InfoCode = 3 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow3
                uchiwakeFlag = False
            ElseIf InfoCode = 4 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow4
                uchiwakeFlag = False
            ElseIf InfoCode = 101 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow011
                uchiwakeFlag = True
            ElseIf InfoCode = 102 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow012
                uchiwakeFlag = True
            ElseIf InfoCode = 103 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow013
                uchiwakeFlag = True
            ElseIf InfoCode = 104 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow014
                uchiwakeFlag = True
            ElseIf InfoCode = 105 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow015
                uchiwakeFlag = True
            ElseIf InfoCode = 106 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow016
                uchiwakeFlag = True
            ElseIf InfoCode = 107 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow017
                uchiwakeFlag = True
            ElseIf InfoCode = 108 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow018
                uchiwakeFlag = True
            ElseIf InfoCode = 109 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow019
                uchiwakeFlag = True
            ElseIf InfoCode = 110 Then
                setShisanhyoHakushiMeisaiRow = Me.shisanhyoHakushiMeisaiRow020
                uchiwakeFlag = True
            End If

            ' Breakdown rows take their title from their own UchiwakeHyodai. The exception is
            ' UchiwakeNumber 10, which takes the parent's shosaiSeizogenkaHyodai. For example, a
            ' row with UchiwakeNumber 3 shows its own UchiwakeHyodai.
            If uchiwakeFlag Then
                For loop1 = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                    With setShisanhyoHakushiMeisaiRow(loop1)
                        '内訳書名の設定
                        If .UchiwakeNumber = 10 Then
                            .TitleName = shosaiSeizogenkaHyodai
                        Else
                            .TitleName = setShisanhyoHakushiMeisaiRow(loop1).UchiwakeHyodai
                        End If
                    End With
                Next
            Else
                ' Main-statement rows are titled by HyoKbn and, for HyoKbn 2, by
                ' FusaiJunshisanKbn. Because the arrays are shared with the parent, these titles
                ' stay in the parent's rows after the run.
                For loop2 = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                    With setShisanhyoHakushiMeisaiRow(loop2)
                        ' Only HyoKbn 1 and 2 get a section title here. Codes 3 and 4 keep
                        ' whatever TitleName the row already holds. With HyoKbn 2, a
                        ' FusaiJunshisanKbn other than 1 or 2 also leaves the title unchanged.
                        Select Case .HyoKbn
                            Case 1
                                ' For example, a row with HyoKbn 1 is titled as the asset section.
                                ' A row with HyoKbn 2 and FusaiJunshisanKbn 2 is titled as the
                                ' net-asset section.
                                .TitleName = "資 産 の 部"
                            Case 2
                                If .FusaiJunshisanKbn = 1 Then
                                    .TitleName = "負 債 の 部"
                                ElseIf .FusaiJunshisanKbn = 2 Then
                                    .TitleName = "純 資 産 の 部"

                                End If
                            Case 3
                            Case 4
                        End Select
                    End With
                Next
            End If

            ' i is still the index of the current entry here, so pageStartFlag stays True only
            ' while the first entry is formatted.
            If Not i = 0 Then
                ' For entries {1, 2}: the first pass has i = 0 and keeps the flag True. The second
                ' pass has i = 1 and sets it False.
                pageStartFlag = False
            End If

            ' The counter advances before the look-ahead below, so cntData(i) now refers to the
            ' next entry.
            i = i + 1

            ' Look-ahead: a blank area is requested when the next entry is a breakdown code. For
            ' example, entries {1, 2, 101}: formatting entry 2 sees 101 and sets True. The Count
            ' test stops the lookup past the end on the last entry.
            If i < cntData.Count AndAlso 101 <= CInt(cntData(i)) AndAlso CInt(cntData(i)) <= 110 Then
                blankOutputKbn = True
            Else
                blankOutputKbn = False
            End If
            ' On the last entry the look-ahead is always False, so only the parent's
            ' blankWakuOutputKbn can turn on the blank output there. It sets both flags together.
            If (i = cntData.Count) AndAlso CType(ParentReport, ZaiGtKanjoshikiShisanhyoOutputEdit).blankWakuOutputKbn Then
                ' For entries {1, 2} with the parent flag True: the second pass leaves i = 2,
                ' which equals Count, so both flags become True.
                blankOutputKbn = True
                blankWakuOutputKbn = True
            Else
                ' blankOutputKbn is not touched in this branch, so it keeps the look-ahead result.
                blankWakuOutputKbn = False
            End If

            ' The sub-report is rebound on every detail pass, so each entry renders its own array.
            Me.SubReport.Report.DataSource = setShisanhyoHakushiMeisaiRow
        End If
    End Sub

    ''' <summary>
    ''' Nothing is cleared at the end of a run. The fields keep their last values until the next
    ''' ReportStart reloads them.
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSubR_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

    End Sub


End Class
