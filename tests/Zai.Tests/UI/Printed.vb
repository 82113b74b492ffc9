Imports System.IO

''' <summary>The report files a job prints (the report stand-in writes each to %TEMP%\ReportPrint\&lt;edit class&gt;-*).</summary>
Friend Module Printed

    ''' <summary>Runs the work; returns the text of each file it printed through the edit class.</summary>
    Friend Function Reports(editClass As String, work As Action) As String()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, editClass & "-*")
        work()
        Return Directory.GetFiles(dir, editClass & "-*").Except(before).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

End Module
