' Fills two of the seventeen output slots, Tanaoroshi and KazeiShiire, each with one header and
' one detail row, and prints them through ReportPdfText.Print to text. The arrays are indexed by
' the ShohizeiUchiwakeID value, so each pair lands in its own slot and every other slot stays
' Nothing. The asserts expect a single page carrying the stock row and no trace of the purchase
' name.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' The consumption-tax stock adjustment sheet (053 ZaiShKeisanTanaoroshiOutputEditControl, menu
''' mnuShKeisanOutput): it prints the stock rows the calculation puts under ShohizeiUchiwakeID
''' Tanaoroshi, not the purchase rows of the other IDs.
''' </summary>
<Collection("Database")>
Public Class M3ShKeisanTanaoroshiReportTests

    <Fact>
    Public Sub PrintsTheStockRowsOnly()
        Dim context = Program.CreateMenu().UserContext
        Dim result As New ZaiShKeisanOutputResultData()
        ' Dim headers(16) gives 17 elements, indexes 0 to 16, so an ID value of up to 16 can be
        ' used directly as the index.
        Dim headers(16) As List(Of CZaiKeisanOutputHeaderData)
        Dim meisais(16) As List(Of CZaiKeisanOutputMeisaiData)
        For Each pair In {New With {.ID = ZaiShConst.ShohizeiUchiwakeID.Tanaoroshi, .Name = "期首商品棚卸高"},
                          New With {.ID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiire, .Name = "仕入高"}}
            Dim header As New CZaiKeisanOutputHeaderData()
            Dim h = header.C_ZaiKeisanOutputHeader.NewC_ZaiKeisanOutputHeaderRow()
            h("ChohyoName") = pair.Name
            h("KomonsakiCode") = "1001"
            header.C_ZaiKeisanOutputHeader.AddC_ZaiKeisanOutputHeaderRow(h)
            headers(pair.ID) = New List(Of CZaiKeisanOutputHeaderData)({header})
            Dim meisai As New CZaiKeisanOutputMeisaiData()
            Dim m = meisai.C_ZaiKeisanOutputMeisai.NewC_ZaiKeisanOutputMeisaiRow()
            ' Distinct account codes and names keep the two rows apart; 期首商品棚卸高 does not contain
            ' 仕入高, so the DoesNotContain check passes only if the KazeiShiire slot stays off the
            ' page.
            m.KamokuCode = If(pair.ID = ZaiShConst.ShohizeiUchiwakeID.Tanaoroshi, "151", "511")
            m.HyojiName = pair.Name
            ' The tax-exclusive amount 500000 plus tax 50000 gives the total 550000, the same in
            ' both slots.
            m.ZeinukiTorihikiKingaku = 500000D
            m.ZeinukiTorihikiShohizei = 50000D
            m.TotalKingaku = 550000D
            meisai.C_ZaiKeisanOutputMeisai.AddC_ZaiKeisanOutputMeisaiRow(m)
            meisais(pair.ID) = New List(Of CZaiKeisanOutputMeisaiData)({meisai})
        Next
        result.KeisanOutputHeaderDs = headers
        result.KeisanOutputMeisaiDs = meisais

        Dim text As String = ReportPdfText.Print(context, "ZaiShKeisanTanaoroshiOutputEditControl", result)

        ' The marker Page 1 / 1 means one page printed in all.
        Assert.Matches(New Regex("=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" HyojiName: 期首商品棚卸高\r?$", RegexOptions.Multiline), text)
        Assert.DoesNotContain("仕入高", text)
        ' The tax prints with a thousands separator, 50000 as 50,000.
        Assert.Matches(New Regex(" ZeinukiTorihikiShohizei: 50,000\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
