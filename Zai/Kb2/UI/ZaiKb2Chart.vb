''' <summary>
''' グラフの部品: 項目(横軸)ごとに、系列を棒(並べて)または折れ線で描き、上に系列の凡例、左に金額の目盛を置きます。
''' GDI+ で描きます (Mono の System.Windows.Forms.DataVisualization は描画を持たないため)。
''' </summary>
Public Class ZaiKb2Chart
    Inherits UserControl

    ''' <summary>系列: 名前、項目ごとの値(Nothing は描かない)、折れ線か</summary>
    Public Class ChartSeries
        Public Property Name As String
        Public Property Values As Decimal?()
        Public Property IsLine As Boolean
    End Class

    ''' <summary>
    ''' Colors go by a series' position in Series and wrap every six, so the seventh series gets
    ''' SteelBlue again.
    ''' </summary>
    Private Shared ReadOnly Colors As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.DarkOrange, Color.MediumPurple, Color.Sienna}

    ''' <summary>横軸の項目</summary>
    Public ReadOnly Property Categories As New List(Of String)()
    ''' <summary>描く系列</summary>
    Public ReadOnly Property Series As New List(Of ChartSeries)()

    Public Sub New()
        Me.BackColor = Color.White
        Me.DoubleBuffered = True
    End Sub

    ''' <summary>項目と系列を消します</summary>
    Public Sub Clear()
        Categories.Clear()
        Series.Clear()
        Invalidate()
    End Sub

    ''' <summary>系列を一つ加えます</summary>
    Public Sub AddSeries(ByVal name As String, ByVal values As IEnumerable(Of Decimal?), Optional ByVal isLine As Boolean = False)
        ' Values indexes match Categories; entries past Categories.Count are not drawn but still
        ' widen the scale computed in OnPaint.
        Series.Add(New ChartSeries() With {.Name = name, .Values = values.ToArray(), .IsLine = isLine})
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        g.Clear(Me.BackColor)
        ' The margins leave 90 px on the left for scale labels, 40 px above for the legend and 40
        ' px below for category names; Math.Max keeps the plot size at least 1 on a tiny control.
        Dim plot As New Rectangle(90, 40, Math.Max(1, Width - 110), Math.Max(1, Height - 80))
        Dim values As List(Of Decimal) = Series.SelectMany(Function(s) s.Values).Where(Function(v) v.HasValue).Select(Function(v) v.Value).ToList()
        ' The range always includes zero: values 30 and 120 give 0 to 120, while all values at -50
        ' give -50 to 0.
        Dim top As Decimal = Math.Max(0D, If(values.Count = 0, 0D, values.Max()))
        Dim bottom As Decimal = Math.Min(0D, If(values.Count = 0, 0D, values.Min()))
        ' With no values, or a range of zero, top is raised by 1 so the division in y cannot be by
        ' zero.
        If top = bottom Then top = bottom + 1D
        ' This maps bottom to plot.Bottom and top to plot.Top, in a straight line between them.
        Dim y As Func(Of Decimal, Single) = Function(v) CSng(plot.Bottom - (v - bottom) / (top - bottom) * plot.Height)
        Using font As New Font(Me.Font.FontFamily, 8.0!), grid As New Pen(Color.Gainsboro), axis As New Pen(Color.Gray)
            ' Five grid lines at quarters of the range; 0 to 120 gives 0, 30, 60, 90 and 120.
            For i As Integer = 0 To 4
                Dim v As Decimal = bottom + (top - bottom) * i / 4
                g.DrawLine(grid, plot.Left, y(v), plot.Right, y(v))
                g.DrawString(v.ToString("#,##0"), font, Brushes.Black, 2, y(v) - 6)
            Next
            g.DrawLine(axis, plot.Left, y(0D), plot.Right, y(0D))
            g.DrawLine(axis, plot.Left, plot.Top, plot.Left, plot.Bottom)
            ' Taking n as at least 1 keeps slot finite when there are no categories.
            Dim n As Integer = Math.Max(1, Categories.Count)
            Dim slot As Single = CSng(plot.Width / n)
            For c As Integer = 0 To Categories.Count - 1
                g.DrawString(Categories(c), font, Brushes.Black, New RectangleF(plot.Left + c * slot, plot.Bottom + 4, slot, 30), New StringFormat() With {.Alignment = StringAlignment.Center})
            Next
            ' Only bar series share a slot, so line series do not narrow the bars.
            Dim bars As List(Of ChartSeries) = Series.Where(Function(s) Not s.IsLine).ToList()
            For s As Integer = 0 To Series.Count - 1
                Dim color As Color = Colors(s Mod Colors.Length)
                Dim sr As ChartSeries = Series(s)
                g.FillRectangle(New SolidBrush(color), plot.Left + s * 140, 12, 12, 12)
                g.DrawString(sr.Name, font, Brushes.Black, plot.Left + s * 140 + 16, 10)
                If sr.IsLine Then
                    Dim points As New List(Of PointF)()
                    ' Drawing stops at the shorter of Values and Categories.
                    For c As Integer = 0 To Math.Min(sr.Values.Length, Categories.Count) - 1
                        If sr.Values(c).HasValue Then points.Add(New PointF(plot.Left + (c + 0.5!) * slot, y(sr.Values(c).Value)))
                    Next
                    Using pen As New Pen(color, 2.0!)
                        ' DrawLines needs two or more points, so a single value shows only its
                        ' dot.
                        If points.Count > 1 Then g.DrawLines(pen, points.ToArray())
                        For Each p As PointF In points
                            g.FillEllipse(New SolidBrush(color), p.X - 3, p.Y - 3, 6, 6)
                        Next
                    End Using
                Else
                    ' Bars fill the middle 80% of a slot; with a slot of 100 and two bar series
                    ' each bar is 40 wide, the first at +10 and the second at +50.
                    Dim width As Single = slot * 0.8! / bars.Count
                    Dim index As Integer = bars.IndexOf(sr)
                    For c As Integer = 0 To Math.Min(sr.Values.Length, Categories.Count) - 1
                        If Not sr.Values(c).HasValue Then Continue For
                        Dim y0 As Single = y(0D), y1 As Single = y(sr.Values(c).Value)
                        ' A bar runs from the zero line to the value and is at least 1 px tall, so
                        ' a zero still shows.
                        g.FillRectangle(New SolidBrush(color), plot.Left + c * slot + slot * 0.1! + index * width, Math.Min(y0, y1), width, Math.Max(1.0!, Math.Abs(y1 - y0)))
                    Next
                End If
            Next
        End Using
    End Sub

End Class
