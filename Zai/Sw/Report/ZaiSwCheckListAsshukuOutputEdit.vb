' Lays out a journal checklist report in ActiveReports, grouped by the month number Tsukisu, with
' a summary footer and subreport for each month. MonthKaiPage picks between two layouts: "1"
' starts each month on new pages, and "0" runs months on continuously. DataInitialize builds
' per-month tables of row counts, page counts and page-break markers before any section formats.
' The Format handlers for the page header, group header, detail and group footer then share
' counters to track the current month, page and row, so they depend on the order in which the
' engine fires them.
Imports System.Text.RegularExpressions

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ZaiSwCheckListAsshukuOutputEdit
    Inherits ZaiFwAREditBase
    ''' <summary>
    ''' Taken from OutputInfo.Customize in ReportStart and released in ReportEnd, so no handler may
    ''' use it outside that span.
    ''' </summary>
    Public customInfo As ZaiSwCheckListOutputResultData
    ''' <summary>
    ''' Subreport shown in each month footer, bound there to that month's summary rows.
    ''' </summary>
    Dim subRptClass As New ZaiSwCheckListAsshukuOutputEditSub

    ''' <summary>
    ''' Count of detail rows formatted so far, which is also the index of the next data row; headers
    ''' compare it against the row count to skip pages that come after the last detail.
    ''' </summary>
    Dim dataRowCount As Integer = 0
    ''' <summary>
    ''' Month number whose summary the next group footer looks up; it starts at the first row's
    ''' month and the footer advances it.
    ''' </summary>
    Dim outTsukiSu As Integer = 0   'ヘッダー、フッターで使う変数
    ' 月開始ページ
    Private Const MonthKaiPageNashi As String = "0"     ' 月開始ページ無し
    Private Const MonthKaiPageAri As String = "1"       ' 月開始ページ有り
    ''' <summary>
    ''' Besides marking the settlement month for the settlement labels, 13 is the number of month
    ''' slots that DataInitialize walks.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13           ' 決算月
    Private Const CheckListKbnShiwake As String = "0"   '仕訳
    Private Const CheckListKbnFusen As String = "1"   '付箋
    Private Const CheckListKbnInput As String = "2"        '入力

    Private Const DenpyoDateMark As String = "〃"       '伝票日付繰り返し記号

    '一行項目合計行データを取得
    Private tsukiBetsuShukeiRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiTsukiKamokuSummaryData.C_ZaiTsukiKamokuSummaryRow()

    ''' <summary>
    ''' One Hashtable per month group, in data order. Key 0 holds the month, 1 the pages that month
    ''' fills when it starts a page, 2 the Tsukisu, 3 the era and 4 the year. Thirteen slots allow
    ''' at most 13 month groups.
    ''' </summary>
    Private table(12) As System.Collections.Hashtable
    ''' <summary>
    ''' Rows counted so far in the month being scanned in DataInitialize; it is reset to 0 each time
    ''' a month entry is closed.
    ''' </summary>
    Private koumokucCnt As Integer = 0
    ''' <summary>
    ''' Index into table for the month shown in the page header when each month starts a page.
    ''' </summary>
    Private tsukiCnt As Integer = 0
    ''' <summary>
    ''' Pages printed so far for the month at tsukiCnt; when it passes that month's page count, the
    ''' header moves to the next month.
    ''' </summary>
    Private maisuCnt As Integer = 0
    ''' <summary>
    ''' Index of the current month in table, advanced once per group footer and read by the group
    ''' header in the continuous layout.
    ''' </summary>
    Private tsukibetsunashiCnt As Integer = 0
    ''' <summary>
    ''' Per month slot, column 0 holds the row count, 1 a page countdown (-1 when the month crosses
    ''' no page break), 2 a flag set when the footer spills to a new page, and 3 the Tsukisu.
    ''' </summary>
    Private tsukibetsunashiTable(12, 3) As Integer
    ''' <summary>
    ''' Index into tsukibetsunashiTable for the month whose page countdown the group header
    ''' consumes.
    ''' </summary>
    Private tsukibetsunashiPageCnt As Integer = 0
    ''' <summary>
    ''' Detail rows that fit on one page, computed once in DataInitialize.
    ''' </summary>
    Private pageRowCnt2 As Integer
    ''' <summary>
    ''' Rows used on the current page in the continuous layout, counting the group header, detail
    ''' rows and footer lines.
    ''' </summary>
    Private pageRowCnt3 As Integer
    ''' <summary>
    ''' Date and month of the previous detail row, used to print the repeat mark for consecutive
    ''' rows with the same date.
    ''' </summary>
    Private outDenpyoDate As String = ""
    Private outPreTsukisu As Integer
    ''' <summary>
    ''' Detail rows printed on the current page; it is reset whenever a page break is detected or
    ''' predicted.
    ''' </summary>
    Private curentPageRowCnt As Integer = 0
    ''' <summary>
    ''' Set when row counting predicts a page break, and cleared once the second row of the new page
    ''' prints; while it is set, the group header and PageStart keep curentPageRowCnt.
    ''' </summary>
    Dim kaipageKbn As Boolean = False

    ''' <summary>
    ''' Binds the data and subreport and sets the page summary before any data is read.
    ''' </summary>
    Private Sub ZaiSwCheckListAsshukuOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.IsKougoColorPrint = True
        customInfo = OutputInfo.Customize
        '項目部分の制御
        JustifyFieldCount = 7
        '1行の文字数, 行数
        JustifyLength = 16
        JustifyFieldInit(Detail)
        DataSource = customInfo.CheckListOutputDs.C_ZaiCheckListOutput
        subRptClass.UserContext = UserContext
        subRptClass.Script = ""
        SubReport.Report = subRptClass

        ' With month-start pages the page-count summary runs per GroupHeader1 group, so page
        ' counts restart with each month; otherwise it runs over the whole report.
        If customInfo.MonthKaiPage.Equals(MonthKaiPageAri) Then
            Page.SummaryRunning = SummaryRunning.Group
            Page.SummaryType = SummaryType.PageCount
            Page.SummaryGroup = "GroupHeader1"
        Else
            Page.SummaryRunning = SummaryRunning.All
            Page.SummaryType = SummaryType.PageCount
        End If

        ' The journal checklist kind hides column 1; the page header hides the input date and
        ' person for the same kind.
        If customInfo.CheckListKbn.Equals(CheckListKbnShiwake) Then
            ColumnVisible(1, False)
        End If
    End Sub

    ''' <summary>
    ''' Binds controls to fields, then simulates the page layout so the header handlers can tell
    ''' which month a page belongs to. It needs at least one data row, since it reads row 0
    ''' directly.
    ''' </summary>
    Private Sub ZaiSwCheckListAsshukuOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        GroupHeader1.DataField = "Tsukisu"
        ActionKbn.DataField = "ActionKbnName"
        DenpyoDate.DataField = "DenpyoDate"
        DenpyoNumber.DataField = "DenpyoNumber"
        KariKamokuCode2.DataField = "KariKamokuCode1"
        KariKamokuName2.DataField = "KariKamokuName1"
        KariKamokuCode.DataField = "KariKamokuCode"
        KariKamokuName.DataField = "KariKamokuName"
        KariHojoCode.DataField = "KariHojoCode"
        KariHojoName.DataField = "KariHojoName"
        KariInputKbn.DataField = "KariInputKbnName"
        KariZeiritsuKbn.DataField = "KariZeiritsuName"
        KariKazeiKbn.DataField = "KariKazeiKbn"
        KariSeikyuKbn.DataField = "KariSeikyuKbnName"
        KashiKamokuCode2.DataField = "kashiKamokuCode1"
        KashiKamokuName2.DataField = "kashiKamokuName1"
        KashiKamokuCode.DataField = "kashiKamokuCode"
        KashiKamokuName.DataField = "kashiKamokuName"
        KashiHojoCode.DataField = "kashiHojoCode"
        KashiHojoName.DataField = "kashiHojoName"
        KashiInputKbn.DataField = "kashiInputKbnName"
        KashiZeiritsuKbn.DataField = "kashiZeiritsuName"
        KashiKazeiKbn.DataField = "kashiKazeiKbn"
        KashiSeikyuKbn.DataField = "kashiSeikyuKbnName"
        Kingaku.DataField = "Kingaku"
        KingakuU.DataField = "KingakuU"
        Shohizeigaku.DataField = "Shohizeigaku"

        Tekiyo.DataField = "Tekiyo"
        KessanKbn.DataField = "KessanKbnName"
        NaibuTorihikiKbn.DataField = "NaibuTorihikiKbnName"
        FusenColorKbn.DataField = "FusenColorKbnName"
        KakuninMark.DataField = "KakuninMarkName"
        DeleteKbn.DataField = "DeleteKbnName"
        InvoceAddName.DataField = "InvoceAddName"
        Kingaku.OutputFormat = GetOutputFormat("#,##0")
        KingakuU.OutputFormat = GetOutputFormat("#,##0")
        Shohizeigaku.OutputFormat = GetOutputFormatWithBrackets("#,##0")

        ' Page length is taken from the paper width less the top and bottom margins. The 0.0001
        ' added to the row height makes an exact fit round down one row fewer, e.g. 6 / 0.5001
        ' gives 11 rather than 12, and it also avoids dividing by zero.
        Dim pagewidth As Single = PageSettings.PaperWidth - PageSettings.Margins.Top - PageSettings.Margins.Bottom
        pageRowCnt2 = Convert.ToInt32(Math.RoundDown((pagewidth - PageHeader.Height - PageFooter.Height) / (Detail.Height + 0.0001), 0))
        pageRowCnt3 = 0

        Dim tsukibetsunashiPageRowCnt As Integer
        Dim tsukibetsunashiFullCnt As Integer
        Dim tsukibetsunashiStartRowCnt As Integer
        Dim tsukibetsunashiPageSentouCnt As Integer
        Dim tsukibetsunashiPageAtomaButu As Integer
        Dim tsukibetsunashiPageBairoKbn As Integer
        Dim iCount As Integer = 0

        ' Each iteration counts row idx-1 into the running month. A month is closed when the month
        ' number changes, and the last row is closed separately. For the months A, A, B this gives
        ' A with 2 rows and B with 1.
        For idx As Integer = 1 To customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1
            koumokucCnt += 1
            '　月が変わった時
            If customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx - 1).Tsukisu <> customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).Tsukisu Then

                ' Slots are created only on demand; the loop further down fills any that are still
                ' empty.
                If table(iCount) Is Nothing Then ' 最初に入った時
                    table(iCount) = New Hashtable
                End If

                table(iCount).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx - 1).DenpyoDateGGG)
                table(iCount).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx - 1).DenpyoDateYY)
                table(iCount).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx - 1).DenpyoDateMM)
                ' Pages for the month when it starts a page: rows plus footer lines over rows per
                ' page, rounded up. For example, 30 rows and 4 footer lines at 20 rows per page
                ' give 34/20 = 1.7, so 2 pages.
                table(iCount).Add(1, Convert.ToInt32(Math.RoundUp((((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx - 1).Tsukisu)) / pageRowCnt2)), 0)))

                tsukibetsunashiTable(iCount, 0) = koumokucCnt
                tsukibetsunashiTable(iCount, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx - 1).Tsukisu
                koumokucCnt = 0
                iCount += 1

                ' If the change happens on the last row, that row forms a one-row month of its own
                ' and is closed at once.
                If idx = customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then
                    If table(iCount) Is Nothing Then ' 最初に入った時
                        table(iCount) = New Hashtable
                    End If

                    table(iCount).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).DenpyoDateGGG)
                    table(iCount).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).DenpyoDateYY)
                    table(iCount).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).DenpyoDateMM)
                    koumokucCnt += 1
                    table(iCount).Add(1, Convert.ToInt32(Math.RoundUp((((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).Tsukisu))) / pageRowCnt2), 0)))

                    tsukibetsunashiTable(iCount, 0) = koumokucCnt
                    tsukibetsunashiTable(iCount, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).Tsukisu
                    koumokucCnt = 0
                    iCount += 1
                End If

            Else '月が変わらない時

                ' The last row belongs to the running month, so it is added to the count and the
                ' month is closed here.
                If idx = customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then

                    If table(iCount) Is Nothing Then ' 最初に入った時
                        table(iCount) = New Hashtable
                    End If

                    table(iCount).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).DenpyoDateGGG)
                    table(iCount).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).DenpyoDateYY)
                    table(iCount).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).DenpyoDateMM)
                    koumokucCnt += 1
                    table(iCount).Add(1, Convert.ToInt32(Math.RoundUp((((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).Tsukisu))) / pageRowCnt2), 0)))

                    tsukibetsunashiTable(iCount, 0) = koumokucCnt
                    tsukibetsunashiTable(iCount, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(idx).Tsukisu
                    koumokucCnt = 0
                    iCount += 1
                End If
            End If

        Next

        ' With a single row the loop above never runs, so row 0 is closed as its own month here.
        If customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count = 1 Then
            koumokucCnt += 1
            If table(iCount) Is Nothing Then ' 最初に入った時
                table(iCount) = New Hashtable
            End If

            table(iCount).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).DenpyoDateGGG)
            table(iCount).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).DenpyoDateYY)
            table(iCount).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).DenpyoDateMM)
            table(iCount).Add(1, Convert.ToInt32(Math.RoundUp((((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).Tsukisu))) / pageRowCnt2), 0)))

            tsukibetsunashiTable(iCount, 0) = koumokucCnt
            tsukibetsunashiTable(iCount, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).Tsukisu
            koumokucCnt = 0
            iCount += 1
        End If

        outTsukiSu = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).Tsukisu

        '月ごとなし改ページの時（変数初期化）
        tsukibetsunashiFullCnt = tsukibetsunashiTable(0, 0)
        ' Rows still free on the current page; in the continuous layout this carries from one
        ' month to the next.
        tsukibetsunashiStartRowCnt = pageRowCnt2
        tsukibetsunashiPageSentouCnt = 0
        tsukibetsunashiPageAtomaButu = 0

        tsukibetsunashiPageBairoKbn = 0

        ' In the continuous layout one extra row is subtracted per month and per full page,
        ' because there the group header repeats on every page.
        If customInfo.MonthKaiPage.Equals(MonthKaiPageNashi) Then
            tsukibetsunashiPageBairoKbn = 1
        End If

        Dim iCount2 As Integer = 0
        ' Simulates every one of the 13 slots in order; empty slots keep a row count of 0 and skip
        ' the simulation, but they still receive key 2.
        Do

            tsukibetsunashiFullCnt = tsukibetsunashiTable(iCount2, 0)
            tsukibetsunashiPageRowCnt = GetGroupFooterRowCount(tsukibetsunashiTable(iCount2, 3))

            '　月ごと開始アリのとき
            If customInfo.MonthKaiPage.Equals(MonthKaiPageAri) Then
                ' Each month starts on a fresh page, so no space carries over from the previous
                ' month.
                tsukibetsunashiStartRowCnt = pageRowCnt2
            End If
            tsukibetsunashiPageAtomaButu = 0

            If tsukibetsunashiFullCnt <> 0 Then
                ' If the page is used up (0 rows left, or only the reserved header row), the month
                ' starts on a fresh page; otherwise it fills the space left.
                If tsukibetsunashiStartRowCnt = 0 OrElse tsukibetsunashiStartRowCnt - tsukibetsunashiPageBairoKbn = 0 Then
                    tsukibetsunashiStartRowCnt = pageRowCnt2 - tsukibetsunashiFullCnt - tsukibetsunashiPageBairoKbn

                Else
                    tsukibetsunashiStartRowCnt = tsukibetsunashiStartRowCnt - tsukibetsunashiFullCnt - tsukibetsunashiPageBairoKbn
                End If

                If tsukibetsunashiStartRowCnt < 0 Then
                    ' A negative remainder means the month overflows. Full pages are added until
                    ' the remainder is nonnegative, counting each page break crossed. For example,
                    ' 20 rows per page in the continuous layout with 30 rows from a fresh page
                    ' gives -11, then 8 after one page.
                    Do While (tsukibetsunashiStartRowCnt < 0)
                        tsukibetsunashiStartRowCnt = tsukibetsunashiStartRowCnt + pageRowCnt2 - tsukibetsunashiPageBairoKbn
                        tsukibetsunashiPageSentouCnt = tsukibetsunashiPageSentouCnt + 1
                    Loop
                End If
                ' The footer stays on this page only if some room is left and all its lines fit.
                ' In the example above, 8 rows left with 4 footer lines leaves 4.
                If 0 < tsukibetsunashiStartRowCnt AndAlso 0 <= tsukibetsunashiStartRowCnt - tsukibetsunashiPageRowCnt Then
                    tsukibetsunashiStartRowCnt = tsukibetsunashiStartRowCnt - tsukibetsunashiPageRowCnt

                Else

                    ' Otherwise the footer moves to a new page, which is counted as another page
                    ' break and flagged in column 2.
                    tsukibetsunashiStartRowCnt = pageRowCnt2 - tsukibetsunashiPageRowCnt - tsukibetsunashiPageBairoKbn
                    tsukibetsunashiPageAtomaButu = 1

                    tsukibetsunashiPageSentouCnt = tsukibetsunashiPageSentouCnt + 1
                End If
                ' Column 1 becomes -1 when the month crossed no break, or breaks+1 as a countdown;
                ' in the example, 1 break gives 2.
                If tsukibetsunashiPageSentouCnt = 0 Then
                    tsukibetsunashiTable(iCount2, 1) = -1
                Else
                    tsukibetsunashiTable(iCount2, 1) = tsukibetsunashiPageSentouCnt + 1
                End If

                tsukibetsunashiTable(iCount2, 2) = tsukibetsunashiPageAtomaButu
            End If

            tsukibetsunashiPageSentouCnt = 0

            ' Slots never used for a month get an empty table here so that key 2 always exists for
            ' the header lookups.
            If table(iCount2) Is Nothing Then 'Hashtable読み込み
                table(iCount2) = New Hashtable
            End If
            table(iCount2).Add(2, tsukibetsunashiTable(iCount2, 3))
            iCount2 += 1
        Loop Until iCount2 > KessanTsuki - 1

    End Sub

    ''' <summary>
    ''' Fills the per-page header fields and, in the month-start layout, works out which month this
    ''' page belongs to.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        If customInfo.CheckListKbn.Equals(CheckListKbnShiwake) Then
            lblNyuryokuBi.Visible = False
            TimeStampDateGGG.Visible = False
            TimeStampDateYY.Visible = False
            lblNen3.Visible = False
            TimeStampDateMM.Visible = False
            lblTuki3.Visible = False
            TimeStampDateDD.Visible = False
            lblHi3.Visible = False
            lblNyuryokuName.Visible = False
            TantoshaName.Visible = False
        Else

            lblNyuryokuBi.Visible = True

            TimeStampDateGGG.Value = customInfo.ShiwakeInputDataEra
            TimeStampDateYY.Value = ReplaceGannen(customInfo.ShiwakeInputDataYear)
            lblNen3.Visible = True

            TimeStampDateMM.Value = customInfo.ShiwakeInputDataMonth
            lblTuki3.Visible = True

            TimeStampDateDD.Value = customInfo.ShiwakeInputDataDay
            lblHi3.Visible = True

            lblNyuryokuName.Visible = True
            TantoshaName.Value = customInfo.ShiwakeInputPersonName

        End If

        ' Counts pages within the current month. With a 2-page month, the third header call sees 3
        ' > 2, moves to the next month and restarts the count at 1.
        If (customInfo.MonthKaiPage.Equals(MonthKaiPageAri)) Then
            maisuCnt = maisuCnt + 1
            If CInt(table(tsukiCnt)(1)) < maisuCnt Then
                tsukiCnt = tsukiCnt + 1
                maisuCnt = 1
            End If
        End If

        KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = UserContext.Komonsaki.Name

        ' Headers on pages after the last detail row keep the values they already show.
        If dataRowCount <= customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then
            If (customInfo.MonthKaiPage.Equals(MonthKaiPageAri)) Then
                KessanDateGGG.Value = table(tsukiCnt)(3)
                KessanDateYY.Value = ReplaceGannen(NInt(table(tsukiCnt)(4)))
                lblNen.Visible = True
                KessanDateMM.Value = table(tsukiCnt)(0)
                lblTuki.Visible = True
                lblKessanTuki.Visible = True
                ' The settlement label shows only when the month slot's Tsukisu is 13.
                If tsukiCnt < table.GetLength(0) AndAlso CInt(table(tsukiCnt)(2)) = KessanTsuki Then
                    lblKessanTuki.Visible = True
                Else
                    lblKessanTuki.Visible = False
                End If
            Else
                KessanDateGGG.Visible = False
                KessanDateYY.Visible = False
                lblNen.Visible = False
                KessanDateMM.Visible = False
                lblTuki.Visible = False
                lblKessanTuki.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the month caption above the detail rows and, in the continuous layout, counts the
    ''' header as one row of the page.
    ''' </summary>
    Private Sub GroupHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        If (customInfo.MonthKaiPage.Equals(MonthKaiPageAri)) Then

            ' In the month-start layout the page header already shows the month, so this header
            ' takes no space.
            GroupHeader1.Height = 0

        Else
            ' In the continuous layout the header repeats on each page, including pages without
            ' detail rows, and stays with its first detail; PageStart sets the repeat back to
            ' OnPage each page.
            GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
            GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
            If kaipageKbn = False Then
                curentPageRowCnt = 0
            End If
        End If

        If dataRowCount <= customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then
            If tsukibetsunashiTable(tsukibetsunashiPageCnt, 3) = KessanTsuki Then
                lblDenpyoDateKessan.Visible = True
            Else
                lblDenpyoDateKessan.Visible = False
            End If

            If customInfo.MonthKaiPage.Equals(MonthKaiPageAri) Then

                ' dataRowCount points at the row about to print, which is the first row of the new
                ' month.
                DenpyoDateGGG.Value = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount).DenpyoDateGGG
                DenpyoDateYY.Value = ReplaceGannen(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount).DenpyoDateYY)
                DenpyoDateMM.Value = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount).DenpyoDateMM
            Else

                ' Each time the header prints, a nonzero countdown is decremented. A month with no
                ' page break goes from -1 to -2 and so never reaches 0. A month with breaks
                ' reaches 0 only on its last repeated header.
                If tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) <> 0 OrElse tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) < 0 Then
                    tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) -= 1
                End If

                If tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) <> 0 OrElse tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) < 0 Then

                    DenpyoDateGGG.Value = table(tsukibetsunashiCnt)(3)
                    DenpyoDateYY.Value = ReplaceGannen(NInt(table(tsukibetsunashiCnt)(4)))
                    DenpyoDateMM.Value = table(tsukibetsunashiCnt)(0)
                ElseIf tsukibetsunashiTable(tsukibetsunashiPageCnt, 2) = 1 Then
                    ' When the countdown hits 0 and the footer was flagged as spilling, this page
                    ' carries the footer of the month just closed. That month is
                    ' tsukibetsunashiCnt - 1, since the footer has already advanced the counter,
                    ' so the page table moves on here.
                    DenpyoDateGGG.Value = table(tsukibetsunashiCnt - 1)(3)
                    DenpyoDateYY.Value = ReplaceGannen(NInt(table(tsukibetsunashiCnt - 1)(4)))
                    DenpyoDateMM.Value = table(tsukibetsunashiCnt - 1)(0)
                    tsukibetsunashiPageCnt = tsukibetsunashiPageCnt + 1
                Else
                    DenpyoDateGGG.Value = table(tsukibetsunashiCnt)(3)
                    DenpyoDateYY.Value = ReplaceGannen(NInt(table(tsukibetsunashiCnt)(4)))
                    DenpyoDateMM.Value = table(tsukibetsunashiCnt)(0)
                End If

            End If
        End If

        ' The header takes one row of the page; once the page is full the counters reset and a
        ' break is flagged.
        If (customInfo.MonthKaiPage.Equals(MonthKaiPageNashi)) Then
            pageRowCnt3 = pageRowCnt3 + 1
            If pageRowCnt2 <= pageRowCnt3 Then
                curentPageRowCnt = 0
                pageRowCnt3 = 0
                kaipageKbn = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Prints the month's summary counts and subreport, and updates the page counters for the
    ''' footer's lines.
    ''' </summary>
    Private Sub GroupFooter1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        GroupFooter1.KeepTogether = True
        ' レポートデータ設定
        tsukiBetsuShukeiRow = DirectCast(customInfo.TsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.Select("TsukiSu = " & outTsukiSu, "KanriNo ASC"), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiTsukiKamokuSummaryData.C_ZaiTsukiKamokuSummaryRow())

        ' Summary rows for the month come sorted by KanriNo; the counts are read from the first
        ' one, so at least one summary row must exist for each month printed.
        DenpyoMaisu.OutputFormat = GetOutputFormat("#,##0")
        KariHojoGokei.OutputFormat = GetOutputFormat("#,##0")
        KashiHojoGokei.OutputFormat = GetOutputFormat("#,##0")
        HojoGokei.OutputFormat = GetOutputFormat("#,##0")

        DenpyoMaisu.Value = tsukiBetsuShukeiRow(0)("DenpyoCount") '伝票枚数
        KariHojoGokei.Value = tsukiBetsuShukeiRow(0)("KariHojoCount")   '借方補助集計
        KashiHojoGokei.Value = tsukiBetsuShukeiRow(0)("KashiHojoCount") '貸方補助集計
        HojoGokei.Value = tsukiBetsuShukeiRow(0)("TotalHojoCount")      '補助集計

        ' The subreport gets every summary row of the month; a first row with KamokuNaibuID 0
        ' hides it instead.
        If CInt(tsukiBetsuShukeiRow(0)("KamokuNaibuID")) <> 0 Then
            SubReport.Report.DataSource = tsukiBetsuShukeiRow
        Else
            SubReport.Visible = False
        End If

        ' In the month-start layout the footer ends the page, so the next month begins on a new
        ' page with its row count reset.
        If customInfo.MonthKaiPage.Equals(MonthKaiPageAri) Then

            GroupFooter1.NewPage = NewPage.After
            curentPageRowCnt = 0
        End If
        ' Moves the group header on to the next month slot.
        tsukibetsunashiCnt = tsukibetsunashiCnt + 1
        ' Months whose countdown is 0 or negative are finished here; a countdown that is still
        ' positive stays until the group header brings it to 0.
        If tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) = 0 Or tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) < 0 Then
            tsukibetsunashiPageCnt = tsukibetsunashiPageCnt + 1
        End If

        ' Adds the footer's lines to the page. For example, at 20 rows per page: 18+4 = 22
        ' overflows, so 4 lines carry to the next page; 16+4 = 20 resets to 0; and 15+4 = 19 also
        ' resets, since a single leftover row is treated as a full page.
        If (customInfo.MonthKaiPage.Equals(MonthKaiPageNashi)) Then
            Dim curentPageRowCntFo As Integer = GetGroupFooterRowCount(outTsukiSu)
            pageRowCnt3 = pageRowCnt3 + curentPageRowCntFo
            If pageRowCnt2 <= pageRowCnt3 Then
                If pageRowCnt2 = pageRowCnt3 Then
                    curentPageRowCnt = 0
                    pageRowCnt3 = 0
                Else
                    curentPageRowCnt = curentPageRowCntFo
                    pageRowCnt3 = curentPageRowCntFo
                End If
                kaipageKbn = True
            ElseIf pageRowCnt2 = pageRowCnt3 + 1 Then
                curentPageRowCnt = 0
                pageRowCnt3 = 0
            End If
        End If
        ' Reads TsukiSu from the report fields at this point, for the next footer's summary lookup
        ' and line count.
        outTsukiSu = CInt(Me.Fields("TsukiSu").Value)
    End Sub

    ''' <summary>
    ''' Drops the references taken at ReportStart once the report is done.
    ''' </summary>
    Private Sub ZaiSwCheckListAsshukuOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        customInfo = Nothing
        subRptClass = Nothing
    End Sub

    ''' <summary>
    ''' Formats one detail row, keeps the page row counters and replaces a repeated voucher date
    ''' with the repeat mark.
    ''' </summary>
    Private Sub Detail_Format1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        DetailFormat(sender, e)

        JustifyFull(KariKamokuName2, True, 5, 0, 0)
        JustifyFull(KariKamokuName, True, 5, 0, 0)
        JustifyFull(KariHojoName, True, 5, 0, 0)
        JustifyFull(KashiKamokuName2, True, 5, 0, 0)
        JustifyFull(KashiKamokuName, True, 5, 0, 0)
        JustifyFull(KashiHojoName, True, 5, 0, 0)
        ' All three counters move together: the data index, the rows on the page, and the rows
        ' used in the continuous layout.
        dataRowCount = dataRowCount + 1
        curentPageRowCnt = curentPageRowCnt + 1
        pageRowCnt3 = pageRowCnt3 + 1

        ' The description is split by StringDivide with the arguments 2 and 36. When a second part
        ' comes back, the two parts are rejoined with a CR LF line break.
        Dim DivideData() As String = StringDivide(Tekiyo.Text, 2, 36)
        If Not String.Empty.Equals(DivideData(1)) Then
            '摘要が２行部分に２行に分かれている時にくっつける
            Tekiyo.Text = DivideData(0) + vbCr + vbLf + DivideData(1)
        End If

        '半角スペースに変換
        Tekiyo.Text = ConvertSpaceFullToHalf(Tekiyo.Text)

        ' The mark is used only from the second row of a page onward, so each page shows the full
        ' date at least once, and only while the month is the same.
        If 1 < curentPageRowCnt AndAlso DenpyoDate.Text = outDenpyoDate _
            AndAlso CInt(Me.Fields("TsukiSu").Value) = outPreTsukisu Then
            DenpyoDate.Value = DenpyoDateMark
        End If
        ' The previous date is read from the data row rather than from the control, so a row
        ' already showing the mark still passes on the real date.
        outDenpyoDate = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount - 1).DenpyoDate
        outPreTsukisu = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount - 1).Tsukisu

        ' The page is full by row count in either layout, so the counters reset and the break is
        ' flagged for the handlers that follow.
        If (customInfo.MonthKaiPage.Equals(MonthKaiPageAri) AndAlso pageRowCnt2 <= curentPageRowCnt) _
            OrElse customInfo.MonthKaiPage.Equals(MonthKaiPageNashi) AndAlso pageRowCnt2 <= pageRowCnt3 Then

            curentPageRowCnt = 0
            pageRowCnt3 = 0

            kaipageKbn = True
        End If
        ' The second row on a new page ends the break state set by the counting above.
        If curentPageRowCnt = 2 Then
            kaipageKbn = False
        End If
    End Sub

    ''' <summary>
    ''' Resets the group header's repeat style at the start of each page.
    ''' </summary>
    Private Sub ZaiSwCheckListAsshukuOutputEdit_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        ' In the month-start layout, a page break that the row counting did not predict, such as
        ' the footer's NewPage.After, also resets the row count.
        If customInfo.MonthKaiPage.Equals(MonthKaiPageAri) AndAlso kaipageKbn = False Then
            curentPageRowCnt = 0
        End If
    End Sub

    ''' <summary>
    ''' Lines a month footer takes, in detail-row units. The default is the footer height over the
    ''' detail height, rounded down. If the month has summary rows and the first has a KamokuCode,
    ''' it is the number of summary rows plus one instead, e.g. 5 rows give 6.
    ''' </summary>
    Private Function GetGroupFooterRowCount(ByVal tsukisu As Integer) As Integer
        Dim lineCnt As Integer = Convert.ToInt32(Math.RoundDown(GroupFooter1.Height / Detail.Height, 0))
        Dim row() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiTsukiKamokuSummaryData.C_ZaiTsukiKamokuSummaryRow
        ' Summary rows are matched by month number only; no sort order is needed here, since only
        ' the count and the first row are used.
        row = customInfo.TsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.Select(String.Format("Tsukisu = {0}", tsukisu))
        If 0 < row.Length Then
            If Not row(0).IsKamokuCodeNull Then
                lineCnt = row.Length + 1
            End If
        End If
        row = Nothing
        Return lineCnt
    End Function

End Class
