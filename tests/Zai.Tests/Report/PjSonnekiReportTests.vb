' The test builds header and detail rows for months 1 and 2 in the in-progress datasets, leaves
' the completed datasets empty, and asks for month 1 only. It runs the control class through the
' print form on the UI thread with PDF chosen. It then reads the one new file from the shared temp
' directory. The assertions show that only the chosen month's figures reach the page and that
' month 2 adds no page.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' The project profit-and-loss sheet (049 ZaiPjSonnekiOutputEditControl and the
''' ZaiPjSonnekiOutputEdit it runs per month) printed the way its screen prints it, for the seeded
''' client: one in-progress page for the chosen month with the project column and its figures.
''' </summary>
<Collection("Database")>
Public Class PjSonnekiReportTests

    <Fact>
    Public Sub SonnekiPrintsTheChosenMonthsFiguresUnderTheProjectColumn()
        Dim context = Program.CreateMenu().UserContext

        Dim header As New CZaiPjSonnekiOutputHeaderData()
        Dim meisai As New CZaiPjSonnekiOutputMeisaiData()
        ' Both months share BumonNaibuID 0 and Renban 1, so Tsukisu is the only key telling their
        ' header and detail rows apart.
        For Each tsukisu As Integer In {1, 2}
            Dim h = header.C_ZaiPjSonnekiOutputHeader.NewC_ZaiPjSonnekiOutputHeaderRow()
            h("Tsukisu") = tsukisu
            h("BumonNaibuID") = 0
            h("Renban") = 1
            h("PjCode4") = ""
            h("PjName4") = "当月完成原価"
            h("PjCode5") = ""
            h("PjName5") = "未成原価"
            h("Tanni") = "円"
            h("TeishutsuNen") = 6
            h("TeishutsuTsuki") = 3 + tsukisu
            header.C_ZaiPjSonnekiOutputHeader.AddC_ZaiPjSonnekiOutputHeaderRow(h)
            Dim m = meisai.C_ZaiPjSonnekiOutputMeisai.NewC_ZaiPjSonnekiOutputMeisaiRow()
            m("Tsukisu") = tsukisu
            m("BumonNaibuID") = 0
            m("Renban") = 1
            m("GyoRenban") = 1
            m("Kakko1") = "【"
            m("KamokuName") = "材料費"
            m("Kakko2") = "】"
            ' Amounts are stored as digit strings and printed with thousands separators; month 2's
            ' value differs so that its absence can be checked.
            m("HasseiKin5") = If(tsukisu = 1, "1234567", "7654321")
            m("RuikeiKin5") = "2345678"
            meisai.C_ZaiPjSonnekiOutputMeisai.AddC_ZaiPjSonnekiOutputMeisaiRow(m)
        Next

        Dim result As New ZaiPjSonnekiOutputResultData()
        result.Title = "プロジェクト損益計算書"
        result.OutputTargetKbn = 0
        ' From and To are both 1, so month 2's rows lie outside the range.
        result.FromTsukisu = 1
        result.ToTsukisu = 1
        result.MiseiSonnekiOutputHeaderDs = header
        result.MiseiSonnekiOutputMeisaiDs = meisai
        ' The completed sets are empty, which leaves the in-progress page as the only output.
        result.KanseiSonnekiOutputHeaderDs = New CZaiPjSonnekiOutputHeaderData()
        result.KanseiSonnekiOutputMeisaiDs = New CZaiPjSonnekiOutputMeisaiData()

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiPjSonnekiOutputEditControl", Nothing, result)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir, "ZaiPjSonnekiOutputEditControl-*")
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)

        ' Except(before).Single() fails unless exactly one new file of this class appeared.
        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, "ZaiPjSonnekiOutputEditControl-*").Except(before).Single())
        ' Only month 1 prints: its amount under the fifth column, in brackets the account name.
        Assert.Matches(New Regex(" HasseiKin5: 1,234,567\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" RuikeiKin5: 2,345,678\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName: 【材料費】\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" PjName5: 未成原価\r?$", RegexOptions.Multiline), text)
        ' One page in total confirms that month 2 produced none.
        Assert.Matches(New Regex("=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.DoesNotContain("7,654,321", text)
    End Sub

End Class
