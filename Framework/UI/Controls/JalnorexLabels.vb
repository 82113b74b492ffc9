' These label controls adapt the standard Windows Forms label to a grid library's appearance and
' border settings. JalnorexLabel maps its outer border style onto the label's own BorderStyle and
' copies an assigned Appearance onto the label. Because that Appearance can change after it is
' assigned, every paint copies its alignment, fore color and back color again. When wrapped text
' is measured taller than the client area, FitWrappedText grows the label on size, text and handle
' changes. The growth stops at the parent's bottom or the first visible control below. The other
' classes are a transparent label that exposes AutoEllipsis as IsEllipse, and plain subclasses.
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面で使用する標準ラベル(外観・枠線の設定を持ちます)
    ''' </summary>
    Public Class JalnorexLabel
        Inherits System.Windows.Forms.Label

        ''' <summary>グラデーションの二つ目の色(設定値として保持します)</summary>
        Public Property BackColor2 As Color = Color.Empty
        ''' <summary>読み取り専用の表示か(ラベルは入力を受けません。設定値として保持します)</summary>
        Public Property [ReadOnly] As Boolean

        ''' <summary>文字の周りの余白(幅は左右、高さは上下)</summary>
        Public Shadows Property Padding As Size
            Get
                ' Only Left and Top are read back, so an uneven padding set through MyBase shows
                ' only its left and top values; setting Size(3, 2) stores Padding(3, 2, 3, 2).
                Return New Size(MyBase.Padding.Left, MyBase.Padding.Top)
            End Get
            Set(value As Size)
                MyBase.Padding = New Padding(value.Width, value.Height, value.Width, value.Height)
            End Set
        End Property

        Private m_Appearance As Infragistics.Win.Appearance
        Private m_BackColorInternal As Color = Color.Empty
        Private m_BorderStyleOuter As UIElementBorderStyle

        Public Sub New()
            MyBase.New()
            ' Size stays as laid out; FitWrappedText also returns at once while AutoSize is on.
            Me.AutoSize = False
            ' Mono's Label draws whole lines only (LineLimit): of a text wrapped to more lines than the label's height
            ' holds in full, the cut last line is dropped, where Windows draws it cut. The label draws it as Windows does.
            Dim format As StringFormat = TryCast(GetType(System.Windows.Forms.Label).GetField("string_format", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(Me), StringFormat)
            ' Only the LineLimit flag is cleared and the other flags are kept; if the field is
            ' absent or not a StringFormat, the ?. and TryCast give Nothing and nothing changes.
            If format IsNot Nothing Then format.FormatFlags = format.FormatFlags And Not StringFormatFlags.LineLimit
        End Sub

        <Category("Jalnorex")>
        Public Property Appearance As Infragistics.Win.Appearance
            Get
                ' The getter creates an object but does not apply it, so edits to it reach the
                ' label only through the sync in OnPaint.
                If m_Appearance Is Nothing Then m_Appearance = New Infragistics.Win.Appearance()
                Return m_Appearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_Appearance = value
                ' Assigning Nothing returns early in ApplyAppearance, so the label keeps its
                ' current colors and alignment.
                ApplyAppearance()
            End Set
        End Property

        ''' <summary>
        ''' These values are stored only; no drawing or layout in this class reads them.
        ''' </summary>
        Public Property HotTrackAppearance As Infragistics.Win.Appearance
        Public Property AlphaBlendMode As AlphaBlendMode
        Public Property BorderStyleInner As UIElementBorderStyle
        Public Property InnerBorderPadding As Size
        Public Property ImageSize As Size
        Public Property ImageTransparentColor As Color = Color.Empty
        Public Property JustifyFull As Boolean
        Public Property JustifyPaddingLeft As Integer
        Public Property JustifyPaddingRight As Integer
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean
        Public Property WrapText As Boolean = True

        Public Property BorderStyleOuter As UIElementBorderStyle
            Get
                Return m_BorderStyleOuter
            End Get
            Set(value As UIElementBorderStyle)
                m_BorderStyleOuter = value
                ' A standard label has only three border styles, so Dashed and Dotted draw as a
                ' plain single line, and Etched draws like Inset.
                Select Case value
                    Case UIElementBorderStyle.Solid, UIElementBorderStyle.Dashed, UIElementBorderStyle.Dotted
                        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                    Case UIElementBorderStyle.Inset, UIElementBorderStyle.Raised, UIElementBorderStyle.Etched
                        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Case Else
                        Me.BorderStyle = System.Windows.Forms.BorderStyle.None
                End Select
            End Set
        End Property

        <Category("Jalnorex")>
        Public Property BackColorInternal As Color
            Get
                Return m_BackColorInternal
            End Get
            Set(value As Color)
                m_BackColorInternal = value
                ' An empty color is stored but leaves the base BackColor as it was, so clearing
                ' this value does not reset the background.
                If Not value.IsEmpty Then MyBase.BackColor = value
            End Set
        End Property

        Protected Sub ApplyAppearance()
            If m_Appearance Is Nothing Then Return
            m_Appearance.ApplyTo(Me)
            Me.TextAlign = m_Appearance.GetContentAlignment(ContentAlignment.TopLeft)
            ' Image is typed loosely; a value that is not an Image is ignored and the previous
            ' image stays.
            If TypeOf m_Appearance.Image Is Image Then Me.Image = DirectCast(m_Appearance.Image, Image)
        End Sub

        ''' <summary>
        ''' Mono's stand-in fonts space lines wider than the Designer's (MS UI Gothic): a note wrapped to several lines, which
        ''' its Designer's height holds, loses its last line. Such a label grows down to hold its text, within its parent
        ''' and above the controls under it.
        ''' </summary>
        Private Sub FitWrappedText()
            ' A parent is needed for the limit and a handle for CreateGraphics; m_Fitting stops
            ' the Height assignment below from re-entering through OnSizeChanged.
            If AutoSize OrElse Parent Is Nothing OrElse Not IsHandleCreated OrElse String.IsNullOrEmpty(Text) OrElse m_Fitting Then Return
            Dim needed As Integer
            Using g As Graphics = CreateGraphics()
                ' The wrap width is the client width minus horizontal padding, at least 1 so a
                ' zero-width label can still be measured; vertical padding is added back.
                needed = CInt(Math.Ceiling(g.MeasureString(Text, Font, Math.Max(1, ClientSize.Width - MyBase.Padding.Horizontal)).Height)) + MyBase.Padding.Vertical
            End Using
            ' The label never shrinks, and text needing less than two font lines is left alone;
            ' with Font.Height 12, a needed height of 20 returns here.
            If needed <= ClientSize.Height OrElse needed < 2 * Font.Height Then Return
            Dim limit As Integer = Parent.ClientSize.Height
            For Each c As Control In Parent.Controls
                ' A sibling counts only if it is visible, starts at or below this label's bottom
                ' and overlaps it horizontally.
                If c IsNot Me AndAlso c.Visible AndAlso c.Top >= Bottom AndAlso c.Left < Right AndAlso c.Right > Left Then limit = Math.Min(limit, c.Top)
            Next
            m_Fitting = True
            ' With Height 30, ClientSize.Height 28, needed 50, Top 100 and limit 140: Min(52, 40)
            ' = 40, then Max(30, 40) = 40, so the label grows by 10 and stops at the control
            ' below.
            Height = Math.Max(Height, Math.Min(Height + needed - ClientSize.Height, limit - Top))
            m_Fitting = False
        End Sub
        Private m_Fitting As Boolean

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            FitWrappedText()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitWrappedText()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ' Creating the handle is the first point at which CreateGraphics can measure, so the
            ' fit is checked here as well.
            FitWrappedText()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' 外観は設定後にも項目ごとに変更されるため、描画の都度反映します
            If m_Appearance IsNot Nothing Then
                Dim a As ContentAlignment = m_Appearance.GetContentAlignment(ContentAlignment.TopLeft)
                ' The value is assigned only when it differs, so a paint does not set the same
                ' alignment again.
                If Me.TextAlign <> a Then Me.TextAlign = a
                If Not m_Appearance.ForeColor.IsEmpty AndAlso Me.ForeColor <> m_Appearance.ForeColor Then Me.ForeColor = m_Appearance.ForeColor
                If Not m_Appearance.BackColor.IsEmpty AndAlso Me.BackColor <> m_Appearance.BackColor Then
                    ' An ArgumentException from the setter is swallowed; the label keeps its
                    ' current background and painting goes on.
                    Try
                        Me.BackColor = m_Appearance.BackColor
                    Catch ex As ArgumentException
                    End Try
                End If
            End If
            MyBase.OnPaint(e)
        End Sub

    End Class

    ''' <summary>
    ''' ユーザーコントロール上で使用するラベル
    ''' </summary>
    Public Class JalnorexLabelForUserControl
        Inherits JalnorexLabel
    End Class

    ''' <summary>
    ''' 背景を透過して文字だけを描くラベル
    ''' </summary>
    Public Class JalnorexTransparentLabel
        Inherits System.Windows.Forms.Label

        Public Sub New()
            MyBase.New()
            Me.AutoSize = False
            ' This style lets BackColor be Color.Transparent, so the parent shows through behind
            ' the text.
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>収まらない文字を省略記号で表示するか</summary>
        Public Property IsEllipse As Boolean
            Get
                Return Me.AutoEllipsis
            End Get
            Set(value As Boolean)
                Me.AutoEllipsis = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' リンクラベル
    ''' </summary>
    Public Class JalnorexLinkLabel
        Inherits System.Windows.Forms.LinkLabel
    End Class

End Namespace
