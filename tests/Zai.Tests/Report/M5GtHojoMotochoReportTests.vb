' Two tests print the sub-ledger through ReportPdfText.Print, each starting from the seeded
' client's output style as the style gateway returns it and overriding only the ledger flags it
' relies on. The result data holds a detail part and a totals part, each with its own
' OutputDataFlg beside the top-level one; each test switches on one part only and fills that
' part's header and detail tables by hand. The detail test checks header and entry fields on a
' single page, and the totals test checks which form paper kind 3 takes and what its page header
' carries.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The sub-ledger (063 ZaiGtHojoMotochoOutputEditControl, printed by 038 frmZaiGtHojoMotochoOutput,
''' mnuGtHojoMotochoOutput): with only the detail part asked for, one page per sub-account header with
''' its account, sub-account and the entries of that page.
''' </summary>
<Collection("Database")>
Public Class M5GtHojoMotochoReportTests

    <Fact>
    Public Sub DetailPagesCarryTheirSubAccountAndEntries()
        Dim context = Program.CreateMenu().UserContext
        ' GetData reads the style for the user context; row 0 is changed in place, so the changes
        ' travel with the same data set handed to the report below.
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        Dim s = style.M_ZaiOutputStyle(0)
        s.MotoPaperKbn = "0"
        s.MotoDenpyoNumberKbn = False
        s.MotoKamokuCodeKbn = True
        s.MotoBumonCodeKbn = False
        s.MotoKamokuIndexKbn = False
        s.MotoAiteHojoNameKbn = False
        s.MotoShohizeiOutputKbn = False
        ' Every Moto option is set here, so the printed fields do not depend on what the seed
        ' holds for them.
        s.MotoZeigakuGedanOutputKbn = "1"
        s.ShosaiFugoKbn = "1"

        Dim data As New ZaiGtHojoMotochoOutputResultData()
        data.OutputStyleDs = style
        data.OutputDataFlg = True
        ' The totals part is switched off and the detail part on, so only detail pages are
        ' expected.
        data.HojoMotochoGokeiResultDs.OutputDataFlg = False
        data.HojoMotochoMeisaiResultDs.OutputDataFlg = True
        ' The header and detail sets are created fresh, so the header row added below is the only
        ' one and makes the single page.
        data.HojoMotochoMeisaiResultDs.HojoMotochoHeaderDs = New CZaiMotochoHeaderData()
        data.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs = New CZaiMotochoMeisaiData()
        Dim h = data.HojoMotochoMeisaiResultDs.HojoMotochoHeaderDs.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow()
        h.TotalPage = 1
        h.Title = "補助元帳"
        h.KensakuTekiyo = String.Empty
        h.KomonsakiCode = "1001"
        h.KomonsakiName = "補助商事"
        h.KazeiKbnShosaiDispKbn = False
        h.KazeiKbnName = String.Empty
        ' Account 131 普通預金 is the ledger account; BunruiCode 001 and 第一銀行 are its sub-account,
        ' expected as KamokuCode(2) and KamokuName(3).
        h.KamokuCode = 131
        h.KamokuHyojiName = "普通預金"
        h.Page = 1
        h.Bunrui = "補助"
        h.BunruiCode = "001"
        h.BunruiHyojiName = "第一銀行"
        h.Nen = 8
        h.Footer = String.Empty
        data.HojoMotochoMeisaiResultDs.HojoMotochoHeaderDs.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(h)
        Dim r = data.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai.NewC_ZaiMotochoMeisaiRow()
        r.TotalPage = 1
        r.Row = 1
        ' Tsukihi keeps its leading space, which is why the DenpyoDate(1) pattern has two spaces
        ' after the colon.
        r.Tsukihi = " 4. 5"
        r.DenpyoNumber = 3
        r.SerialNumber = 3
        r.KamokuCode = 111
        r.KamokuHyojiName = "現金"
        r.JiBumonCode = String.Empty
        r.AiteBumonCode = String.Empty
        r.HojoShiyoKbn = False
        r.Tekiyo = "預入"
        r.Syubetsu = 0
        r.AnMatchKbn = String.Empty
        r.KariKingaku = 30000D
        ' The credit amount is left null so that only the debit of 30000 carries a figure on this
        ' entry.
        r.SetKashiKingakuNull()
        ' The balance of 130000 is supplied directly and is expected as 130,000 with padding.
        r.Zandaka = 130000D
        data.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai.AddC_ZaiMotochoMeisaiRow(r)

        Dim text As String = ReportPdfText.Print(context, "ZaiGtHojoMotochoOutputEditControl", data)
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Title: 補助元帳\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KanjoKamokuName: 普通預金\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuCode\(2\): 001\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuName\(3\): 第一銀行\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text DenpyoDate\(1\):  4\. 5\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KanjoKamokuName4\(1\): 現金\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Tekiyo\(1\): 預入\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KariKingaku\(1\): +30,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Zandaka\(1\): +130,000\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>
    ''' The sub-ledger totals (063 ZaiGtHojoMotochoGokeiOutputEdit) on preprinted B5 paper (MotoPaperKbn 3): the page header
    ''' carries the counter-account and description fields the logic fills with asterisks for kinds 1 and 3, as on A4.
    ''' </summary>
    <Fact>
    Public Sub TotalsOnPreprintedB5CarryTheCounterAccountHeader()
        Dim context = Program.CreateMenu().UserContext
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        Dim s = style.M_ZaiOutputStyle(0)
        ' Paper kind 3 selects the B5 totals form; style values not set here keep what the seed
        ' holds.
        s.MotoPaperKbn = "3"
        s.MotoDenpyoNumberKbn = True
        s.MotoKamokuIndexKbn = False
        s.ShosaiFugoKbn = "1"

        Dim data As New ZaiGtHojoMotochoOutputResultData()
        data.OutputStyleDs = style
        data.OutputDataFlg = True
        ' This time the detail part is off and only the totals part prints.
        data.HojoMotochoMeisaiResultDs.OutputDataFlg = False
        Dim gokei = data.HojoMotochoGokeiResultDs
        gokei.OutputDataFlg = True
        gokei.HojoMotochoHeaderDs = New CZaiHojoMotochoGokeiHeaderData()
        gokei.HojoMotochoMeisaiDs = New CZaiHojoMotochoGokeiMeisaiData()
        ' The header values are passed positionally in the table's column order, including the two
        ' full-width asterisk strings expected below as AiteKamoku and Tekiyo.
        gokei.HojoMotochoHeaderDs.C_ZaiHojoMotochoGokeiHeader.AddC_ZaiHojoMotochoGokeiHeaderRow(
            "補助元帳合計", "1001", "補助商事", 131, "普通預金", 1, 8, "＊＊＊＊＊＊＊＊＊＊", "＊＊＊＊＊＊＊＊", 1)
        Dim r = gokei.HojoMotochoMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.NewC_ZaiHojoMotochoGokeiMeisaiRow()
        r.TotalPage = 1
        r.Row = 1
        r.Tsukihi = " 4. 5"
        r.HojoCode = "001"
        r.HojoHyojiName = "第一銀行"
        r.Tekiyo = String.Empty
        ' Opening balance 100000 plus debit 30000 less credit 0 gives the balance 130000.
        r.Zenzan = 100000D
        r.KariKingaku = 30000D
        r.KashiKingaku = 0D
        r.Zandaka = 130000D
        r.AnMatchKbn = String.Empty
        gokei.HojoMotochoMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.AddC_ZaiHojoMotochoGokeiMeisaiRow(r)

        Dim text As String = ReportPdfText.Print(context, "ZaiGtHojoMotochoOutputEditControl", data)
        Assert.Contains("Form ZaiGtHojoMotochoGokeiB5OutputEdit:", text)
        Assert.Matches(New Regex(" Text HojoKamokuName\(1\): 第一銀行\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text AiteKamoku: ＊＊＊＊＊＊＊＊＊＊\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Tekiyo: ＊＊＊＊＊＊＊＊\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
