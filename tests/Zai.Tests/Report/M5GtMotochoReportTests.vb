' Builds three account headers and one detail row for the general ledger, with the seeded output
' style pinned to fixed Moto options, and prints them through ReportPdfText.Print. Splitting the
' text at each page marker yields one leading piece and then one piece per page, so pages(1) to
' pages(3) follow the headers in the order AddHeader added them. The single detail row, a cash
' sale, is checked on the first page.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The general ledger (063 ZaiGtMotochoOutputEdit, printed by 038 frmZaiGtMotochoOutput,
''' mnuGtMotochoOutput): one page per account header with that page's rows; the construction-in-progress
''' account (MiseiKojiKamokuCode) labels its department column 前残 instead of 部門; the total header's
''' code 999999999 prints blank; a debit row's amount prints in the debit column.
''' </summary>
<Collection("Database")>
Public Class M5GtMotochoReportTests

    <Fact>
    Public Sub LedgerPagesCarryTheirAccountsLabelsAndAmounts()
        Dim context = Program.CreateMenu().UserContext
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        Dim s = style.M_ZaiOutputStyle(0)
        s.MotoPaperKbn = "0"
        s.MotoDenpyoNumberKbn = False
        s.MotoKamokuCodeKbn = True
        s.MotoBumonCodeKbn = False
        s.MotoKamokuIndexKbn = False
        s.MotoAiteHojoNameKbn = False
        s.MotoShohizeiOutputKbn = False
        s.MotoZeigakuGedanOutputKbn = "1"
        s.ShosaiFugoKbn = "1"

        Dim data As New ZaiGtMotochoOutputResultData()
        data.OutputStyleDs = style
        data.OutputDataFlg = True
        ' Code 155 matches the second header, whose page is expected to carry the 前残 label.
        data.MiseiKojiKamokuCode = 155
        data.ShoriKbn = 1
        data.MotochoHeaderDs = New CZaiMotochoHeaderData()
        data.MotochoMeisaiDs = New CZaiMotochoMeisaiData()
        ' The first argument lands in TotalPage, while Page is 1 on all three headers.
        AddHeader(data, 1, 111, "現金")
        AddHeader(data, 2, 155, "未成工事支出金")
        ' The third header, 合計, is expected to print its name with an empty code field on page 3.
        AddHeader(data, 3, 999999999, "合計")
        Dim r = data.MotochoMeisaiDs.C_ZaiMotochoMeisai.NewC_ZaiMotochoMeisaiRow()
        r.TotalPage = 1
        r.Row = 1
        r.Tsukihi = " 4. 1"
        r.DenpyoNumber = 7
        r.SerialNumber = 7
        r.KamokuCode = 411
        r.KamokuHyojiName = "売上高"
        r.JiBumonCode = String.Empty
        r.AiteBumonCode = String.Empty
        r.HojoShiyoKbn = False
        r.Tekiyo = "現金売上"
        r.Syubetsu = 0
        r.AnMatchKbn = String.Empty
        r.KariKingaku = 54321D
        ' The credit is null, so 54321 is the only amount on the row and should print in the debit
        ' column.
        r.SetKashiKingakuNull()
        r.Zandaka = 54321D
        data.MotochoMeisaiDs.C_ZaiMotochoMeisai.AddC_ZaiMotochoMeisaiRow(r)

        Dim text As String = ReportPdfText.Print(context, "ZaiGtMotochoOutputEdit", data)
        ' The split leaves any text before the first marker in pages(0), so three pages give
        ' Length 4.
        Dim pages As String() = Regex.Split(text, "^=== Page ", RegexOptions.Multiline)

        Assert.Equal(4, pages.Length)
        Assert.Matches(New Regex(" Text BumonLabel1: 部門\r?$", RegexOptions.Multiline), pages(1))
        Assert.Matches(New Regex(" Text KanjoKamokuCode: 111\r?$", RegexOptions.Multiline), pages(1))
        Assert.Matches(New Regex(" Text Tekiyo\(1\): 現金売上\r?$", RegexOptions.Multiline), pages(1))
        ' The pattern allows extra text between the field name and the colon, and leading spaces
        ' before the padded amount.
        Assert.Matches(New Regex(" Text KariKingaku\(1\)[^:]*: +54,321\r?$", RegexOptions.Multiline), pages(1))
        Assert.Matches(New Regex(" Text BumonLabel1: 前残\r?$", RegexOptions.Multiline), pages(2))
        Assert.Matches(New Regex(" Text KanjoKamokuCode: *\r?$", RegexOptions.Multiline), pages(3))
        Assert.Matches(New Regex(" Text KanjoKamokuName: 合計\r?$", RegexOptions.Multiline), pages(3))
    End Sub

    ''' <summary>
    ''' Fills one ledger header with fixed title and client values; only the page argument, the
    ''' account code and the name vary between calls.
    ''' </summary>
    Private Shared Sub AddHeader(ByVal data As ZaiGtMotochoOutputResultData, ByVal page As Integer, ByVal code As Integer, ByVal name As String)
        Dim h = data.MotochoHeaderDs.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow()
        h.TotalPage = page
        h.Title = "総勘定元帳"
        h.KensakuTekiyo = String.Empty
        h.KomonsakiCode = "1001"
        h.KomonsakiName = "元帳商事"
        h.KazeiKbnShosaiDispKbn = False
        h.KazeiKbnName = String.Empty
        h.KamokuCode = code
        h.KamokuHyojiName = name
        h.Page = 1
        h.Bunrui = String.Empty
        h.BunruiCode = String.Empty
        h.BunruiHyojiName = String.Empty
        h.Nen = 8
        h.Footer = String.Empty
        data.MotochoHeaderDs.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(h)
    End Sub

End Class
