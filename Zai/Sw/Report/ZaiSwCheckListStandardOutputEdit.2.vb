' Prints the input checklist grouped by month (Tsukisu), with a subreport in each group footer
' that lists that month's subject totals. ReportStart reads the customize data, sets
' justification, the data source, the subreport, page-count mode and hidden columns by
' CheckListKbn. DataInitialize binds fields and precomputes per-month slots in table (date parts,
' page count, Tsukisu) and in tsukibetsunashiTable (row count, remaining header count,
' footer-break flag, Tsukisu) by simulating how rows fill pages of pageRowCnt2 rows. The
' PageHeader, GroupHeader1 and GroupFooter1 handlers then walk those slots with shared cursors and
' row counters, so they rely on the events firing in print order. MonthKaiPage "1" breaks the page
' after each month, and "0" runs months on continuously.
Option Strict On
Option Explicit On
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 入力チェックリスト（標準）帳票レイアウト(Partialクラス/アクティブレポート:Detail他定義)
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiSwCheckListStandardOutputEdit
    Inherits ZaiFwAREditBase

#Region " Sub Reportイベント (ReportStart/DataInitialize/PageHeader_Format/GroupHeader1_Format/GroupFooter1_Format)"

    ''' <summary>
    ''' レポート開始イベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub ZaiSwCheckListStandardOutputEdit_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '２種類の用紙に印刷する場合にTrueをセットする。（普通紙、伝票用紙）
        Me.IsKougoColorPrint = True

        '出力情報
        customInfo = DirectCast(OutputInfo.Customize, ZaiSwCheckListOutputResultData)

        ' 表題のＪＵＳＴＩＦＹ設定
        JustifyFieldCount = 1
        ' JustifyFieldCount and JustifyLength are set just before each JustifyFieldInit call,
        ' which takes the section. The second pair, for Detail, overwrites the first.
        JustifyLength = 18
        JustifyFieldInit(PageHeader)
        ' 集計年度のＪＵＳＴＩＦＹ設定
        JustifyFieldCount = 7
        ' Detail date fields are justified two characters narrower than the title.
        JustifyLength = 18 - 2
        JustifyFieldInit(Detail)
        'データソースにチェックリスト出力テーブルを設定する
        DataSource = customInfo.CheckListOutputDs.C_ZaiCheckListOutput

        '合計件数サブレポートオブジェクトにデータコンテキスト設定
        subRptClass.UserContext = UserContext
        ' The subreport gets the user context and an empty script here, but its rows are set month
        ' by month in GroupFooter1_Format.
        subRptClass.Script = ""
        'サブレポートに貼り付け
        SubReport.Report = subRptClass

        ' 月次表示区分別設定
        If customInfo.MonthKaiPage.Equals("1") Then
            ' Page counts restart for each month group when every month gets its own pages.
            Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            ' SummaryGroup names GroupHeader1, which groups on Tsukisu, so the page count restarts
            ' whenever the month changes.
            Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
            Page.SummaryGroup = "GroupHeader1"
        Else
            ' In continuous mode pages are counted across the whole report.
            Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
            ' Any MonthKaiPage value other than "1" lands here, but later blocks turn on
            ' continuous-mode row counting only for "0".
            Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        End If

        '付箋区分によるレイアウト修正
        Select Case customInfo.CheckListKbn
            ' Checklist type decides which columns are hidden. Type "1" hides the most columns.
            Case "0"
                ' Values "0" and "2" both hide column 26, and only "0" and "1" hide column 1. Any
                ' other CheckListKbn leaves every column visible.
                ColumnVisible(1, False)
                ColumnVisible(26, False)
            Case "1"
                ColumnVisible(1, False)
                ColumnVisible(8, False)
                ColumnVisible(9, False)
                ColumnVisible(10, False)
                ColumnVisible(11, False)
                ColumnVisible(15, False)
                ColumnVisible(16, False)
                ColumnVisible(17, False)
                ColumnVisible(18, False)
                ColumnVisible(21, False)
                ColumnVisible(22, False)
                ColumnVisible(23, False)
                ColumnVisible(24, False)
                ColumnVisible(25, False)
            Case "2"
                ColumnVisible(26, False)
        End Select

    End Sub

    ''' <summary>
    ''' データ初期化イベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub ZaiSwCheckListStandardOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' The group breaks whenever Tsukisu differs between consecutive rows, which is the same
        ' test the month-slot loop below uses. That keeps report groups and slots in step.
        GroupHeader1.DataField = "Tsukisu"
        ActionKbn.DataField = "ActionKbnName"
        SerialNumber.DataField = "InputSortNumber"
        DenpyoDate.DataField = "DenpyoDate"
        DenpyoNumber.DataField = "DenpyoNumber"
        KariKamokuCode1.DataField = "KariKamokuCode1"
        KariKamokuName1.DataField = "KariKamokuName1"
        KariKamokuCode2.DataField = "KariKamokuCode"
        KariKamokuName2.DataField = "KariKamokuName"
        KariHojoCode2.DataField = "KariHojoCode"
        KariHojoName2.DataField = "KariHojoName"
        KariBumonCode.DataField = "KariBumonCode"
        KariInputKbn.DataField = "KariInputKbnName"
        KariZeiritsuKbn.DataField = "KariZeiritsuName"
        KariKazeiKbn.DataField = "KariKazeiKbn"
        KariSeikyuKbn.DataField = "KariSeikyuKbnName"
        KashiKamokuCode1.DataField = "kashiKamokuCode1"
        KashiKamokuName1.DataField = "kashiKamokuName1"
        KashiKamokuCode2.DataField = "kashiKamokuCode"
        KashiKamokuName2.DataField = "kashiKamokuName"
        KashiHojoCode2.DataField = "kashiHojoCode"
        KashiHojoName2.DataField = "kashiHojoName"
        KashiBumonCode.DataField = "kashiBumonCode"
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
        FusenText.DataField = "FusenText"
        InvoceAddName.DataField = "InvoceAddName"

        '数値フォーマット設定
        Kingaku.OutputFormat = GetOutputFormat("#,##0")
        KingakuU.OutputFormat = GetOutputFormat("#,##0")
        ' The tax amount is shown in brackets.
        Shohizeigaku.OutputFormat = GetOutputFormatWithBrackets("#,##0")

        '用紙の内容領域の高さを計算
        Dim paperLayoutHeight As Single
        ' From this height, the header and footer heights are subtracted, and the result is
        ' divided by the Detail height and rounded down to give pageRowCnt2, the rows per page.
        ' Example: usable 10, header 1.5, footer 0.5, detail 0.38 gives 8 / 0.3801 = 21.04, so 21.
        ' The 0.0001 keeps the divisor above zero.
        paperLayoutHeight = PageSettings.PaperWidth - PageSettings.Margins.Top - PageSettings.Margins.Bottom
        'ページ内行数を計算
        pageRowCnt2 = CType(Math.RoundDown(CDec((paperLayoutHeight - PageHeader.Height - PageFooter.Height) / (Detail.Height + 0.0001)), 0), Integer)
        ' pageRowCnt3 counts the rows used on the current page in continuous mode. The group
        ' header and footer handlers advance it.
        pageRowCnt3 = 0
        ' tableCnt is the next slot to fill in both table and tsukibetsunashiTable. Each Tsukisu
        ' change between rows j-1 and j closes one month.
        Dim tableCnt As Integer = 0
        Dim j As Integer
        Dim i As Integer
        '月次データテーブル作成
        For j = 1 To customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1
            ' Row j-1 is counted before the change test, so a closed month already includes its
            ' last row. Example: Tsukisu 4,4,5 gives month 4 with 2 rows when j=2, then month 5
            ' with 1 row.
            koumokucCnt = koumokucCnt + 1
            If customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j - 1).Tsukisu <> customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).Tsukisu Then
                If table(tableCnt) Is Nothing Then
                    table(tableCnt) = New Hashtable
                End If
                ' Keys 0, 3 and 4 store the month, era and year of the month's last row.
                ' PageHeader_Format and GroupHeader1_Format show these as the month date.
                table(tableCnt).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j - 1).DenpyoDateMM)
                table(tableCnt).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j - 1).DenpyoDateGGG)
                table(tableCnt).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j - 1).DenpyoDateYY)
                ' Key 1 is the number of pages the month needs, counting its detail rows plus
                ' footer rows and rounding up. Example: 30 rows and 4 footer rows at 21 per page
                ' give 34 / 21, so 2 pages.
                table(tableCnt).Add(1, CType(Math.RoundUp(CDec((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j - 1).Tsukisu)) / pageRowCnt2), 0), Integer))
                ' Column 0 holds the month's detail row count and column 3 holds its Tsukisu. The
                ' page simulation below reads both.
                tsukibetsunashiTable(tableCnt, 0) = koumokucCnt
                tsukibetsunashiTable(tableCnt, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j - 1).Tsukisu
                koumokucCnt = 0
                tableCnt = tableCnt + 1
                ' If the change falls on the final row, that row is a month of its own and must be
                ' recorded now, because the loop ends here.
                If j = customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then
                    If table(tableCnt) Is Nothing Then
                        table(tableCnt) = New Hashtable
                    End If
                    table(tableCnt).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).DenpyoDateGGG)
                    table(tableCnt).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).DenpyoDateYY)
                    table(tableCnt).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).DenpyoDateMM)
                    koumokucCnt = koumokucCnt + 1
                    table(tableCnt).Add(1, CType(Math.RoundUp(CDec((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).Tsukisu)) / pageRowCnt2), 0), Integer))
                    tsukibetsunashiTable(tableCnt, 0) = koumokucCnt
                    tsukibetsunashiTable(tableCnt, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).Tsukisu
                    koumokucCnt = 0
                    tableCnt = tableCnt + 1

                End If
            ElseIf j = customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then
                If table(tableCnt) Is Nothing Then
                    table(tableCnt) = New Hashtable
                End If
                table(tableCnt).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).DenpyoDateGGG)
                table(tableCnt).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).DenpyoDateYY)
                table(tableCnt).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).DenpyoDateMM)
                koumokucCnt = koumokucCnt + 1
                table(tableCnt).Add(1, CType(Math.RoundUp(CDec((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).Tsukisu)) / pageRowCnt2), 0), Integer))
                tsukibetsunashiTable(tableCnt, 0) = koumokucCnt
                tsukibetsunashiTable(tableCnt, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(j).Tsukisu
                koumokucCnt = 0
                tableCnt = tableCnt + 1
            End If
        Next
        'テーブル作成(１件のみの場合）
        If customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count = 1 Then
            koumokucCnt = koumokucCnt + 1
            If table(tableCnt) Is Nothing Then
                table(tableCnt) = New Hashtable
            End If
            table(tableCnt).Add(3, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).DenpyoDateGGG)
            table(tableCnt).Add(4, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).DenpyoDateYY)
            table(tableCnt).Add(0, customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).DenpyoDateMM)
            table(tableCnt).Add(1, CType(Math.RoundUp(CDec((koumokucCnt + GetGroupFooterRowCount(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).Tsukisu)) / pageRowCnt2), 0), Integer))
            tsukibetsunashiTable(tableCnt, 0) = koumokucCnt
            tsukibetsunashiTable(tableCnt, 3) = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).Tsukisu
            koumokucCnt = 0
            tableCnt = tableCnt + 1
        End If
        '１ページ目の合計月数を設定
        outTsukiSu = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(0).Tsukisu
        Dim rowCnt As Integer
        Dim rowCnt2 As Integer
        Dim groupFooterCnt As Integer
        Dim kaipageCnt As Integer
        Dim addPageCnt As Integer
        Dim headerRowCnt As Integer
        ' rowCnt2 is the room left on the current page and starts as a full page. addPageCnt
        ' counts the extra pages a month spills onto, and kaipageCnt marks a footer pushed to a
        ' new page.
        rowCnt = tsukibetsunashiTable(0, 0)
        rowCnt2 = pageRowCnt2
        kaipageCnt = 0
        addPageCnt = 0
        headerRowCnt = 0
        ' In continuous mode, one row per page is held back for the group header that repeats on
        ' each new page.
        If customInfo.MonthKaiPage.Equals("0") Then
            headerRowCnt = 1
        End If

        '月別無しデ―タテーブル作成
        For i = 0 To 12
            rowCnt = tsukibetsunashiTable(i, 0)
            groupFooterCnt = Me.GetGroupFooterRowCount(tsukibetsunashiTable(i, 3))
            If customInfo.MonthKaiPage.Equals("1") Then
                rowCnt2 = pageRowCnt2
            End If
            kaipageCnt = 0
            If rowCnt <> 0 Then
                ' A page that was filled exactly starts the month on a fresh page.
                If rowCnt2 = 0 OrElse rowCnt2 - headerRowCnt = 0 Then
                    ' In continuous mode the room carries over between months. Example: 21 per
                    ' page, 1 reserved header row, 5 rows left and a 3-row month gives 5 - 3 - 1 =
                    ' 1.
                    rowCnt2 = pageRowCnt2 - rowCnt - headerRowCnt
                Else
                    rowCnt2 = rowCnt2 - rowCnt - headerRowCnt
                End If
                If rowCnt2 < 0 Then
                    ' Each pass adds one more page to the month. Example: 21 per page, 30 rows, 1
                    ' reserved row: 21 - 30 - 1 = -10, and one pass gives -10 + 20 = 10.
                    While 0 > rowCnt2
                        rowCnt2 = rowCnt2 + pageRowCnt2 - headerRowCnt
                        addPageCnt = addPageCnt + 1
                    End While
                End If
                ' The footer has to fit into what is left. If it does not, it moves to a new page,
                ' and column 2 records that.
                If 0 < rowCnt2 AndAlso 0 <= rowCnt2 - groupFooterCnt Then
                    rowCnt2 = rowCnt2 - groupFooterCnt
                Else
                    rowCnt2 = pageRowCnt2 - groupFooterCnt - headerRowCnt
                    kaipageCnt = 1
                    addPageCnt = addPageCnt + 1
                End If
                ' Column 1 is -1 when the month fits on the page it starts on. Otherwise it is
                ' addPageCnt + 1, the number of pages whose group header belongs to the month, for
                ' example 2 for the 30-row case above. GroupHeader1_Format counts it down.
                If addPageCnt = 0 Then
                    tsukibetsunashiTable(i, 1) = -1
                Else
                    tsukibetsunashiTable(i, 1) = addPageCnt + 1
                End If
                ' A 1 in column 2 makes GroupHeader1_Format show the previous slot's date once the
                ' count in column 1 runs out, and then advance the page cursor.
                tsukibetsunashiTable(i, 2) = kaipageCnt
            End If
            ' Reset for each slot, so one month's spill pages never carry into the next month's
            ' page count.
            addPageCnt = 0
            If table(i) Is Nothing Then

                table(i) = New Hashtable
            End If
            ' Key 2 holds the month's Tsukisu, which is compared with KessanTsuki to decide the
            ' closing-month mark. Every slot up to 12 gets it, including months that have no rows.
            table(i).Add(2, tsukibetsunashiTable(i, 3))
        Next


    End Sub

    ''' <summary>
    ''' セクション[PageHeader]の[表示]時イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' 共通ヘッダー部表示処理
        MyBase.PageHeaderFormat(sender, e)
        '付箋区分判定
        Select Case customInfo.CheckListKbn
            Case "0"
                lblTitleKakko1.Visible = False
                ShoTitle.Value = ""
                lblTitleKakko2.Visible = False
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
            Case "1"
                lblTitleKakko1.Visible = True
                ShoTitle.Value = "付箋内容"
                lblTitleKakko2.Visible = True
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
            Case "2"
                lblTitleKakko1.Visible = True
                ShoTitle.Value = "入力チェックリスト"
                lblTitleKakko2.Visible = True
                lblNyuryokuBi.Visible = True
                TimeStampDateGGG.Value = customInfo.ShiwakeInputDataEra
                TimeStampDateYY.Value = MyBase.ReplaceGannen(customInfo.ShiwakeInputDataYear)
                lblNen3.Visible = True
                TimeStampDateMM.Value = customInfo.ShiwakeInputDataMonth
                lblTuki3.Visible = True
                TimeStampDateDD.Value = customInfo.ShiwakeInputDataDay
                lblHi3.Visible = True
                lblNyuryokuName.Visible = True
                TantoshaName.Value = customInfo.ShiwakeInputPersonName
        End Select
        '月次で改頁の場合月の行数を設定する。
        If customInfo.MonthKaiPage.Equals("1") Then
            ' The header runs once per page, so maisuCnt counts pages within the month. When it
            ' passes the month's page count from key 1, the header moves on to the next month.
            maisuCnt = maisuCnt + 1
            If CType(table(tsukiCnt)(1), Integer) < maisuCnt Then
                tsukiCnt = tsukiCnt + 1
                maisuCnt = 1
            End If
        End If
        '表題のＪＵＳＴＩＦＹ表示
        JustifyFull(ShoTitle, True, 5, 0, 0)
        ' 項目№1
        KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
        ' 項目№2
        KomonsakiName.Value = Me.UserContext.Komonsaki.Name
        '次月表示処理
        If dataRowCount <= customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then
            ' In month-per-page mode the month date comes from slot tsukiCnt of table. In
            ' continuous mode these fields are hidden, and GroupHeader1 shows the date instead.
            If customInfo.MonthKaiPage.Equals("1") Then
                KessanDateGGG.Value = table(tsukiCnt)(3)
                KessanDateYY.Value = MyBase.ReplaceGannen(NullReplace.NInt(table(tsukiCnt)(4)))
                lblNen.Visible = True
                KessanDateMM.Value = table(tsukiCnt)(0)
                lblTuki.Visible = True
                '決算対象月の印刷
                lblKessanTuki.Visible = True
                ' AndAlso tests the bound on tsukiCnt before reading key 2, the slot's Tsukisu,
                ' which is matched against KessanTsuki.
                If tsukiCnt < table.GetLength(0) AndAlso CType(table(tsukiCnt)(2), Integer) = KessanTsuki Then
                    lblKessanTuki.Visible = True
                Else
                    lblKessanTuki.Visible = False
                End If
            Else
                'ヘッダーの年月日を非表示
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
    ''' グループ１ヘッダーの[フォーマット]時イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub GroupHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        ' In month-per-page mode the page header already shows the month, so the group header
        ' takes no height.
        If customInfo.MonthKaiPage.Equals("1") Then
            GroupHeader1.Height = 0
        Else
            ' In continuous mode the month header repeats on every page and stays with its first
            ' detail row.
            GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
            GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail

            ' kaipageKbn is set by the page-full checks in this method and in GroupFooter1_Format.
            ' While it is False, each month header starts curentPageRowCnt from zero.
            If kaipageKbn = False Then
                curentPageRowCnt = 0
            End If
        End If
        '日付表示関連処理
        If dataRowCount <= customInfo.CheckListOutputDs.C_ZaiCheckListOutput.Count - 1 Then
            '決算種別判定（月単位）
            If tsukibetsunashiTable(tsukibetsunashiPageCnt, 3) = KessanTsuki Then
                ' tsukibetsunashiPageCnt picks the slot whose Tsukisu decides the closing mark. It
                ' moves on only as the page counts run out, not at every group.
                lblDenpyoDateKessan.Visible = True
            Else
                lblDenpyoDateKessan.Visible = False
            End If

            If customInfo.MonthKaiPage.Equals("1") Then
                ' In month-per-page mode the date is read straight from the data row at
                ' dataRowCount, not from the slot tables.
                DenpyoDateGGG.Value = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount).DenpyoDateGGG
                DenpyoDateYY.Value = MyBase.ReplaceGannen(customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount).DenpyoDateYY)
                DenpyoDateMM.Value = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount).DenpyoDateMM
            Else
                ' Column 1 is counted down once for each header printed in the month. While it is
                ' not zero, the header shows the current slot's date.
                If tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) <> 0 OrElse tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) < 0 Then
                    ' A single-page month starts at -1 and keeps falling below zero, so it always
                    ' shows the current slot's date. Example for a value of 2: the first header
                    ' leaves 1 and shows the current date, and the second leaves 0 and falls to
                    ' the column 2 test.
                    tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) -= 1
                End If
                If tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) <> 0 OrElse tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) < 0 Then
                    DenpyoDateGGG.Value = table(tsukibetsunashiCnt)(3)
                    DenpyoDateYY.Value = MyBase.ReplaceGannen(NullReplace.NInt(table(tsukibetsunashiCnt)(4)))
                    DenpyoDateMM.Value = table(tsukibetsunashiCnt)(0)
                ElseIf tsukibetsunashiTable(tsukibetsunashiPageCnt, 2) = 1 Then
                    ' Here the footer was moved to a new page. That page's header shows the slot
                    ' before tsukibetsunashiCnt and moves the page cursor to the next slot.
                    DenpyoDateGGG.Value = table(tsukibetsunashiCnt - 1)(3)
                    DenpyoDateYY.Value = MyBase.ReplaceGannen(NullReplace.NInt(table(tsukibetsunashiCnt - 1)(4)))
                    DenpyoDateMM.Value = table(tsukibetsunashiCnt - 1)(0)
                    tsukibetsunashiPageCnt += 1
                Else
                    DenpyoDateGGG.Value = table(tsukibetsunashiCnt)(3)
                    DenpyoDateYY.Value = MyBase.ReplaceGannen(NullReplace.NInt(table(tsukibetsunashiCnt)(4)))
                    DenpyoDateMM.Value = table(tsukibetsunashiCnt)(0)
                End If
            End If
        End If
        ' In continuous mode a group header counts as one row. A full page resets the counters and
        ' sets kaipageKbn.
        If customInfo.MonthKaiPage.Equals("0") Then
            pageRowCnt3 = pageRowCnt3 + 1
            ' pageRowCnt2 is the page capacity worked out in DataInitialize. Reaching it starts a
            ' new page count.
            If pageRowCnt2 <= pageRowCnt3 Then
                curentPageRowCnt = 0
                pageRowCnt3 = 0
                kaipageKbn = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' グループ１フッターの[フォーマット]時イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub GroupFooter1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        ' KeepTogether keeps the footer on one page. The selection that follows takes the summary
        ' rows whose TsukiSu equals outTsukiSu, in KanriNo order.
        GroupFooter1.KeepTogether = True
        '月合計データを抽出するための月数を記憶
        '今回処理した月の行を出力するための条件をセット
        tsukiBetsuShukeiRow = CType(customInfo.TsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.Select("TsukiSu = " & outTsukiSu, "KanriNo ASC"), CZaiTsukiKamokuSummaryData.C_ZaiTsukiKamokuSummaryRow())


        '伝票枚数
        DenpyoMaisu.OutputFormat = GetOutputFormat("#,##0")
        ' Each printed month needs at least one summary row for its Tsukisu. Row 0 supplies both
        ' the slip count and the KamokuNaibuID test.
        DenpyoMaisu.Value = tsukiBetsuShukeiRow(0)("DenpyoCount")
        '月合計発生している場合
        If CType(tsukiBetsuShukeiRow(0)("KamokuNaibuID"), Integer) <> 0 Then
            '合計件数サブレポートオブジェクトにデータソース設定
            SubReport.Report.DataSource = tsukiBetsuShukeiRow
            ' A KamokuNaibuID of 0 on the first row means the month has no subject totals.
            ' Otherwise the whole row array becomes the subreport's rows.
            SubReport.Visible = True
        Else
            'なければソースを代入せず枠を消す
            SubReport.Visible = False
        End If
        If customInfo.MonthKaiPage.Equals("1") Then
            ' In month-per-page mode every month ends with a page break after its footer.
            GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            ' A forced page break after each month means the next month starts with an empty page
            ' count.
            curentPageRowCnt = 0
        End If
        ' tsukibetsunashiCnt moves on one slot per footer, so the next group header reads the next
        ' month's dates from table. The page cursor moves separately.
        tsukibetsunashiCnt += 1
        ' A month with no pages left, or one that fitted on a single page (negative value), hands
        ' the page cursor to the next slot.
        If tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) = 0 Or tsukibetsunashiTable(tsukibetsunashiPageCnt, 1) < 0 Then
            tsukibetsunashiPageCnt += 1
        End If


        '次月処理前の月数を次回処理用に格納
        outTsukiSu = CType(Fields("TsukiSu").Value, Integer)

        '改ページ区分が（月/ページ）の場合
        If customInfo.MonthKaiPage.Equals("0") Then
            '改ページ処理
            pageRowCnt3 = pageRowCnt3 + tsukiBetsuShukeiRow.Length
            ' The footer uses one row for each summary row. Example: 21 per page, 18 used and 5
            ' summary rows gives 23, so the next page begins with 5 rows used. Exactly 21 starts
            ' the next page at 0.
            If pageRowCnt2 <= pageRowCnt3 Then
                If pageRowCnt2 = pageRowCnt3 Then
                    curentPageRowCnt = 0
                    pageRowCnt3 = 0
                Else
                    curentPageRowCnt = tsukiBetsuShukeiRow.Length
                    pageRowCnt3 = tsukiBetsuShukeiRow.Length
                End If
                kaipageKbn = True
            ElseIf pageRowCnt2 = pageRowCnt3 + 1 Then
                ' When exactly one row is left, the counters are also reset, as if a new page
                ' begins.
                curentPageRowCnt = 0
                pageRowCnt3 = 0
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' レポート終端イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ZaiSwCheckListStandardOutputEdit_ReportEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        '後処理
        customInfo = Nothing
        ' Both references are filled again in ReportStart, so another run has to start from
        ' ReportStart.
        subRptClass = Nothing
    End Sub
End Class
