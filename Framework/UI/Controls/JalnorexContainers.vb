' WinForms containers, a picture box and a line control that take Infragistics-style settings. The
' panel and group box accept the designer's BeginInit and EndInit as no-ops. The group box
' forwards ContentPadding to its Padding, maps its appearances onto BackColor and ForeColor, and
' paints a header wider than the box over several lines. The picture box keeps any object as its
' image and turns the border and scaling settings into the PictureBox's own BorderStyle and
' SizeMode. The line control draws one horizontal, vertical or boxed line from its color, dash,
' type and width, repainting on each change.
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面で使用するパネル
    ''' </summary>
    Public Class JalnorexPanel
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        ''' <summary>デザイナーの初期化の開始・終了(することはありません)</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>
        ''' Both calls do nothing, so property values that designer code sets between them take
        ''' effect at once.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' フローレイアウトパネル
    ''' </summary>
    Public Class JalnorexFlowLayoutPanel
        Inherits System.Windows.Forms.FlowLayoutPanel
    End Class

    ''' <summary>
    ''' 分割バー
    ''' </summary>
    Public Class JalnorexSplitter
        Inherits System.Windows.Forms.Splitter
    End Class

    ''' <summary>
    ''' 見出しと内容領域を持つグループボックス
    ''' </summary>
    Public Class JalnorexGroupBox
        Inherits System.Windows.Forms.GroupBox
        Implements ISupportInitialize

        ''' <summary>枠と中身の間の余白(設定すると Padding に反映します)</summary>
        Public Class ContentPaddingInfo
            ''' <summary>
            ''' Holds no values of its own: each getter reads the owner's Padding, and each setter
            ''' writes a whole new Padding with one side changed. For example, Padding (3,3,3,3)
            ''' with Top = 10 gives (3,10,3,3).
            ''' </summary>
            Private ReadOnly m_Owner As JalnorexGroupBox
            Friend Sub New(ByVal owner As JalnorexGroupBox)
                m_Owner = owner
            End Sub
            Public Property Left As Integer
                Get
                    Return m_Owner.Padding.Left
                End Get
                Set(value As Integer)
                    ' Padding is a structure, so the property is replaced whole; changing a side
                    ' on the returned copy would not reach the box.
                    m_Owner.Padding = New Padding(value, m_Owner.Padding.Top, m_Owner.Padding.Right, m_Owner.Padding.Bottom)
                End Set
            End Property
            Public Property Top As Integer
                Get
                    Return m_Owner.Padding.Top
                End Get
                Set(value As Integer)
                    m_Owner.Padding = New Padding(m_Owner.Padding.Left, value, m_Owner.Padding.Right, m_Owner.Padding.Bottom)
                End Set
            End Property
            Public Property Right As Integer
                Get
                    Return m_Owner.Padding.Right
                End Get
                Set(value As Integer)
                    m_Owner.Padding = New Padding(m_Owner.Padding.Left, m_Owner.Padding.Top, value, m_Owner.Padding.Bottom)
                End Set
            End Property
            Public Property Bottom As Integer
                Get
                    Return m_Owner.Padding.Bottom
                End Get
                Set(value As Integer)
                    m_Owner.Padding = New Padding(m_Owner.Padding.Left, m_Owner.Padding.Top, m_Owner.Padding.Right, value)
                End Set
            End Property
        End Class

        Private m_ContentPadding As ContentPaddingInfo

        Public ReadOnly Property ContentPadding As ContentPaddingInfo
            Get
                ' Made once and bound to this box, so every read returns the same object.
                If m_ContentPadding Is Nothing Then m_ContentPadding = New ContentPaddingInfo(Me)
                Return m_ContentPadding
            End Get
        End Property

        Private m_Appearance As Infragistics.Win.Appearance
        Private m_ContentAreaAppearance As Infragistics.Win.Appearance
        Private m_HeaderAppearance As Infragistics.Win.Appearance
        Private m_BackColorInternal As Color = Color.Empty

        Public Property Appearance As Infragistics.Win.Appearance
            Get
                If m_Appearance Is Nothing Then m_Appearance = New Infragistics.Win.Appearance()
                Return m_Appearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_Appearance = value
                ' Assigning Nothing keeps the current look, and an Appearance created by the
                ' getter is never applied.
                If value IsNot Nothing Then value.ApplyTo(Me)
            End Set
        End Property

        Public Property ContentAreaAppearance As Infragistics.Win.Appearance
            Get
                If m_ContentAreaAppearance Is Nothing Then m_ContentAreaAppearance = New Infragistics.Win.Appearance()
                Return m_ContentAreaAppearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_ContentAreaAppearance = value
                ' Only the back color is used. A color that the control rejects with
                ' ArgumentException is ignored, and the old color stays.
                If value IsNot Nothing AndAlso Not value.BackColor.IsEmpty Then
                    Try
                        Me.BackColor = value.BackColor
                    Catch ex As ArgumentException
                    End Try
                End If
            End Set
        End Property

        Public Property HeaderAppearance As Infragistics.Win.Appearance
            Get
                If m_HeaderAppearance Is Nothing Then m_HeaderAppearance = New Infragistics.Win.Appearance()
                Return m_HeaderAppearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_HeaderAppearance = value
                ' The header color becomes the whole box's ForeColor, which child controls inherit
                ' unless they set their own.
                If value IsNot Nothing AndAlso Not value.ForeColor.IsEmpty Then Me.ForeColor = value.ForeColor
            End Set
        End Property

        Public Property BackColorInternal As Color
            Get
                Return m_BackColorInternal
            End Get
            Set(value As Color)
                m_BackColorInternal = value
                ' An empty color is stored but leaves BackColor as it is.
                If Not value.IsEmpty Then
                    Try
                        MyBase.BackColor = value
                    Catch ex As ArgumentException
                    End Try
                End If
            End Set
        End Property

        Public Property AlphaBlendMode As AlphaBlendMode
        Public Property CaptionAlignment As Infragistics.Win.Misc.GroupBoxCaptionAlignment
        Public Property SupportThemes As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' A header wider than the box goes on over the lines it needs, as the screens lay their contents out under it (01-35's
        ''' third box is a line taller, its options a line lower); Mono's box draws one line, on past its frame.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' Room is the width less 16, and the text starts at 8. Example: a 200-wide box has
            ' room 184; a header measuring 150 is drawn by the base, while one measuring 250 takes
            ' the wrapped path below.
            Dim room As Integer = Me.Width - 16
            Dim line As Size = TextRenderer.MeasureText(Me.Text, Me.Font)
            If line.Width <= room Then
                MyBase.OnPaint(e)
                Return
            End If
            ' Height of the header wrapped at word breaks within the room, for example two lines
            ' where one would not fit.
            Dim header As Size = TextRenderer.MeasureText(Me.Text, Me.Font, New Size(room, Integer.MaxValue), TextFormatFlags.WordBreak)
            ' The frame's top edge sits half a single line down, so it runs through the first
            ' header line.
            ControlPaint.DrawBorder3D(e.Graphics, New Rectangle(0, line.Height \ 2, Me.Width, Me.Height - line.Height \ 2), Border3DStyle.Etched)
            Using back As New SolidBrush(Me.BackColor)
                ' Clears the frame's line behind the header, from 2 pixels left of the text to 2
                ' past its measured width, across all of its lines.
                e.Graphics.FillRectangle(back, 6, 0, header.Width + 4, header.Height)
            End Using
            ' Only the painting changes; the box's size and its children's layout are left as they
            ' are.
            TextRenderer.DrawText(e.Graphics, Me.Text, Me.Font, New Rectangle(8, 0, room, header.Height), Me.ForeColor, TextFormatFlags.WordBreak)
        End Sub

    End Class

    ''' <summary>
    ''' 画像を表示するピクチャーボックス(Image は画像またはリソースのオブジェクト)
    ''' </summary>
    Public Class JalnorexPictureBox
        Inherits System.Windows.Forms.PictureBox

        ''' <summary>
        ''' Any object is kept and returned as set, but the base control shows it only if it is an
        ''' Image. Any other object clears the picture shown.
        ''' </summary>
        Private m_Image As Object
        Private m_BorderStyle As UIElementBorderStyle
        Private m_ScaleImage As ScaleImage
        Private m_MaintainAspectRatio As Boolean = True

        Public Sub New()
            MyBase.New()
            ' Same mode that SetSizeMode chooses when no scaling is set.
            MyBase.SizeMode = PictureBoxSizeMode.CenterImage
        End Sub

        Public Shadows Property Image As Object
            Get
                Return m_Image
            End Get
            Set(value As Object)
                m_Image = value
                MyBase.Image = TryCast(value, System.Drawing.Image)
            End Set
        End Property

        Public Property Appearance As Infragistics.Win.Appearance
        Public Property BorderShadowColor As Color = Color.Empty
        Public Property ImageTransparentColor As Color = Color.Empty

        Public Shadows Property BorderStyle As UIElementBorderStyle
            Get
                Return m_BorderStyle
            End Get
            Set(value As UIElementBorderStyle)
                m_BorderStyle = value
                ' None and Default give no border; every other style is drawn as a single line.
                MyBase.BorderStyle = If(value = UIElementBorderStyle.None OrElse value = UIElementBorderStyle.Default,
                                        System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property ScaleImage As ScaleImage
            Get
                Return m_ScaleImage
            End Get
            Set(value As ScaleImage)
                m_ScaleImage = value
                SetSizeMode()
            End Set
        End Property

        Public Property MaintainAspectRatio As Boolean
            Get
                Return m_MaintainAspectRatio
            End Get
            Set(value As Boolean)
                m_MaintainAspectRatio = value
                ' Each setter recomputes from both fields, so the order in which they are set does
                ' not matter.
                SetSizeMode()
            End Set
        End Property

        Private Sub SetSizeMode()
            ' Always and OnlyWhenNeeded give the same mode: Zoom keeps the aspect ratio and
            ' StretchImage fills the box. Any other value centers the image unscaled.
            If m_ScaleImage = ScaleImage.Always OrElse m_ScaleImage = ScaleImage.OnlyWhenNeeded Then
                MyBase.SizeMode = If(m_MaintainAspectRatio, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.StretchImage)
            Else
                MyBase.SizeMode = PictureBoxSizeMode.CenterImage
            End If
        End Sub

    End Class

    ''' <summary>
    ''' 区切り線を描くコントロール
    ''' </summary>
    Public Class JalnorexLine
        Inherits System.Windows.Forms.Control

        ''' <summary>
        ''' Most names are aliases: the enum has only three values, Horizontal 0, Vertical 1 and Box
        ''' 2. Painting compares values, so an alias such as Dashed or Kakko draws the same as its
        ''' target, and the dash pattern comes from LineStyle alone.
        ''' </summary>
        Public Enum LineTypes
            Horizontal
            Vertical
            Horizon = Horizontal
            Virtical = Vertical
            VerticalLine = Vertical
            Box
            All = Box
            Bottom = Horizontal
            Bottom_Line = Horizontal
            CenterLine = Horizontal
            Dashed = Horizontal
            Dot = Horizontal
            DoubleHorizonalRight = Horizontal
            Doubles = Horizontal
            EmptyCellFill = Box
            FullRectangle = Box
            H1 = Horizontal
            Holizontal = Horizontal
            Holizontal_Bold = Horizontal
            Horizonal = Horizontal
            Horizontal_Line = Horizontal
            Kakko = Box
            Left = Vertical
            Pointed1 = Horizontal
            Rectangle = Box
            Right = Vertical
            RoundCorners = Box
            SideLine = Vertical
            Solid1 = Horizontal
            TopLeftCorner = Box
            VerticalDots = Vertical
            Vertical_Line = Vertical
        End Enum

        Private m_LineColor As Color = Color.Black
        Private m_LineStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
        Private m_LineType As LineTypes = LineTypes.Horizontal
        Private m_LineWidth As Integer = 1

        Public Sub New()
            MyBase.New()
            ' ResizeRedraw repaints the whole control on a resize, so the line stays centered. The
            ' style also allows a transparent back color.
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            Me.TabStop = False
        End Sub

        Public Property LineColor As Color
            Get
                Return m_LineColor
            End Get
            Set(value As Color)
                ' Each setter invalidates, so the new value shows at the next paint.
                m_LineColor = value : Invalidate()
            End Set
        End Property

        Public Property LineStyle As Drawing2D.DashStyle
            Get
                Return m_LineStyle
            End Get
            Set(value As Drawing2D.DashStyle)
                m_LineStyle = value : Invalidate()
            End Set
        End Property

        Public Property LineType As LineTypes
            Get
                Return m_LineType
            End Get
            Set(value As LineTypes)
                m_LineType = value : Invalidate()
            End Set
        End Property

        Public Property LineWidth As Integer
            Get
                Return m_LineWidth
            End Get
            Set(value As Integer)
                m_LineWidth = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The pen is at least 1 wide, so a LineWidth of 0 or less draws a 1-pixel line.
            Using p As New Pen(m_LineColor, Math.Max(1, m_LineWidth))
                p.DashStyle = m_LineStyle
                If m_LineType = LineTypes.Box Then
                    ' Width - 1 and Height - 1 keep the right and bottom edges inside the client
                    ' area.
                    e.Graphics.DrawRectangle(p, 0, 0, Me.Width - 1, Me.Height - 1)
                ElseIf m_LineType = LineTypes.Horizontal Then
                    ' Integer division centers the line; for example, a height of 5 puts it at y =
                    ' 2.
                    Dim y As Integer = Me.Height \ 2
                    e.Graphics.DrawLine(p, 0, y, Me.Width, y)
                Else
                    ' Any value other than Box and Horizontal, that is Vertical, draws down the
                    ' middle column.
                    Dim x As Integer = Me.Width \ 2
                    e.Graphics.DrawLine(p, x, 0, x, Me.Height)
                End If
            End Using
        End Sub

    End Class

End Namespace
