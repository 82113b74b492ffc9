' Stand-in written for this project: the section report that the report parts derive from.
' It is no vendor code. It carries only the members the report parts call, and Run() really runs
' the report's own events over its data (see ReportRunner.vb); pages are plain lists of the
' controls' final texts and positions (Document.vb), written out as readable text (TextOutput.vb).
Imports System.ComponentModel
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>Arguments of FetchData. EOF = True ends the data.</summary>
        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean
        End Class

        Public Delegate Sub FetchEventHandler(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

        Public Event ReportStart As EventHandler
        Public Event DataInitialize As EventHandler
        Public Event FetchData As FetchEventHandler
        Public Event PageStart As EventHandler
        Public Event PageEnd As EventHandler
        Public Event ReportEnd As EventHandler

        Private ReadOnly m_Sections As New SectionCollection()
        Private ReadOnly m_PageSettings As New PageSettings()
        Private ReadOnly m_StyleSheet As New StyleSheet()
        Private ReadOnly m_Fields As New FieldCollection()
        Private m_Document As New Global.GrapeCity.ActiveReports.Document.SectionDocument()

        Public ReadOnly Property Sections As SectionCollection
            Get
                Return m_Sections
            End Get
        End Property

        Public ReadOnly Property PageSettings As PageSettings
            Get
                Return m_PageSettings
            End Get
        End Property

        Public ReadOnly Property StyleSheet As StyleSheet
            Get
                Return m_StyleSheet
            End Get
        End Property

        ''' <summary>The current record's values: the data source's columns, or fields added by the report.</summary>
        Public ReadOnly Property Fields As FieldCollection
            Get
                Return m_Fields
            End Get
        End Property

        ''' <summary>The pages built by Run.</summary>
        Public ReadOnly Property Document As Global.GrapeCity.ActiveReports.Document.SectionDocument
            Get
                Return m_Document
            End Get
        End Property

        Public Property PrintWidth As Single = 6.5!
        Public Property Script As String = ""
        Public Property MasterReport As Boolean
        ''' <summary>DataTable, DataView, DataSet (with DataMember), or any IEnumerable of rows/objects.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        ''' <summary>Set while the report runs as a sub-report of another.</summary>
        Public Property ParentReport As SectionReport
        ''' <summary>The page being built (1 based) while the report runs.</summary>
        Public Property PageNumber As Integer

        ''' <summary>The page last made (Nothing while the report has made no page).</summary>
        Public ReadOnly Property CurrentPage As Global.GrapeCity.ActiveReports.Document.Section.Page
            Get
                If Document.Pages.Count = 0 Then Return Nothing
                Return Document.Pages(Document.Pages.Count - 1)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Runs the report: its events over its data, building Document.Pages.</summary>
        Public Sub Run()
            Run(False)
        End Sub

        ''' <summary>Stops the run: no further record or section is processed and the pages are dropped.</summary>
        Public Sub Cancel()
            IsCancelled = True
        End Sub

        Friend Property IsCancelled As Boolean

        Public Sub Run(ByVal syncDocument As Boolean)
            IsCancelled = False
            m_Document.Pages.Clear()
            Dim runner As New ReportRunner(Me)
            runner.RunPages()
        End Sub

        ' The runner raises the events through these.
        Friend Sub OnReportStart()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnDataInitialize()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
        End Sub

        Friend ReadOnly Property HasFetchDataHandler As Boolean
            Get
                Return FetchDataEvent IsNot Nothing
            End Get
        End Property

        Friend Sub OnFetchData(ByVal e As FetchEventArgs)
            RaiseEvent FetchData(Me, e)
        End Sub

        Friend Sub OnPageStart()
            RaiseEvent PageStart(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnPageEnd()
            RaiseEvent PageEnd(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnReportEnd()
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>Paper and margins of a report, in inches.</summary>
    Public Class PageSettings
        Private ReadOnly m_Margins As New Document.Section.Margins(1.0!, 1.0!, 1.0!, 1.0!)
        Public ReadOnly Property Margins As Document.Section.Margins
            Get
                Return m_Margins
            End Get
        End Property
        Public Property Orientation As Document.Section.PageOrientation = Document.Section.PageOrientation.Default
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Public Property PaperHeight As Single = 11.69291!
        Public Property PaperWidth As Single = 8.268056!
        Public Property DefaultPaperSize As Boolean = True
    End Class

    ''' <summary>The report's named style rules (kept; the text renderer does not need them).</summary>
    Public Class StyleSheet
        Inherits System.Collections.ObjectModel.Collection(Of DDCssLib.StyleSheetRule)
    End Class

    ''' <summary>One value of the current record.</summary>
    Public Class Field
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
        Public Property Value As Object
    End Class

    Public Class FieldCollection
        Implements IEnumerable(Of Field)

        Private ReadOnly m_List As New List(Of Field)()

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                For Each f As Field In m_List
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                Throw New ArgumentException("No field named " & name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Field
            Get
                Return m_List(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return m_List.Count
            End Get
        End Property

        Public Function Contains(ByVal name As String) As Boolean
            For Each f As Field In m_List
                If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Public Function Add(ByVal name As String) As Field
            For Each f As Field In m_List
                If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Dim nf As New Field(name)
            m_List.Add(nf)
            Return nf
        End Function

        Public Sub Clear()
            m_List.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Field) Implements IEnumerable(Of Field).GetEnumerator
            Return m_List.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_List.GetEnumerator()
        End Function
    End Class

End Namespace

Namespace DDCssLib
    ''' <summary>A named style rule of the report's style sheet.</summary>
    Public Class StyleSheetRule
        Public Sub New(ByVal cssText As String, ByVal name As String)
            Me.CssText = cssText
            Me.Name = name
        End Sub
        Public Sub New(ByVal cssText As String, ByVal name As String, ByVal parentName As String)
            Me.New(cssText, name)
            Me.ParentName = parentName
        End Sub
        Public ReadOnly Property CssText As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property ParentName As String
    End Class
End Namespace
