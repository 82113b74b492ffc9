' Stand-in written for this project: the sections of a section report (no vendor code; only the
' members the report parts use). Each section keeps its controls and raises Format, BeforePrint
' and AfterPrint when ReportRunner lays it out.
Imports System.ComponentModel

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public MustInherit Class Section
        Inherits Component

        Private ReadOnly m_Controls As ControlCollection

        Protected Sub New()
            m_Controls = New ControlCollection(Me)
        End Sub

        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler
        Public Event AfterPrint As EventHandler

        Public Property Name As String = ""
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property BackColor As System.Drawing.Color = System.Drawing.Color.Transparent
        Public Property NewPage As NewPage = NewPage.None
        Public Property NewColumn As NewColumn = NewColumn.None
        Public Property Tag As Object

        Public ReadOnly Property Controls As ControlCollection
            Get
                Return m_Controls
            End Get
        End Property

        ''' <summary>The report the section belongs to (set when added to its Sections).</summary>
        Friend Property Report As SectionReport

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnCount As Integer = 1
        Public Property ColumnSpacing As Single
        Public Property ColumnDirection As ColumnDirection = ColumnDirection.DownAcross
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        ''' <summary>The field whose change starts a new group; empty: one group over all records.</summary>
        Public Property DataField As String = ""
        Public Property RepeatStyle As RepeatStyle = RepeatStyle.None
        Public Property GroupKeepTogether As GroupKeepTogether = GroupKeepTogether.None
        ''' <summary>The next section is printed over this header (starts at the header's top).</summary>
        Public Property UnderlayNext As Boolean
        ''' <summary>True while the header is printed again at the top of a page its group runs on to.</summary>
        Public Property IsRepeating As Boolean
    End Class

    Public Class GroupFooter
        Inherits Section
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class SectionCollection
        Inherits System.Collections.ObjectModel.Collection(Of Section)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Section
            Get
                For Each s As Section In Me
                    If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class ControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of ARControl)

        Private ReadOnly m_Owner As Section

        Friend Sub New(ByVal owner As Section)
            m_Owner = owner
        End Sub

        Public Sub AddRange(ByVal controls As ARControl())
            For Each c As ARControl In controls
                Add(c)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ARControl
            Get
                For Each c As ARControl In Me
                    If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ARControl)
            item.Parent = m_Owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Enum NewPage
        None = 0
        Before = 1
        After = 2
        BeforeAfter = 3
    End Enum

    Public Enum NewColumn
        None = 0
        Before = 1
        After = 2
        BeforeAfter = 3
    End Enum

    Public Enum ColumnDirection
        DownAcross = 0
        AcrossDown = 1
    End Enum

    Public Enum RepeatStyle
        None = 0
        OnPage = 1
        OnColumn = 2
        All = 3
        OnPageIncludeNoDetail = 4
    End Enum

    Public Enum GroupKeepTogether
        None = 0
        FirstDetail = 1
        All = 2
    End Enum

End Namespace
