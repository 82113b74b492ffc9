' Builds header data for two departments and one detail row for the second department only, prints
' them through the three-period income statement's edit control, and checks the report text. The
' checks cover the single page, the department's code and name, the prior periods' titles as
' column labels, and the amounts with thousands separators.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' The three-period income statement by department (023 ZaiBmSankiHikakuSonnekiOutputEditControl):
''' one page per department with rows, the period titles of its header over the amount columns.
''' </summary>
<Collection("Database")>
Public Class BmSankiHikakuSonnekiReportTests

    <Fact>
    Public Sub PrintsEachDepartmentWithRowsUnderItsPeriodTitles()
        Dim context = Program.CreateMenu().UserContext
        Dim headers(1) As CZaiBumonSankiHikakuSonnekiOutputHeaderData
        Dim meisai(1) As CZaiBumonSankiHikakuSonnekiOutputMeisaiData
        ' Each index gets a header and an empty detail set, so both arrays share one length and
        ' index i of each belongs to the same department.
        For i As Integer = 0 To 1
            headers(i) = New CZaiBumonSankiHikakuSonnekiOutputHeaderData()
            Dim h = headers(i).C_ZaiBumonSankiHikakuSonnekiOutputHeader.NewC_ZaiBumonSankiHikakuSonnekiOutputHeaderRow()
            h.Tsukisu = 4
            h.TitleKbn = 1
            h.KomonsakiName = "テスト商事"
            h.BumonCode = If(i = 0, "001", "002")
            h.BumonName = If(i = 0, "営業部", "製造部")
            h.Tanni = "円"
            h.ZenZenkiTitle = "第6期"
            h.ZenkiTitle = "第7期"
            headers(i).C_ZaiBumonSankiHikakuSonnekiOutputHeader.AddC_ZaiBumonSankiHikakuSonnekiOutputHeaderRow(h)
            meisai(i) = New CZaiBumonSankiHikakuSonnekiOutputMeisaiData()
        Next
        ' The row's Tsukisu, BumonCode and TitleKbn match header(1), the "002" department.
        Dim row = meisai(1).C_ZaiBumonSankiHikakuSonnekiOutputMeisai.NewC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow()
        row.Tsukisu = 4
        row.BumonCode = "002"
        row.TitleKbn = 1
        row.GyoRenban = 1
        row.Edaban = 1
        row.KamokuName = "売上高"
        row.ZenzenkiKingaku = 800000D
        row.ZenkiKingaku = 900000D
        row.TokiKingaku = 1050000D
        ' Set directly rather than computed; it agrees with 1,050,000 / 900,000 ≈ 1.1667, shown as
        ' 116.7.
        row.TokiZennenhi = 116.7D
        meisai(1).C_ZaiBumonSankiHikakuSonnekiOutputMeisai.AddC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow(row)

        Dim data As New ZaiBmSankiHikakuSonnekiOutputResultData()
        data.SankiHikakuSonnekiHeaderDs = headers
        data.SankiHikakuSonnekiMeisaiDs = meisai
        Dim text As String = ReportPdfText.Print(context, "ZaiBmSankiHikakuSonnekiOutputEditControl", data)

        ' Only the second department has rows.
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Contains("002 製造部", text)
        ' The "001" department has a header but no rows, so it gets no page.
        Assert.DoesNotContain("営業部", text)
        ' With Multiline, "\r?$" ends the match at a line end whether the text uses CRLF or LF.
        Assert.Matches(New Regex(" lblZenzenkiKingaku: 第6期\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" lblZenkiKingaku: 第7期\r?$", RegexOptions.Multiline), text)
        ' Decimal amounts come out with thousands separators, so 800000D prints as 800,000.
        Assert.Matches(New Regex(" ZenzenkiKingaku: 800,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TokiKingaku: 1,050,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TokiZennenhi: 116.7\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
