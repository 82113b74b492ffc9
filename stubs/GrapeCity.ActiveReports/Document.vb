' Stand-in written for this project: the document a section report builds (no vendor code; only
' the members the report parts and the framework need). A page is a plain list of items: each
' control's kind, name, final text and position in inches. Print and the exports write the pages
' as a text file a person can read (TextOutput.vb).
Imports System.Drawing

Namespace GrapeCity.ActiveReports.Document

    Public Class SectionDocument
        Private ReadOnly m_Pages As New Section.PagesCollection()

        Public Property Name As String = ""

        Public ReadOnly Property Pages As Section.PagesCollection
            Get
                Return m_Pages
            End Get
        End Property

        ''' <summary>Writes the pages as text to a file in the temp folder (no printer here); returns True.</summary>
        Public Function Print(ByVal showPrintDialog As Boolean, ByVal showPrintProgressDialog As Boolean) As Boolean
            Return Print(showPrintDialog, showPrintProgressDialog, False)
        End Function

        Public Function Print(ByVal showPrintDialog As Boolean, ByVal showPrintProgressDialog As Boolean, ByVal usePrintingThread As Boolean) As Boolean
            Dim dir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "ReportPrint")
            System.IO.Directory.CreateDirectory(dir)
            Dim baseName As String = If(String.IsNullOrEmpty(Name), "report", Name)
            For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
                baseName = baseName.Replace(c, "_"c)
            Next
            Dim path As String = System.IO.Path.Combine(dir, baseName & "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & ".txt")
            TextOutput.Write(Me, path)
            LastOutputPath = path
            Return True
        End Function

        ''' <summary>Writes the pages as text to the given file.</summary>
        Public Sub Save(ByVal fileName As String)
            TextOutput.Write(Me, fileName)
            LastOutputPath = fileName
        End Sub

        ''' <summary>The pages as the readable text that Print and Save write.</summary>
        Public Function ToText() As String
            Return TextOutput.ToText(Me)
        End Function

        ''' <summary>The file the last Print/Save/export wrote.</summary>
        Public Property LastOutputPath As String
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        [Default] = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum TextAlignment
        Left = 0
        Right = 1
        Center = 2
        Justify = 3
    End Enum

    Public Class Margins
        Public Sub New()
        End Sub
        Public Sub New(ByVal left As Single, ByVal top As Single, ByVal right As Single, ByVal bottom As Single)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
        Public Property Left As Single
        Public Property Top As Single
        Public Property Right As Single
        Public Property Bottom As Single
    End Class

    ''' <summary>One thing drawn on a page, in inches from the page's top left corner.</summary>
    Public Class PageItem
        Public Property Kind As String = ""
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
        ''' <summary>For lines: the end point.</summary>
        Public Property X2 As Single
        Public Property Y2 As Single

        Friend Function Shifted(ByVal dx As Single, ByVal dy As Single) As PageItem
            Dim p As PageItem = DirectCast(MemberwiseClone(), PageItem)
            p.X += dx : p.Y += dy : p.X2 += dx : p.Y2 += dy
            Return p
        End Function
    End Class

    Public Class Page
        Private ReadOnly m_Items As New List(Of PageItem)()
        Private m_Margins As New Margins()

        Public Property Width As Single
        Public Property Height As Single
        Public Property Margins As Margins
            Get
                Return m_Margins
            End Get
            Set(ByVal value As Margins)
                m_Margins = value
            End Set
        End Property
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black

        ''' <summary>The page's contents in the order they were placed.</summary>
        Public ReadOnly Property Items As List(Of PageItem)
            Get
                Return m_Items
            End Get
        End Property

        Public Sub DrawText(ByVal text As String, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single)
            m_Items.Add(New PageItem With {.Kind = "Text", .Text = text, .X = x, .Y = y, .Width = width, .Height = height})
        End Sub

        Public Sub DrawImage(ByVal image As Image, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single)
            m_Items.Add(New PageItem With {.Kind = "Image", .Text = If(image Is Nothing, "", image.Width & "x" & image.Height & " image"), .X = x, .Y = y, .Width = width, .Height = height})
        End Sub
    End Class

    Public Class PagesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Page)

        Public Sub AddRange(ByVal pages As IEnumerable(Of Page))
            For Each p As Page In New List(Of Page)(pages)
                Add(p)
            Next
        End Sub
    End Class

End Namespace
