' A label drawn as a rounded rectangle whose corner size comes from CornerRadius, or from the
' control's size when that value is zero or less. Each paint builds one path, fills it with the
' parent's back colour, outlines it in gray and centres the text. It then sets the path as the
' control's Region, which clips off the area outside the corners.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports System.ComponentModel

Namespace Global.Jalnorex.Ixvorio.Evrilix.Fw.UI
    Public Class EvrilixFwRoundedLabel
        Inherits Label

        Private _cornerRadius As Integer = -1
        Private _autoCornerRadius As Boolean = True

        <Category("Jalnorex")>
        Public Property CornerRadius As Integer
            Get
                Return _cornerRadius
            End Get
            Set
                _cornerRadius = Value
                ' Zero or negative switches to the automatic size, and the default -1 starts in
                ' that mode.
                _autoCornerRadius = Value <= 0
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()

            '画面を滑らかにする設定（不要な場合は無効化できます）
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim gfx = e.Graphics

            '滑らかに描画するモード
            gfx.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

            Dim rect = ClientRectangle
            ' In auto mode a 100x30 label gives R = 15. R is the side of each arc's bounding
            ' square, so the visible corner radius is half of R.
            Dim R = If(_autoCornerRadius, Math.Max(1, Math.Min(rect.Width, rect.Height) \ 2),
                                _cornerRadius)

            Dim path = New Drawing2D.GraphicsPath()
            path.AddArc(rect.X, rect.Y, R, R, 180, 90)                    '左上
            path.AddArc(rect.Right - R, rect.Y, R, R, 270, 90)            '右上
            path.AddArc(rect.Right - R, rect.Bottom - R, R, R, 0, 90)     '右下
            path.AddArc(rect.X, rect.Bottom - R, R, R, 90, 90)            '左下
            path.CloseFigure()

            '背景色で塗りつぶし（自動四角形部分を消す）
            Using BackcolorBrush = New SolidBrush(Parent.BackColor)
                gfx.FillPath(BackcolorBrush, path)
            End Using

            '外枠を描画
            Using framePen = New Pen(Color.Gray)
                gfx.DrawPath(framePen, path)
            End Using

            '文字列描画
            Dim st = New StringFormat With {
                .Alignment = StringAlignment.Center,
                .LineAlignment = StringAlignment.Center
            }
            Using textBrush = New SolidBrush(ForeColor)
                gfx.DrawString(Text, Font, textBrush, rect, st)
            End Using

            Region = New Region(path)
            path.Dispose()
        End Sub
    End Class
End Namespace
