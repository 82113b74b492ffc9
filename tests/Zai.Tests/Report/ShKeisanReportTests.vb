' The result carries, per consumption-tax category, lists of header, detail and total datasets
' indexed by ShohizeiUchiwakeID, with one dataset per split period in each list. The first test
' fills only the taxable-purchase slot, with two periods, one of them without detail rows, and
' prints through the print form directly. The theory fills every slot with one empty period and
' gives a row only to the category under test, printing through ReportPdfText.Print. Each check
' reads the printed text, and the page count shows which periods produced pages.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' The consumption-tax calculation sheet for taxable purchases (053
''' ZaiShKeisanKazeiShiireOutputEditControl and the ZaiShKeisanShiireOutputEdit it runs per split
''' period) printed for the seeded client: a period with rows gives a page with its accounts and
''' its per-rate totals, an empty period gives none.
''' </summary>
<Collection("Database")>
Public Class ShKeisanReportTests

    <Fact>
    Public Sub KazeiShiirePrintsThePeriodWithRowsAndItsTotals()
        Dim context = Program.CreateMenu().UserContext
        Dim id As Integer = ZaiShConst.ShohizeiUchiwakeID.KazeiShiire

        Dim result As New ZaiShKeisanOutputResultData()
        ' Declared with upper bound 16, so the array has 17 slots; every slot but the
        ' taxable-purchase one stays Nothing.
        Dim headers(16) As List(Of CZaiKeisanOutputHeaderData)
        Dim meisais(16) As List(Of CZaiKeisanOutputMeisaiData)
        headers(id) = New List(Of CZaiKeisanOutputHeaderData)()
        meisais(id) = New List(Of CZaiKeisanOutputMeisaiData)()
        Dim gokeis(16) As List(Of CZaiKeisanOutputGokeiData)
        gokeis(id) = New List(Of CZaiKeisanOutputGokeiData)()
        ' Two split periods; each gets a header and a total dataset, but only period 1 gets a
        ' detail row.
        For kikan As Integer = 0 To 1
            Dim header As New CZaiKeisanOutputHeaderData()
            Dim h = header.C_ZaiKeisanOutputHeader.NewC_ZaiKeisanOutputHeaderRow()
            h("ChohyoName") = "課税仕入れ計算書"
            h("KomonsakiCode") = "1001"
            header.C_ZaiKeisanOutputHeader.AddC_ZaiKeisanOutputHeaderRow(h)
            headers(id).Add(header)
            ' The totals are the period's per-rate total rows (the calculation leaves the header's totals 0).
            Dim gokei As New CZaiKeisanOutputGokeiData()
            ' A generic NewRow with name-based assignment lets the loop below set columns from
            ' name–value pairs.
            Dim g As DataRow = gokei.C_ZaiKeisanOutputGokei.NewRow()
            ' The totals agree with the detail row: 300,000 + 30,000 = 330,000.
            For Each v In {({"ZeiritsuKbn", "5"}), ({"ZeinukiTorihikiKingaku", 300000D}), ({"ZeinukiTorihikiShohizei", 30000D}), ({"ZeinukiZeikomiKingaku", 330000D})}
                g(CStr(v(0))) = v(1)
            Next
            gokei.C_ZaiKeisanOutputGokei.Rows.Add(g)
            gokeis(id).Add(gokei)
            Dim meisai As New CZaiKeisanOutputMeisaiData()
            ' Period 0 keeps an empty detail set, which is what makes its page disappear.
            If kikan = 1 Then
                Dim m = meisai.C_ZaiKeisanOutputMeisai.NewC_ZaiKeisanOutputMeisaiRow()
                m.KamokuCode = "511"
                m.HyojiName = "仕入高"
                m.ZeinukiTorihikiKingaku = 300000D
                m.ZeinukiTorihikiShohizei = 30000D
                m.TotalKingaku = 330000D
                meisai.C_ZaiKeisanOutputMeisai.AddC_ZaiKeisanOutputMeisaiRow(m)
            End If
            meisais(id).Add(meisai)
        Next
        result.KeisanOutputHeaderDs = headers
        result.KeisanOutputMeisaiDs = meisais
        result.KeisanOutputGokeiDs = gokeis

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiShKeisanKazeiShiireOutputEditControl", Nothing, result)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir, "ZaiShKeisanKazeiShiireOutputEditControl-*")
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)

        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, "ZaiShKeisanKazeiShiireOutputEditControl-*").Except(before).Single())
        ' Period 0 has no rows and prints no page; period 1 prints its account and the totals.
        Assert.Matches(New Regex("=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" HyojiName: 仕入高\r?$", RegexOptions.Multiline), text)
        ' ZeinukiTorihikiShohizei is 30,000 in both the detail row and the total row, so this line
        ' does not tell which one printed it.
        Assert.Matches(New Regex(" ZeinukiTorihikiShohizei: 30,000\r?$", RegexOptions.Multiline), text)
        ' TotalKingaku in the detail row and ZeinukiZeikomiKingaku in the total row are both
        ' 330,000, so this line likewise leaves its source open.
        Assert.Matches(New Regex(" TotalKingakuGokei: 330,000\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>The taxable-goods sheet (flag 3) and the sales-returns sheet (flag 4), which the screen prints when the
    ''' calculation gave their categories rows: each prints its category's period.</summary>
    <Theory>
    <InlineData("ZaiShKeisanKazeiKamotsuOutputEditControl", ZaiShConst.ShohizeiUchiwakeID.KazeiKamotsu)>
    <InlineData("ZaiShKeisanHenkanTaikaOutputEditControl", ZaiShConst.ShohizeiUchiwakeID.HenkantoTaika)>
    Public Sub KamotsuAndHenkanPrintTheirCategorysPeriod(className As String, id As ZaiShConst.ShohizeiUchiwakeID)
        Dim context = Program.CreateMenu().UserContext
        ' Upper bound 15 gives slots 0 to 15, all of them filled below.
        Dim headers(15) As List(Of CZaiKeisanOutputHeaderData)
        Dim meisais(15) As List(Of CZaiKeisanOutputMeisaiData)
        Dim gokeis(15) As List(Of CZaiKeisanOutputGokeiData)
        ' Every slot holds a list with one empty period, so the categories other than the one
        ' under test are present but have no rows.
        For i As Integer = 0 To 15
            headers(i) = New List(Of CZaiKeisanOutputHeaderData)({New CZaiKeisanOutputHeaderData()})
            meisais(i) = New List(Of CZaiKeisanOutputMeisaiData)({New CZaiKeisanOutputMeisaiData()})
            gokeis(i) = New List(Of CZaiKeisanOutputGokeiData)({New CZaiKeisanOutputGokeiData()})
        Next
        ' The enum value indexes the arrays directly, so the row lands in the category the
        ' InlineData names.
        Dim m = meisais(id)(0).C_ZaiKeisanOutputMeisai.NewC_ZaiKeisanOutputMeisaiRow()
        m.KamokuCode = "521"
        m.HyojiName = "輸入仕入"
        m.ZeinukiTorihikiKingaku = 200000D
        meisais(id)(0).C_ZaiKeisanOutputMeisai.AddC_ZaiKeisanOutputMeisaiRow(m)
        Dim result As New ZaiShKeisanOutputResultData()
        result.KeisanOutputHeaderDs = headers
        result.KeisanOutputMeisaiDs = meisais
        result.KeisanOutputGokeiDs = gokeis

        Dim text As String = ReportPdfText.Print(context, className, result)
        ' Only one category has a row, so one page results.
        Assert.Matches(New Regex("=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" HyojiName: 輸入仕入\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
