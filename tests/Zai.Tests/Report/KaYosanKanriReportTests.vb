Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ka.Data

''' <summary>
''' The budget control sheet (080 ZaiKaYosanKanriOutputEditControl and the ZaiKaYosanKanriOutputEdit
''' it runs per month) printed for the seeded client: a month with no detail rows prints no page,
''' a month with rows prints its figures in the format of the client's output style.
''' </summary>
<Collection("Database")>
Public Class KaYosanKanriReportTests

    <Fact>
    Public Sub YosanKanriPrintsOnlyTheMonthWithRowsAndItsFigures()
        Dim context = Program.CreateMenu().UserContext

        Dim result As New ZaiKaYosanKanriOutputResultData()
        result.YosanKanriOutputHeaderDs = New List(Of CZaiYosanKanriOutputHeaderData)()
        result.YosanKanriOutputMeisaiData = New List(Of CZaiYosanKanriOutputMeisaiData)()
        For Each tsukisu As Integer In {1, 2}
            Dim header As New CZaiYosanKanriOutputHeaderData()
            Dim h = header.C_ZaiYosanKanriOutputHeader.NewC_ZaiYosanKanriOutputHeaderRow()
            h("Tsukisu") = tsukisu
            h("ShoTitle") = "予算管理表"
            h("Tanni") = "円"
            h("TogetsuEigyoNinzu") = 3
            header.C_ZaiYosanKanriOutputHeader.AddC_ZaiYosanKanriOutputHeaderRow(h)
            result.YosanKanriOutputHeaderDs.Add(header)
            Dim meisai As New CZaiYosanKanriOutputMeisaiData()
            If tsukisu = 2 Then
                Dim m = meisai.C_ZaiYosanKanriOutputMeisai.NewC_ZaiYosanKanriOutputMeisaiRow()
                m("Tsukisu") = tsukisu
                m("Renban") = 1
                m("Kakko1") = ""
                m("KamokuName") = "売上高"
                m("Kakko2") = ""
                m("TogetsuHassei") = 1500000D
                m("TogetsuYosan") = 2000000D
                m("TogetsuShokaritsu") = 75D
                m("NenkanYosan") = -24000D
                meisai.C_ZaiYosanKanriOutputMeisai.AddC_ZaiYosanKanriOutputMeisaiRow(m)
            End If
            result.YosanKanriOutputMeisaiData.Add(meisai)
        Next

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiKaYosanKanriOutputEditControl", Nothing, result)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir, "ZaiKaYosanKanriOutputEditControl-*")
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)

        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, "ZaiKaYosanKanriOutputEditControl-*").Except(before).Single())
        ' Month 1 has no rows and gives no page; month 2 gives one.
        Assert.Matches(New Regex("=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TogetsuHassei: 1,500,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TogetsuShokaritsu: 75\.00\r?$", RegexOptions.Multiline), text)
        ' The seeded client's output style chooses △ for negatives (13-61), so a negative budget prints with it.
        Assert.Matches(New Regex(" NenkanYosan: △24,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TogetsuEigyoNinzu: 3\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
