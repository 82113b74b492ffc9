''' <summary>
''' Shows a code, a name and an amount in three labels and redraws them to fit their size. The
''' amount is formatted with thousands separators, and it turns red when negative unless the form's
''' fore color is something other than black. The popup has two sizing modes, switched by
''' IsOptimumFont, which is read from the parent frmZaiFwZandakaGuideform. In the first mode, each
''' label's SizeChanged handler rescales that label's font against a fixed character count. In the
''' other mode, the nested BorderLabel stretches its own text in OnPaint, using a padded copy of
''' that text built in SetText.
''' </summary>
Public Class ZaiFwZandakaPopup

#Region "プロパティ"
    Private _code As String
    Public Property code() As String
        Get
            Return Me._code
        End Get
        Set(ByVal Value As String)
            Me._code = Value
            Me.lblCode.Text = Me._code
        End Set
    End Property

    Private _kamokuName As String
    Public Property kamokuName() As String
        Get
            Return Me._kamokuName
        End Get
        Set(ByVal Value As String)
            Me._kamokuName = Value
            Me.lblName.Text = Me._kamokuName
        End Set
    End Property

    Private _kingaku As Decimal
    Public Property kingaku() As Decimal
        Get
            Return Me._kingaku
        End Get
        Set(ByVal Value As Decimal)
            Me._kingaku = Value
            ' The format rounds to whole units and adds group separators, so 1234567 shows as
            ' "1,234,567".
            Me.lblKingaku.Text = Me._kingaku.ToString("#,##0")
            ' The same color rule is in FormForeColor's setter, so the label ends up correct
            ' whichever of the two properties is set last.
            If Me._kingaku < 0 AndAlso Me._formForeColor = System.Drawing.Color.Black Then
                Me.lblKingaku.ForeColor = Color.Red
            Else
                Me.lblKingaku.ForeColor = Me._formForeColor
            End If
        End Set
    End Property

    Private _formForeColor As System.Drawing.Color = System.Drawing.Color.Black
    Public Property FormForeColor() As System.Drawing.Color
        Get
            Return Me._formForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me._formForeColor = Value
            If Me._kingaku < 0 AndAlso Me._formForeColor = System.Drawing.Color.Black Then
                Me.lblKingaku.ForeColor = Color.Red
            Else
                Me.lblKingaku.ForeColor = Me._formForeColor
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns True when there is no parent form or in design mode. Otherwise it casts the parent
    ''' form, so any other form type throws here; the SizeChanged handlers swallow that exception.
    ''' </summary>
    Private ReadOnly Property IsOptimumFont() As Boolean
        Get
            If Me.ParentForm Is Nothing Then
                Return True
            ElseIf Me.DesignMode Then
                Return True
            Else
                Return (CType(Me.ParentForm, frmZaiFwZandakaGuideform)).IsOptimumFont
            End If
        End Get
    End Property
#End Region

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.DoubleBuffered = True
        Me.SetStyle(ControlStyles.ResizeRedraw, True)

    End Sub

#Region "OnPaint"

    Private Sub lblCode_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCode.SizeChanged
        Try
            If Not IsOptimumFont Then
                ' The values 7, 12 and 14 are how many characters each label must hold when its
                ' font is scaled.
                SetFontSize(CType(sender, Label), 7)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lblName_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblName.SizeChanged
        Try
            If Not IsOptimumFont Then
                SetFontSize(CType(sender, Label), 12)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub lblKingaku_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblKingaku.SizeChanged
        Try
            If Not IsOptimumFont Then
                SetFontSize(CType(sender, Label), 14)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The new font is in pixel units, sized as the control's own font size times the fit ratio,
    ''' and keeps the label's family and style.
    ''' </summary>
    Private Sub SetFontSize(ByVal objLabel As Label, ByVal maxLength As Integer)
        Using g As System.Drawing.Graphics = objLabel.CreateGraphics()
            objLabel.Font = New Font(objLabel.Font.FontFamily, Me.Font.Size * CalcFontSize(maxLength, objLabel.Size, g), objLabel.Font.Style, GraphicsUnit.Pixel)
        End Using
    End Sub
    ''' <summary>
    ''' Measures maxLength asterisks in the control's font and returns the smaller of the width and
    ''' height ratios, so the text fits both ways. For example, a 140x30 label against a 70x20
    ''' measurement gives 2 and 1.5, so it returns 1.5.
    ''' </summary>
    Private Function CalcFontSize(ByVal maxLength As Integer, ByVal size As System.Drawing.Size, ByVal g As System.Drawing.Graphics) As Single
        Dim fontSize As Drawing.SizeF
        Using measureFont As New Font(Me.Font.Name, Me.Font.Size)
            fontSize = g.MeasureString(New String("*"c, maxLength), measureFont)
        End Using
        Dim widthSize As Single = size.Width / fontSize.Width
        Dim heightSize As Single = size.Height / fontSize.Height
        If widthSize < heightSize Then
            Return widthSize
        End If
        Return heightSize
    End Function
#End Region

