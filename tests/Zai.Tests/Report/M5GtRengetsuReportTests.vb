' Renders the consecutive-month profit-and-loss and balance-sheet statements from hand-built
' headers and details and checks the printed lines. Each test fills a header whose Tsuki1 to
' Tsuki12 name the month of each column, adds one account row, and wraps both in the result data
' with KingakuTanni 0. It then prints through ReportPdfText.Print by the edit control's name. The
' column titles, the period or submission line and the figures are matched one line at a time.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The consecutive-month statements of 038 frmZaiGtRengetsuSonnekiOutput (mnuGtRengetsuSonnekiOutput)
''' and frmZaiGtRengetsuTaishakuOutput (mnuGtRengetsuTaishakuOutput), printed by 063's edit controls:
''' one page per set that has rows, month columns titled with the header's months, each account's
''' monthly figures.
''' </summary>
<Collection("Database")>
Public Class M5GtRengetsuReportTests

    <Fact>
    Public Sub ProfitAndLossPrintsEachMonthsFigures()
        Dim context = Program.CreateMenu().UserContext
        Dim header As New CZaiRengetsuSonnekiOutputHeaderData()
        Dim h = header.C_ZaiRengetsuSonnekiOutputHeader.NewC_ZaiRengetsuSonnekiOutputHeaderRow()
        h.KomonsakiID = "1001"
        h.KomonsakiName = "連月商事"
        h.FromJigyoNendoGGG = "令和"
        h.FromJigyoNendoYY = 8
        h.FromJigyoNendoMM = 4
        h.FromJigyoNendoDD = 1
        h.ToJigyoNendoGGG = "令和"
        h.ToJigyoNendoYY = 9
        h.ToJigyoNendoMM = 3
        h.ToJigyoNendoDD = 31
        ' The month printed (046 fills it from the month's period end).
        h.TeishutsuGengo = "令和"
        h.TeishutsuNen = 8
        h.TeishutsuTsuki = 4
        ' The Tsuki columns are set by name through the row's indexer. (i + 2) Mod 12 + 1 gives 4
        ' for i = 1, 12 for i = 9, 1 for i = 10 and 3 for i = 12, so the year runs from April to
        ' March.
        For i As Integer = 1 To 12
            h("Tsuki" & i) = (i + 2) Mod 12 + 1
        Next
        header.C_ZaiRengetsuSonnekiOutputHeader.AddC_ZaiRengetsuSonnekiOutputHeaderRow(h)
        Dim meisai As New CZaiRengetsuSonnekiOutputMeisaiData()
        Dim r = meisai.C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()
        r.KamokuName = "売上高"
        r.Kingaku1 = 1200000D
        r.Kingaku2 = 800000D
        ' Ruikei is the sum of the two months set: 1,200,000 + 800,000.
        r.Ruikei = 2000000D
        r.Koseihi = 100D
        meisai.C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(r)

        Dim data As New ZaiGtRengetsuSonnekiResultData()
        data.OutputDataFlg = True
        data.KingakuTanni = 0
        ' The empty second pair of sets adds no page, as the 1 / 1 count below shows.
        data.RengetsuSonnekiOutputHeaderDs = {header, New CZaiRengetsuSonnekiOutputHeaderData()}
        data.RengetsuSonnekiOutputMeisaiDs = {meisai, New CZaiRengetsuSonnekiOutputMeisaiData()}
        ' The output style the logic hands with the figures (its cost report's title heads the cost part's page).
        data.OutputStyle = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData()
        ' Rows.Add with values fills the table's columns in their order, so only the first two
        ' columns get the given values.
        data.OutputStyle.M_ZaiOutputStyle.Rows.Add("0001", 1)

        Dim text As String = ReportPdfText.Print(context, "ZaiGtRengetsuSonnekiOutputEditControl", data)
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        ' The month comes from the Teishutsu fields and the bracketed span from the From and To
        ' fiscal-year fields; with KingakuTanni 0 the expected unit is 円.
        Assert.Matches(New Regex(" txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）　（単位：円）\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" lblKingaku1: 4月\r?$", RegexOptions.Multiline), text)
        ' lblKingaku12 shows 3月 because the loop above set Tsuki12 to 3.
        Assert.Matches(New Regex(" lblKingaku12: 3月\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName: 売上高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku1: 1,200,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku2: 800,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Ruikei: 2,000,000\r?$", RegexOptions.Multiline), text)
        ' A 100 percent composition ratio prints with one decimal as 100.0.
        Assert.Matches(New Regex(" Koseihi: 100\.0\r?$", RegexOptions.Multiline), text)
    End Sub

    <Fact>
    Public Sub BalanceSheetPrintsEachMonthsBalances()
        Dim context = Program.CreateMenu().UserContext
        Dim header As New CZaiRengetsuTaishakuOutputHeaderData()
        Dim h = header.C_ZaiRengetsuTaishakuOutputHeader.NewC_ZaiRengetsuTaishakuOutputHeaderRow()
        h.KomonsakiID = "1001"
        h.KomonsakiName = "連月商事"
        h.TeishutsuGengo = "令和"
        h.TeishutsuNen = 9
        h.TeishutsuTsuki = 3
        h.TeishutsuHi = 31
        ' Tsukisu matches the twelve Tsuki columns filled below.
        h.Tsukisu = 12
        For i As Integer = 1 To 12
            h("Tsuki" & i) = (i + 2) Mod 12 + 1
        Next
        header.C_ZaiRengetsuTaishakuOutputHeader.AddC_ZaiRengetsuTaishakuOutputHeaderRow(h)
        Dim meisai As New CZaiRengetsuTaishakuOutputMeisaiData()
        Dim r = meisai.C_ZaiRengetsuTaishakuOutputMeisai.NewC_ZaiRengetsuTaishakuOutputMeisaiRow()
        r.KamokuName = "現金"
        r.KishuZandaka = 500000D
        r.Zandaka1 = 650000D
        r.Zandaka2 = 720000D
        meisai.C_ZaiRengetsuTaishakuOutputMeisai.AddC_ZaiRengetsuTaishakuOutputMeisaiRow(r)

        Dim data As New ZaiGtRengetsuTaishakuResultData()
        data.OutputDataFlg = True
        data.KingakuTanni = 0
        ' Here each result holds a single set, with no empty companion.
        data.RengetsuTaishakuOutputHeaderDs = {header}
        data.RengetsuTaishakuOutputMeisaiDs = {meisai}

        Dim text As String = ReportPdfText.Print(context, "ZaiGtRengetsuTaishakuOutputEditControl", data)
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        ' The balance sheet prints the full submission date (era, year, month and day) instead of
        ' a month and a span.
        Assert.Matches(New Regex(" txtTeishutsu: 令和9年3月31日　（単位：円）\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" lblZandaka1: 4月\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName: 現金\r?$", RegexOptions.Multiline), text)
        ' Zandaka1 and Zandaka2 print under the first two month columns, which Tsuki1 and Tsuki2
        ' title 4 and 5.
        Assert.Matches(New Regex(" KishuZandaka: 500,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Zandaka1: 650,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Zandaka2: 720,000\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
