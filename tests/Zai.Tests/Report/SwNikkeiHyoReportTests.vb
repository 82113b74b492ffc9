' Fills the report's result data by hand, so the printed text depends only on the date and the one
' account row set here. It then prints through the named report and looks for each label and
' value, with the amounts grouped by thousands.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' The daily account summary (005 ZaiSwNikkeiHyoOutputEdit): one line per account with the
''' previous balance, the day's debits and credits and the day's balance, amounts grouped by
''' thousands.
''' </summary>
<Collection("Database")>
Public Class SwNikkeiHyoReportTests

    <Fact>
    Public Sub PrintsTheDaysFiguresOfEachAccount()
        Dim context = Program.CreateMenu().UserContext
        Dim data As New ZaiSwNikkeiHyoOutputResultData()
        data.DenpyoDateGGG = "令和"
        data.DenpyoDateYY = 8
        data.DenpyoDateMM = 4
        data.DenpyoDateDD = 15
        data.NikkeiHyoOutputMeisai = New CZaiNikkeihyoOutputMeisaiData()
        ' NewC_…Row only makes a detached row of the typed table, so the report sees it only after
        ' the Add call below.
        Dim row = data.NikkeiHyoOutputMeisai.C_ZaiNikkeihyoOutputMeisai.NewC_ZaiNikkeihyoOutputMeisaiRow()
        row.KamokuCode = "111"
        row.KamokuName = "現金"
        row.ZenjitsuZandaka = 500000D
        row.KariKingaku = 12345D
        row.KashiKingaku = 2345D
        row.TojitsuZandaka = 510000D
        data.NikkeiHyoOutputMeisai.C_ZaiNikkeihyoOutputMeisai.AddC_ZaiNikkeihyoOutputMeisaiRow(row)

        ' Renders with the menu's user context and returns the report's text, one "Label: value"
        ' per line.
        Dim text As String = ReportPdfText.Print(context, "ZaiSwNikkeiHyoOutputEdit", data)

        ' Multiline with \r?$ pins each value to the end of its line, so "15" cannot match inside
        ' "150", and it accepts either line ending. The day 15 comes from DenpyoDateDD.
        Assert.Matches(New Regex(" TeishutsuHi: 15\r?$", RegexOptions.Multiline), text)
        ' 500000D must print as 500,000.
        Assert.Matches(New Regex(" ZenZandaka: 500,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KariKingaku: 12,345\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KashiKingaku: 2,345\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ToZandaka: 510,000\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
