Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' The three-period income statement (004 ZaiKsSankiHikakuSonnekiOutputEditControl): one page for
''' each month of the range that has rows, each with that month's header and figures only.
''' </summary>
<Collection("Database")>
Public Class KsSankiHikakuSonnekiReportTests

    <Fact>
    Public Sub PrintsOnePagePerMonthWithThatMonthsFigures()
        Dim context = Program.CreateMenu().UserContext
        Dim data As New ZaiKsSankiHikakuSonnekiOutputResultData()
        data.SankiHikakuSonnekiHeaderDs = New CZaiSankiHikakuSonnekiHeaderData()
        data.SankiHikakuSonnekiMeisaiDs = New CZaiSankiHikakuSonnekiMeisaiData()
        For Each month As Integer In {4, 5}
            Dim h = data.SankiHikakuSonnekiHeaderDs.C_ZaiSankiHikakuSonnekiHeader.NewC_ZaiSankiHikakuSonnekiHeaderRow()
            h.Tsukisu = month
            h.KomonsakiName = "テスト商事"
            h.OutputGengo = "令和"
            h.OutputNen = 8
            h.OutputTsuki = month
            h.Tanni = "円"
            h.ZenZenkiTitle = "前々期"
            h.ZenkiTitle = "前期"
            data.SankiHikakuSonnekiHeaderDs.C_ZaiSankiHikakuSonnekiHeader.AddC_ZaiSankiHikakuSonnekiHeaderRow(h)
            Dim row = data.SankiHikakuSonnekiMeisaiDs.C_ZaiSankiHikakuSonnekiMeisai.NewC_ZaiSankiHikakuSonnekiMeisaiRow()
            row.Tsukisu = month
            row.KamokuName = "売上高"
            row.ToukiKingaku = If(month = 4, 111111D, 222222D)
            row.ZenkiKingaku = 100000D
            data.SankiHikakuSonnekiMeisaiDs.C_ZaiSankiHikakuSonnekiMeisai.AddC_ZaiSankiHikakuSonnekiMeisaiRow(row)
        Next
        data.FromTsukisu = 4
        data.ToTsukisu = 6
        ' The output style the logic hands with the figures (its cost report's title heads the cost part's page).
        data.OutputStyleDs = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData()
        data.OutputStyleDs.M_ZaiOutputStyle.Rows.Add("0001", 1)

        Dim text As String = ReportPdfText.Print(context, "ZaiKsSankiHikakuSonnekiOutputEditControl", data)

        ' Month 6 has no rows and makes no page; each page shows its own month's amount.
        Dim pages As String() = Regex.Split(text, "^=== Page \d+ / ", RegexOptions.Multiline)
        Assert.Equal(3, pages.Length)
        Assert.Contains("令和8年4月", pages(1))
        Assert.Matches(New Regex(" ToukiKingaku: 111,111\r?$", RegexOptions.Multiline), pages(1))
        Assert.DoesNotContain("222,222", pages(1))
        Assert.Contains("令和8年5月", pages(2))
        Assert.Matches(New Regex(" ToukiKingaku: 222,222\r?$", RegexOptions.Multiline), pages(2))
    End Sub

End Class
