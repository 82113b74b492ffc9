' Renders the cash book from a hand-built cash ledger spanning two pages and checks that each row
' prints on its own page with its amounts, tax and balance. The test reads the stored output style
' and overrides its cash-book settings. It fills two header rows and their detail rows through
' AddRow, then places the ledger as the cash-book set of the output data, leaving the three other
' ledgers empty. After ReportPdfText.Print, the text is split at each page marker and each page is
' checked on its own.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The cash book (063 ZaiGtSuitochoOutputEdit, printed by 038 frmZaiGtSuitochoOutput): one page per
''' header row with that page's rows (matched by TotalPage); the cash book's columns are 収入 / 支払,
''' a row's tax amount prints in brackets beside its amount when the style asks for it.
''' </summary>
<Collection("Database")>
Public Class M5GtSuitochoReportTests

    <Fact>
    Public Sub CashBookPrintsEachRowOfItsPageWithAmountsTaxAndBalance()
        Dim context = Program.CreateMenu().UserContext

        ' The seeded client's output style, with the cash book's settings this case needs.
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        Dim s = style.M_ZaiOutputStyle(0)
        s.MotoDenpyoNumberKbn = False
        s.MotoKingakuFontSizeKbn = "1"
        s.MotoKamokuCodeKbn = True
        s.MotoBumonCodeKbn = False
        s.ShosaiFugoKbn = "1"
        s.MotoZeigakuGedanOutputKbn = "2"
        s.MotoKamokuIndexKbn = False
        s.MotoAiteHojoNameKbn = False
        s.MotoShohizeiOutputKbn = False

        Dim ledger As New ZaiGtSuitochoResultData()
        ledger.OutputDataFlg = True
        ledger.ChohyoType = ZaiGtSuitochoResultData.SuitochoTypeKbn.Genkin
        ledger.SuitochoHeaderDs = New CZaiMotochoHeaderData()
        ledger.SuitochoMeisaiDs = New CZaiMotochoMeisaiData()
        ' There is one header row per page, and a detail row joins the page whose TotalPage it
        ' shares.
        For page As Integer = 1 To 2
            Dim h = ledger.SuitochoHeaderDs.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow()
            h.TotalPage = page
            h.Title = "現金出納帳"
            h.KomonsakiCode = "1001"
            h.KomonsakiName = "出納商事"
            h.KazeiKbnShosaiDispKbn = False
            h.KazeiKbnName = String.Empty
            h.KamokuCode = 111
            h.KamokuHyojiName = "現金"
            h.Page = page
            h.Bunrui = String.Empty
            h.BunruiCode = String.Empty
            h.BunruiHyojiName = String.Empty
            h.Nen = 8
            h.Footer = String.Empty
            ledger.SuitochoHeaderDs.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(h)
        Next
        ' The balances run from 500,000: 500,000 + 30,000 = 530,000, then 530,000 − 12,000 =
        ' 518,000, then 518,000 + 777 = 518,777 on the second page.
        AddRow(ledger, 1, 1, "売上入金", 30000D, Nothing, Nothing, 530000D)
        AddRow(ledger, 1, 2, "消耗品購入", Nothing, 12000D, 1090D, 518000D)
        AddRow(ledger, 2, 1, "次頁の行", 777D, Nothing, Nothing, 518777D)

        Dim data As New ZaiGtSuitochoOutputResultData()
        data.OutputStyleDs = style
        data.GenkinSuitochoDs = ledger
        ' The other three ledgers are new, empty result data and add no page, as the count of
        ' three pieces below confirms.
        data.YokinSuitochoDs = New ZaiGtSuitochoResultData()
        data.UrikakechoDs = New ZaiGtSuitochoResultData()
        data.KaikakechoDs = New ZaiGtSuitochoResultData()

        Dim text As String = ReportPdfText.Print(context, "ZaiGtSuitochoOutputEdit", data)
        Dim pages As String() = Regex.Split(text, "^=== Page ", RegexOptions.Multiline)

        ' Splitting at the markers leaves the text before the first marker in piece 0, so three
        ' pieces mean exactly two pages.
        Assert.Equal(3, pages.Length)
        Dim first As String = pages(1)
        Assert.Matches(New Regex(" Text KingakuHeader1: 収入\r?$", RegexOptions.Multiline), first)
        Assert.Matches(New Regex(" Text KingakuHeader2: 支払\r?$", RegexOptions.Multiline), first)
        Assert.Matches(New Regex(" Text KomonsakiName: 出納商事\r?$", RegexOptions.Multiline), first)
        Assert.Matches(New Regex(" Text Kingaku1\(1\): +30,000\r?$", RegexOptions.Multiline), first)
        Assert.Matches(New Regex(" Text Zandaka\(1\): +530,000\r?$", RegexOptions.Multiline), first)
        ' The payment's 12,000 prints in Kingaku2U, and its 1,090 tax prints in brackets in
        ' Kingaku2 of the same row.
        Assert.Matches(New Regex(" Text Kingaku2U\(2\): +12,000\r?$", RegexOptions.Multiline), first)
        Assert.Matches(New Regex(" Text Kingaku2\(2\): +\(1,090\)\r?$", RegexOptions.Multiline), first)
        Assert.Matches(New Regex(" Text Zandaka\(2\): +518,000\r?$", RegexOptions.Multiline), first)
        ' The second page's row must not appear on the first, and it starts again at row 1 on its
        ' own page.
        Assert.DoesNotContain("次頁の行", first)
        Assert.Matches(New Regex(" Text Tekiyo\(1\): 次頁の行\r?$", RegexOptions.Multiline), pages(2))
    End Sub

    Private Shared Sub AddRow(ByVal ledger As ZaiGtSuitochoResultData, ByVal page As Integer, ByVal rowNo As Integer, ByVal tekiyo As String,
                              ByVal kari As Decimal?, ByVal kashi As Decimal?, ByVal kashiTax As Decimal?, ByVal zandaka As Decimal)
        Dim r = ledger.SuitochoMeisaiDs.C_ZaiMotochoMeisai.NewC_ZaiMotochoMeisaiRow()
        ' TotalPage ties the row to the header with the same value, and Row gives its line on that
        ' page.
        r.TotalPage = page
        r.Row = rowNo
        r.Tsukihi = " 4. 1"
        r.DenpyoNumber = rowNo
        r.SerialNumber = rowNo
        r.KamokuCode = 411
        r.KamokuHyojiName = "相手科目"
        r.JiBumonCode = String.Empty
        r.AiteBumonCode = String.Empty
        r.HojoShiyoKbn = False
        r.Tekiyo = tekiyo
        r.Syubetsu = 0
        r.AnMatchKbn = String.Empty
        ' GetMaxKingakuLength reads both amount columns of every row, so an empty side is 0 there;
        ' the report prints a side only when it is not null.
        If kari.HasValue Then r.KariKingaku = kari.Value Else r.SetKariKingakuNull()
        If kashi.HasValue Then r.KashiKingaku = kashi.Value Else r.SetKashiKingakuNull()
        ' The tax is set only when given, so rows without it leave the column as the new row has
        ' it.
        If kashiTax.HasValue Then r.KashiShohizeiKingaku = kashiTax.Value
        r.Zandaka = zandaka
        ledger.SuitochoMeisaiDs.C_ZaiMotochoMeisai.AddC_ZaiMotochoMeisaiRow(r)
    End Sub

End Class
