' Renders the three-period income-statement composition from one graph holder and checks the
' period dates and the current period's figures. The header carries the fiscal year as yyyyMMdd
' integers, and the single detail row gives the last two periods' amounts and changes. The holder
' bundles them with the stored style (unit set to thousands) and a chart path before
' ReportPdfText.Print.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' The three-period income-statement composition (075 ZaiKbSankiHikakuPlKoseiOutputEdit): the fiscal
''' year (yyyyMMdd) printed as era dates, the current period's amount, ratio to the previous period and
''' change in the unit of SankiPLKoseizuTanniKbn (1 = 千円, rounded down), a change of 0 left blank.
''' </summary>
<Collection("Database")>
Public Class M5KbSankiHikakuPlKoseiReportTests

    <Fact>
    Public Sub PrintsPeriodDatesAndTheCurrentPeriodsChangeInThousands()
        Dim context = Program.CreateMenu().UserContext
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        style.M_ZaiOutputStyle(0).ShosaiFugoKbn = "1"
        style.M_ZaiOutputStyle(0).SankiPLKoseizuTanniKbn = "1"

        Dim header As New CZaiKb2SankiHikakuPlKoseiHeaderData()
        Dim h = header.C_ZaiKb2SankiHikakuPlKoseiHeader.NewC_ZaiKb2SankiHikakuPlKoseiHeaderRow()
        ' 20250401 and 20260331 split into month 4 for the start and month 3, day 31 for the end,
        ' as the assertions below expect.
        h.HyojiJigyoNendoFrom = 20250401
        h.HyojiJigyoNendoTo = 20260331
        h.HyojiHeaderZenzenki = "R6.3"
        h.HyojiHeaderZenki = "R7.3"
        h.HyojiHeaderToki = "R8.3"
        header.C_ZaiKb2SankiHikakuPlKoseiHeader.AddC_ZaiKb2SankiHikakuPlKoseiHeaderRow(h)

        Dim detail As New CZaiKb2SankiHikakuPlKoseiData()
        Dim r = detail.C_ZaiKb2SankiHikakuPlKosei.NewC_ZaiKb2SankiHikakuPlKoseiRow()
        r.KomokuShikibetsuID = 1
        r.HyojiName = "売上高"
        r.ZenzennenKingaku = 0D
        r.ZenzenkiKoseiHi = 0D
        r.ZennenKingaku = 1000000D
        r.ZenkiKoseiHi = 100D
        r.ZenkiZenkiHi = 0D
        r.ZenkiZenkiHiZogenGaku = 0D
        ' The row is consistent: 1,100,999 − 1,000,000 = 100,999 change, and 1,100,999 / 1,000,000
        ' is about 110.1 percent.
        r.Kingaku = 1100999D
        r.KoseiHi = 100D
        r.ZenkiHi = 110.1D
        r.ZenkiHiZogenGaku = 100999D
        detail.C_ZaiKb2SankiHikakuPlKosei.AddC_ZaiKb2SankiHikakuPlKoseiRow(r)

        Dim data As New ZaiKb2SankiHikakuPlKoseiData()
        data.Header = header
        data.Data = detail
        data.Style = style
        Dim holder As New GraphImageDataHolder()
        holder.BaseData = data
        Dim chart As String = Path.Combine(Path.GetTempPath(), "M5SankiPlKoseiChart.emf")
        holder.GraphImages.Add(New GraphImageDataHolder.GraphImage() With {.ControlName = "chart", .GraphImagePath = chart, .GraphImagePath_Monochrome = chart})

        Dim text As String = ReportPdfText.Print(context, "ZaiKbSankiHikakuPlKoseiOutputEdit", New List(Of GraphImageDataHolder) From {holder})

        Assert.Matches(New Regex(" Text FromJigyoNendoMM: 4\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text ToJigyoNendoMM: 3\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text ToJigyoNendoDD: 31\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuName#01: 売上高\r?$", RegexOptions.Multiline), text)
        ' In thousands and rounded down, 1,100,999 prints as 1,100 and the 100,999 change as 100.
        Assert.Matches(New Regex(" Text Kingaku3#01: +1,100\r?$", RegexOptions.Multiline), text)
        ' The 110.1 ratio is padded to two decimals.
        Assert.Matches(New Regex(" Text Zenkihi3#01: +110\.10\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Zogen3#01: +100\r?$", RegexOptions.Multiline), text)
        ' Zogen2 must hold only spaces, the blank the report leaves for a change of 0; the row's
        ' earlier-period changes are all 0.
        Assert.Matches(New Regex(" Text Zogen2#01: *\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
