' Scales the current image to fit the control without distortion, centres it, resets zoom, and
' realigns the analysis frame.
Partial Public Class ZaiFwZoomPictuerBox

    ''' <summary>
    ''' 表示中の画像をコントロールに収まる大きさ(縦横比はそのまま、等倍ズーム)で中央に置き直し、解析位置の枠も合わせます。
    ''' 画像がなければ何もしません。
    ''' </summary>
    Private Sub Setting()
        If currentImage Is Nothing OrElse currentImage.Width = 0 OrElse currentImage.Height = 0 Then Return
        If Me.Width <= 0 OrElse Me.Height <= 0 Then Return
        ' Example: a 400x300 control and an 800x400 image give Min(0.5, 0.75) = 0.5, so a 400x200
        ' rectangle at (0, 50).
        imageRatio = Math.Min(Me.Width / currentImage.Width, Me.Height / currentImage.Height)
        zoomRate = 1.0
        Dim w As Integer = CInt(currentImage.Width * imageRatio)
        Dim h As Integer = CInt(currentImage.Height * imageRatio)
        xH = (Me.Width - w) \ 2
        yH = (Me.Height - h) \ 2
        drawRectangle = New Rectangle(xH, yH, w, h)
        SetAnalysisPosition()
    End Sub

End Class
