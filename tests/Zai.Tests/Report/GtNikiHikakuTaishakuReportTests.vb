' Builds two column sets of two-period balance-sheet data by hand, each with a header but only the
' first with a detail row. It then prints them by report name through ReportPdfText and checks the
' text: one page, only the first set's client name, and the row's figures in printed form.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The two-period balance sheet (063 ZaiGtNikiHikakuTaishakuOutputEditControl): one page for each
''' column set that has detail rows, with that set's header and figures.
''' </summary>
<Collection("Database")>
Public Class GtNikiHikakuTaishakuReportTests

    <Fact>
    Public Sub PrintsOnlyTheSetWithRowsWithItsFigures()
        Dim context = Program.CreateMenu().UserContext
        ' An upper bound of 1 gives two slots per array, and the loop fills both.
        Dim headers(1) As CZaiNikiHikakuTaishakuOutputHeaderData
        Dim meisai(1) As CZaiNikiHikakuTaishakuOutputMeisaiData
        For i As Integer = 0 To 1
            headers(i) = New CZaiNikiHikakuTaishakuOutputHeaderData()
            Dim h = headers(i).C_ZaiNikiHikakuTaishakuOutputHeader.NewC_ZaiNikiHikakuTaishakuOutputHeaderRow()
            h.KomonsakiName = If(i = 0, "一組目商事", "二組目商事")
            h.TeishutsuGengo = "令和"
            h.TeishutsuNen = 8
            h.TeishutsuTsuki = 3
            h.TeishutsuHi = 31
            h.Tanni = "円"
            headers(i).C_ZaiNikiHikakuTaishakuOutputHeader.AddC_ZaiNikiHikakuTaishakuOutputHeaderRow(h)
            meisai(i) = New CZaiNikiHikakuTaishakuOutputMeisaiData()
        Next
        ' Only set 0 gets a detail row, and the single-page check below relies on set 1 staying
        ' empty.
        Dim row = meisai(0).C_ZaiNikiHikakuTaishakuOutputMeisai.NewC_ZaiNikiHikakuTaishakuOutputMeisaiRow()
        row.KamokuName = "現金"
        row.ZenZanKingaku = 1000000D
        row.TokiKingaku = 1234567D
        row.Hiritsu = 123.4D
        meisai(0).C_ZaiNikiHikakuTaishakuOutputMeisai.AddC_ZaiNikiHikakuTaishakuOutputMeisaiRow(row)

        Dim data As New ZaiGtNikiHikakuTaishakuOutputResultData()
        data.TaishakuOutputHeaderDs = headers
        data.TaishakuOutputMeisaiDs = meisai
        Dim text As String = ReportPdfText.Print(context, "ZaiGtNikiHikakuTaishakuOutputEditControl", data)

        ' Multiline lets ^ and \r?$ match at each printed line.
        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Contains("txtKomonsakiName: 一組目商事", text)
        Assert.DoesNotContain("二組目商事", text)
        Assert.Matches(New Regex(" KamokuName: 現金\r?$", RegexOptions.Multiline), text)
        ' 1000000D prints with grouping commas as 1,000,000, and Hiritsu 123.4D keeps its one
        ' decimal place.
        Assert.Matches(New Regex(" ZenZanKingaku: 1,000,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TokiKingaku: 1,234,567\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Hiritsu: 123.4\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
