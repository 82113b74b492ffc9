Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.DataAccess
''' <summary>
''' The comparison statements of page 09 (決算処理), each pressed on its own menu button on the seeded client, April
''' typed, PDF chosen, printed with F9: J02GtOutputJobTests' April voucher (売上高 110,000; 普通預金 121,000 with its tax) shows in the report.
''' An April 支払手数料 of 140,000 (on 買掛金) makes the month's profit a loss of 30,000, printed with the seeded output
''' style's △.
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
            Try
                result = J02GtOutputJobTests.Print(menuID, reportClass, "uclFromOutputMonth uclToOutputMonth",
                                                   Sub(screen) If yearRange Then DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 3)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99091")
            End Try
        End Using
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains(amount, result.Text)
        ' The statement's last total line.
        If total IsNot Nothing Then Assert.Contains(total, result.Text)
        If total = "当期純損益" Then Assert.Matches(New Regex(" (ToukiKingaku|Kingaku5): △30,000\r?$", RegexOptions.Multiline), result.Text)
        If yearRange Then
            Assert.Equal(12, Regex.Matches(result.Text, "=== Page \d+ / 12 ").Count)
            Assert.Equal(12, Regex.Matches(result.Text, "TextBox txtTsukiKikan: ").Count)
            Assert.Equal(12, Regex.Matches(result.Text, "TextBox KamokuName: " & If(reportClass.Contains("Taishaku"), "普通預金", "売上高") & "\r?$", RegexOptions.Multiline).Count)
            Assert.Matches("TextBox txtTsukiKikan: 令和8年\S+　4月期\r?\n", result.Text)
            ' Each month's page heads its columns as the month's header has them: the periods before with 期末累計, the month's own with its month.
            Assert.Equal(12, Regex.Matches(result.Text, " lblKingaku4: 令和\d+年期末累計\r?$", RegexOptions.Multiline).Count)
            Assert.Matches(New Regex(" lblKingaku5: 令和8年5月期\r?$", RegexOptions.Multiline), result.Text)
        End If
    End Sub

End Class
