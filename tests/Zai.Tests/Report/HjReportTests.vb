Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data

''' <summary>
''' The daily totals list (079 ZaiHjHibetsuShukeiOutputEdit) printed from the data the gateway makes
''' on the screen's F9 (056 frmZaiHjHibetsuShukeiOutput, normal type) for May of the seeded client's
''' current period, one account in range, in yen. The test writes two accounts and an April voucher
''' of 123,456 through the program's DACs (keys 9301-9302) and removes them at the end: the cash
''' account carries that April amount into May as its brought-forward balance.
''' </summary>
<Collection("Database")>
Public Class HjReportTests

    Private Const Genkin As Integer = 9301
    Private Const Uriage As Integer = 9302

    <Fact>
    Public Sub HibetsuShukeiPrintsTheBalanceBroughtForwardFromTheInsertedVoucher()
        Dim context = Program.CreateMenu().UserContext
        Dim jimushoID As String = context.JimushoID
        Dim naibuID As Integer = context.Komonsaki.NaibuID
        Dim kamoku As New ZaiKanjoKamokuData()
        For Each k As Object() In New Object()() {New Object() {Genkin, "0"}, New Object() {Uriage, "1"}}
            Dim row As DataRow = kamoku.M_ZaiKanjoKamoku.NewRow()
            For Each name As String In New String() {"KubunHenkoKbn", "TotalGyoKbn", "TotalLevelKbn", "BumonShiyoKbn", "ProjectShiyoKbn", "KazeiKbn", "GokeiTenkiKbn",
                                                     "HojoShiyoKbn", "SpaceHojoShiyoKbn", "HojoNameTenkiKbn", "HojoMeisaiOutputKbn", "ShuyoChangeKbn"}
                row(name) = 0
            Next
            row("JimushoID") = jimushoID
            row("NaibuID") = naibuID
            row("KamokuNaibuID") = k(0)
            row("ShiyoKbn") = "1"
            row("KamokuCode") = k(0)
            row("KamokuCodeChar") = CStr(k(0))
            row("KamokuName") = "日別" & CStr(k(0))
            row("HyojiName") = "日別" & CStr(k(0))
            row("YosoKbn") = "0"
            row("KariKashiKbn") = k(1)
            row("BSPLKbn") = "0"
            row("TotalHyoKbn") = "0"
            row("TotalSeifuKbn") = "0"
            row("ShukeisakiNaibuID") = 9399
            kamoku.M_ZaiKanjoKamoku.Rows.Add(row)
        Next
        Dim shiwake As New ZaiShiwakeDenpyoData()
        Dim s As DataRow = shiwake.M_ZaiShiwakeDenpyo.NewRow()
        s("JimushoID") = jimushoID
        s("NaibuID") = naibuID
        s("SerialNumber") = 9301
        s("DenpyoNumber") = 9301
        s("DeleteKbn") = False
        s("KessanKbn") = "0"
        s("DenpyoDate") = context.Komonsaki.FromJigyoNendo.AddDays(9)
        s("KariKamokuNaibuID") = Genkin
        s("KariHojoNaibuID") = 0
        s("KashiKamokuNaibuID") = Uriage
        s("KashiHojoNaibuID") = 0
        s("Kingaku") = 123456D
        shiwake.M_ZaiShiwakeDenpyo.Rows.Add(s)
        Assert.Equal(2, New ZaiKanjoKamokuDac().InsertInfo(kamoku))
        Try
            Assert.Equal(1, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))

            Dim input As New ZaiHjHibetsuShukeiInputData()
            input.KiKbn = 1
            input.Tsukisu = 2
            input.KessanShiwakeKbn = 0
            input.KingakuTanni = 0
            input.OutputType = 0
            input.OutputKamokuKbn = 0
            input.OutputKamokuHani = 1
            input.KamokuCodeFrom = CStr(Genkin)
            input.KamokuCodeTo = CStr(Genkin)
            input.ShiteiKamokuCodeDs = New CZaiShiteiKamokuCodeData()
            Dim result = New Jalnorex.Ixvorio.Zai.Hj.UI.ServiceGateway.ZaiHjHibetsuShukeiOutputCreateLogicGW().CreateReportData(context, input)
            Assert.True(result.OutputDataFlg)
            Dim text As String = ReportPdfText.Print(context, "ZaiHjHibetsuShukeiOutputEdit", result)

            ' The brought-forward line of the cash column prints the April voucher's amount.
            Assert.Matches(New Regex(" KamokuCode: 9301\r?$", RegexOptions.Multiline), text)
            Assert.Matches(New Regex(" Kingaku: 123,456\r?$", RegexOptions.Multiline), text)
        Finally
            Call New ZaiShiwakeDenpyoDac().DeleteInfo(jimushoID, naibuID, 9301)
            Call New ZaiKanjoKamokuDac().DeleteInfo(jimushoID, naibuID, Genkin)
            Call New ZaiKanjoKamokuDac().DeleteInfo(jimushoID, naibuID, Uriage)
        End Try
    End Sub

    ''' <summary>
    ''' 04-52 日別集計表 from its menu button, April typed, PDF and F9, with the test's April sale (普通預金 121,000 with
    ''' its tax, 仮受消費税 11,000, 売上高 110,000): the accounts stand in columns across the page (the sub-report's 12
    ''' columns), each its code at the head, and the sale's amounts on the day's one row.
    ''' </summary>
    <Fact>
    Public Sub MenuPrintsTheAccountsAcrossAndTheSaleOnItsDay()
        Dim result = J02GtOutputJobTests.Print("mnuHjHibetsuShukeiOutput", "ZaiHjHibetsuShukeiOutputEdit", "uclOutputMonth")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuCode: 131\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox KamokuCode: 341\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox KamokuCode: 511\r?\n"), result.Text)
        Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox Kingaku: 121,000\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox Kingaku: 11,000\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox Kingaku: 110,000\r?\n"), result.Text)

        ' 発生・残高 (6 across): the seeded accounts fill three pages and page 4's first two columns (811, 999), so the rest of
        ' page 4 holds the padding columns (no code, no name, x 6 to 12), which print no balance, and 合計 at the right (x 13.3)
        ' with the day's 242,000.
        result = J02GtOutputJobTests.Print("mnuHjHibetsuShukeiOutput", "ZaiHjHibetsuShukei2OutputEdit", "uclOutputMonth",
                                           Sub(screen) DirectCast(screen.Controls.Find("optSelectOutputType1", True).Single(), RadioButton).Checked = True)
        Dim lastPage As String = result.Text.Substring(result.Text.LastIndexOf("=== Page 4 / 4"))
        Assert.Matches(New Regex("x=13\.\d+ [^\]]*\] TextBox KamokuName: 合　+計\r?$", RegexOptions.Multiline), lastPage)
        Assert.Matches(New Regex("x=13\.\d+ [^\]]*\] TextBox Hassei: 242,000\r?$", RegexOptions.Multiline), lastPage)
        Assert.DoesNotMatch(New Regex("x=\s*([6-9]|1[0-2])\.\d+ [^\]]*\] TextBox Zandaka: 0\r?$", RegexOptions.Multiline), lastPage)
    End Sub

End Class
