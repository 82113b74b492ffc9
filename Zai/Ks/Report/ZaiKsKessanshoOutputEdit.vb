' Assembles one multi-section printed report in which every row of the control table becomes a
' detail section, and that row's SyoriKbn code chooses which subreport to embed or run.
' BeforeReportStart runs first: it loads the shared result data into m_CustomInfo, binds the
' control table and applies the A4 page setup. Detail_Format then runs once per row, stores row
' state in m_CustomInfo and passes that same object to every subreport it creates. Codes 31 and 33
' decide whether a later block shares their page, and codes 41 and 43 read that decision.
' ReportEnd removes the page recorded by code 61, then disposes and releases every subreport.
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiKsKessanshoOutputEdit
    Inherits ZaiFwAREditBase

#Region "Constants"
    ''' <summary>表示金額欄(1行)の高さ</summary>
    Private Const HanbaihiHeight As Single = 0.83
    ''' <summary>棚卸明細欄(1行)の高さ</summary>
    Private Const TanaoroshiHeight As Single = 0.64
    ''' <summary>販管費・棚卸明細欄(1行)の高さ </summary>
    Private Const DatailHankanhiTanaoroshiHeight As Single = 0.219
    ''' <summary>比較欄(1行)の高さ </summary>
    Private Const HikakuHeight As Single = 0.85

    ''' <summary>出力種類:A4</summary>
    Private Const OutputShuruiA4 As Integer = 0
    ''' <summary>出力種類:A3</summary>
    Private Const OutputShuruiA3 As Integer = 1
    ''' <summary>表紙：表題　出力位置：右</summary>
    Private Const OutputHyoshiRight As String = "1"

#End Region

#Region "Members"

    ''' <summary>
    ''' Result data shared by this report and every subreport it creates. It is cast from
    ''' OutputInfo.Customize in BeforeReportStart, so it must be set before any detail row is
    ''' formatted. Detail_Format writes OutputShorikbn, OutputGyosu and HanbaihiNextPageKbn into it
    ''' before each subreport is built. ReportEnd sets it to Nothing.
    ''' </summary>
    Private m_CustomInfo As Data.ZaiKsKessanshoResultData
    ''' <summary>
    ''' Index of a document page that ReportEnd removes, or -1 when no page should be removed.
    ''' Detail_Format resets it to -1 at the start of every row, and only code 61 sets it. The
    ''' recorded index therefore survives to ReportEnd only when the 61 row is the last row
    ''' formatted.
    ''' </summary>
    Private m_KabunushiEmptyPageIndex As Integer = -1 'NCN022-2020/09/11-2020_10月改正

    ''' <summary>
    ''' Each subreport kind has its own field so that ReportEnd can dispose whatever was created. A
    ''' field stays Nothing when its code never appears in the control data, or when the other
    ''' branch of its flag was taken.
    ''' </summary>
    Private hyoshiReport As ZaiKsKessanshoHyoshiOutputEditSub
    Private kanjoBSReport As ZaiKsKessanshoKanjoBSOutputEditSub
    Private hokokuBsReport As ZaiKsKessanshoHokokuBsOutputEditSub
    Private hikakuKessanReport1 As ZaiKsHikakuKessanshoOutputEditSub
    Private hikakuKessanKoseihiReport1 As ZaiKsHikakuKessanshoKoseihiOutputEditSub
    Private hikakuKessanReport2 As ZaiKsHikakuKessanshoOutputEditSub
    Private hikakuKessanKoseihiReport2 As ZaiKsHikakuKessanshoKoseihiOutputEditSub
    Private kanjoPLSeizoGenkaReport1 As ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub
    Private hokokuPLSeizoGenkaReport1 As ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub
    Private hikakuKessanReport3 As ZaiKsHikakuKessanshoOutputEditSub
    Private hikakuKessanKoseihiReport3 As ZaiKsHikakuKessanshoKoseihiOutputEditSub
    Private kanjoHankanhiTanaoroshiReport1 As ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub
    Private hikakuKessanReport4 As ZaiKsHikakuKessanshoOutputEditSub
    Private hikakuKessanKoseihiReport4 As ZaiKsHikakuKessanshoKoseihiOutputEditSub
    Private kanjoHankanhiTanaoroshiReport2 As ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub
    Private hikakuKessanReport5 As ZaiKsHikakuKessanshoOutputEditSub
    Private hikakuKessanKoseihiReport5 As ZaiKsHikakuKessanshoKoseihiOutputEditSub
    Private kanjoPLSeizoGenkaReport2 As ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub
    Private hokokuPLSeizoGenkaReport2 As ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub
    Private hikakuKessanReport6 As ZaiKsHikakuKessanshoOutputEditSub
    Private hikakuKessanKoseihiReport6 As ZaiKsHikakuKessanshoKoseihiOutputEditSub
    Private shainYokoReport As ZaiKsKessanshoShainYokoOutputEditSub
    Private kabuYokoReport As ZaiKsKessanshoKabuYokoOutputEditSub
    Private kabuTateReport As ZaiKsKessanshoKabuTateOutputEditSub
    Private shainTate2Report As ZaiKsKessanshoShainTate2OutputEditSub
    Private kabuTate2Report As ZaiKsKessanshoKabuTate2OutputEditSub
    Private kanjoRiekiReport As ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub
    Private hokokuRiekiReport As ZaiKsKessanshoHokokuRiekikinShobunOutputEditSub
    Private hikakuRiekiReport As ZaiKsHikakuKessanshoRiekikinShobunOutputEditSub
    Private chukiReport As ZaiKsKessanshoChukiOutputEditSub
    Private yakuinReport As ZaiKsKessanshoYakuinOutputEditSub

