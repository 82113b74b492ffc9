Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data

''' <summary>
''' The journal error check list (067 ZaiKcErrorCheckListOutputEdit) printed the way its screen
''' prints it on F9: the gateway makes the report data for the seeded client from the error list,
''' and the print form runs the report by name and writes the pages to a file.
''' </summary>
<Collection("Database")>
Public Class ErrorCheckListReportTests

    <Fact>
    Public Sub ErrorCheckListPrintsTheErrorRowAndTheErrorCount()
        Dim context = Program.CreateMenu().UserContext
        ' The closing month and day of the seeded client, which the start does not copy yet.
        Dim komonsaki = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwMenuLogicGW().GetCmmKomonsakiInfoData(context).M_CmmKomonsakiInfo(0)
        context.Komonsaki.ShimebiMonth = CInt(komonsaki.ShimebiMonth)
        context.Komonsaki.ShimebiDay = CInt(komonsaki.ShimebiDay)

        Dim errors As New CZaiShiwakeErrorListMeisaiData()
        For Each gyoKbn As Integer In {1, 0}
            Dim row = errors.C_ZaiShiwakeErrorListMeisai.NewC_ZaiShiwakeErrorListMeisaiRow()
            row.SearchPatternSerialNumber = 1
            row.GyoKbn = gyoKbn
            row.DenpyoNumber = 7
            row.Tsuki = 5
            row.Hi = 10
            row.KariKamokuCode = 111
            row.KashiKamokuCode = 211
            row.KariHyojiName = "現　金"
            row.KariHojoHyojiName = ""
            row.KashiHyojiName = "売 上"
            row.KashiHojoHyojiName = ""
            row.KariHojoShiyoKbn = False
            row.KashiHojoShiyoKbn = False
            row.Kingaku = If(gyoKbn = 1, 123456D, 98765D)
            row.Tekiyo = "テスト"
            errors.C_ZaiShiwakeErrorListMeisai.AddC_ZaiShiwakeErrorListMeisaiRow(row)
        Next

        Dim input As New ZaiKcErrorCheckListOutputInputData()
        input.CheckKikanOutputKbn = 0
        input.UserOutputKbn = 0
        input.JissiNichijiOutputKbn = 0
        input.KiKbn = 0
        input.FromMonth = 4
        input.FromDay = 1
        input.ToMonth = 4
        input.ToDay = 30
        input.ShiwakeErrorListMeisaiDs = errors
        Dim result = New Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway.ZaiKcErrorCheckListOutputCreateLogicGW().CreateReportData(context, input)

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiKcErrorCheckListOutputEdit", Nothing, result)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)

        Dim text As String = File.ReadAllText(Directory.GetFiles(dir).Except(before).Single())
        ' One error row of the two: the count in the header is 1, and the error row's amount prints.
        Assert.Matches(New Regex(" Maisu: 1\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku: 123,456\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
