' Renders the two-period trial balance from hand-built data and checks the printed text line by
' line. The test fills one header and one detail dataset and pairs them in the result data with an
' empty second pair. It sends this through ReportPdfText.Print by the edit control's name. Each
' assertion then matches one field line of the output, so a wording or format change in one field
' fails only its own line.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The two-period trial balance (063 ZaiGtNikiHikakuShisanhyoOutputEditControl, printed by 038
''' frmZaiGtNikiHikakuShisanhyoOutput, mnuGtNikiHikakuShisanhyoOutput): one page per header that has
''' rows, with the client, the month and unit, and each account's balances, movements and change.
''' </summary>
<Collection("Database")>
Public Class M5GtNikiHikakuShisanhyoReportTests

    <Fact>
    Public Sub PrintsBothPeriodsFiguresOfEachAccount()
        Dim context = Program.CreateMenu().UserContext
        Dim header As New CZaiNikiHikakuShisanOutputHeaderData()
        Dim h = header.C_ZaiNikiHikakuShisanOutputHeader.NewC_ZaiNikiHikakuShisanOutputHeaderRow()
        h.KomonsakiID = "1001"
        h.KomonsakiName = "二期商事"
        h.ChohyoFukudai = "製造原価報告書"
        h.ShutsuryokuGengo = "令和"
        h.ShutsuryokuYear = 8
        h.ShutsuryokuTsuki = 5
        h.RuikeiKikan = "4月～5月"
        h.KingakuTanni = "円"
        header.C_ZaiNikiHikakuShisanOutputHeader.AddC_ZaiNikiHikakuShisanOutputHeaderRow(h)
        Dim meisai As New CZaiNikiHikakuShisanOutputMeisaiData()
        Dim r = meisai.C_ZaiNikiHikakuShisanOutputMeisai.NewC_ZaiNikiHikakuShisanOutputMeisaiRow()
        r.KamokuName = "現金"
        ' The figures agree with each other: 500,000 + 300,000 − 120,000 = 680,000 closing,
        ' 680,000 − 400,000 = 280,000 change, and 280,000 / 400,000 = 70 percent.
        r.ZengetsuZandaka = 500000D
        r.Karikata = 300000D
        r.Kashikata = 120000D
        r.Zandaka = 680000D
        r.ZennenDogetsuZandaka = 400000D
        r.Zogengaku = 280000D
        r.Zogenritsu = 70D
        meisai.C_ZaiNikiHikakuShisanOutputMeisai.AddC_ZaiNikiHikakuShisanOutputMeisaiRow(r)

        Dim data As New ZaiGtNikiHikakuShisanhyouOutputResultData()
        data.OutputDataFlg = True
        ' The empty second header and detail sets add no page, which the 1 / 1 page count below
        ' relies on.
        data.NikiHikakuShisanhyoOutputHeaderDs = {header, New CZaiNikiHikakuShisanOutputHeaderData()}
        data.NikiHikakuShisanhyoOutputMeisaiDs = {meisai, New CZaiNikiHikakuShisanOutputMeisaiData()}

        Dim text As String = ReportPdfText.Print(context, "ZaiGtNikiHikakuShisanhyoOutputEditControl", data)
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        ' The cost report's title (ChohyoFukudai) heads the pages of its part (HyoKbn 5) alone, not this row's.
        Assert.Matches(New Regex(" txtKomonsakiName: 二期商事\r?$", RegexOptions.Multiline), text)
        ' The period line joins era, year and month, the cumulative span, and the unit in
        ' brackets, separated by full-width spaces.
        Assert.Matches(New Regex(" txtKikan: 令和8年5月　4月～5月　（単位：円）\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName: 現金\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZengetsuZandaka: 500,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Karikata: 300,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kashikata: 120,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Zandaka: 680,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZennenDogetsuZandaka: 400,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Zogengaku: 280,000\r?$", RegexOptions.Multiline), text)
        ' The rate prints with one decimal, so 70 reads 70.0, while the amounts above get
        ' thousands separators.
        Assert.Matches(New Regex(" Zogenritsu: 70\.0\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
