Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' Prints one report the way an output screen does on F9 with PDF chosen (the print form runs the
''' report by its edit class name) and returns the text the stand-in renderer wrote.
''' </summary>
Friend Module ReportPdfText

    Friend Function Print(ByVal context As UserContextData, ByVal className As String, ByVal data As Object) As String
        Dim info As New PrintShijiDataInfo()
        info.Add(className, Nothing, data)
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
        ' Only this report's new file: other test runs on the machine print into the same directory.
        Return File.ReadAllText(Directory.GetFiles(dir, className & "-*").Except(before).Single())
    End Function

End Module
