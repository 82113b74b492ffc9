' Displays one page at a time from a list of image file paths. The user can zoom with the mouse
' wheel around the picture's centre, drag a zoomed picture within limits, and change pages with
' clickable top and bottom labels or Ctrl+PageUp/PageDown. Analysis positions arrive as tab- and
' comma-separated text lines. SetAnalysisPosition turns them into per-page frames, scaled with the
' same imageRatio, zoomRate and drawRectangle used to paint the image, so it must run again after
' any zoom, pen or page change. The Page setter is the hub: it reparses positions, loads the image
' through SetImage and raises PageChange.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Message
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D

Partial Public Class ZaiFwZoomPictuerBox
    Inherits PictureBox
    Implements Framework.UI.IJalnorexHelpControl

#Region " カーソル設定 "

    ''' <summary>
    ''' Holds the cursor that was in effect before SetHelpCursor swapped in the help cursor, so
    ''' ClearHelpCursor can put it back.
    ''' </summary>
    Private holdCursor As System.Windows.Forms.Cursor
    Private m_HelpControl As Control

    'ヘルプコントロールを設定します
    Public Sub SetHelpControl(HelpControl As Control) Implements Framework.UI.IJalnorexHelpControl.SetHelpControl
        m_HelpControl = HelpControl
    End Sub

    'ヘルプコントロールを取得します
    Public Function GetHelpControl() As Control Implements Framework.UI.IJalnorexHelpControl.GetHelpControl
        Return m_HelpControl
    End Function

    'ヘルプ用のカーソルに設定します
    Public Sub SetHelpCursor() Implements Framework.UI.IJalnorexHelpControl.SetHelpCursor
        ' When the HelpController instance already reports item help, returns without touching the
        ' cursor, so holdCursor is only captured while that flag is false.
        If HelpController.Instance.IsItemHelp Then
            Return
        End If

        holdCursor = Me.Cursor
        Me.Cursor = System.Windows.Forms.Cursors.Help
    End Sub

    'ヘルプモードにより変更されたカーソルを元に戻します
    Public Sub ClearHelpCursor() Implements Framework.UI.IJalnorexHelpControl.ClearHelpCursor
        ' Restores only while item help is reported active; holdCursor stays Nothing if
        ' SetHelpCursor never got past its own guard.
        If Not HelpController.Instance.IsItemHelp Then
            Return
        End If

        MyBase.Cursor = holdCursor
    End Sub

