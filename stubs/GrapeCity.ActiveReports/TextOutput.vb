' Stand-in written for this project: the renderer. There is no PDF/Excel/printer output here: every
' page of a report document is written as plain text a person can read (each control's kind, name,
' final text and position in inches). Print, Save and the export classes all write this.
Imports System.Text
Imports System.Globalization
Imports GrapeCity.ActiveReports.Document.Section

Namespace GrapeCity.ActiveReports

    Friend NotInheritable Class TextOutput
        Private Sub New()
        End Sub

        Friend Shared Function ToText(ByVal doc As Document.SectionDocument) As String
            Dim ci As CultureInfo = CultureInfo.InvariantCulture
            Dim sb As New StringBuilder()
            If Not String.IsNullOrEmpty(doc.Name) Then sb.AppendLine("Report: " & doc.Name)
            Dim n As Integer = doc.Pages.Count
            For i As Integer = 0 To n - 1
                Dim p As Page = doc.Pages(i)
                sb.AppendLine(String.Format(ci, "=== Page {0} / {1}  ({2:0.##} x {3:0.##} in) ===", i + 1, n, p.Width, p.Height))
                Dim items As New List(Of PageItem)(p.Items)
                ' Top to bottom, then left to right (stable for equal positions).
                Dim order As New List(Of Integer)()
                For k As Integer = 0 To items.Count - 1
                    order.Add(k)
                Next
                order.Sort(Function(a, b)
                               Dim c As Integer = Math.Round(items(a).Y, 3).CompareTo(Math.Round(items(b).Y, 3))
                               If c = 0 Then c = Math.Round(items(a).X, 3).CompareTo(Math.Round(items(b).X, 3))
                               If c = 0 Then c = a.CompareTo(b)
                               Return c
                           End Function)
                For Each k As Integer In order
                    Dim it As PageItem = items(k)
                    If it.Kind = "Line" Then
                        sb.AppendLine(String.Format(ci, "  [y={0,6:0.000} x={1,6:0.000}] Line {2} to ({3:0.000}, {4:0.000})", it.Y, it.X, it.Name, it.X2, it.Y2))
                    Else
                        Dim text As String = If(it.Text, "").Replace(vbCrLf, " / ").Replace(vbLf, " / ").Replace(vbCr, " / ")
                        sb.AppendLine(String.Format(ci, "  [y={0,6:0.000} x={1,6:0.000} w={2:0.000} h={3:0.000}] {4} {5}: {6}", it.Y, it.X, it.Width, it.Height, it.Kind, it.Name, text))
                    End If
                Next
            Next
            Return sb.ToString()
        End Function

        Friend Shared Sub Write(ByVal doc As Document.SectionDocument, ByVal path As String)
            Dim dir As String = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(path))
            If Not String.IsNullOrEmpty(dir) Then System.IO.Directory.CreateDirectory(dir)
            System.IO.File.WriteAllText(path, ToText(doc), New UTF8Encoding(False))
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export.Pdf.Section
    ''' <summary>PDF export stand-in: writes the document's pages as text at the given path.</summary>
    Public Class PdfExport
        Public Sub Export(ByVal document As Global.GrapeCity.ActiveReports.Document.SectionDocument, ByVal filePath As String)
            Global.GrapeCity.ActiveReports.TextOutput.Write(document, filePath)
            document.LastOutputPath = filePath
        End Sub
    End Class
End Namespace

Namespace GrapeCity.ActiveReports.Export.Excel.Section
    ''' <summary>Excel export stand-in: writes the document's pages as text at the given path.</summary>
    Public Class XlsExport
        Public Sub Export(ByVal document As Global.GrapeCity.ActiveReports.Document.SectionDocument, ByVal filePath As String)
            Global.GrapeCity.ActiveReports.TextOutput.Write(document, filePath)
            document.LastOutputPath = filePath
        End Sub
    End Class
End Namespace