#Region "ClassMethod"
    Friend Class BorderLabel
        Inherits System.Windows.Forms.Label
        Friend Property BorderColor() As Color
            Get
                Return m_borderColor
            End Get
            Set(ByVal value As Color)
                ' Any color with zero RGB counts as black here, whatever its alpha, and is
                ' replaced by SteelBlue.
                If value.R = 0 AndAlso value.G = 0 AndAlso value.B = 0 Then
                    '黒は指定不可とし、SteelBlue
                    Me.m_borderColor = System.Drawing.Color.SteelBlue
                Else
                    Me.m_borderColor = value
                End If
            End Set
        End Property
        Private m_borderColor As Color = System.Drawing.Color.SteelBlue
        ''' <summary>
        ''' Makes the first paint work out the top and right border widths once; later renames are
        ''' not picked up.
        ''' </summary>
        Private isFast As Boolean = True
        Private lineRight As Integer
        Private lineTop As Integer
        Private DmyText As String
        Private sjisEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

#Region "プロパティ"
        Private _MaxLength As Integer

        Public Property MaxLength() As Integer
            Get
                Return Me._MaxLength
            End Get
            Set(ByVal Value As Integer)
                Me._MaxLength = Value
            End Set
        End Property
        ''' <summary>
        ''' Expects the label's parent to be set and its grandparent to be a ZaiFwZandakaPopup; any
        ''' other grandparent makes the cast throw.
        ''' </summary>
        Private ReadOnly Property IsOptimumFont() As Boolean
            Get
                If Me.DesignMode Then
                    Return True
                ElseIf Me.Parent.Parent Is Nothing Then
                    Return True
                Else
                    Return (CType(Me.Parent.Parent, ZaiFwZandakaPopup)).IsOptimumFont
                End If
            End Get
        End Property
#End Region

#Region "OnPaint"

        Public Sub New()
            MyBase.New()
            Me.MaxLength = 20
            Me.DoubleBuffered = True
            Me.SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            If Not IsOptimumFont Then
                ' The base label text is painted only in the font-scaled mode; in the optimum
                ' mode, the text is drawn by hand below.
                MyBase.OnPaint(e)
            End If
            If Me.isFast Then
                ' Left and bottom edges are always 1 pixel wide. The right edge is drawn only for
                ' lblKingaku, and the top edge only inside ZandakaRow0.
                Me.lineRight = If(Me.Name = "lblKingaku", 1, 0)
                Me.lineTop = If(Me.Parent.Parent.Name = "ZandakaRow0", 1, 0)
                Me.isFast = False
            End If
            ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Me.BorderColor, 1, ButtonBorderStyle.Solid, Me.BorderColor, Me.lineTop, ButtonBorderStyle.Solid, Me.BorderColor, Me.lineRight, ButtonBorderStyle.Solid, Me.BorderColor, 1, ButtonBorderStyle.Solid)

            ' Scales the graphics so the padded DmyText fills the client area minus a 1-pixel
            ' margin, so every label with the same MaxLength gets the same character pitch.
            If Me.IsOptimumFont AndAlso Me.Text.Length <> 0 Then
                With e.Graphics
                    Dim fontSize As System.Drawing.SizeF = .MeasureString(Me.DmyText, Me.Font)
                    Dim widthSize As Single = (Me.Size.Width - 2) / fontSize.Width
                    .ScaleTransform(widthSize, (Me.Size.Height - 2) / fontSize.Height)
                    Dim textLeft As Single = 1
                    Dim textWidth As Single = .MeasureString(Me.Text, Me.Font).Width
                    Select Case Me.TextAlign
                        Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                            ' The free space is worked out in device pixels and then divided back
                            ' into scaled units. For example, width 102, scale 2 and text width 30
                            ' give (100-60)/2+1 = 21.
                            textLeft = ((Me.Size.Width - 2) - (textWidth * widthSize)) / widthSize + 1
                        Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                            textLeft = ((Me.Size.Width - 2) - (textWidth * widthSize)) / 2 / widthSize + 1
                    End Select
                    .TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
                    Using textBrush As New Drawing.SolidBrush(Me.ForeColor)
                        .DrawString(Me.Text, Me.Font, textBrush, textLeft, 1)
                    End Using
                    ' Clears the scaling so the graphics object is left as it was received.
                    .ResetTransform()
                End With
            End If
        End Sub
        Private Sub BorderLabel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
            ' DmyText is rebuilt only in optimum mode, which is the only mode whose paint code
            ' reads it.
            If Me.IsOptimumFont Then
                Me.SetText()
            End If
        End Sub
        Private Sub SetText()
            ' Replaces half-width and full-width spaces with underscores of the same width, so
            ' that they count as drawn characters when measured.
            Me.DmyText = Me.Text.Replace(" ", "_").Replace("　", "＿")
            ' Pads with '_' up to MaxLength Shift_JIS bytes, where full-width characters count as
            ' two. "ABC" gets 17 underscores and "残高" gets 16, while text already longer than
            ' MaxLength gets none.
            Me.DmyText &= New String("_"c, Math.Max(0, Me.MaxLength - Me.sjisEnc.GetByteCount(Me.DmyText)))
        End Sub
#End Region
    End Class
#End Region

End Class
