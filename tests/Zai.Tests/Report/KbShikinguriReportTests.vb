Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' The cash-flow results and plan list (075 ZaiKbShikinguriOutputEdit) printed from the data the
''' gateway makes for the seeded client's current period in yen (the screen's F9). The seed has no
''' cash-flow rows, so the page carries the header the logic builds from the seeded fiscal year.
''' </summary>
<Collection("Database")>
Public Class KbShikinguriReportTests

    <Fact>
    Public Sub ShikinguriPrintsTheSeededClientsCurrentPeriod()
        Dim context = Program.CreateMenu().UserContext
        Dim result = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbShikinguriOutputCreateLogicGW().CreateReportData(context, 1, 0)

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiKbShikinguriOutputEdit", Nothing, result)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir, "ZaiKbShikinguriOutputEdit-*")
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)

        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, "ZaiKbShikinguriOutputEdit-*").Except(before).Single())
        ' The seeded fiscal year starts in April: the twelve month columns run 4 to 3, in yen.
        Assert.Matches(New Regex(" Tsuki1: 4\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Tsuki12: 3\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Tanni: 円\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KomonsakiCode: 1001\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
