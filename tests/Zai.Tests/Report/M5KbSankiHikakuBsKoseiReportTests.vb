' Renders the three-period balance-sheet composition from one graph holder and checks the order,
' unit and ratio formatting of the current-period columns. The test sets the style's unit to
' thousands and builds one header and two detail rows, added out of ID order. It bundles these
' with the style and a chart path in the holder's base data, then prints through
' ReportPdfText.Print.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' The three-period balance-sheet composition (075 ZaiKbSankiHikakuBsKoseiOutputEdit, printed from the
''' graph holders the Kb2 graph screen hands over): one page per holder, its chart image, the items in
''' KomokuShikibetsuID order at #01, #02 ..., amounts in the unit of SankiBSKoseizuTanniKbn (1 = 千円,
''' rounded down), ratios with two decimals and a zero ratio left blank.
''' </summary>
<Collection("Database")>
Public Class M5KbSankiHikakuBsKoseiReportTests

    <Fact>
    Public Sub PrintsItemsInIdOrderInThousandsWithRatios()
        Dim context = Program.CreateMenu().UserContext
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        style.M_ZaiOutputStyle(0).ShosaiFugoKbn = "1"
        ' Unit setting "1" prints amounts in thousands and labels the unit 千円.
        style.M_ZaiOutputStyle(0).SankiBSKoseizuTanniKbn = "1"

        Dim header As New CZaiKb2SankiHikakuBsKoseiHeaderData()
        Dim h = header.C_ZaiKb2SankiHikakuBsKoseiHeader.NewC_ZaiKb2SankiHikakuBsKoseiHeaderRow()
        h.HyojiJigyoNendo = New Date(2026, 3, 31)
        h.HyojiKbnText = "現在"
        h.HyojiHeaderZenzenki = "R6.3"
        h.HyojiHeaderZenki = "R7.3"
        h.HyojiHeaderToki = "R8.3"
        header.C_ZaiKb2SankiHikakuBsKoseiHeader.AddC_ZaiKb2SankiHikakuBsKoseiHeaderRow(h)

        Dim detail As New CZaiKb2SankiHikakuBsKoseiData()
        AddRow(detail, 2, "固定資産", 500000D, 0D)
        ' ID 2 is added before ID 1, so #01 holding 流動資産 shows the rows are printed by ID, not by
        ' insertion order.
        AddRow(detail, 1, "流動資産", 1234567D, 12.3D)

        Dim data As New ZaiKb2SankiHikakuBsKoseiData()
        data.Header = header
        data.Data = detail
        data.Style = style
        Dim holder As New GraphImageDataHolder()
        holder.BaseData = data
        Dim chart As String = Path.Combine(Path.GetTempPath(), "M5SankiBsKoseiChart.emf")
        holder.GraphImages.Add(New GraphImageDataHolder.GraphImage() With {.ControlName = "chart", .GraphImagePath = chart, .GraphImagePath_Monochrome = chart})

        Dim text As String = ReportPdfText.Print(context, "ZaiKbSankiHikakuBsKoseiOutputEdit", New List(Of GraphImageDataHolder) From {holder})

        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Tanni: 千円\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuName#01: 流動資産\r?$", RegexOptions.Multiline), text)
        ' 1,234,567 in thousands is 1,234.567, rounded down to 1,234; the 500,000 below becomes
        ' exactly 500.
        Assert.Matches(New Regex(" Text Kingaku3#01: +1,234\r?$", RegexOptions.Multiline), text)
        ' The ratio 12.3 is padded to two decimals.
        Assert.Matches(New Regex(" Text Koseihi3#01: +12\.30\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuName#02: 固定資産\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Kingaku3#02: +500\r?$", RegexOptions.Multiline), text)
        ' A pattern of only spaces after the colon shows that the zero ratio of ID 2 is left blank
        ' rather than printed as 0.00.
        Assert.Matches(New Regex(" Text Koseihi3#02: *\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>
    ''' Adds one item with the given ID, name, current-period amount and ratio. Every earlier-period
    ''' figure and change is set to 0, so only the current column carries values.
    ''' </summary>
    Private Shared Sub AddRow(ByVal detail As CZaiKb2SankiHikakuBsKoseiData, ByVal id As Integer, ByVal name As String, ByVal kingaku As Decimal, ByVal koseihi As Decimal)
        Dim r = detail.C_ZaiKb2SankiHikakuBsKosei.NewC_ZaiKb2SankiHikakuBsKoseiRow()
        r.KomokuShikibetsuID = id
        r.HyojiName = name
        r.ZenzennenKingaku = 0D
        r.ZenzenkiKoseiHi = 0D
        r.ZennenKingaku = 0D
        r.ZenkiKoseiHi = 0D
        r.ZenkiZenkiHi = 0D
        r.ZenkiZenkiHiZogenGaku = 0D
        r.Kingaku = kingaku
        r.KoseiHi = koseihi
        r.ZenkiHi = 0D
        r.ZenkiHiZogenGaku = 0D
        detail.C_ZaiKb2SankiHikakuBsKosei.AddC_ZaiKb2SankiHikakuBsKoseiRow(r)
    End Sub

End Class
