Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' The print form's ReportStartCalling with an output list: a report with 0 copies is not printed,
''' and a form whose OutputOrderDirection is Descending prints the list in the order the screen added it (06-42 adds its
''' cover first).
''' </summary>
<Collection("Database")>
Public Class PrintShijiOrderReportTests

    <Fact>
    Public Sub DescendingOrderKeepsTheAddedOrderAndSkipsZeroCopies()
        Dim context = Program.CreateMenu().UserContext
        Dim list As New OutputInfoCollection()
        For Each day As Integer In {11, 12, 13}
            list.Add(context, "ZaiSwNikkeiHyoOutputEdit", If(day = 12, 0, 1), ReportSyurui.ReportData, False, Nothing, NikkeiHyo(day))
        Next

        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             frm.OutputOrderDirection = frmFwkPrintShijiBase.Direction.Desc
                             DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                             frm.ReportStartCalling(list)
                         End Using
                     End Sub)
        ' Only this report's new file: other test runs on the machine print into the same directory.
        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, "ZaiSwNikkeiHyoOutputEdit-*").Except(before).Single())

        Dim days = Regex.Matches(text, " TeishutsuHi: (\d+)\r?$", RegexOptions.Multiline).Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
        Assert.Equal(New String() {"11", "13"}, days)
    End Sub

    Private Shared Function NikkeiHyo(ByVal day As Integer) As ZaiSwNikkeiHyoOutputResultData
        Dim data As New ZaiSwNikkeiHyoOutputResultData()
        data.DenpyoDateGGG = "令和"
        data.DenpyoDateYY = 8
        data.DenpyoDateMM = 4
        data.DenpyoDateDD = day
        data.NikkeiHyoOutputMeisai = New CZaiNikkeihyoOutputMeisaiData()
        Dim row = data.NikkeiHyoOutputMeisai.C_ZaiNikkeihyoOutputMeisai.NewC_ZaiNikkeihyoOutputMeisaiRow()
        row.KamokuCode = "111"
        row.KamokuName = "現金"
        row.ZenjitsuZandaka = 0D
        row.KariKingaku = day
        row.KashiKingaku = 0D
        row.TojitsuZandaka = day
        data.NikkeiHyoOutputMeisai.C_ZaiNikkeihyoOutputMeisai.AddC_ZaiNikkeihyoOutputMeisaiRow(row)
        Return data
    End Function

End Class
