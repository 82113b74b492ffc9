' Stand-in for the Infragistics Win appearance types, written for this project from the way its
' files call them (not the vendor's code). An Appearance holds colours, image and alignment; the
' stand-in controls copy what it holds onto the Windows Forms control they derive from.
Imports System.ComponentModel

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum HAlign
        [Default] = 0
        Left = 1
        Center = 2
        Right = 3
    End Enum

    Public Enum VAlign
        [Default] = 0
        Top = 1
        Middle = 2
        Bottom = 3
    End Enum

    Public Enum UIElementBorderStyle
        [Default] = 0
        None = 1
        Solid = 2
        Inset = 3
        Raised = 4
        Dashed = 5
        Dotted = 6
        Etched = 7
    End Enum

    Public Enum UIElementButtonStyle
        [Default] = 0
        Button3D = 1
        FlatBorderless = 2
        ToolbarButton = 3
        WindowsXPCommandButton = 4
        Office2007RibbonButton = 5
        WindowsVista = 6
        Office2010Button = 7
    End Enum

    Public Enum AlphaBlendMode
        [Default] = 0
        Disabled = 1
        Standard = 2
        Optimized = 3
        AlphaPerPixel = 4
        [On]
    End Enum

    Public Enum Alpha
        [Default] = 0
        Opaque = 1
        Transparent = 2
        UseAlphaLevel = 3
    End Enum

    Public Enum GradientStyle
        [Default] = 0
        None = 1
        Vertical = 2
        Horizontal = 3
    End Enum

    Public Enum BackHatchStyle
        [Default] = 0
        None = 1
    End Enum

    Public Enum ScaleImage
        [Default] = 0
        Never = 1
        OnlyWhenNeeded = 2
        Always = 3
    End Enum

    Public Enum ToolTipImage
        [Default] = 0
        None = 1
        Info = 2
        Warning = 3
        [Error] = 4
    End Enum

    ''' <summary>Font settings held by an Appearance.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
        Public Property Bold As DefaultableBoolean
        Public Property BoldAsString As String
            Get
                Return If(Bold = DefaultableBoolean.True, "True", If(Bold = DefaultableBoolean.False, "False", "Default"))
            End Get
            Set(value As String)
                Bold = ParseBool(value)
            End Set
        End Property
        Public Property Italic As DefaultableBoolean
        Public Property Underline As DefaultableBoolean

        Private Shared Function ParseBool(value As String) As DefaultableBoolean
            If String.Equals(value, "True", StringComparison.OrdinalIgnoreCase) Then Return DefaultableBoolean.True
            If String.Equals(value, "False", StringComparison.OrdinalIgnoreCase) Then Return DefaultableBoolean.False
            Return DefaultableBoolean.Default
        End Function

        ''' <summary>Builds the font these settings give from a base font.</summary>
        Public Function ToFont(baseFont As Font) As Font
            If baseFont Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(Name) AndAlso SizeInPoints = 0 AndAlso Bold = DefaultableBoolean.Default AndAlso
               Italic = DefaultableBoolean.Default AndAlso Underline = DefaultableBoolean.Default Then Return baseFont
            Dim style As FontStyle = baseFont.Style
            If Bold = DefaultableBoolean.True Then style = style Or FontStyle.Bold
            If Bold = DefaultableBoolean.False Then style = style And Not FontStyle.Bold
            If Italic = DefaultableBoolean.True Then style = style Or FontStyle.Italic
            If Underline = DefaultableBoolean.True Then style = style Or FontStyle.Underline
            Return New Font(If(String.IsNullOrEmpty(Name), baseFont.FontFamily.Name, Name),
                            If(SizeInPoints > 0, SizeInPoints, baseFont.SizeInPoints), style)
        End Function
    End Class

    ''' <summary>Colours, image and alignment of a control or of a part of it.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class Appearance
        Inherits Component

        Public Event PropertyChanged As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(key As String)
            Me.Key = key
        End Sub

        Public Property Key As String
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BackColorDisabled As Color = Color.Empty
        Public Property BackColorDisabled2 As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property ForeColorDisabled As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle
        Public Property BackHatchStyle As BackHatchStyle
        Public Property Image As Object
        Public Property ImageBackground As Image
        Public Property ImageBackgroundAlpha As Alpha
        Public Property ImageHAlign As HAlign
        Public Property ImageVAlign As VAlign
        Public Property TextHAlign As HAlign
        Public Property TextVAlign As VAlign
        Public ReadOnly Property FontData As New FontData()

        Public Property TextHAlignAsString As String
            Get
                Return TextHAlign.ToString()
            End Get
            Set(value As String)
                Dim v As HAlign
                If [Enum].TryParse(value, True, v) Then TextHAlign = v
            End Set
        End Property

        Public Property TextVAlignAsString As String
            Get
                Return TextVAlign.ToString()
            End Get
            Set(value As String)
                Dim v As VAlign
                If [Enum].TryParse(value, True, v) Then TextVAlign = v
            End Set
        End Property

        ''' <summary>The ContentAlignment the two alignments give (Default counts as top/left).</summary>
        Public Function GetContentAlignment(defaultAlign As ContentAlignment) As ContentAlignment
            If TextHAlign = HAlign.Default AndAlso TextVAlign = VAlign.Default Then Return defaultAlign
            Dim col As Integer = If(TextHAlign = HAlign.Center, 1, If(TextHAlign = HAlign.Right, 2, 0))
            Dim row As Integer = If(TextVAlign = VAlign.Middle, 1, If(TextVAlign = VAlign.Bottom, 2, 0))
            Dim table As ContentAlignment(,) = {
                {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight},
                {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight},
                {ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}}
            Return table(row, col)
        End Function

        ''' <summary>Copies the set values onto a Windows Forms control.</summary>
        Public Sub ApplyTo(ctl As Control)
            If ctl Is Nothing Then Return
            If Not BackColor.IsEmpty Then
                Try
                    ctl.BackColor = BackColor
                Catch ex As ArgumentException
                    ' a control that takes no transparent back colour keeps its own
                End Try
            End If
            If Not ForeColor.IsEmpty Then ctl.ForeColor = ForeColor
            If ImageBackground IsNot Nothing Then ctl.BackgroundImage = ImageBackground
            Dim f As Font = FontData.ToFont(ctl.Font)
            If f IsNot Nothing AndAlso f IsNot ctl.Font Then ctl.Font = f
        End Sub

        ''' <summary>
        ''' Reset clears only the back and fore colours, the border colour, both images and the two
        ''' text alignments, then raises PropertyChanged. The disabled colours, gradient, hatch,
        ''' image alignments, image alpha and FontData keep their values in this stub. Infragistics'
        ''' Appearance.Reset restores all of its properties to their defaults.
        ''' </summary>
        Public Sub Reset()
            BackColor = Color.Empty : BackColor2 = Color.Empty : ForeColor = Color.Empty : BorderColor = Color.Empty
            Image = Nothing : ImageBackground = Nothing
            TextHAlign = HAlign.Default : TextVAlign = VAlign.Default
            RaiseEvent PropertyChanged(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