#End Region

    ''' <summary>
    ''' These hide the PictureBox members of the same name; painting uses currentImage, and the
    ''' private Image field is only disposed when ImageFiles is emptied.
    ''' </summary>
    Public Shadows ImageLocation As String
    Private Shadows Image As System.Drawing.Image

    ''' <summary>
    ''' One analysis frame in control client coordinates, together with a cloned pen that belongs to
    ''' this entry alone; SetAnalysisPosition disposes these pens each time it rebuilds.
    ''' </summary>
    Private Class DrawData
        Public Property AnalysisRectangle As Rectangle
        Public Property AnalysisPen As Pen
    End Class

    ''' <summary>
    ''' Field order of one comma-separated analysis entry: a kind code, then X, Y, Width and Height
    ''' in original image pixels, and an optional page number; entries with five fields have no page
    ''' column.
    ''' </summary>
    Private Enum PositionColumn
        ColumnName = 0
        X = 1
        Y = 2
        Width = 3
        Height = 4
        Page = 5
    End Enum

    Public Shadows Event PageChange()

    Public Shadows Event NoImage(path As String)

    Public Shadows Event ImageToDataViewEvent(page As Integer, x As Integer, y As Integer)

    ''' <summary>
    ''' AlphaFocus is the label alpha when Ctrl is held or the cursor is in a label band, and it
    ''' also marks _isPageMoveLabelShow; the text constants size both the clipped-corner label
    ''' polygons and the hit areas tested in MouseUp.
    ''' </summary>
    Private Const AlphaFocus As Integer = 160
    Private Const textWidth As Integer = 98
    Private Const textHeight As Integer = 25
    Private Const textCornerWidth As Integer = 15

    '------------------------------------------------------------------------------------------------------------------------
    '
    ' プロパティ
    '
    '------------------------------------------------------------------------------------------------------------------------
    Private m_MaxZoom As Single = 10.0F
    <Category("Jalnorex")>
    <Description("最大ズーム倍率を取得または設定します")>
    <DefaultValue(10)>
    Public Property MaxZoom As Single
        Get
            Return m_MaxZoom
        End Get

        Set(ByVal value As Single)
            ' Values below 1.0 are rejected because the wheel handler uses 1.0 as the lower zoom
            ' bound, and MaxZoom is its upper bound.
            If value < 1.0F Then
                Throw New ArgumentException("1.0以上の値を設定してください。")
            End If

            m_MaxZoom = value
        End Set
    End Property

    Private currentImage As System.Drawing.Image = Nothing
    ''' <summary>
    ''' zoomRate multiplies imageRatio, which maps original image pixels to control pixels at zoom
    ''' 1; both are multiplied together in the wheel handler and GetRectangle. drawRectangle is
    ''' where the current image is painted, in client coordinates.
    ''' </summary>
    Private zoomRate As Double
    Private imageRatio As Double
    Private drawRectangle As Rectangle
    ''' <summary>
    ''' xH and yH enter the drag bounds only when zoomRate is exactly 1.
    ''' </summary>
    Private xH As Integer = 0
    Private yH As Integer = 0

    Private isDrag As Boolean
    Private pointDrag As Point
    ''' <summary>
    ''' Keyed by zero-based page index (Page - 1); holds the frames to draw on that page.
    ''' </summary>
    Private drawAnalysisRectangle As New Dictionary(Of Integer, List(Of DrawData))

    Private m_AnalysisPosition As New List(Of String)
    <Browsable(False)>
    <Description("解析座標位置情報を設定します")>
    Public Property AnalysisPosition As List(Of String)
        Set(value As List(Of String))
            ' Keeps the caller's list reference rather than a copy, then rebuilds the frames for
            ' the current zoom and repaints.
            m_AnalysisPosition = value
            SetAnalysisPosition()
            Me.Invalidate()
        End Set
        Get
            Return m_AnalysisPosition
        End Get
    End Property

    Private m_PenWidth As Integer = 2
    <Description("解析座標位置情報の枠線幅を設定します")>
    <Browsable(False)>
    Public Property PenWidth As Integer
        Get
            Return m_PenWidth
        End Get
        Set(value As Integer)
            m_PenWidth = value
            ' The old pens are collected first and disposed only after the new ones have read
            ' their colours. Dash style is not carried over, but SetAnalysisPosition sets it
            ' before every clone.
            Dim oldPens() As Pen = {m_AmountPen, m_invoiceNumberPen, m_DatePen, m_OtherPen}
            m_AmountPen = New Pen(m_AmountPen.Color, m_PenWidth)
            m_invoiceNumberPen = New Pen(m_invoiceNumberPen.Color, m_PenWidth)
            m_DatePen = New Pen(m_DatePen.Color, m_PenWidth)
            m_OtherPen = New Pen(m_OtherPen.Color, m_PenWidth)
            For Each oldPen As Pen In oldPens
                oldPen.Dispose()
            Next
            SetAnalysisPosition()
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Field initializers run in declaration order, so m_PenWidth is already 2 here.
    ''' </summary>
    Private m_AmountPen As New Pen(Color.Red, m_PenWidth)
    <Description("解析座標位置情報の金額の位置を示す枠色を設定します")>
    <Browsable(False)>
    Public Property AmountAnalysisPenColor As Color
        Set(value As Color)
            ' The frames hold clones of the previous colour, so they are rebuilt after the pen is
            ' replaced.
            m_AmountPen.Dispose()
            m_AmountPen = New Pen(value, m_PenWidth)
            SetAnalysisPosition()
            Me.Invalidate()
        End Set
        Get
            Return m_AmountPen.Color
        End Get
    End Property

    Private m_invoiceNumberPen As New Pen(Color.Magenta, m_PenWidth)
    <Description("解析座標位置情報のインボイス番号、電話番号の位置を示す枠色を設定します")>
    <Browsable(False)>
    Public Property InvoiceNumberAnalysisPenColor As Color
        Set(value As Color)
            m_invoiceNumberPen.Dispose()
            m_invoiceNumberPen = New Pen(value, m_PenWidth)
            SetAnalysisPosition()
            Me.Invalidate()
        End Set
        Get
            Return m_invoiceNumberPen.Color
        End Get
    End Property
    Private m_DatePen As New Pen(Color.Blue, m_PenWidth)
    Private m_OtherPen As New Pen(Color.Red, m_PenWidth)
    Private _IsAnalysisPositionDraw As Boolean = True

    <Category("Jalnorex")>
    <Description("解析座標位置を描画するか否かを取得または設定します")>
    <DefaultValue(True)>
    Public Property IsAnalysisPositionDraw As Boolean
        Get
            Return _IsAnalysisPositionDraw
        End Get
        Set(value As Boolean)
            ' Only stores the flag; there is no Invalidate here, so the change shows on the next
            ' repaint.
            _IsAnalysisPositionDraw = value
        End Set
    End Property

    Private ownerForm As Control = Nothing
    Private _imageFiles As New List(Of String)
    <Description("表示するイメージファイルのフルパスを取得または設定します")>
    <Category("Jalnorex")>
    Public Property ImageFiles() As List(Of String)
        Get
            Return _imageFiles
        End Get
        Set(ByVal value As List(Of String))
            ' Keeps the caller's list reference. For Nothing or an empty list, both images are
            ' disposed and Page becomes -1. Otherwise, assigning Page = 1 already runs SetImage
            ' and raises PageChange inside the Page setter, so both happen a second time on the
            ' lines below.
            _imageFiles = value
            If value Is Nothing OrElse value.Count = 0 Then
                '表示するイメージがない
                If currentImage IsNot Nothing Then
                    currentImage.Dispose()
                    currentImage = Nothing
                End If

                If Image IsNot Nothing Then
                    Image.Dispose()
                    Image = Nothing
                End If

                Page = -1
            Else
                '初期は設定に関係なく常に表示
                Page = 1
                SetImage()
                RaiseEvent PageChange()
            End If
        End Set
    End Property

    Private nowAlpha As Integer
    Private Sub ZaiFwPictuerBoxEx_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            If currentImage Is Nothing Then Exit Sub

            ' While dragging, each axis's movement is dropped entirely, not shortened, if it would
            ' pull an image edge inside the control. Example: Width 400, X -100, image width 600;
            ' a move of -150 gives -100 + 600 - 150 = 350 < 400, so deltaX becomes 0. A move of
            ' +50 gives -50, which is allowed, while +120 gives 20 >= 0 and is dropped.
            If isDrag Then
                'ドラッグ処理
                Dim deltaX As Integer = e.X - pointDrag.X
                Dim deltaY As Integer = e.Y - pointDrag.Y
                If deltaX < 0 Then
                    '左方向
                    If drawRectangle.X + drawRectangle.Width + deltaX + If(zoomRate = 1, xH, 0) < Me.Width Then
                        deltaX = 0
                    End If
                ElseIf deltaX > 0 Then
                    '右方向
                    If drawRectangle.X + deltaX + If(zoomRate = 1, xH, 0) >= 0 Then
                        deltaX = 0
                    End If
                End If

                If deltaY < 0 Then
                    '上方向
                    If drawRectangle.Y + drawRectangle.Height + deltaY + If(zoomRate = 1, yH, 0) < Me.Height Then
                        deltaY = 0
                    End If
                ElseIf deltaY > 0 Then
                    '下方向
                    If drawRectangle.Y + deltaY + If(zoomRate = 1, yH, 0) >= 0 Then
                        deltaY = 0
                    End If
                End If

                If deltaX <> 0 OrElse deltaY <> 0 Then
                    'ドラッグ処理を行う
                    Me.SuspendLayout()
                    ' The frames are shifted by the same offset so they stay aligned with the
                    ' image without reparsing the position text.
                    drawRectangle.Offset(deltaX, deltaY)
                    If IsAnalysisPositionDraw AndAlso drawAnalysisRectangle.ContainsKey(Page - 1) Then
                        For Each item As DrawData In drawAnalysisRectangle(Page - 1)
                            Dim analysisRectangle As Rectangle = item.AnalysisRectangle
                            analysisRectangle.Offset(deltaX, deltaY)
                            item.AnalysisRectangle = analysisRectangle
                        Next
                    End If

                    ' pointDrag only advances when a move was applied, so a rejected movement
                    ' keeps measuring from the last accepted point.
                    pointDrag = e.Location
                    Me.Invalidate()
                    Me.ResumeLayout()
                End If

                Exit Sub
            Else
                ' When not dragging, repaints only if the label alpha for the current cursor and
                ' Ctrl state differs from the value last painted, which avoids a repaint on every
                ' move.
                If nowAlpha <> GetAlpha() Then
                    Me.Invalidate()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' マウスがコントロールから離れた場合
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwZoomPictuerBoxEx_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Try
            If nowAlpha <> GetAlpha() Then
                Me.Invalidate()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ZaiFwPictuerBoxEx_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                isDrag = False
                Me.Cursor = Nothing

                ' Hit-tests the current cursor position rather than e.Location. The top band,
                ' textWidth wide and centred, goes back a page, and the bottom band goes forward;
                ' changing Page goes through its setter, which reloads the image.
                If _imageFiles.Count > 1 Then
                    'ページ移動ラベルによる請求
                    Dim offsetX As Integer = (Me.Width - textWidth) / 2
                    Dim mousePoint As Point = PointToClient(System.Windows.Forms.Cursor.Position)
                    If Page > 1 AndAlso mousePoint.X >= offsetX AndAlso mousePoint.X <= offsetX + textWidth AndAlso _
                    mousePoint.Y >= 0 AndAlso mousePoint.Y <= textHeight Then
                        Page = Page - 1
                    ElseIf Page < _imageFiles.Count AndAlso mousePoint.X >= offsetX AndAlso mousePoint.X <= offsetX + textWidth AndAlso _
                        mousePoint.Y <= Me.Height AndAlso mousePoint.Y >= Me.Height - textHeight Then
                        Page = Page + 1
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ZaiFwPictuerBoxEx_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Shift+left click reports the original-image pixel under the cursor for the
                ' current page and starts no drag.
                If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
                    '座標取得
                    Dim pt As Point = ConvertScreenToOriginalPoint(PointToClient(System.Windows.Forms.Cursor.Position))
                    RaiseEvent ImageToDataViewEvent(Page, pt.X, pt.Y)
                Else
                    ' Dragging starts only when zoomed beyond 1, so the picture cannot be dragged
                    ' at zoom 1.
                    If isDrag = False AndAlso zoomRate > 1 Then
                        isDrag = True
                        Me.Cursor = Cursors.Hand
                        pointDrag = e.Location
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause and is removed from ownerForm.MouseWheel elsewhere in this class, so
    ''' it checks whether the cursor lies inside this control's bounds in parent coordinates.
    ''' </summary>
    Private Sub ZaiFwPictuerBoxEx_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            If currentImage Is Nothing Then
                Exit Sub
            ElseIf Me.Visible = False OrElse Me.Bounds.Contains(Me.Parent.PointToClient(Control.MousePosition)) = False Then
                Exit Sub
            End If

            'マウスホイールの向きにより拡大・縮小を処理
            If e.Delta > 0 Then
                ' Each wheel event steps by 0.1, whatever the size of e.Delta.
                zoomRate += 0.1
            Else
                zoomRate -= 0.1
            End If

            ' A step outside 1.0 to MaxZoom is clamped and the method returns without resizing
            ' drawRectangle or repainting.
            If zoomRate < 1.0 Then
                zoomRate = 1.0
                Exit Sub
            ElseIf zoomRate > m_MaxZoom Then
                zoomRate = m_MaxZoom
                Exit Sub
            End If

            ' Resizes around the centre: an image 1000 wide with imageRatio 0.4 going to zoom 1.1
            ' grows from 400 to 440, so X moves left by (440 - 400) / 2 = 20.
            Dim oldWidth As Integer = drawRectangle.Width
            Dim oldHeight As Integer = drawRectangle.Height
            drawRectangle.Width = currentImage.Width * imageRatio * zoomRate
            drawRectangle.Height = currentImage.Height * imageRatio * zoomRate
            drawRectangle.X -= (drawRectangle.Width - oldWidth) / 2
            drawRectangle.Y -= (drawRectangle.Height - oldHeight) / 2

            'ズーム倍率を１倍とした場合の描画エリア幅がコントロールの幅より大きい場合の処理
            If drawRectangle.Width >= Me.Width Then
                If drawRectangle.X < 0 Then
                    '元の描画エリアが表示領域幅より大きくて左上がマイナスの場合
                    If drawRectangle.X + drawRectangle.Width < Me.Width Then
                        '元の描画エリアの左上のＸ座標が描画コントロールの幅に空きがある場合、描画コントロールの幅ジャストの大きさに変更する
                        drawRectangle.X += (Me.Width - (drawRectangle.X + drawRectangle.Width))
                    End If
                ElseIf drawRectangle.X > 0 Then
                    drawRectangle.X = 0
                End If
            End If

            'ズーム倍率を１倍とした場合の描画エリア高さがコントロールの高さより大きい場合の処理
            If drawRectangle.Height >= Me.Height Then
                '元の描画エリアが表示領域幅より大きくて左上がマイナスの場合
                If drawRectangle.Y < 0 Then
                    If drawRectangle.Y + drawRectangle.Height < Me.Height Then
                        '元の描画エリアの左上のＹ座標が描画コントロールの高さに空きがある場合、描画コントロールの高さジャストの大きさに変更する
                        drawRectangle.Y += (Me.Height - (drawRectangle.Y + drawRectangle.Height))
                    End If
                ElseIf drawRectangle.Y > 0 Then
                    drawRectangle.Y = 0
                End If
            End If

            ' Frames are recomputed from the new drawRectangle and zoomRate.
            SetAnalysisPosition()
            Me.Invalidate()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("MouseWheel処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ZaiFwPictuerBoxEx_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            If Me.IsDisposed Then Exit Sub

            If currentImage IsNot Nothing Then
                ' Draws the image stretched into drawRectangle, which may extend beyond the
                ' control when zoomed.
                e.Graphics.DrawImage(currentImage, drawRectangle)

                If IsAnalysisPositionDraw AndAlso drawAnalysisRectangle.ContainsKey(Page - 1) Then
                    For Each item As DrawData In drawAnalysisRectangle(Page - 1)
                        e.Graphics.DrawRectangle(item.AnalysisPen, item.AnalysisRectangle)
                    Next
                End If
            End If

            ' Page labels and the counter are drawn only when there is more than one file.
            If _imageFiles.Count > 1 Then
                'ページ数表示
                Using pageFont As New Font("MS UI Gothic", 9, FontStyle.Bold), pageBrush As New SolidBrush(Color.Black)
                    e.Graphics.DrawString("( " & Page.ToString & " / " & _
                        ImageFiles.Count.ToString & " )", pageFont, _
                        pageBrush, 0, 0)
                End Using

                Dim offsetX As Integer = (Me.Width - textWidth) / 2

                Dim alpha As Integer = GetAlpha()
                ' Remembered so the mouse and key handlers can repaint only when the alpha would
                ' change.
                nowAlpha = alpha
                ' Alpha 0 means the cursor is outside the control and Ctrl is up, so no labels are
                ' drawn. At AlphaFocus the labels are red and marked as shown; at 64 they are
                ' faint blue.
                If alpha Then
                    _isPageMoveLabelShow = (alpha = AlphaFocus)

                    Dim brushColor As New SolidBrush(Color.FromArgb(alpha, If(_isPageMoveLabelShow, Color.Red, Color.Blue)))
                    Dim brushFont As New SolidBrush(Color.FromArgb(alpha, Color.White))
                    Dim labelFont As New Font("MS UI Gothic", 9, FontStyle.Bold)
                    If Page > 1 Then
                        '前ページがある場合
                        Dim points() As Point = New Point(5) {}
                        points(0) = New Point(offsetX, textHeight)
                        points(1) = New Point(offsetX, textCornerWidth)
                        points(2) = New Point(offsetX + textCornerWidth, 0)
                        points(3) = New Point(offsetX + textWidth - textCornerWidth, 0)
                        points(4) = New Point(offsetX + textWidth, textCornerWidth)
                        points(5) = New Point(offsetX + textWidth, textHeight)
                        e.Graphics.FillPolygon(brushColor, points, FillMode.Winding)
                        e.Graphics.DrawString("      前ページへ" & vbCrLf & "   (Ctrl+PageUp)", labelFont, brushFont, offsetX, 1)
                    End If

                    If Page < _imageFiles.Count Then
                        '次ページがある場合
                        Dim labelTop As Integer = Me.Height - textHeight
                        Dim points() As Point = New Point(5) {}
                        points(0) = New Point(offsetX, labelTop)
                        points(1) = New Point(offsetX, Me.Height - textCornerWidth)
                        points(2) = New Point(offsetX + textCornerWidth, Me.Height)
                        points(3) = New Point(offsetX + textWidth - textCornerWidth, Me.Height)
                        points(4) = New Point(offsetX + textWidth, Me.Height - textCornerWidth)
                        points(5) = New Point(offsetX + textWidth, labelTop)
                        e.Graphics.FillPolygon(brushColor, points, FillMode.Winding)
                        e.Graphics.DrawString(" (Ctrl+PageDown)" & vbCrLf & "     次ページへ", labelFont, brushFont, offsetX, Me.Height - textHeight)
                    End If

                    brushColor.Dispose()
                    brushFont.Dispose()
                    labelFont.Dispose()
                Else
                    _isPageMoveLabelShow = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Dim _isPageMoveLabelShow As Boolean = False
    <Browsable(False)>
    <Description("ページ移動ラベルを表示しているか否かを取得します")>
    Public ReadOnly Property IsPageMoveLabelShow As Boolean
        Get
            Return _isPageMoveLabelShow
        End Get
    End Property

    ''' <summary>
    ''' Is also attached to the owner form and possibly its MyOwner. Ctrl+PageDown (Keys.Next) and
    ''' Ctrl+PageUp (Keys.Prior) change the page within 1 to Count, and releasing Ctrl triggers a
    ''' repaint through the alpha check.
    ''' </summary>
    Private Sub ZaiFwPictuerBoxEx_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        Try
            If Me.IsDisposed Then Exit Sub

            If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                'コントロールキーと同時に押された場合、ページング処理を行う
                If e.KeyCode = Keys.Next Then
                    If _imageFiles.Count > 1 AndAlso Page < _imageFiles.Count Then
                        Page = Page + 1
                    End If
                ElseIf e.KeyCode = Keys.Prior Then
                    If _imageFiles.Count > 1 AndAlso Page > 1 Then
                        Page = Page - 1
                    End If
                End If
            End If

            If GetAlpha() <> nowAlpha Then
                Me.Invalidate()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ZaiFwPictuerBoxEx_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        Try
            If Me.IsDisposed Then Exit Sub

            ' Pressing Ctrl raises GetAlpha to AlphaFocus, so the labels are repainted highlighted
            ' at once.
            If GetAlpha() <> nowAlpha Then
                Me.Invalidate()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Set only by SetOwnerFormEvent, so the MyOwner handlers are removed only when they were
    ''' actually added.
    ''' </summary>
    Private isOwerFormEventHook As Boolean = False
    Private Sub ZaiFwPictuerBoxEx_ParentChanged(sender As Object, e As System.EventArgs) Handles Me.ParentChanged
        Try
            ' Runs only when the control gets a new parent. Handlers are detached from the
            ' previous ownerForm, and from its MyOwner if hooked, before ownerForm is cleared and
            ' Setting runs.
            If Me.Parent IsNot Nothing Then
                If ownerForm IsNot Nothing Then
                    RemoveHandler ownerForm.MouseWheel, AddressOf ZaiFwPictuerBoxEx_MouseWheel
                    RemoveHandler ownerForm.KeyUp, AddressOf ZaiFwPictuerBoxEx_KeyUp
                    RemoveHandler ownerForm.KeyDown, AddressOf ZaiFwPictuerBoxEx_KeyDown
                    If ownerForm.GetType Is GetType(frmZaiFwVoucherImage) Then
                        Dim frm As frmZaiFwVoucherImage = CType(ownerForm, frmZaiFwVoucherImage)

                        If frm.MyOwner IsNot Nothing AndAlso isOwerFormEventHook Then
                            isOwerFormEventHook = False
                            RemoveHandler frm.MyOwner.KeyUp, AddressOf ZaiFwPictuerBoxEx_KeyUp
                            RemoveHandler frm.MyOwner.KeyDown, AddressOf ZaiFwPictuerBoxEx_KeyDown
                        End If
                    End If
                End If

                ownerForm = Nothing
                Setting()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ParentChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ZaiFwZoomPictuerBox_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        ' Setting is rerun on every resize before repainting.
        Setting()
        Me.Invalidate()
    End Sub

    Private Sub ZaiFwZoomPictuerBox_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        Try
            ' Detaches from the owner form and its MyOwner in the same way as ParentChanged, and
            ' frees the current bitmap.
            If currentImage IsNot Nothing Then
                currentImage.Dispose()
            End If

            currentImage = Nothing

            If ownerForm IsNot Nothing Then
                RemoveHandler ownerForm.MouseWheel, AddressOf ZaiFwPictuerBoxEx_MouseWheel
                RemoveHandler ownerForm.KeyUp, AddressOf ZaiFwPictuerBoxEx_KeyUp
                RemoveHandler ownerForm.KeyDown, AddressOf ZaiFwPictuerBoxEx_KeyDown

                If ownerForm.GetType Is GetType(frmZaiFwVoucherImage) Then
                    Dim frm As frmZaiFwVoucherImage = CType(ownerForm, frmZaiFwVoucherImage)

                    If frm.MyOwner IsNot Nothing AndAlso isOwerFormEventHook Then
                        isOwerFormEventHook = False
                        RemoveHandler frm.MyOwner.KeyUp, AddressOf ZaiFwPictuerBoxEx_KeyUp
                        RemoveHandler frm.MyOwner.KeyDown, AddressOf ZaiFwPictuerBoxEx_KeyDown
                    End If
                End If
            End If

            ownerForm = Nothing
        Catch ex As Exception

        End Try
    End Sub

    Const WM_LBUTTONDBLCLK As Integer = &H203
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Dropping the message while labels are shown skips the base handling of the second click
        ' of a fast pair, so quick clicks on a page label do not produce a DoubleClick.
        If m.Msg = WM_LBUTTONDBLCLK AndAlso _isPageMoveLabelShow Then
            Exit Sub
        End If

        MyBase.WndProc(m)
    End Sub

#Region "Private関数"
    ''' <summary>
    ''' The enum has six names, so entries with six fields carry a page column and entries with five
    ''' fields do not.
    ''' </summary>
    Private positionColumnLength As Integer = System.Enum.GetNames(GetType(PositionColumn)).Length

    ''' <summary>
    ''' Every cloned pen is disposed before the dictionary is cleared and rebuilt. Each list item is
    ''' one line; its entries are split on tabs and its fields on commas, e.g. "A,100,200,50,20,1".
    ''' The kind field is never validated, while a non-numeric value in any other field skips the
    ''' entry.
    ''' </summary>
    Private Sub SetAnalysisPosition()
        For Each drawList As List(Of DrawData) In drawAnalysisRectangle.Values
            For Each item As DrawData In drawList
                item.AnalysisPen.Dispose()
            Next
        Next
        drawAnalysisRectangle.Clear()
        For position = 0 To m_AnalysisPosition.Count - 1
            Dim line As String = m_AnalysisPosition(position)
            If line <> String.Empty Then
                For Each pos As String In line.Split(vbTab)
                    Dim positions() As String = pos.Split(",")
                    If positions.Length = positionColumnLength OrElse positions.Length = positionColumnLength - 1 Then
                        Dim isContinue As Boolean = False
                        For i = 1 To positions.Length - 1
                            If Not IsNumeric(positions(i)) Then
                                isContinue = True
                                Exit For
                            End If
                        Next

                        ' Five-field entries, and six-field entries while _page <= 0, are filed
                        ' under the line's index in the list. Six-field entries are kept only when
                        ' their page equals _page and are filed under _page - 1.
                        Dim pageIndex As Integer = position
                        If positions.Length = positionColumnLength AndAlso _page > 0 AndAlso Not isContinue Then
                            '表示中のページのみを解析結果に設定する
                            If CInt(positions(PositionColumn.Page)) <> _page Then
                                isContinue = True
                            Else
                                pageIndex = _page - 1
                            End If
                        End If

                        If Not isContinue Then
                            Dim analysisPen As Pen
                            ' Uppercase codes give solid lines and lowercase codes dashed ones.
                            ' A/T use the amount pen, I/L the invoice pen, D the date pen, and any
                            ' other code the solid amount pen. The shared pen's DashStyle is
                            ' changed and then cloned, so each entry keeps its own style.
                            Select Case positions(PositionColumn.ColumnName)
                                '金額実線
                                Case "A", "T"
                                    analysisPen = m_AmountPen
                                    analysisPen.DashStyle = DashStyle.Solid
                                    'インボイス番号、電話番号
                                Case "I", "L"
                                    analysisPen = m_invoiceNumberPen
                                    analysisPen.DashStyle = DashStyle.Solid
                                    '日付
                                Case "D"
                                    analysisPen = m_DatePen
                                    analysisPen.DashStyle = DashStyle.Solid
                                    '金額破線
                                Case "a", "t"
                                    analysisPen = m_AmountPen
                                    analysisPen.DashStyle = DashStyle.Dash
                                Case "i", "l"
                                    analysisPen = m_invoiceNumberPen
                                    analysisPen.DashStyle = DashStyle.Dash
                                    '日付破線
                                Case "d"
                                    analysisPen = m_DatePen
                                    analysisPen.DashStyle = DashStyle.Dash
                                Case Else
                                    analysisPen = m_AmountPen
                                    analysisPen.DashStyle = DashStyle.Solid
                            End Select
                            analysisPen = CType(analysisPen.Clone(), Pen)

                            If drawAnalysisRectangle.ContainsKey(pageIndex) Then

                                drawAnalysisRectangle(pageIndex).Add(New DrawData With {
                                    .AnalysisRectangle = GetRectangle(positions),
                                    .AnalysisPen = analysisPen
                                })
                            Else
                                drawAnalysisRectangle.Add(pageIndex, New List(Of DrawData) From {
                                    New DrawData With {
                                        .AnalysisRectangle = GetRectangle(positions),
                                        .AnalysisPen = analysisPen
                                    }
                                })
                            End If
                        End If
                    End If
                Next
            ElseIf Not drawAnalysisRectangle.ContainsKey(position) Then
                ' An empty line still registers an empty list under its index, so ContainsKey is
                ' true for that page but nothing is drawn.
                drawAnalysisRectangle.Add(position, New List(Of DrawData))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Scales original pixels by imageRatio * zoomRate and offsets by drawRectangle. The left and
    ''' top edges move out by PenWidth, while the right and bottom stay at the scaled position.
    ''' Example: imageRatio 0.5, zoom 1, drawRectangle.X 10, X 100, width 40 and PenWidth 2 give X
    ''' 58 and Width 22.
    ''' </summary>
    Private Function GetRectangle(ByVal positions As String()) As Rectangle
        Return New Rectangle With {
                 .X = drawRectangle.X + CInt(CInt(positions(PositionColumn.X)) * imageRatio * zoomRate) - PenWidth,
                 .Y = drawRectangle.Y + CInt(CInt(positions(PositionColumn.Y)) * imageRatio * zoomRate) - PenWidth,
                 .Width = CInt(CInt(positions(PositionColumn.Width)) * imageRatio * zoomRate) + PenWidth,
                 .Height = CInt(CInt(positions(PositionColumn.Height)) * imageRatio * zoomRate) + PenWidth
             }
    End Function

    ''' <summary>
    ''' Requires Page between 1 and the file count, because it indexes _imageFiles(Page - 1); the
    ''' previous bitmap is disposed first.
    ''' </summary>
    Private Sub SetImage()
        If currentImage IsNot Nothing Then
            currentImage.Dispose()
        End If

        If IO.File.Exists(_imageFiles(Page - 1)) Then
            currentImage = ZaiFwUIUtil.GetExifInfoReflectionImage(_imageFiles(Page - 1))
        Else

            ' A missing page file becomes a 300×300 transparent bitmap, and NoImage reports the
            ' first file's path, not the current page's.
            currentImage = New Bitmap(300, 300, Imaging.PixelFormat.Format32bppArgb)
            RaiseEvent NoImage(_imageFiles(0))
            Using g As Graphics = Graphics.FromImage(currentImage)
                g.Clear(Color.Transparent)

                ' The placeholder text is drawn only when the first file exists.
                If IO.File.Exists(_imageFiles(0)) Then
                    g.SmoothingMode = SmoothingMode.AntiAlias
                    g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias

                    Dim strWork As String = "準備中"
                    Dim intWidth As Integer = currentImage.Width
                    Dim intHeight As Integer = currentImage.Height
                    Dim intXWork As Single = intWidth * 3 / 5
                    Dim intXStart As Single = intWidth * 1 / 5
                    Dim intYStart As Single = intHeight * 3 / 5
                    Dim intSize As Single = 16.0!
                    Dim objFont As Font = New Font("MS UI Gothic", intSize, FontStyle.Bold)

                    Dim objSizeF As SizeF = g.MeasureString(strWork, objFont)
                    ' The text is measured at 16pt and scaled to fill the middle three fifths
                    ' (180px), then enlarged by 100/60. A measured width of 60 gives a ratio of 3
                    ' × 1.667 = 5, so an 80pt font.
                    Dim fltRatio As Single = intXWork / objSizeF.Width  '取り敢えず横幅に合わす
                    fltRatio *= 100 / 60   'ちょっと大きめに調整

                    objFont.Dispose()
                    objFont = New Font("MS UI Gothic", intSize * fltRatio, FontStyle.Bold)
                    objSizeF = g.MeasureString(strWork, objFont)
                    ' Centred horizontally inside the middle band and vertically in the bitmap.
                    Dim fltXStart As Single = intXStart + (intXWork - objSizeF.Width) / 2
                    Dim fltYStart As Single = (intHeight - objSizeF.Height) / 2 '上下中央に表示

                    Using objBrush As New SolidBrush(Color.Red)
                        g.DrawString(strWork, objFont, objBrush, fltXStart, fltYStart)
                    End Using
                    objFont.Dispose()
                End If
            End Using
        End If

        ' Setting runs for every newly loaded image, placeholder included.
        Setting()
    End Sub

    Private Function GetAlpha() As Integer
        ' Holding Ctrl highlights the labels wherever the cursor is.
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Return AlphaFocus
        End If

        Return GetAlphaForPageArea()
    End Function

    ''' <summary>
    ''' Returns 0 when the cursor is outside the control. It returns AlphaFocus in the top band (y
    ''' &lt;= textHeight or y &lt; 10% of Height) when a previous page exists, and in the bottom
    ''' band when a next page exists; otherwise it returns 64. With Height 400 the bands are y &lt;
    ''' 40 and y &gt; 360, and they span the full width, unlike MouseUp's textWidth hit area. With
    ''' isPageCheck False the page checks are skipped.
    ''' </summary>
    Private Function GetAlphaForPageArea(Optional ByVal isPageCheck As Boolean = True) As Integer
        Dim mousePoint As Point = PointToClient(System.Windows.Forms.Cursor.Position)
        If mousePoint.X < 0 OrElse mousePoint.Y < 0 OrElse mousePoint.X > Me.Width OrElse mousePoint.Y > Me.Height Then
            Return 0
        ElseIf Not isPageCheck OrElse (isPageCheck AndAlso Page > 1) Then
            If mousePoint.Y >= 0 AndAlso (mousePoint.Y <= textHeight OrElse mousePoint.Y < Me.Height * 0.1) Then
                Return AlphaFocus
            End If
        End If
        If Not isPageCheck OrElse (isPageCheck AndAlso _imageFiles IsNot Nothing AndAlso Page < _imageFiles.Count) Then
            If mousePoint.Y <= Me.Height AndAlso (mousePoint.Y >= (Me.Height - textHeight) OrElse mousePoint.Y > Me.Height - Me.Height * 0.1) Then
                Return AlphaFocus
            End If
        End If
        Return 64
    End Function

    ''' <summary>
    ''' Reverses GetRectangle's mapping: removes the drawRectangle origin and PenWidth, then divides
    ''' by the displayed scale per axis. Example: drawRectangle X 10 and width 500 for a 1000px
    ''' image; a click at x 112 gives (112 - 10 - 2) / 0.5 = 200.
    ''' </summary>
    Private Function ConvertScreenToOriginalPoint(ByVal mousePoint As Point) As Point
        Dim X As Integer
        Dim Y As Integer

        ' マウスでクリックした座標(Screen座標)を
        ' Image座標に変換する
        Dim screenpt As PointF = mousePoint

        ' Screen座標から描画開始位置を引く
        screenpt.X -= drawRectangle.X
        screenpt.Y -= drawRectangle.Y

        screenpt.X -= PenWidth
        screenpt.Y -= PenWidth

        ' Without an image, or with a zero-size draw area, returns Point.Empty, which also avoids
        ' dividing by zero.
        If currentImage Is Nothing OrElse drawRectangle.Width = 0 OrElse drawRectangle.Height = 0 Then
            Return Point.Empty
        End If

        ' 拡大率で割る
        Dim scaleWidth As Single = CSng(drawRectangle.Width) / CSng(currentImage.Width)
        Dim scaleHeight As Single = CSng(drawRectangle.Height) / CSng(currentImage.Height)

        X = CInt(Math.Round(screenpt.X / scaleWidth))
        Y = CInt(Math.Round(screenpt.Y / scaleHeight))

        Return New Point(X, Y)
    End Function
#End Region

    ''' <summary>
    ''' True when the cursor is in the top or bottom band, whether or not those pages exist and
    ''' regardless of Ctrl; false outside the control.
    ''' </summary>
    Public Function CheckPageArea() As Boolean
        Dim alpha As Integer = GetAlphaForPageArea(False)
        Return Not (alpha = 0 OrElse alpha = 64)
    End Function

    Public Sub SetOwnerFormEvent()
        ' The GetType Is comparison matches only frmZaiFwVoucherImage itself, not subclasses;
        ' nothing happens while ownerForm is Nothing.
        If ownerForm IsNot Nothing AndAlso ownerForm.GetType Is GetType(frmZaiFwVoucherImage) Then
            Dim frm As frmZaiFwVoucherImage = CType(ownerForm, frmZaiFwVoucherImage)
            If frm.MyOwner IsNot Nothing Then
                ' The flag lets ParentChanged and Disposed know the MyOwner handlers need
                ' removing.
                isOwerFormEventHook = True
                AddHandler frm.MyOwner.KeyUp, AddressOf ZaiFwPictuerBoxEx_KeyUp
                AddHandler frm.MyOwner.KeyDown, AddressOf ZaiFwPictuerBoxEx_KeyDown
            End If
            frm = Nothing
        End If
    End Sub

    Private _page As Integer = -1
    <Description("表示するイメージファイルが複数ある場合、表示するページ数を取得または設定します")>
    <DefaultValue(-1)>
    <Category("Jalnorex")>
    Public Property Page As Integer
        Get
            Return _page
        End Get
        Set(value As Integer)
            ' Clamps the value: with 3 files, 5 becomes 3 and 0 becomes 1, while a negative value
            ' stays as it is and clears the image. An empty list with 1 yields 0, which also means
            ' no page.
            If _imageFiles Is Nothing Then
                _page = -1
            ElseIf _imageFiles.Count < value Then
                _page = _imageFiles.Count
            Else
                _page = If(value = 0, 1, value)
            End If

            If _page > 0 Then
                ' The positions are reparsed before loading because six-field entries are filtered
                ' by the new _page. Setting the same page again reloads the file and raises
                ' PageChange.
                SetAnalysisPosition()
                SetImage()
                RaiseEvent PageChange()
            Else
                If currentImage IsNot Nothing Then
                    currentImage.Dispose()
                    currentImage = Nothing
                End If
            End If
        End Set
    End Property

    <Description("現在表示しているイメージのサイズを取得します")>
    <Browsable(False)>
    Public ReadOnly Property GetDisplayImageSize() As Size
        Get
            ' This is the bitmap's own pixel size, which is 300×300 for the placeholder; with no
            ' image the default Size (0, 0) is returned.
            If currentImage IsNot Nothing Then
                Return currentImage.Size
            End If

            Return Nothing
        End Get
    End Property

    Public Sub ClearAnalysisPosition()
        ' Clears the list in place, so a list the caller passed to AnalysisPosition is emptied
        ' too, because the setter kept its reference.
        m_AnalysisPosition.Clear()
        SetAnalysisPosition()
        Me.Invalidate()
    End Sub


End Class
