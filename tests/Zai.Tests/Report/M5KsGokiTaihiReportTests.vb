' Both tests fill one header row and one detail row into typed datasets, wrap them in the
' five-period result data, and print them by edit class name through ReportPdfText.Print. They
' then match whole lines of the printed text. The shared Print helper builds the same figures for
' both reports, so only the class name and the account name differ between the tests. Each pattern
' is anchored per line with Multiline and an optional carriage return, so a value must end its
' line exactly.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' The five-period comparisons (004 ZaiKsGokiTaihiTaishakuOutputEdit / ZaiKsGokiTaihiSonnekiOutputEdit,
''' printed by 006 frmZaiKsGokiTaihiTaishakuOutput (mnuKsGokiTaihiTaishakuOutput) and
''' frmZaiKsGokiTaihiSonnekiOutput (mnuKsGokiTaihiSonnekiOutput)): each period's column titled with its
''' year and heading, each account's five amounts, ratios and change against the period before.
''' </summary>
<Collection("Database")>
Public Class M5KsGokiTaihiReportTests

    <Fact>
    Public Sub BalanceSheetPrintsFivePeriodsWithTheirHeadings()
        Dim text As String = Print("ZaiKsGokiTaihiTaishakuOutputEdit", "現金")
        ' A single detail row fits on one page, so the page counter must read 1 of 1.
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" lblTitle: 五期対比貸借対照表\r?$", RegexOptions.Multiline), text)
        ' The submission date and the fiscal-year end are set to the same day, so this line does
        ' not tell which of the two the balance sheet prints.
        Assert.Matches(New Regex(" txtKikan: 令和8年3月31日　（単位：円）\r?$", RegexOptions.Multiline), text)
        ' Column i takes Gengo, Nen and Midashi i from the header. Nen1 is 2 + 1 = 3, so the first
        ' column reads year 3 with its heading, and column 5 reads year 7.
        Assert.Matches(New Regex(" lblKingaku1: 令和3年期末残高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" lblKingaku5: 令和7年期末残高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName: 現金\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku1: 100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku5: 500,000\r?$", RegexOptions.Multiline), text)
        ' Koseihi5 is 5 × 5 = 25, printed with one decimal.
        Assert.Matches(New Regex(" Koseihi5: 25\.0\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZenkiZogenKingaku: 100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZenkiZogenHiritsu: 125\.0\r?$", RegexOptions.Multiline), text)
    End Sub

    <Fact>
    Public Sub ProfitAndLossPrintsTheFiscalYearAndFiveAmounts()
        Dim text As String = Print("ZaiKsGokiTaihiSonnekiOutputEdit", "売上高")
        Assert.Matches(New Regex(" lblTitle: 五期対比損益計算書\r?$", RegexOptions.Multiline), text)
        ' The profit-and-loss range is built from the From and To fiscal-year parts rather than
        ' from a single day.
        Assert.Matches(New Regex(" txtKikan: 令和7年4月1日～令和8年3月31日　（単位：円）\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName: 売上高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku3: 300,000\r?$", RegexOptions.Multiline), text)
    End Sub

    Private Shared Function Print(ByVal className As String, ByVal kamoku As String) As String
        Dim context = Program.CreateMenu().UserContext
        Dim header As New CZaiGokiTaihiHeaderData()
        Dim h = header.C_ZaiGokiTaihiHeader.NewC_ZaiGokiTaihiHeaderRow()
        h.KomonsakiCode = "1001"
        h.KomonsakiName = "五期商事"
        h.Tsukisu = 12
        h.FromJigyoNendoGGG = "令和"
        h.FromJigyoNendoYY = 7
        h.FromJigyoNendoMM = 4
        h.FromJigyoNendoDD = 1
        h.ToJigyoNendoGGG = "令和"
        h.ToJigyoNendoYY = 8
        h.ToJigyoNendoMM = 3
        h.ToJigyoNendoDD = 31
        h.TeishutsuGengo = "令和"
        h.TeishutsuNen = 8
        h.TeishutsuTsuki = 3
        h.TeishutsuNichi = 31
        h.Tanni = "円"
        For i As Integer = 1 To 5
            h("Gengo" & i) = "令和"
            h("Nen" & i) = 2 + i
            h("Midashi" & i) = "期末残高"
        Next
        header.C_ZaiGokiTaihiHeader.AddC_ZaiGokiTaihiHeaderRow(h)
        Dim meisai As New CZaiGokiTaihiMeisaiData()
        Dim r = meisai.C_ZaiGokiTaihiMeisai.NewC_ZaiGokiTaihiMeisaiRow()
        r.KamokuName = kamoku
        For i As Integer = 1 To 5
            ' Amounts rise by 100,000 per column, giving 100,000 to 500,000; ratios rise by 5,
            ' giving 5 to 25.
            r("Kingaku" & i) = 100000D * i
            r("Koseihi" & i) = 5D * i
        Next
        ' These agree with what Kingaku4 and Kingaku5 imply, 500,000 − 400,000 = 100,000 and
        ' 500,000 / 400,000 = 125%, but they are stored as given and printed as they stand.
        r.ZenkiZogenKingaku = 100000D
        r.ZenkiZogenHiritsu = 125D
        meisai.C_ZaiGokiTaihiMeisai.AddC_ZaiGokiTaihiMeisaiRow(r)

        Dim data As New ZaiKsGokiTaihiOutputResultData()
        data.OutputDataFlg = True
        data.GokiTaihiHeaderDs = header
        data.GokiTaihiMeisaiDs = meisai
        ' The output style the logic hands with the figures (its cost report's title heads the cost part's page).
        data.OutputStyleDs = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData()
        ' One output-style row, with its values given in the table's column order.
        data.OutputStyleDs.M_ZaiOutputStyle.Rows.Add("0001", 1)
        Return ReportPdfText.Print(context, className, data)
    End Function

End Class
