' Renders the journal day book from hand-built entries and totals and checks where each value
' lands on the page. Both tests start from the stored output style read through the output-style
' gateway and adjust its first row. Each builds one header, its entries through AddEntry and
' exactly four total rows, then prints through ReportPdfText.Print. Entries take the page's rows
' from 1 in order, and the total rows follow straight after the last entry. The second test shows
' the totals starting on a new page when the entries fill the first.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The journal day book (063 ZaiGtShiwakeNikkichoOutputEdit, printed by 038 frmZaiGtShiwakeNikkichoOutput,
''' mnuGtShiwakeNikkichoOutput): each entry on its row with its date (a repeated date as 〃), slip number,
''' debit and credit accounts and amount; the header's four total rows follow its last entry.
''' </summary>
<Collection("Database")>
Public Class M5GtShiwakeNikkichoReportTests

    <Fact>
    Public Sub EntriesAndTotalsPrintOnTheirRows()
        Dim context = Program.CreateMenu().UserContext
        ' The style comes from the seeded client's stored settings, and only the fields this case
        ' depends on are overwritten in its first row.
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        Dim s = style.M_ZaiOutputStyle(0)
        s.NikkiDenpyoNumberKbn = True
        s.NikkiKamokuCodeKbn = True
        s.NikkiKazeiKbnOutputKbn = "1"
        s.NikkiZeigakuGedanOutputKbn = "1"
        ' Monthly page breaks are turned off, so only room on the page decides where a page ends.
        s.NikkiChangePageMonthlyKbn = False
        s.ShosaiFugoKbn = "1"

        Dim header As New CZaiShiwakeNikkichoHeaderData()
        Dim h = header.C_ZaiGtShiwakeNikkichoHeader.NewC_ZaiGtShiwakeNikkichoHeaderRow()
        h.KomonsakiCode1 = "1001"
        h.KomonsakiName1 = "日記帳商事"
        h.KomonsakiCode2 = String.Empty
        h.KomonsakiName2 = String.Empty
        h.Nen = 8
        h.Tsuki = 4
        h.Tsukisu = 1
        header.C_ZaiGtShiwakeNikkichoHeader.AddC_ZaiGtShiwakeNikkichoHeaderRow(h)

        Dim meisai As New CZaiShiwakeNikkichoMeisaiData()
        ' Both entries share the date AddEntry sets, which is why the second prints 〃 instead of
        ' repeating it.
        AddEntry(meisai, 1, 111, "現金", 411, "売上高", 54321D, "現金売上")
        AddEntry(meisai, 2, 511, "仕入高", 111, "現金", 12000D, "現金仕入")

        Dim gokei As New CZaiShiwakeNikkichoGokeiData()
        For k As Integer = 0 To 3
            Dim g = gokei.C_ZaiGtShiwakeNikkichoGokei.NewC_ZaiGtShiwakeNikkichoGokeiRow()
            g.Title = If(k = 0, "合計", String.Empty)
            g.GokeiName = "計" & k.ToString()
            ' Only the first total row carries the title 合計 and an amount: 54,321 + 12,000 =
            ' 66,321.
            g.Gokei = If(k = 0, 66321D, 0D)
            g.HojyoMaisu = 0
            gokei.C_ZaiGtShiwakeNikkichoGokei.AddC_ZaiGtShiwakeNikkichoGokeiRow(g)
        Next

        Dim data As New ZaiGtShiwakeNikkichoOutputResultData()
        data.OutputStyleDs = style
        data.OutputDataFlg = True
        data.DenshiChoboShiyoKbn = False
        data.ShiwakeNikkichoHeaderDs = {header}
        data.ShiwakeNikkichoMeisaiDs = {meisai}
        data.ShiwakeNikkichoGokeiDs = {gokei}

        Dim text As String = ReportPdfText.Print(context, "ZaiGtShiwakeNikkichoOutputEdit", data)
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KomonsakiName\(1\): 日記帳商事\r?$", RegexOptions.Multiline), text)
        ' The two spaces are the separator plus the leading space of the stored date " 4. 1".
        Assert.Matches(New Regex(" Text DenpyoDate\(1\):  4\. 1\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text DenpyoDate\(2\): 〃\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text DenpyoNumber\(2\): 2\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KariKanjoKamokuName4\(1\): 現金\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KashiKanjoKamokuName4\(1\): 売上高\r?$", RegexOptions.Multiline), text)
        ' Amount patterns allow one or more spaces after the colon, so the amount's padding does
        ' not matter.
        Assert.Matches(New Regex(" Text Kingaku\(1\): +54,321\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KariKanjoKamokuName4\(2\): 仕入高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Kingaku\(2\): +12,000\r?$", RegexOptions.Multiline), text)
        ' The totals begin on row 3, right after the two entries, and print their title in the
        ' debit name column.
        Assert.Matches(New Regex(" Text KariKanjoKamokuName8\(3\): 合計\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Kingaku\(3\): +66,321\r?$", RegexOptions.Multiline), text)
        ' The fourth total row lands on row 6, three below the first, with its GokeiName in the
        ' credit name column.
        Assert.Matches(New Regex(" Text KashiKanjoKamokuName8\(6\): 計3\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>
    ''' With the electronic ledger on (DenshiChoboShiyoKbn), a header whose 37th entry leaves no room for its four total rows
    ''' moves them to a new page, and that page heads its slip columns the electronic-ledger way as the first one does.
    ''' </summary>
    <Fact>
    Public Sub TotalsPageKeepsTheElectronicLedgerHeadings()
        Dim context = Program.CreateMenu().UserContext
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        ' With monthly page breaks off, only the 37 entries and the four totals decide the paging.
        style.M_ZaiOutputStyle(0).NikkiChangePageMonthlyKbn = False

        Dim header As New CZaiShiwakeNikkichoHeaderData()
        Dim h = header.C_ZaiGtShiwakeNikkichoHeader.NewC_ZaiGtShiwakeNikkichoHeaderRow()
        h.KomonsakiCode1 = "1001"
        h.KomonsakiName1 = "日記帳商事"
        h.KomonsakiCode2 = String.Empty
        h.KomonsakiName2 = String.Empty
        h.Nen = 8
        h.Tsuki = 4
        h.Tsukisu = 1
        header.C_ZaiGtShiwakeNikkichoHeader.AddC_ZaiGtShiwakeNikkichoHeaderRow(h)

        Dim meisai As New CZaiShiwakeNikkichoMeisaiData()
        ' The 37 entries are 1,000 each, which the first total row sums to 37,000.
        For n As Integer = 1 To 37
            AddEntry(meisai, n, 111, "現金", 411, "売上高", 1000D, "現金売上")
        Next

        Dim gokei As New CZaiShiwakeNikkichoGokeiData()
        For k As Integer = 0 To 3
            Dim g = gokei.C_ZaiGtShiwakeNikkichoGokei.NewC_ZaiGtShiwakeNikkichoGokeiRow()
            g.Title = If(k = 0, "合計", String.Empty)
            g.GokeiName = "計" & k.ToString()
            g.Gokei = If(k = 0, 37000D, 0D)
            g.HojyoMaisu = 0
            gokei.C_ZaiGtShiwakeNikkichoGokei.AddC_ZaiGtShiwakeNikkichoGokeiRow(g)
        Next

        Dim data As New ZaiGtShiwakeNikkichoOutputResultData()
        data.OutputStyleDs = style
        data.OutputDataFlg = True
        data.DenshiChoboShiyoKbn = True
        data.ShiwakeNikkichoHeaderDs = {header}
        data.ShiwakeNikkichoMeisaiDs = {meisai}
        data.ShiwakeNikkichoGokeiDs = {gokei}

        Dim text As String = ReportPdfText.Print(context, "ZaiGtShiwakeNikkichoOutputEdit", data)
        ' Checking for the marker first keeps IndexOf from returning −1, which would make
        ' Substring throw instead of failing the assertion.
        Assert.Contains("=== Page 2 / 2 ", text)
        Dim secondPage As String = text.Substring(text.IndexOf("=== Page 2 / 2 "))
        ' On the new page the first total row takes row 1.
        Assert.Matches(New Regex(" Text Kingaku\(1\): +37,000\r?$", RegexOptions.Multiline), secondPage)
        ' lblDenNumber1_c3 hidden with lblDenNumber2_c3 and lblIchirenNumber_c3 shown are the
        ' electronic-ledger headings, the same as on the first page.
        Assert.Matches(New Regex(" Visible lblDenNumber1_c3: False\r?$", RegexOptions.Multiline), secondPage)
        Assert.Matches(New Regex(" Visible lblDenNumber2_c3: True\r?$", RegexOptions.Multiline), secondPage)
        Assert.Matches(New Regex(" Visible lblIchirenNumber_c3: True\r?$", RegexOptions.Multiline), secondPage)
    End Sub

    ''' <summary>
    ''' Adds one entry dated " 4. 1" with the given number as both serial and slip number, plus the
    ''' given debit and credit accounts, amount and description. Every other text column is set to
    ''' an empty string and every flag to False or "0", so the report finds a set value in each
    ''' column it reads.
    ''' </summary>
    Private Shared Sub AddEntry(ByVal meisai As CZaiShiwakeNikkichoMeisaiData, ByVal number As Integer, ByVal kariCode As Integer, ByVal kariName As String,
                                ByVal kashiCode As Integer, ByVal kashiName As String, ByVal amount As Decimal, ByVal tekiyo As String)
        Dim r = meisai.C_ZaiShiwakeNikkichoMeisai.NewC_ZaiShiwakeNikkichoMeisaiRow()
        r.SerialNumber = number
        r.DenpyoNumber = number
        r.Tsukihi = " 4. 1"
        r.KariKamokuCode = kariCode
        r.KariHyojiName = kariName
        r.KariHojoShiyoKbn = False
        r.KariBumonCode = String.Empty
        r.KariJodanInputKazeiKbnName = String.Empty
        r.KariGedanZeiritsuKbnName = String.Empty
        r.KariInputKbn = "0"
        r.KashiKamokuCode = kashiCode
        r.KashiHyojiName = kashiName
        r.KashiHojoShiyoKbn = False
        r.KashiBumonCode = String.Empty
        r.KashiJodanInputKazeiKbnName = String.Empty
        r.KashiGedanZeiritsuKbnName = String.Empty
        r.KashiInputKbn = "0"
        r.Kingaku = amount
        r.Tekiyo = tekiyo
        r.InvoceAddName = String.Empty
        r.IsMenzei = False
        meisai.C_ZaiShiwakeNikkichoMeisai.AddC_ZaiShiwakeNikkichoMeisaiRow(r)
    End Sub

End Class
