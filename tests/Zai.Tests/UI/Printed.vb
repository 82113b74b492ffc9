Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions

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

    ''' <summary>The lines of a printed report whose item stands past its page's right edge (x + w over the page's width).</summary>
    Friend Function PastTheEdge(report As String) As String()
        Dim width As Double = 0
        Dim past As New List(Of String)()
        For Each line As String In report.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim page As Match = Regex.Match(line, "^=== Page .*\(([\d.]+) x ")
            Dim item As Match = Regex.Match(line, "x=\s*([\d.]+) w=([\d.]+)")
            If page.Success Then
                width = Double.Parse(page.Groups(1).Value, CultureInfo.InvariantCulture)
            ElseIf item.Success AndAlso Double.Parse(item.Groups(1).Value, CultureInfo.InvariantCulture) + Double.Parse(item.Groups(2).Value, CultureInfo.InvariantCulture) > width + 0.005 Then
                past.Add(line.Trim())
            End If
        Next
        Return past.ToArray()
    End Function

End Module