#End Region

#Region "constractor"
    ''' <summary>
    ''' Every page layout value is left to the designer and to BeforeReportStart, so the constructor
    ''' only runs the base setup and InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' The base report is constructed before InitializeComponent, so the designer code works on
        ' an initialized ActiveReports base. BoldOutputPermit is then turned off for the whole
        ' report.
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '太字出力は不許可
        Me.BoldOutputPermit = False

    End Sub
#End Region

#Region "Method,Funciton,Sub"

#End Region

#Region "ActiveReportsEvent"

    'INSERT S 20130702
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format


        ' Runs once per control row and chooses this section's content from the SyoriKbn code.
        ' Most codes create a fresh subreport, give it the user context and m_CustomInfo, clear
        ' its Script, and assign it to the SubReport control. Code 61 instead runs its subreport
        ' standalone and copies the pages it produces. The outcome for the next row depends on
        ' what this row leaves in NewColumn and NewPage.
        Try
            ' Every row starts from the same defaults: break to a new column after the section and
            ' add no page break. Individual codes then override these values, so a setting made by
            ' one row never carries over to the next.
            Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
            Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None

            ' SyoriKbn is read from the current row of the control table bound in
            ' BeforeReportStart.
            Dim shorikbn As Integer = NullReplace.NInt(Me.Fields("SyoriKbn").Value)

            ' The code is published through m_CustomInfo so the subreport built below can see
            ' which section it is rendering. The row count is reset so that only codes 31, 33, 41
            ' and 43 can leave a non-zero value. HanbaihiNextPageKbn is not reset here, so its
            ' value carries from code 31 or 33 through to 41 or 43.
            m_CustomInfo.OutputShorikbn = shorikbn
            m_KabunushiEmptyPageIndex = -1
            m_CustomInfo.OutputGyosu = 0

            ' The subreport is cleared first. A code that matches no case, or code 61, which
            ' appends pages itself, then embeds nothing instead of reusing the previous row's
            ' subreport.
            SubReport.Report = Nothing
            ' SubReport.Left persists between rows. Resetting it to 0.23 on every A3 row keeps the
            ' cover's 0.7 offset from leaking into later sections. For A4, BeforeReportStart fixes
            ' it at 0.
            If m_CustomInfo.KessanshoShiji.OutputShurui = OutputShuruiA3 Then
                SubReport.Left = 0.23F
            End If
            '処理区分　0:空白　10:表紙
            Select Case shorikbn
                ' A code 0 row embeds nothing. BeforeAfter breaks the column both before and after
                ' the section, which leaves an empty column.
                Case 0
                    SubReport.Report = Nothing
                    Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.BeforeAfter

                ' Cover section. NewPage.After makes whatever follows the cover start on a new
                ' page.
                Case 10
                    Me.hyoshiReport = New ZaiKsKessanshoHyoshiOutputEditSub
                    Me.hyoshiReport.UserContext = Me.UserContext
                    Me.hyoshiReport.OutputInfo.Customize = m_CustomInfo
                    Me.hyoshiReport.Script = ""
                    SubReport.Report = Me.hyoshiReport
                    Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After

                    If m_CustomInfo.KessanshoShiji.OutputShurui = OutputShuruiA3 Then
                        'INSERT S 20140520 不具合対応Redmine#1527
                        If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanHyoshiHyodaiPosKbn = OutputHyoshiRight Then
                            ' The wider 0.7 offset applies only on A3 and only when row 0 of the
                            ' output style asks for the title on the right. Row 0 must exist, or
                            ' the indexer throws.
                            SubReport.Left = 0.7F
                        End If
                        'INSERT E 20140520 不具合対応Redmine#1527
                    End If

                ' No DataSource is assigned here; this subreport receives only m_CustomInfo.
                Case 11
                    Me.kanjoBSReport = New ZaiKsKessanshoKanjoBSOutputEditSub
                    Me.kanjoBSReport.UserContext = Me.UserContext
                    Me.kanjoBSReport.OutputInfo.Customize = m_CustomInfo
                    Me.kanjoBSReport.Script = ""
                    SubReport.Report = Me.kanjoBSReport

                Case 12

                    '報告式用
                    Me.hokokuBsReport = New ZaiKsKessanshoHokokuBsOutputEditSub
                    Me.hokokuBsReport.UserContext = Me.UserContext
                    Me.hokokuBsReport.OutputInfo.Customize = m_CustomInfo
                    ' This variant of the first block is bound to the TaishakuDs balance table
                    ' rather than relying on m_CustomInfo alone.
                    Me.hokokuBsReport.DataSource = m_CustomInfo.TaishakuDs.C_ZaiKessanshoZandaka
                    Me.hokokuBsReport.Script = ""
                    SubReport.Report = Me.hokokuBsReport

                Case 13
                    ' The Boolean style flag in row 0 of the output style selects the plain
                    ' comparison subreport (False) or the Koseihi variant (True). Both are bound
                    ' to the same table. Codes 14, 23, 33, 43 and 53 repeat this choice with their
                    ' own tables.
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                        Me.hikakuKessanReport1 = New ZaiKsHikakuKessanshoOutputEditSub
                        Me.hikakuKessanReport1.UserContext = Me.UserContext
                        Me.hikakuKessanReport1.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanReport1.DataSource = m_CustomInfo.ShisanDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanReport1.Script = ""
                        SubReport.Report = Me.hikakuKessanReport1
                    ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                        Me.hikakuKessanKoseihiReport1 = New ZaiKsHikakuKessanshoKoseihiOutputEditSub
                        Me.hikakuKessanKoseihiReport1.UserContext = Me.UserContext
                        Me.hikakuKessanKoseihiReport1.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanKoseihiReport1.DataSource = m_CustomInfo.ShisanDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanKoseihiReport1.Script = ""
                        SubReport.Report = Me.hikakuKessanKoseihiReport1
                    End If

                Case 14
                    ' Same choice as code 13, bound to FusaiJunshisanDs instead of ShisanDs.
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                        Me.hikakuKessanReport2 = New ZaiKsHikakuKessanshoOutputEditSub
                        Me.hikakuKessanReport2.UserContext = Me.UserContext
                        Me.hikakuKessanReport2.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanReport2.DataSource = m_CustomInfo.FusaiJunshisanDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanReport2.Script = ""
                        SubReport.Report = Me.hikakuKessanReport2
                    ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                        Me.hikakuKessanKoseihiReport2 = New ZaiKsHikakuKessanshoKoseihiOutputEditSub
                        Me.hikakuKessanKoseihiReport2.UserContext = Me.UserContext
                        Me.hikakuKessanKoseihiReport2.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanKoseihiReport2.DataSource = m_CustomInfo.FusaiJunshisanDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanKoseihiReport2.Script = ""
                        SubReport.Report = Me.hikakuKessanKoseihiReport2
                    End If

                ' Codes 21, 22 and 23 all read SonekiDs and differ only in which subreport lays
                ' the data out.
                Case 21
                    Me.kanjoPLSeizoGenkaReport1 = New ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub
                    Me.kanjoPLSeizoGenkaReport1.UserContext = Me.UserContext
                    Me.kanjoPLSeizoGenkaReport1.OutputInfo.Customize = m_CustomInfo
                    Me.kanjoPLSeizoGenkaReport1.DataSource = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka
                    Me.kanjoPLSeizoGenkaReport1.Script = ""
                    SubReport.Report = Me.kanjoPLSeizoGenkaReport1

                Case 22
                    '報告式用
                    Me.hokokuPLSeizoGenkaReport1 = New ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub
                    Me.hokokuPLSeizoGenkaReport1.UserContext = Me.UserContext
                    Me.hokokuPLSeizoGenkaReport1.OutputInfo.Customize = m_CustomInfo
                    Me.hokokuPLSeizoGenkaReport1.DataSource = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka
                    Me.hokokuPLSeizoGenkaReport1.Script = ""
                    SubReport.Report = Me.hokokuPLSeizoGenkaReport1

                ' Comparison layout for the SonekiDs data, chosen by the same Koseihi flag as code
                ' 13.
                Case 23
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                        Me.hikakuKessanReport3 = New ZaiKsHikakuKessanshoOutputEditSub
                        Me.hikakuKessanReport3.UserContext = Me.UserContext
                        Me.hikakuKessanReport3.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanReport3.DataSource = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanReport3.Script = ""
                        SubReport.Report = Me.hikakuKessanReport3
                    ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                        Me.hikakuKessanKoseihiReport3 = New ZaiKsHikakuKessanshoKoseihiOutputEditSub
                        Me.hikakuKessanKoseihiReport3.UserContext = Me.UserContext
                        Me.hikakuKessanKoseihiReport3.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanKoseihiReport3.DataSource = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanKoseihiReport3.Script = ""
                        SubReport.Report = Me.hikakuKessanKoseihiReport3
                    End If

                ' Decides whether the Hankanhi block and the Tanaoroshi block (code 41) fit on one
                ' page. The usable height is the page minus the margins, the page header and the
                ' page footer. Two copies of one line height plus the subreport's two group header
                ' heights are then removed, one set for each block. The required height is one
                ' detail row, plus 0.0001 per row, multiplied by the combined row count of both
                ' tables.
                Case 31
                    Me.kanjoHankanhiTanaoroshiReport1 = New ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub
                    Dim pageHeight As Single
                    ' The subreport is created before this measurement because its header and
                    ' detail heights are read from it. On A3 the paper width serves as the
                    ' vertical extent. For any other paper kind pageHeight stays 0, so any
                    ' positive detail height takes the next-page branch.
                    If Me.PageSettings.PaperKind = Printing.PaperKind.A4 Then
                        pageHeight = Me.PageSettings.PaperHeight - (Me.PageSettings.Margins.Top + Me.PageSettings.Margins.Bottom + PageHeader.Height + PageFooter.Height)
                    ElseIf Me.PageSettings.PaperKind = Printing.PaperKind.A3 Then
                        pageHeight = Me.PageSettings.PaperWidth - (Me.PageSettings.Margins.Top + Me.PageSettings.Margins.Bottom + PageHeader.Height + PageFooter.Height)
                    End If

                    pageHeight -= (HanbaihiHeight + kanjoHankanhiTanaoroshiReport1.MyReportGroupHeader1Height + kanjoHankanhiTanaoroshiReport1.MyReportGroupHeader2Height) * 2

                    ' Worked example: the usable height is 10.0, GroupHeader1 is 0.3 and
                    ' GroupHeader2 is 0.2. The available space is then 10.0 - (0.83 + 0.3 + 0.2) *
                    ' 2 = 7.34. With a detail height of 0.2, 20 Hankanhi rows and 10 Tanaoroshi
                    ' rows need 0.2001 * 30 = 6.003, which fits. 40 rows would need 8.004, which
                    ' does not.
                    Dim detailHeight As Single = (kanjoHankanhiTanaoroshiReport1.MyReportDetailHeight + 0.0001F) * (m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka.Count + m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count)

                    ' The Tanaoroshi block goes to a later column when the rows do not fit, or
                    ' when there are no Tanaoroshi rows. It shares this column otherwise. In that
                    ' case NewColumn None keeps the next row in the same column, and OutputGyosu
                    ' tells the subreport how many Tanaoroshi rows follow.
                    If pageHeight < detailHeight OrElse m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count = 0 Then
                        m_CustomInfo.HanbaihiNextPageKbn = True
                        m_CustomInfo.OutputGyosu = 0
                        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
                    Else
                        m_CustomInfo.HanbaihiNextPageKbn = False
                        m_CustomInfo.OutputGyosu = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count
                        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.None
                    End If

                    Me.kanjoHankanhiTanaoroshiReport1.UserContext = Me.UserContext
                    Me.kanjoHankanhiTanaoroshiReport1.OutputInfo.Customize = m_CustomInfo
                    Me.kanjoHankanhiTanaoroshiReport1.DataSource = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka
                    Me.kanjoHankanhiTanaoroshiReport1.Script = ""
                    SubReport.Report = Me.kanjoHankanhiTanaoroshiReport1

                ' Comparison counterpart of code 31. It uses the same fit test with a fixed height
                ' of 2.576 removed from the page and a fixed height of 0.2191 per row, so no
                ' subreport needs to exist before the measurement.
                Case 33
                    Dim pageHeight As Single
                    If Me.PageSettings.PaperKind = Printing.PaperKind.A4 Then
                        pageHeight = Me.PageSettings.PaperHeight - (Me.PageSettings.Margins.Top + Me.PageSettings.Margins.Bottom + PageHeader.Height + PageFooter.Height)
                    ElseIf Me.PageSettings.PaperKind = Printing.PaperKind.A3 Then
                        pageHeight = Me.PageSettings.PaperWidth - (Me.PageSettings.Margins.Top + Me.PageSettings.Margins.Bottom + PageHeader.Height + PageFooter.Height)
                    End If

                    pageHeight -= 2.576F

                    Dim detailHeight As Single = 0.2191F * (m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka.Count + m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count)

                    If pageHeight < detailHeight OrElse m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count = 0 Then
                        m_CustomInfo.HanbaihiNextPageKbn = True
                        m_CustomInfo.OutputGyosu = 0
                        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
                    Else
                        m_CustomInfo.HanbaihiNextPageKbn = False
                        m_CustomInfo.OutputGyosu = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count
                        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.None
                    End If
                    ' Once the page decision is made, the comparison subreport for HankanhiDs is
                    ' chosen by the Koseihi flag, as in code 13.
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                        Me.hikakuKessanReport4 = New ZaiKsHikakuKessanshoOutputEditSub
                        Me.hikakuKessanReport4.UserContext = Me.UserContext
                        Me.hikakuKessanReport4.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanReport4.DataSource = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanReport4.Script = ""
                        SubReport.Report = Me.hikakuKessanReport4
                    ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                        Me.hikakuKessanKoseihiReport4 = New ZaiKsHikakuKessanshoKoseihiOutputEditSub
                        Me.hikakuKessanKoseihiReport4.UserContext = Me.UserContext
                        Me.hikakuKessanKoseihiReport4.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanKoseihiReport4.DataSource = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanKoseihiReport4.Script = ""
                        SubReport.Report = Me.hikakuKessanKoseihiReport4
                    End If

                ' Second half of the pair opened by code 31, bound to TanaoroshiDs. When code 31
                ' kept both blocks on one page, OutputGyosu is set to the Hankanhi row count,
                ' which tells the subreport how many rows already sit above it. Otherwise
                ' OutputGyosu stays at the 0 set at the start of the row. The flag is only
                ' meaningful when a 31 row was formatted earlier in this run.
                Case 41
                    Me.kanjoHankanhiTanaoroshiReport2 = New ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub
                    If m_CustomInfo.HanbaihiNextPageKbn = False Then
                        m_CustomInfo.OutputGyosu = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka.Count
                    End If
                    Me.kanjoHankanhiTanaoroshiReport2.UserContext = Me.UserContext
                    Me.kanjoHankanhiTanaoroshiReport2.OutputInfo.Customize = m_CustomInfo
                    Me.kanjoHankanhiTanaoroshiReport2.DataSource = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka
                    Me.kanjoHankanhiTanaoroshiReport2.Script = ""
                    SubReport.Report = Me.kanjoHankanhiTanaoroshiReport2

                ' Comparison counterpart of code 41. It reads the flag left by code 33 and is
                ' bound to TanaoroshiDs.
                Case 43
                    If m_CustomInfo.HanbaihiNextPageKbn = False Then
                        m_CustomInfo.OutputGyosu = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka.Count
                    End If
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                        Me.hikakuKessanReport5 = New ZaiKsHikakuKessanshoOutputEditSub
                        Me.hikakuKessanReport5.UserContext = Me.UserContext
                        Me.hikakuKessanReport5.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanReport5.DataSource = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanReport5.Script = ""
                        SubReport.Report = Me.hikakuKessanReport5
                    ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                        Me.hikakuKessanKoseihiReport5 = New ZaiKsHikakuKessanshoKoseihiOutputEditSub
                        Me.hikakuKessanKoseihiReport5.UserContext = Me.UserContext
                        Me.hikakuKessanKoseihiReport5.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanKoseihiReport5.DataSource = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanKoseihiReport5.Script = ""
                        SubReport.Report = Me.hikakuKessanKoseihiReport5
                    End If

                ' Codes 51, 52 and 53 mirror codes 21 to 23 but read SeizogenkaDs.
                Case 51
                    Me.kanjoPLSeizoGenkaReport2 = New ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub
                    Me.kanjoPLSeizoGenkaReport2.UserContext = Me.UserContext
                    Me.kanjoPLSeizoGenkaReport2.OutputInfo.Customize = m_CustomInfo
                    Me.kanjoPLSeizoGenkaReport2.DataSource = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka
                    Me.kanjoPLSeizoGenkaReport2.Script = ""
                    SubReport.Report = Me.kanjoPLSeizoGenkaReport2

                Case 52
                    '報告式用
                    Me.hokokuPLSeizoGenkaReport2 = New ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub
                    Me.hokokuPLSeizoGenkaReport2.UserContext = Me.UserContext
                    Me.hokokuPLSeizoGenkaReport2.OutputInfo.Customize = m_CustomInfo
                    Me.hokokuPLSeizoGenkaReport2.DataSource = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka
                    Me.hokokuPLSeizoGenkaReport2.Script = ""
                    SubReport.Report = Me.hokokuPLSeizoGenkaReport2

                Case 53
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                        Me.hikakuKessanReport6 = New ZaiKsHikakuKessanshoOutputEditSub
                        Me.hikakuKessanReport6.UserContext = Me.UserContext
                        Me.hikakuKessanReport6.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanReport6.DataSource = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanReport6.Script = ""
                        SubReport.Report = Me.hikakuKessanReport6
                    ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                        Me.hikakuKessanKoseihiReport6 = New ZaiKsHikakuKessanshoKoseihiOutputEditSub
                        Me.hikakuKessanKoseihiReport6.UserContext = Me.UserContext
                        Me.hikakuKessanKoseihiReport6.OutputInfo.Customize = m_CustomInfo
                        Me.hikakuKessanKoseihiReport6.DataSource = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka
                        Me.hikakuKessanKoseihiReport6.Script = ""
                        SubReport.Report = Me.hikakuKessanKoseihiReport6
                    End If

                ' KabunushiShihontoKeisanshoMakeKbn "2" in row 0 of the basic info selects the
                ' Shain variant; any other value selects the Kabu variant. Either subreport is run
                ' standalone and its pages are appended straight to this document, while
                ' SubReport.Report stays Nothing.
                Case 61
                    '株主資本の連結又は計算書 作成区分が計算書の場合
                    If m_CustomInfo.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2" Then
                        Me.shainYokoReport = New ZaiKsKessanshoShainYokoOutputEditSub
                        Me.shainYokoReport.UserContext = Me.UserContext
                        Me.shainYokoReport.OutputInfo.ClassName = "ZaiKsKessanshoShainYokoOutputEditSub"
                        Me.shainYokoReport.OutputInfo.Customize = m_CustomInfo
                        Me.shainYokoReport.DataSource = m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou
                        Me.shainYokoReport.Script = ""

                        ' Run must complete before AddRange, or the subreport's Document has no
                        ' pages to copy.
                        Me.shainYokoReport.Run()
                        Me.Document.Pages.AddRange(Me.shainYokoReport.Document.Pages)
                        ' NewColumn None stops this row from forcing a column break after the
                        ' appended pages.
                        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.None

                        '株主資本連結
                        m_KabunushiEmptyPageIndex = Me.Document.Pages.Count

                    Else   ' 連結
                        Me.kabuYokoReport = New ZaiKsKessanshoKabuYokoOutputEditSub
                        Me.kabuYokoReport.UserContext = Me.UserContext
                        Me.kabuYokoReport.OutputInfo.ClassName = "ZaiKsKessanshoKabuYokoOutputEditSub"
                        Me.kabuYokoReport.OutputInfo.Customize = m_CustomInfo
                        Me.kabuYokoReport.DataSource = m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou
                        Me.kabuYokoReport.Script = ""

                        Me.kabuYokoReport.Run()
                        Me.Document.Pages.AddRange(Me.kabuYokoReport.Document.Pages)
                        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.None

                        '株主資本連結
                        m_KabunushiEmptyPageIndex = Me.Document.Pages.Count

                    End If

                ' No DataSource is assigned for codes 62 to 66 and 80; each of these subreports
                ' receives only m_CustomInfo.
                Case 62
                    Me.kabuTateReport = New ZaiKsKessanshoKabuTateOutputEditSub
                    Me.kabuTateReport.UserContext = Me.UserContext
                    Me.kabuTateReport.OutputInfo.Customize = m_CustomInfo
                    Me.kabuTateReport.Script = ""
                    SubReport.Report = Me.kabuTateReport

                Case 63
                    '株主資本の連結又は計算書 作成区分が計算書の場合
                    If m_CustomInfo.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2" Then   ' 単体
                        Me.shainTate2Report = New ZaiKsKessanshoShainTate2OutputEditSub
                        Me.shainTate2Report.UserContext = Me.UserContext
                        Me.shainTate2Report.OutputInfo.Customize = m_CustomInfo
                        Me.shainTate2Report.Script = ""
                        SubReport.Report = Me.shainTate2Report
                    Else
                        Me.kabuTate2Report = New ZaiKsKessanshoKabuTate2OutputEditSub
                        Me.kabuTate2Report.UserContext = Me.UserContext
                        Me.kabuTate2Report.OutputInfo.Customize = m_CustomInfo
                        Me.kabuTate2Report.Script = ""
                        SubReport.Report = Me.kabuTate2Report
                    End If

                Case 64
                    Me.kanjoRiekiReport = New ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub
                    Me.kanjoRiekiReport.UserContext = Me.UserContext
                    Me.kanjoRiekiReport.OutputInfo.Customize = m_CustomInfo
                    Me.kanjoRiekiReport.Script = ""
                    SubReport.Report = Me.kanjoRiekiReport

                Case 65
                    Me.hokokuRiekiReport = New ZaiKsKessanshoHokokuRiekikinShobunOutputEditSub
                    Me.hokokuRiekiReport.UserContext = Me.UserContext
                    Me.hokokuRiekiReport.OutputInfo.Customize = m_CustomInfo
                    Me.hokokuRiekiReport.Script = ""
                    SubReport.Report = Me.hokokuRiekiReport

                Case 66
                    Me.hikakuRiekiReport = New ZaiKsHikakuKessanshoRiekikinShobunOutputEditSub
                    Me.hikakuRiekiReport.UserContext = Me.UserContext
                    Me.hikakuRiekiReport.OutputInfo.Customize = m_CustomInfo
                    Me.hikakuRiekiReport.Script = ""
                    SubReport.Report = Me.hikakuRiekiReport

                Case 70
                    Me.chukiReport = New ZaiKsKessanshoChukiOutputEditSub
                    Me.chukiReport.UserContext = Me.UserContext
                    Me.chukiReport.OutputInfo.Customize = m_CustomInfo
                    ' Code 70 is bound to the ZaiKessanshoChukiDs table.
                    Me.chukiReport.DataSource = m_CustomInfo.ZaiKessanshoChukiDs.C_ZaiKessanshoChuki
                    Me.chukiReport.Script = ""
                    SubReport.Report = Me.chukiReport

                Case 80
                    Me.yakuinReport = New ZaiKsKessanshoYakuinOutputEditSub
                    Me.yakuinReport.UserContext = Me.UserContext
                    Me.yakuinReport.OutputInfo.Customize = m_CustomInfo
                    Me.yakuinReport.Script = ""
                    SubReport.Report = Me.yakuinReport

                ' Unknown codes fall through with SubReport.Report still Nothing, so the section
                ' prints empty with the default column break.
                Case Else
            End Select
        Catch ex As Exception
            Throw
        End Try

    End Sub
    'INSERT E 20130702

    'INSERT S 20130630
    ''' <summary>
    ''' リポート終了時処理(ReportEnd)
    ''' </summary>
    Private Sub ZaiKsKessanshoOutputEdit_ReportEnd(sender As System.Object, e As System.EventArgs) Handles Me.ReportEnd

        ' Runs once after every row has been formatted. The page recorded by code 61 is removed
        ' before anything is released, and the index returns to -1. The shared data and each
        ' subreport are then released, so a later run starts with no leftover state.
        Try
            'INSERT S NCN022-2020/09/11-2020_10月改正
            If m_KabunushiEmptyPageIndex > -1 Then
                Me.Document.Pages.RemoveAt(m_KabunushiEmptyPageIndex)
                m_KabunushiEmptyPageIndex = -1
            End If
            'INSERT E NCN022-2020/09/11-2020_10月改正

            m_CustomInfo = Nothing

            ' Each field is checked before Dispose because only the codes present in the control
            ' data created their subreport. For flag-driven codes, only one of the two variants
            ' exists.
            If Not Me.hyoshiReport Is Nothing Then
                Me.hyoshiReport.Dispose()
            End If
            If Not Me.kanjoBSReport Is Nothing Then
                Me.kanjoBSReport.Dispose()
            End If
            If Not Me.hokokuBsReport Is Nothing Then
                Me.hokokuBsReport.Dispose()
            End If
            If Not Me.hikakuKessanReport1 Is Nothing Then
                Me.hikakuKessanReport1.Dispose()
            End If
            If Not Me.hikakuKessanKoseihiReport1 Is Nothing Then
                Me.hikakuKessanKoseihiReport1.Dispose()
            End If
            If Not Me.hikakuKessanReport2 Is Nothing Then
                Me.hikakuKessanReport2.Dispose()
            End If
            If Not Me.hikakuKessanKoseihiReport2 Is Nothing Then
                Me.hikakuKessanKoseihiReport2.Dispose()
            End If
            If Not Me.kanjoPLSeizoGenkaReport1 Is Nothing Then
                Me.kanjoPLSeizoGenkaReport1.Dispose()
            End If
            If Not Me.hokokuPLSeizoGenkaReport1 Is Nothing Then
                Me.hokokuPLSeizoGenkaReport1.Dispose()
            End If
            If Not Me.hikakuKessanReport3 Is Nothing Then
                Me.hikakuKessanReport3.Dispose()
            End If
            If Not Me.hikakuKessanKoseihiReport3 Is Nothing Then
                Me.hikakuKessanKoseihiReport3.Dispose()
            End If
            If Not Me.kanjoHankanhiTanaoroshiReport1 Is Nothing Then
                Me.kanjoHankanhiTanaoroshiReport1.Dispose()
            End If
            If Not Me.hikakuKessanReport4 Is Nothing Then
                Me.hikakuKessanReport4.Dispose()
            End If
            If Not Me.hikakuKessanKoseihiReport4 Is Nothing Then
                Me.hikakuKessanKoseihiReport4.Dispose()
            End If
            If Not Me.kanjoHankanhiTanaoroshiReport2 Is Nothing Then
                Me.kanjoHankanhiTanaoroshiReport2.Dispose()
            End If
            If Not Me.hikakuKessanReport5 Is Nothing Then
                Me.hikakuKessanReport5.Dispose()
            End If
            If Not Me.hikakuKessanKoseihiReport5 Is Nothing Then
                Me.hikakuKessanKoseihiReport5.Dispose()
            End If
            If Not Me.kanjoPLSeizoGenkaReport2 Is Nothing Then
                Me.kanjoPLSeizoGenkaReport2.Dispose()
            End If
            If Not Me.hokokuPLSeizoGenkaReport2 Is Nothing Then
                Me.hokokuPLSeizoGenkaReport2.Dispose()
            End If
            If Not Me.hikakuKessanReport6 Is Nothing Then
                Me.hikakuKessanReport6.Dispose()
            End If
            If Not Me.hikakuKessanKoseihiReport6 Is Nothing Then
                Me.hikakuKessanKoseihiReport6.Dispose()
            End If
            If Not Me.shainYokoReport Is Nothing Then
                Me.shainYokoReport.Dispose()
            End If
            If Not Me.kabuYokoReport Is Nothing Then
                Me.kabuYokoReport.Dispose()
            End If
            If Not Me.kabuTateReport Is Nothing Then
                Me.kabuTateReport.Dispose()
            End If
            If Not Me.shainTate2Report Is Nothing Then
                Me.shainTate2Report.Dispose()
            End If
            If Not Me.kabuTate2Report Is Nothing Then
                Me.kabuTate2Report.Dispose()
            End If
            If Not Me.kanjoRiekiReport Is Nothing Then
                Me.kanjoRiekiReport.Dispose()
            End If
            If Not Me.hokokuRiekiReport Is Nothing Then
                Me.hokokuRiekiReport.Dispose()
            End If
            If Not Me.hikakuRiekiReport Is Nothing Then
                Me.hikakuRiekiReport.Dispose()
            End If
            If Not Me.chukiReport Is Nothing Then
                Me.chukiReport.Dispose()
            End If
            If Not Me.yakuinReport Is Nothing Then
                Me.yakuinReport.Dispose()
            End If

            ' The fields are set to Nothing after disposal, so a later run sees Nothing rather
            ' than a disposed subreport.
            Me.hyoshiReport = Nothing
            Me.kanjoBSReport = Nothing
            Me.hokokuBsReport = Nothing
            Me.hikakuKessanReport1 = Nothing
            Me.hikakuKessanKoseihiReport1 = Nothing
            Me.hikakuKessanReport2 = Nothing
            Me.hikakuKessanKoseihiReport2 = Nothing
            Me.kanjoPLSeizoGenkaReport1 = Nothing
            Me.hokokuPLSeizoGenkaReport1 = Nothing
            Me.hikakuKessanReport3 = Nothing
            Me.hikakuKessanKoseihiReport3 = Nothing
            Me.kanjoHankanhiTanaoroshiReport1 = Nothing
            Me.hikakuKessanReport4 = Nothing
            Me.hikakuKessanKoseihiReport4 = Nothing
            Me.kanjoHankanhiTanaoroshiReport2 = Nothing
            Me.hikakuKessanReport5 = Nothing
            Me.hikakuKessanKoseihiReport5 = Nothing
            Me.kanjoPLSeizoGenkaReport2 = Nothing
            Me.hokokuPLSeizoGenkaReport2 = Nothing
            Me.hikakuKessanReport6 = Nothing
            Me.hikakuKessanKoseihiReport6 = Nothing
            Me.shainYokoReport = Nothing
            Me.kabuYokoReport = Nothing
            Me.kabuTateReport = Nothing
            Me.shainTate2Report = Nothing
            Me.kabuTate2Report = Nothing
            Me.kanjoRiekiReport = Nothing
            Me.hokokuRiekiReport = Nothing
            Me.hikakuRiekiReport = Nothing
            Me.chukiReport = Nothing
            Me.yakuinReport = Nothing

        Catch ex As Exception
            Throw
        End Try

    End Sub
    'INSERT E 20130630

    'INSERT S 20130630
    Private Sub ZaiKsKessanshoOutputEdit_BeforeReportStart(sender As System.Object, e As System.EventArgs) Handles Me.BeforeReportStart

        ' Must run before any Detail_Format, which depends on m_CustomInfo and on the page setup
        ' made here. CType throws InvalidCastException if Customize holds a different reference
        ' type.
        Try
            '印刷用データ取得
            Me.m_CustomInfo = CType(Me.OutputInfo.Customize, Data.ZaiKsKessanshoResultData)

            ' Binding the control table makes the report engine raise Detail.Format once per
            ' control row, in table order. Sections that depend on each other, such as 31 before
            ' 41, therefore rely on the row order.
            Me.DataSource = m_CustomInfo.ControlDataDs.C_ZaiKessanshoControl

            ' Only A4 is configured here: portrait, a 7.07 print width, a single column and no
            ' left offset. For A3 these settings are left unchanged, and Detail_Format applies the
            ' A3 left offset on each row.
            If m_CustomInfo.KessanshoShiji.OutputShurui = OutputShuruiA4 Then
                'A4の時の設定
                Me.PageSettings.PaperKind = Printing.PaperKind.A4
                Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
                Me.PrintWidth = 7.07F
                Me.Detail.ColumnCount = 1
                SubReport.Left = 0
            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub
    'INSERT E 20130630

#End Region

End Class
