' 領収書サムネイル: 画像読込スレッドからサムネイルへ画像を設定するデリゲート(.designer.vb / .5.vb から)と、範囲選択の確定イベントの型(userControlMultiSelector.vb から)
Partial Public Class frmZaiFtReceiptDataImportThumbnail

    ''' <summary>
    ''' Invoked with the thumbnail control to update, two flags, the image and the image's hash
    ''' bytes, so an image-loading thread can hand its result to the form.
    ''' </summary>
    Private Delegate Sub delegateSetThumbnailContorlImage(ByVal obj As ZaiFtFintechThumbnailControl, ByVal isOverSize As Boolean, ByVal isLock As Boolean, ByVal img As System.Drawing.Image, ByVal imageHashValue As Byte())

    Public Delegate Sub SelectedControlEventHandler(ByVal targer As System.Collections.Generic.List(Of System.Windows.Forms.Control))

    ' 範囲選択(userControlMultiSelector.vb の DragSelectManager)の座標の換算とオーバーレイの表示。
    ' 論理座標はサムネイルパネルのスクロールを除いた座標(クライアント座標 - AutoScrollPosition)。
    Partial Public Class DragSelectManager

        ''' <summary>オーバーレイをサムネイルパネルと同じ位置・大きさにします</summary>
        Private Sub SyncOverlayBounds(ByVal sender As Object, ByVal e As EventArgs)
            ' Also runs as an event handler, so it returns quietly during shutdown or once the
            ' overlay is gone.
            If _isShuttingDown OrElse _flp Is Nothing OrElse _overlay Is Nothing OrElse _overlay.IsDisposed Then Return
            ' A shared parent means both bounds are in the same coordinates. Otherwise the panel's
            ' client area is mapped through screen coordinates into the overlay parent's space.
            If _overlay.Parent Is _flp.Parent Then
                _overlay.Bounds = _flp.Bounds
            ElseIf _overlay.Parent IsNot Nothing Then
                _overlay.Bounds = _overlay.Parent.RectangleToClient(_flp.RectangleToScreen(_flp.ClientRectangle))
            End If
        End Sub

        ''' <summary>ドラッグ中にマウスがパネルの上下端に近ければスクロールし、枠を追従させます</summary>
        Private Sub OnAutoScrollTick(ByVal sender As Object, ByVal e As EventArgs)
            If _isShuttingDown OrElse Not _isSelecting OrElse _flp Is Nothing OrElse _flp.IsDisposed Then Return
            Dim delta As Integer = 0
            ' Only a mouse within EdgeThreshold of the top or bottom edge scrolls. Between those
            ' bands nothing moves.
            If _lastClientMouse.Y < EdgeThreshold Then
                delta = -ScrollStep
            ElseIf _lastClientMouse.Y > _flp.ClientSize.Height - EdgeThreshold Then
                delta = ScrollStep
            End If
            If delta = 0 Then Return
            Dim pos As Point = _flp.AutoScrollPosition
            ' AutoScrollPosition reads back negative but is set positive. Scrolled 200 down, it
            ' reads (0,-200). Scrolling up gives 200 - ScrollStep, floored at 0.
            _flp.AutoScrollPosition = New Point(-pos.X, Math.Max(0, -pos.Y + delta))
            ' The start point is logical, so it moves with the content while the mouse end is
            ' re-mapped after the scroll.
            ShowOverlayRect(_startLogical, ClientToLogical(_lastClientMouse))
        End Sub

        Private Function ClientToLogical(ByVal clientPt As Point) As Point
            Dim scroll As Point = _flp.AutoScrollPosition
            ' Client (10,50) with scroll (0,-200) gives logical (10,250).
            Return New Point(clientPt.X - scroll.X, clientPt.Y - scroll.Y)
        End Function

        Private Function BoundsToLogical(ByVal clientBounds As Rectangle) As Rectangle
            Return New Rectangle(ClientToLogical(clientBounds.Location), clientBounds.Size)
        End Function

        Private Shared Function MakeRect(ByVal a As Point, ByVal b As Point) As Rectangle
            ' Orders the corners so a drag in any direction gives a non-negative size.
            Return Rectangle.FromLTRB(Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X), Math.Max(a.Y, b.Y))
        End Function

        ''' <summary>論理座標の2点を結ぶ枠をオーバーレイに表示します</summary>
        Private Sub ShowOverlayRect(ByVal startLogical As Point, ByVal endLogical As Point)
            Dim rect As Rectangle = MakeRect(startLogical, endLogical)
            Dim scroll As Point = _flp.AutoScrollPosition
            ' Adding the negative scroll maps back to client space. Logical Y 250 with scroll -200
            ' gives 50.
            rect.Offset(scroll.X, scroll.Y)
            _overlay.ShowSelection(rect)
        End Sub

    End Class

End Class
