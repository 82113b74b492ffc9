Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The eight graph screens of page 06 (Kb2UI, Zai.Kb2.UI.dll): the menu button opens the screen, September typed and F9
''' draw the chart from the two-period statements' lines, F10 opens the print screen, where PDF and F9 print the graph's
''' report (075) with the chart image and the sale of September (110,000) the basic check's test writes.
''' </summary>
<Collection("Database")>
Public Class Kb2GraphJobTests

    <Theory>
    <InlineData("mnuKb2HikakuSonnekiBunkiten", "ZaiKbHikakuSonnekiBunkitenOutputEdit")>
    <InlineData("mnuKb2GyosekiSuii", "ZaiKbGyosekiSuiiOutputEdit", True, "KamokuName#\d+: 当期純損益")>
    <InlineData("mnuKb2BsPlKosei", "ZaiKbBsPlKoseiOutputEdit", False, "BsHyojiName#\d+: 純資産", True)>
    <InlineData("mnuKb2SankiHikakuBsKosei", "ZaiKbSankiHikakuBsKoseiOutputEdit", False, Nothing, True)>
    <InlineData("mnuKb2SankiHikakuPlKosei", "ZaiKbSankiHikakuPlKoseiOutputEdit", True)>
    <InlineData("mnuKb2ZChart", "ZaiKbZChartOutputEdit", True)>
    <InlineData("mnuKb2SankiTsukibetsu", "ZaiKbSankiTsukibetsuOutputEdit", False, "【経常利益】", False, "経常利益")>
    <InlineData("mnuKb2GokiUriageRiekiKankei", "ZaiKbGokiUriageRiekiKankeiOutputEdit", True)>
    Public Sub F9DrawsTheMonthsChartAndF10PrintsIt(menuID As String, editName As String, Optional period As Boolean = False, Optional line As String = Nothing, Optional dated As Boolean = False, Optional kind As String = Nothing)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, editName & "-*")
        Dim drawn As Decimal = 0D
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiKb2GraphPrint" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        KcBasicCheckJobTests.WithSales(Sub() job.Run(menuID, Sub(screen)
                                                                 DirectCast(screen.Controls.Find("uclShiteiTsuki", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 9
                                                                 If kind IsNot Nothing Then DirectCast(screen.Controls.Find("cmbGraphKind", True).Single(), ComboBox).SelectedItem = kind
                                                                 BMenuJob.Press(screen, 9)
                                                                 For Each chart As Object In Charts(screen)
                                                                     For Each series As Object In DirectCast(chart.Series, IEnumerable)
                                                                         For Each v As Decimal? In DirectCast(series.Values, Decimal?())
                                                                             If v.HasValue Then drawn = Math.Max(drawn, v.Value)
                                                                         Next
                                                                     Next
                                                                 Next
                                                                 BMenuJob.Press(screen, 10)
                                                             End Sub))
        ' The reports log that the chart image is no metafile (Mono's GDI+ writes none) and print it as it is.
        Dim errors = job.Errors.Where(Function(x) Not x.Contains("チャートイメージ補正エラー")).ToList()
        Assert.True(errors.Count = 0, String.Join(Environment.NewLine, errors.Concat(job.Messages)))
        Assert.True(drawn >= 100D, "the chart drew no figure of the sale: " & drawn)
        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, editName & "-*").Except(before).Single())
        Assert.Matches("Image0\d: \S", text)
        Assert.Contains("110,000", text)
        ' A line the chart must show (the BS/PL chart: the net assets of the two-period balance sheet; 業績推移図: the profit lines;
        ' 三期月別図表 with 経常利益 chosen: its title over the seeded total 経常損益, found by its element id, with the sale).
        If line IsNot Nothing Then Assert.Matches(line, text)
        ' A report whose header gives the period: the fiscal year's first and last day (4/1 to 3/31).
        If period Then Assert.Matches("FromJigyoNendoMM: 4\r?\n(?:.*\r?\n)*?.*FromJigyoNendoDD: 1\r?\n(?:.*\r?\n)*?.*ToJigyoNendoMM: 3\r?\n(?:.*\r?\n)*?.*ToJigyoNendoDD: 31", text)
        ' A report whose header gives the fiscal year's first day: its era, year, month and day (令和 8年 4月 1日); no report
        ' prints a date as its date and time.
        If dated Then Assert.Matches("TeishutsuGengo: 令和\r?\n.*TeishutsuNen: 8\r?\n.*TeishutsuTsuki: 4\r?\n.*TeishutsuHi: 1\r?\n", text)
        Assert.DoesNotMatch(" \d+:\d\d:\d\d\r?\n", text)
    End Sub

    ''' <summary>
    ''' 業績推移図, 五期売上・利益関係図表 and 比較損益分岐点図 with a 販管費 voucher (支払手数料 20,000 in April, its fixed-cost
    ''' ratio 50 % as 06's 固定費比率入力 stores it) beside September's sale: F9 draws, F10, PDF and F9 print (a line with ! must
    ''' not be there). 業績推移図: the five items the report lays out, 売上高 and the profit totals: 当期純損益 110,000 in
    ''' September, 90,000 to September (the 販売費及び一般管理費 total, a sixth line, ran the report past its slots: "Index was
    ''' outside the bounds of the array.", no file). 五期: 支払手数料's share of the sales to September, 18.18 (whole percents,
    ''' 18.00, were printed). 分岐点: the month's and the cumulative 限界利益, 固定費 and 差引 (0 were printed), and the chart's
    ''' break-even sales 10,000 / (100,000 / 110,000) = 11,000. 分岐点 at 13 (the year end, its own layout): the table's 売上高
    ''' of the last period (50,000), this period (110,000) and its change, and the expense's line (all were printed 0).
    ''' </summary>
    <Theory>
    <InlineData("mnuKb2GyosekiSuii", "ZaiKbGyosekiSuiiOutputEdit", 9, "KamokuName#05: 当期純損益", "KamokuName#10: 当期純損益", "Kingaku06#05: +110,000", "Kingaku06#10: +90,000", "!販売費及び一般管理費")>
    <InlineData("mnuKb2GokiUriageRiekiKankei", "ZaiKbGokiUriageRiekiKankeiOutputEdit", 9, "Uriagehi5#\d+: +18\.18")>
    <InlineData("mnuKb2HikakuSonnekiBunkiten", "ZaiKbHikakuSonnekiBunkitenOutputEdit", 9, "Komento2#01: +110,000", "Komento2#02: +0\r?\n", "Komento2#03: +110,000", "Komento4#03: +100,000", "Komento4#04: +10,000", "Komento5#01: +90,000", "損益分岐点売上高 当期累計: 11000(\.0*)?\n")>
    <InlineData("mnuKb2HikakuSonnekiBunkiten", "ZaiKbHikakuSonnekiBunkitenOutputEdit", 13, "Kingaku1#01: +50,000", "Kingaku2#01: +110,000", "Kingaku3#01: +60,000", "Kingaku2#\d+: +20,000")>
    Public Sub PrintsItsFiguresBesideAnExpense(menuID As String, editName As String, month As Integer, ParamArray lines As String())
        Dim reports As String() = Nothing
        Dim shown As String = ""
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiKb2GraphPrint" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        KcBasicCheckJobTests.WithSales(Sub()
                                           Try
                                               Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 8800982, 0, '0', @p0, 7, 20000, 2, 20000, 20000)", New Date(2026, 4, 15))
                                               Db.Exec("UPDATE M_ZaiKoteihiHiritsu SET KoteihiHiritsu = 50 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 7 AND KiKbn = '1'")
                                               reports = Printed.Reports(editName, Sub() job.Run(menuID, Sub(screen)
                                                                                                           DirectCast(screen.Controls.Find("uclShiteiTsuki", True).Single(), ZaiFwTsukiAppointTextEditor).Value = month
                                                                                                           BMenuJob.Press(screen, 9)
                                                                                                           For Each chart As Object In Charts(screen)
                                                                                                               For Each series As Object In DirectCast(chart.Series, IEnumerable)
                                                                                                                   For c As Integer = 0 To chart.Categories.Count - 1
                                                                                                                       shown &= chart.Categories(c) & " " & series.Name & ": " & Convert.ToString(series.Values(c)) & vbLf
                                                                                                                   Next
                                                                                                               Next
                                                                                                           Next
                                                                                                           BMenuJob.Press(screen, 10)
                                                                                                       End Sub))
                                           Finally
                                               Db.Exec("UPDATE M_ZaiKoteihiHiritsu SET KoteihiHiritsu = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 7 AND KiKbn = '1'")
                                               Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 8800982")
                                           End Try
                                       End Sub)
        ' The report, then what the screen's charts drew: each category's value of each series
        Dim text As String = Assert.Single(reports) & shown
        For Each line As String In lines
            If line.StartsWith("!") Then Assert.DoesNotContain(line.Substring(1), text) Else Assert.Matches(line, text)
        Next
    End Sub

    ''' <summary>
    ''' 三期月別図表 of a kind no line of the statements holds, found by element id as 026 reads it: 売上原価 (the total
    ''' UriageGenka) with a purchase of May (仕入高 30,000), 人件費 (the total Jinkenhi) with a salary of June (給料手当 30,000):
    ''' F9, F10, PDF and F9 print the kind's title and the month's figure in the current period's row (both printed empty).
    ''' </summary>
    <Theory>
    <InlineData("売上原価", 6, 5, "Kingaku02#01: +30,000")>
    <InlineData("人件費", 37, 6, "Kingaku03#01: +30,000")>
    Public Sub SankiTsukibetsuPrintsTheKindsFoundByElement(kind As String, account As Integer, month As Integer, figure As String)
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiKb2GraphPrint" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Dim reports As String() = Nothing
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 8800983, 0, '0', @p0, @p1, 30000, 2, 30000, 30000)", New Date(2026, month, 20), account)
            reports = Printed.Reports("ZaiKbSankiTsukibetsuOutputEdit", Sub() job.Run("mnuKb2SankiTsukibetsu", Sub(screen)
                                                                                                                DirectCast(screen.Controls.Find("uclShiteiTsuki", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 9
                                                                                                                DirectCast(screen.Controls.Find("cmbGraphKind", True).Single(), ComboBox).SelectedItem = kind
                                                                                                                BMenuJob.Press(screen, 9)
                                                                                                                BMenuJob.Press(screen, 10)
                                                                                                            End Sub))
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 8800983")
        End Try
        Dim text As String = Assert.Single(reports)
        Assert.Contains("【" & kind & "】", text)
        Assert.Matches(figure, text)
    End Sub

    ''' <summary>
    ''' 比較損益分岐点図 with June materials (材料仕入高 811 from the deposit, 10,000) beside September's sale: September and
    ''' F9 draw, F10, PDF and F9 print the income statement's lines, 当期製造原価 10,000 among them, and no line of the cost
    ''' report (a line 材料仕入高 10,000 was drawn and printed after 当期純損益).
    ''' </summary>
    <Fact>
    Public Sub ListsTheIncomeStatementsLinesOnly()
        Dim reports As String() = Nothing
        Dim shown As String = ""
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiKb2GraphPrint" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        KcBasicCheckJobTests.WithSales(Sub()
                                           Try
                                               Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 8800984, 0, '0', @p0, 25, 10000, 2, 10000, 10000)", New Date(2026, 6, 15))
                                               reports = Printed.Reports("ZaiKbHikakuSonnekiBunkitenOutputEdit", Sub() job.Run("mnuKb2HikakuSonnekiBunkiten", Sub(screen)
                                                                                                                                                    DirectCast(screen.Controls.Find("uclShiteiTsuki", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 9
                                                                                                                                                    BMenuJob.Press(screen, 9)
                                                                                                                                                    For Each chart As Object In Charts(screen)
                                                                                                                                                        For Each series As Object In DirectCast(chart.Series, IEnumerable)
                                                                                                                                                            For c As Integer = 0 To chart.Categories.Count - 1
                                                                                                                                                                shown &= chart.Categories(c) & " " & series.Name & ": " & Convert.ToString(series.Values(c)) & vbLf
                                                                                                                                                            Next
                                                                                                                                                        Next
                                                                                                                                                    Next
                                                                                                                                                    BMenuJob.Press(screen, 10)
                                                                                                                                                End Sub))
                                           Finally
                                               Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 8800984")
                                           End Try
                                       End Sub)
        Dim text As String = Assert.Single(reports)
        Assert.Matches("当期製造原価 当期累計: 10000(\.0*)?\n", shown)
        Assert.DoesNotContain("材料仕入高", shown)
        Assert.Matches("KamokuName#(\d+): 当期製造原価\r?\n(?:.*\r?\n)*?.*RKingaku2#\1: +10,000\r?\n", text)
        Assert.DoesNotContain("材料仕入高", text)
    End Sub

    ''' <summary>The screen's charts</summary>
    Private Shared Function Charts(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) If(c.GetType().Name = "ZaiKb2Chart", {c}, Charts(c)))
    End Function

End Class

''' <summary>
''' The management-analysis output (055 frmZaiKbKeieiBunsekiOutput, mnuKbKeieiBunsekiOutput) with two graphs chosen in its
''' output style: September to September, PDF and F9 print both graphs' reports, each with the image the graph screen
''' (created by name from Zai.Kb2.UI.dll, never shown) drew and the sale of September.
''' </summary>
<Collection("Database")>
Public Class KbKeieiBunsekiGraphJobTests

    <Fact>
    Public Sub F9PrintsTheChosenGraphs()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim edits As String() = {"ZaiKbHikakuSonnekiBunkitenOutputEdit", "ZaiKbZChartOutputEdit"}
        Dim before As String() = edits.SelectMany(Function(e) Directory.GetFiles(dir, e & "-*")).ToArray()
        Dim style As Object()() = {New Object() {"M_ZaiOutputStyle", "KbBunkiGraphOutputKbn", True}, New Object() {"M_ZaiOutputStyle", "KbZchartGraphOutputKbn", True},
                                   New Object() {"M_ZaiOutputStyle", "KbHyoshiOutputKbn", False}, New Object() {"M_ZaiOutputStyle", "KbEigyoShirabeOutputKbn", False}}
        Dim job As New BMenuJob(Function(f) False)
        KcBasicCheckJobTests.WithSales(Sub() ClientSettings.Run(style, Sub() job.Run("mnuKbKeieiBunsekiOutput", Sub(screen)
                                                                                                                For Each box As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                                                                                                    DirectCast(screen.Controls.Find(box, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 9
                                                                                                                Next
                                                                                                                DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                                                                                BMenuJob.Press(screen, 9)
                                                                                                            End Sub)))
        Dim errors = job.Errors.Where(Function(x) Not x.Contains("チャートイメージ補正エラー")).ToList()
        Assert.True(errors.Count = 0, String.Join(Environment.NewLine, errors.Concat(job.Messages)))
        ' One print run: the graphs' pages in one file under the first report's name.
        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, edits(0) & "-*").Except(before).Single())
        Assert.Contains("Report: " & edits(0), text)
        Assert.Equal(3, Regex.Matches(text, "Image0\d: \S").Count)
        Assert.Contains("110,000", text)
    End Sub

End Class
