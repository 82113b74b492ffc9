' Stand-in for the GrapeCity Win Input calculator and balloon tip, written for this project from
' the way its files call them (not the vendor's code). The calculator is a text box that works out
' the sum typed into it (+ - * /) when Enter or = is pressed; Value is the result.
Namespace GrapeCity.Win.Input

    Public Class Calculator
        Inherits System.Windows.Forms.TextBox

        Public Sub New()
            MyBase.New()
            Me.TextAlign = HorizontalAlignment.Right
        End Sub

        ''' <summary>The number shown (0 when the text is no number)</summary>
        Public Property Value As Decimal
            Get
                Dim d As Decimal
                Decimal.TryParse(Me.Text.Replace(",", ""), d)
                Return d
            End Get
            Set(value As Decimal)
                Me.Text = value.ToString()
            End Set
        End Property

        ''' <summary>Works out a sum of numbers joined by + - * / from left to right</summary>
        Public Shared Function Evaluate(ByVal expression As String) As Decimal
            Dim total As Decimal = 0
            Dim op As Char = "+"c
            Dim num As String = ""
            For Each ch As Char In (expression.Replace(",", "") & "+")
                If Char.IsDigit(ch) OrElse ch = "."c OrElse (ch = "-"c AndAlso num = "") Then
                    num &= ch
                ElseIf "+-*/".IndexOf(ch) >= 0 Then
                    Dim d As Decimal
                    Decimal.TryParse(num, d)
                    Select Case op
                        Case "+"c : total += d
                        Case "-"c : total -= d
                        Case "*"c : total *= d
                        Case "/"c : If d <> 0 Then total /= d
                    End Select
                    op = ch : num = ""
                End If
            Next
            Return total
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If e.KeyChar = "="c OrElse e.KeyChar = ControlChars.Cr Then
                Me.Text = Evaluate(Me.Text).ToString()
                Me.SelectionStart = Me.TextLength
                e.Handled = (e.KeyChar = "="c)
            End If
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    Public Class BalloonTipInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal title As String, ByVal text As String)
            Me.Title = title : Me.Text = text
        End Sub
        Public Property Title As String
        Public Property Text As String
        Public Property Icon As IconType
        ''' <summary>the balloon's title (the same as Title)</summary>
        Public Property Caption As String
            Get
                Return Title
            End Get
            Set(value As String)
                Title = value
            End Set
        End Property
        Public Property CaptionForeColor As Color
        Public Property TextForeColor As Color
        Public Property TextFont As Font = Control.DefaultFont
        ''' <summary>milliseconds the balloon stays (0: the tip's own AutoPopDelay)</summary>
        Public Property Span As Integer
    End Class

    ''' <summary>Where a balloon tip points at its control (any other value: below its left edge).</summary>
    Public Enum TipPosition
        [Default] = 0
        BottomRight = 1000
    End Enum

    ''' <summary>Balloon tip shown beside a control (a Windows Forms ToolTip in balloon style).</summary>
    Public Class BalloonTip
        Inherits System.ComponentModel.Component
        Private ReadOnly m_Tip As New ToolTip() With {.IsBalloon = True}
        Private m_Control As Control
        Public Property UseFading As Boolean = True
        Public Property AutoHide As Boolean = True
        Public Property AutoPopDelay As Integer = 5000
        Private ReadOnly m_Infos As New Dictionary(Of Control, BalloonTipInfo)()

        Public Sub SetBalloonTipInfo(ByVal control As Control, ByVal info As BalloonTipInfo)
            m_Infos(control) = info
        End Sub

        Public Function GetBalloonTipInfo(ByVal control As Control) As BalloonTipInfo
            Dim info As BalloonTipInfo = Nothing
            If Not m_Infos.TryGetValue(control, info) Then
                info = New BalloonTipInfo()
                m_Infos(control) = info
            End If
            Return info
        End Function

        Public Sub Show(ByVal control As Control)
            Dim info As BalloonTipInfo = GetBalloonTipInfo(control)
            Show(control, info.Title, info.Text)
        End Sub

        Public Sub Show(ByVal control As Control, ByVal info As BalloonTipInfo)
            If info Is Nothing Then Show(control) : Return
            m_Infos(control) = info
            Dim delay As Integer = AutoPopDelay
            If info.Span > 0 Then AutoPopDelay = info.Span
            Show(control, info.Title, info.Text)
            AutoPopDelay = delay
        End Sub

        Public Sub Show(ByVal control As Control, ByVal position As TipPosition, ByVal info As BalloonTipInfo)
            Show(control, info)
            If position = TipPosition.BottomRight AndAlso m_Control IsNot Nothing Then
                m_Tip.Show(If(info?.Text, ""), control, control.Width, control.Height, If(AutoHide, AutoPopDelay, Integer.MaxValue \ 2))
            End If
        End Sub

        Public Sub Show(ByVal control As Control, ByVal title As String, ByVal text As String)
            Hide()
            If control Is Nothing Then Return
            m_Control = control
            m_Tip.ToolTipTitle = If(title, "")
            m_Tip.Show(If(text, ""), control, 0, control.Height, If(AutoHide, AutoPopDelay, Integer.MaxValue \ 2))
        End Sub

        Public Sub Hide()
            If m_Control IsNot Nothing Then m_Tip.Hide(m_Control)
            m_Control = Nothing
        End Sub

        Public Sub Hide(ByVal control As Control)
            m_Tip.Hide(control)
        End Sub
    End Class

End Namespace
