' Stand-in written for this project: the controls placed on report sections (no vendor code;
' only the members the report parts use). A control keeps its design values; ReportRunner reads
' them (and DataField / Value / OutputFormat) when it lays a section out on a page.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Overridable Property Left As Single
        Public Overridable Property Top As Single
        Public Overridable Property Width As Single
        Public Overridable Property Height As Single
        Public Property Visible As Boolean = True
        Public Property DataField As String = ""
        Public Property Tag As Object
        ''' <summary>Keeps the control's bottom at the bottom of a section that grows.</summary>
        Public Property AnchorBottom As Boolean

        ''' <summary>The section holding the control.</summary>
        Public Property Parent As Section

        Public Property Location As PointF
            Get
                Return New PointF(Left, Top)
            End Get
            Set(ByVal value As PointF)
                Left = value.X
                Top = value.Y
            End Set
        End Property

        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(ByVal value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The text the renderer writes for the control.</summary>
        Friend Overridable Function RenderText() As String
            Return ""
        End Function
    End Class

    ''' <summary>What the text-showing controls share: their text, CSS-like Style, font and colours.</summary>
    Public MustInherit Class ARTextControl
        Inherits ARControl

        Private m_Style As String = ""

        Public Overridable Property Text As String = ""
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property MultiLine As Boolean = True
        Public Property ShrinkToFit As Boolean
        Public Property LineSpacing As Single
        Public Property HyperLink As String
        ''' <summary>The report's base class spreads the text over the width when this is set.</summary>
        Public Property JustifyFull As Boolean

        ''' <summary>CSS-like text: "font-size: 9pt; text-align: right; font-family: ...".</summary>
        Public Property Style As String
            Get
                Return m_Style
            End Get
            Set(ByVal value As String)
                m_Style = If(value, "")
            End Set
        End Property

        Public Property Font As Font
            Get
                Dim family As String = StyleValue("font-family")
                If String.IsNullOrEmpty(family) Then family = "Arial"
                Dim size As Single = 9.0!
                Dim sizeText As String = StyleValue("font-size")
                If Not String.IsNullOrEmpty(sizeText) Then
                    Single.TryParse(sizeText.Replace("pt", "").Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, size)
                    If size <= 0 Then size = 9.0!
                End If
                Dim fs As FontStyle = FontStyle.Regular
                If String.Equals(StyleValue("font-weight"), "bold", StringComparison.OrdinalIgnoreCase) Then fs = fs Or FontStyle.Bold
                If String.Equals(StyleValue("font-style"), "italic", StringComparison.OrdinalIgnoreCase) Then fs = fs Or FontStyle.Italic
                Return New Font(family, size, fs)
            End Get
            Set(ByVal value As Font)
                If value Is Nothing Then Return
                SetStyleValue("font-family", value.Name)
                SetStyleValue("font-size", value.SizeInPoints.ToString(CultureInfo.InvariantCulture) & "pt")
                SetStyleValue("font-weight", If(value.Bold, "bold", "normal"))
                SetStyleValue("font-style", If(value.Italic, "italic", "normal"))
            End Set
        End Property

        Public Property Alignment As Document.Section.TextAlignment
            Get
                Select Case StyleValue("text-align").ToLowerInvariant()
                    Case "center" : Return Document.Section.TextAlignment.Center
                    Case "right" : Return Document.Section.TextAlignment.Right
                    Case "justify" : Return Document.Section.TextAlignment.Justify
                    Case Else : Return Document.Section.TextAlignment.Left
                End Select
            End Get
            Set(ByVal value As Document.Section.TextAlignment)
                SetStyleValue("text-align", value.ToString().ToLowerInvariant())
            End Set
        End Property

        Friend Function StyleValue(ByVal key As String) As String
            For Each part As String In m_Style.Split(";"c)
                Dim i As Integer = part.IndexOf(":"c)
                If i > 0 AndAlso String.Equals(part.Substring(0, i).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(i + 1).Trim()
                End If
            Next
            Return ""
        End Function

        Friend Sub SetStyleValue(ByVal key As String, ByVal value As String)
            Dim parts As New List(Of String)()
            Dim found As Boolean = False
            For Each part As String In m_Style.Split(";"c)
                If part.Trim() = "" Then Continue For
                Dim i As Integer = part.IndexOf(":"c)
                If i > 0 AndAlso String.Equals(part.Substring(0, i).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    parts.Add(key & ": " & value)
                    found = True
                Else
                    parts.Add(part.Trim())
                End If
            Next
            If Not found Then parts.Add(key & ": " & value)
            m_Style = String.Join("; ", parts)
        End Sub

        Friend Overrides Function RenderText() As String
            Return Text
        End Function
    End Class

    Public Class TextBox
        Inherits ARTextControl

        Private m_Value As Object = ""

        Public Property OutputFormat As String = ""
        Public Property SummaryType As SummaryType = SummaryType.None
        Public Property SummaryRunning As SummaryRunning = SummaryRunning.None
        Public Property SummaryGroup As String = ""

        ''' <summary>The value shown; OutputFormat applies to numbers (also as text) and dates.</summary>
        Public Property Value As Object
            Get
                Return m_Value
            End Get
            Set(ByVal value As Object)
                m_Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return FormatValue(m_Value, OutputFormat)
            End Get
            Set(ByVal value As String)
                m_Value = value
            End Set
        End Property

        Friend Shared Function FormatValue(ByVal v As Object, ByVal fmt As String) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            If Not String.IsNullOrEmpty(fmt) Then
                Try
                    If TypeOf v Is Date Then Return DirectCast(v, Date).ToString(fmt)
                    If TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer _
                        OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                        Return Convert.ToDecimal(v).ToString(fmt)
                    End If
                    ' a number held as text (a String column of the report's data) is formatted as that number
                    Dim d As Decimal
                    If TypeOf v Is String AndAlso Decimal.TryParse(DirectCast(v, String), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) Then Return d.ToString(fmt)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(v)
        End Function
    End Class

    Public Class Label
        Inherits ARTextControl

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            End Set
        End Property
    End Class

    Public Class CheckBox
        Inherits ARTextControl

        Public Property Checked As Boolean

        Public Property Value As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso Convert.ToBoolean(value)
            End Set
        End Property

        Friend Overrides Function RenderText() As String
            Return If(Checked, "[x] ", "[ ] ") & Text
        End Function
    End Class

    Public Class RichTextBox
        Inherits ARTextControl

        Private m_Rtf As String

        Public Property AutoReplaceFields As Boolean

        ''' <summary>Rich text; the renderer writes its plain text.</summary>
        Public Property RTF As String
            Get
                Return m_Rtf
            End Get
            Set(ByVal value As String)
                m_Rtf = value
                Text = RtfToText(value)
            End Set
        End Property

        Public Property Html As String

        Private Shared Function RtfToText(ByVal rtf As String) As String
            If String.IsNullOrEmpty(rtf) OrElse Not rtf.TrimStart().StartsWith("{\rtf") Then Return If(rtf, "")
            Try
                Using box As New System.Windows.Forms.RichTextBox()
                    box.Rtf = rtf
                    Return box.Text
                End Using
            Catch ex As Exception
                Return rtf
            End Try
        End Function
    End Class

    Public Class Line
        Inherits ARControl
        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1.0!
        Public Property LineStyle As LineStyle = LineStyle.Solid
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class Shape
        Inherits ARControl
        Public Property LineWeight As Single = 1.0!
        Public Property LineStyle As LineStyle = LineStyle.Solid
        Public Property LineColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public Property RoundingRadius As Single
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property Image As Image
        Public Property ImageData As System.IO.Stream
        Public Property LineWeight As Single = 1.0!
        Public Property LineStyle As LineStyle = LineStyle.Transparent
        Public Property LineColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
    End Class

    Public Class SubReport
        Inherits ARControl
        ''' <summary>The report run in place of this control each time its section is printed.</summary>
        Public Property Report As SectionReport
        Public Property ReportName As String = ""
        Public Property CloseBorder As Boolean
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean = True
    End Class

    Public Class Barcode
        Inherits ARControl
        Public Property Text As String = ""
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.White
    End Class

    Public Class OleObject
        Inherits ARControl
        Public Property BackColor As Color = Color.Transparent
    End Class

    ''' <summary>
    ''' Only Solid, Dot and Transparent are defined here, keeping ActiveReports' values for them;
    ''' the dashed styles that ActiveReports' LineStyle also has are absent, so code using them
    ''' fails to compile against this stub.
    ''' </summary>
    Public Enum LineStyle
        Solid = 0
        Dot = 2
        Transparent = 5
    End Enum

    ''' <summary>
    ''' Only None and PageCount exist in this stub, so only those two can be set; ActiveReports'
    ''' SummaryType also has GrandTotal, PageTotal and SubTotal, which no report built on this stub
    ''' can use.
    ''' </summary>
    Public Enum SummaryType
        None = 0
        PageCount = 4
    End Enum

    Public Enum SummaryRunning
        None = 0
        Group = 1
        All = 2
    End Enum

End Namespace
