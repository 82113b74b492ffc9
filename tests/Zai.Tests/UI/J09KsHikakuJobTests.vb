Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.DataAccess
''' <summary>
''' The comparison statements of page 09 (決算処理), each pressed on its own menu button on the seeded client, April
''' typed, PDF chosen, printed with F9: J02GtOutputJobTests' April voucher (売上高 110,000; 普通預金 121,000 with its tax) shows in the report.
''' An April 支払手数料 of 140,000 (on 買掛金) and an April 材料仕入高 of 10,000 make the month's profit a loss of 40,000,
''' printed with the seeded output style's △. The income statements print 材料仕入高 in the cost report, on a page of its
''' own headed with the style's title 製造原価報告書 (each month's, after that month's statement), not under 当期純損益.
''' </summary>
<Collection("Database")>
Public Class J09KsHikakuJobTests

    <Theory>
    <InlineData("mnuKsSankiHikakuSonnekiOutput", "ZaiKsSankiHikakuSonnekiOutputEditControl", "110,000", False, "当期純損益")>
    <InlineData("mnuKsGokiTaihiSonnekiOutput", "ZaiKsGokiTaihiSonnekiOutputEdit", "110,000", True, "当期純損益")>
    <InlineData("mnuKsGokiTaihiTaishakuOutput", "ZaiKsGokiTaihiTaishakuOutputEdit", "121,000", True, "負債純資産")>
    Public Sub ComparisonStatementsPrintAprilsAmounts(menuID As String, reportClass As String, amount As String, Optional yearRange As Boolean = False, Optional total As String = Nothing)
        ' The five-period statements from April to March: each month on a page of its own under its period, its accounts once.
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KariHasseigaku, KashiKamokuNaibuID, KashiKingaku, KashiHasseigaku, Kingaku) VALUES ('0001', 1, 99091, 0, '0', @p0, 7, 140000, 140000, 4, 140000, 140000, 140000)", New Date(2026, 4, 20))
            ' An April 材料仕入高 (811, on 買掛金): the cost report's line (table 5 of the report order).
            J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KariHasseigaku, KashiKamokuNaibuID, KashiKingaku, KashiHasseigaku, Kingaku) VALUES ('0001', 1, 99092, 0, '0', @p0, 25, 10000, 10000, 4, 10000, 10000, 10000)", New Date(2026, 4, 22))
            Try
                result = J02GtOutputJobTests.Print(menuID, reportClass, "uclFromOutputMonth uclToOutputMonth",
                                                   Sub(screen) If yearRange Then DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 3)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99091, 99092)")
            End Try
        End Using
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains(amount, result.Text)
        ' The statement's last total line.
        If total IsNot Nothing Then Assert.Contains(total, result.Text)
        Dim pages As String() = Regex.Split(result.Text, "=== Page ").Skip(1).ToArray()
        If total = "当期純損益" Then
            Assert.Matches(New Regex(" (ToukiKingaku|Kingaku5): △40,000\r?$", RegexOptions.Multiline), result.Text)
            Dim costPages As Integer() = Enumerable.Range(0, pages.Length).Where(Function(i) pages(i).Contains("KamokuName: 材料仕入高")).ToArray()
            Assert.Equal(If(yearRange, 12, 1), costPages.Length)
            For Each i As Integer In costPages
                Assert.Contains("txtKomonsakiName: サンプル商事株式会社　製造原価報告書", pages(i))
                Assert.DoesNotContain("KamokuName: 当期純損益", pages(i))
                ' The page before is the same month's statement, under the client's name alone.
                Assert.Matches("txtKomonsakiName: サンプル商事株式会社\r?\n", pages(i - 1))
                Assert.Contains("KamokuName: 当期純損益", pages(i - 1))
                If yearRange Then Assert.Equal(Regex.Match(pages(i - 1), " lblKingaku5: .*").Value, Regex.Match(pages(i), " lblKingaku5: .*").Value)
            Next
        End If
        If yearRange Then
            Dim pageCount As Integer = If(total = "当期純損益", 24, 12)
            Assert.Equal(pageCount, Regex.Matches(result.Text, "=== Page \d+ / " & pageCount & " ").Count)
            Assert.Equal(12, Regex.Matches(result.Text, "TextBox txtTsukiKikan: ").Count)
            Assert.Equal(12, Regex.Matches(result.Text, "TextBox KamokuName: " & If(reportClass.Contains("Taishaku"), "普通預金", "売上高") & "\r?$", RegexOptions.Multiline).Count)
            Assert.Matches("TextBox txtTsukiKikan: 令和8年\S+　4月期\r?\n", result.Text)
            ' Each month's page heads its columns as the month's header has them: the periods before with 期末累計, the month's own with its month.
            Assert.Equal(pageCount, Regex.Matches(result.Text, " lblKingaku4: 令和\d+年期末累計\r?$", RegexOptions.Multiline).Count)
            Assert.Matches(New Regex(" lblKingaku5: 令和8年5月期\r?$", RegexOptions.Multiline), result.Text)
        End If
    End Sub

    ''' <summary>09-51 for April to May, 累計 (May holds April's sale), 部数 2 typed in the report list: the whole report twice, its months 4, 5, 4, 5.</summary>
    <Fact>
    Public Sub SankiHikakuCopiesRepeatEveryMonth()
        Dim result = J02GtOutputJobTests.Print("mnuKsSankiHikakuSonnekiOutput", "ZaiKsSankiHikakuSonnekiOutputEditControl", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen)
                                                   DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 5
                                                   DirectCast(screen.Controls.Find("optOutputKingaku1", True).Single(), RadioButton).Checked = True
                                                   ShTaxSheetJobTests.TypeCopies(screen, 0, "2~")
                                               End Sub)
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Errors.Concat(result.Messages)))
        Assert.Equal("4,5,4,5", String.Join(",", Regex.Matches(result.Text, "txtKikan: \S+　令和\d+年(\d+)月").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)))
    End Sub

End Class
