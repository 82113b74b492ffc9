' Renders the profit-and-loss and financial-position composition from one graph holder and checks
' the printed rows. The test builds one BS row and one PL row and puts them, with the stored
' style, into the holder's base data. It registers a chart image path for the control named chart
' and prints a one-holder list through ReportPdfText.Print.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' The profit-and-loss / financial-position composition (075 ZaiKbBsPlKoseiOutputEdit, printed by the
''' management-analysis output from the Kb2 graph holders): the BS and PL rows go to "Bs…#nn" /
''' "Pl…#nn", amounts grouped by thousands, composition ratios with two decimals as in the other
''' composition reports.
''' </summary>
<Collection("Database")>
Public Class M5KbBsPlKoseiReportTests

    <Fact>
    Public Sub BsAndPlRowsPrintTheirAmountsAndRatios()
        Dim context = Program.CreateMenu().UserContext
        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        style.M_ZaiOutputStyle(0).ShosaiFugoKbn = "1"

        Dim bs As New CZaiKb2BsPlKoseiData()
        Dim b = bs.C_ZaiKb2BsPlKosei.NewC_ZaiKb2BsPlKoseiRow()
        ' As the only row of the BS section, it prints in the #01 slot.
        b.KomokuShikibetsuID = 1
        b.HyojiName = "流動資産"
        b.Kingaku = 2345678D
        b.KoseiHi = 61.5D
        bs.C_ZaiKb2BsPlKosei.AddC_ZaiKb2BsPlKoseiRow(b)
        Dim pl As New CZaiKb2BsPlKoseiData()
        Dim p = pl.C_ZaiKb2BsPlKosei.NewC_ZaiKb2BsPlKoseiRow()
        p.KomokuShikibetsuID = 1
        p.HyojiName = "売上高"
        p.Kingaku = 5000000D
        p.KoseiHi = 100D
        pl.C_ZaiKb2BsPlKosei.AddC_ZaiKb2BsPlKoseiRow(p)

        Dim data As New ZaiKb2BsPlKoseiData()
        data.BsData = bs
        data.PlData = pl
        data.Style = style
        Dim holder As New GraphImageDataHolder()
        holder.BaseData = data
        Dim chart As String = Path.Combine(Path.GetTempPath(), "M5BsPlKoseiChart.emf")
        ' The colour and monochrome images share one temporary path.
        holder.GraphImages.Add(New GraphImageDataHolder.GraphImage() With {.ControlName = "chart", .GraphImagePath = chart, .GraphImagePath_Monochrome = chart})

        ' Print takes a list of holders, each carrying its own base data and images.
        Dim text As String = ReportPdfText.Print(context, "ZaiKbBsPlKoseiOutputEdit", New List(Of GraphImageDataHolder) From {holder})

        Assert.Matches(New Regex(" Text BsHyojiName#01: 流動資産\r?$", RegexOptions.Multiline), text)
        ' The amount is grouped by thousands, and the ratio 61.5 is padded to two decimals as
        ' 61.50.
        Assert.Matches(New Regex(" Text BsKingaku#01: +2,345,678\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text BsKoseiHi#01: +61\.50\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text PlHyojiName#01: 売上高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text PlKingaku#01: +5,000,000\r?$", RegexOptions.Multiline), text)
        ' A ratio of 100 likewise prints as 100.00.
        Assert.Matches(New Regex(" Text PlKoseiHi#01: +100\.00\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
