' Adds drag-rectangle multi-selection to the thumbnail panel of the receipt import form, plus
' helpers the form uses for path storage, duplicate-image flags, folder watching, the zoom viewer
' and PDF conversion interrupts. SelectionOverlay is a click-through control that draws an
' animated dashed frame and shapes its own region to that frame. DragSelectManager watches
' left-button down, move and up for the whole application through a message filter and drives the
' overlay while a drag lasts. On release it raises SelectedControl with the panel's children that
' the rectangle hits. The form creates both on Load, rebuilds _multiSelected in the event handler,
' and shuts the manager down on FormClosed.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.Input

Partial Public Class frmZaiFtReceiptDataImportThumbnail
    Inherits frmZaiFwFormBase

    Implements IMessageFilter

#Region "child class"
    ''' <summary>
    ''' 選択管理クラス
    ''' </summary>
    Public Class SelectionOverlay
        Inherits Control

#Region "Fields"
        ''' <summary>
        ''' Frame position in overlay client coordinates; Rectangle.Empty means no frame, and
        ''' OnPaint, OnAnimTick and ClearSelection all treat IsEmpty as "nothing shown".
        ''' </summary>
        Private _selectionRect As Rectangle = Rectangle.Empty
        Private focusAnimationPen As Drawing.Pen

        '点線のアニメーション（Marching Ants）
        Private _animTimer As Timer
        ''' <summary>
        ''' The dash offset cycles between these bounds, moving 0.8 every 30 ms; from 6.4 the next
        ''' tick gives 7.2, which exceeds 7.0 and wraps to 0.0 + 0.2 = 0.2.
        ''' </summary>
        Private _dashOffsetMin As Single = 0.0F
        Private _dashOffsetMax As Single = 7.0F
        Private _dashStep As Single = 0.8F
        Private _animIntervalMs As Integer = 30
#End Region

        ' コンストラクタ
        Public Sub New()

            ' The pen width also sets the thickness of the overlay region and the invalidation
            ' margin, so changing it here affects more than the drawn line.
            focusAnimationPen = New Drawing.Pen(Drawing.Color.DodgerBlue, 4) With
            {
                .DashStyle = Drawing2D.DashStyle.Custom,
                .DashPattern = New Single() {5.0F, 3.0F, 5.0F, 3.0F},  '破線長/間隔をパターンで指定
                .DashOffset = 0.0F,
                .DashCap = Drawing2D.DashCap.Flat                      '角を角張らせる
            }

            ' OnPaintBackground is empty, so only the frame stroke is painted; everything else the
            ' overlay covers comes from its region.
            Me.SetStyle(
                ControlStyles.UserPaint Or
                ControlStyles.AllPaintingInWmPaint Or
                ControlStyles.OptimizedDoubleBuffer Or
                ControlStyles.SupportsTransparentBackColor,
                True
        )

            ' Stays hidden until ShowSelection, and TabStop is off so the overlay is never reached
            ' by the Tab key.
            Me.Visible = False
            Me.TabStop = False

            ' Created stopped; ShowSelection starts it and ClearSelection stops it, so the
            ' animation only runs while a frame is shown.
            _animTimer = New Timer With {.Interval = _animIntervalMs}
            AddHandler _animTimer.Tick, AddressOf OnAnimTick

        End Sub

        ' Dispose
        Protected Overrides Sub Dispose(disposing As Boolean)
            ' The Tick handler is removed before the timer is disposed, so a pending tick cannot
            ' reach a disposed pen.
            If disposing Then
                If _animTimer IsNot Nothing Then
                    RemoveHandler _animTimer.Tick, AddressOf OnAnimTick
                    _animTimer.Dispose() : _animTimer = Nothing
                End If
                If focusAnimationPen IsNot Nothing Then
                    focusAnimationPen.Dispose() : focusAnimationPen = Nothing
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        ' クリックを透過する
        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_NCHITTEST As Int32 = &H84
            ' Returning -1 (HTTRANSPARENT) for WM_NCHITTEST lets mouse input pass to the window
            ' underneath, so thumbnails stay clickable through the overlay.
            If m.Msg = WM_NCHITTEST Then
                m.Result = New IntPtr(-1)
                Return
            End If
            MyBase.WndProc(m)
        End Sub

        ' 描画
        Protected Overrides Sub OnPaintBackground(pevent As PaintEventArgs)
            'OnPaintBackgroundは消す
        End Sub

        ' 枠線で描く
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Me.IsDisposed Then Return
            MyBase.OnPaint(e)

            ' Nothing is drawn once the selection is cleared or after Dispose has released the
            ' pen.
            If _selectionRect.IsEmpty Then Return
            If focusAnimationPen Is Nothing Then Return

            If Not _selectionRect.IsEmpty Then
                ' Antialiasing is turned off so the dashed edges stay on whole pixels.
                e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.None
                e.Graphics.DrawRectangle(focusAnimationPen, _selectionRect)
            End If

        End Sub

        ' アニメーション
        Private Sub OnAnimTick(sender As Object, e As EventArgs)
            ' Ticks arriving after the overlay is hidden or cleared are ignored rather than
            ' repainting.
            If Not Me.Visible Then Return
            If _selectionRect.IsEmpty Then Return

            Dim f = focusAnimationPen.DashOffset + _dashStep
            If f > _dashOffsetMax Then
                f = _dashOffsetMin + (f - _dashOffsetMax)
            End If
            focusAnimationPen.DashOffset = f

            ' Only the frame area plus a margin of pen width + 2 is repainted; with width 4 the
            ' rectangle grows by 6 pixels on every side.
            Dim invalid = InflateRect(_selectionRect, CInt(focusAnimationPen.Width) + 2)
            Me.Invalidate(invalid)

        End Sub

        ' 枠を表示
        Public Sub ShowSelection(ByVal rectClientInOverlay As Rectangle)
            If Me.IsDisposed Then Return
            ' Drags toward the upper left give negative sizes; (100,50,-30,20) becomes
            ' (70,50,30,20), because Right = 100 + (-30) = 70.
            Dim normalized = NormalizeRect(rectClientInOverlay)
            ' A click with no movement yields a zero-size rectangle; forcing at least 1x1 keeps
            ' later size checks and the drawn frame working.
            If normalized.Width < 1 Then normalized.Width = 1
            If normalized.Height < 1 Then normalized.Height = 1

            ' The previous position is kept so the union repaint erases the old frame as well as
            ' drawing the new one.
            Dim oldRect = _selectionRect
            _selectionRect = normalized

            ' The region is rebuilt each time so that only the frame band belongs to the overlay
            ' window.
            UpdateRegionForFrame(_selectionRect, CInt(focusAnimationPen.Width))

            Dim pad = CInt(focusAnimationPen.Width) + 2
            Dim invalid = Rectangle.Union(InflateRect(oldRect, pad), InflateRect(_selectionRect, pad))

            If Not Me.Visible Then Me.Visible = True
            ' The first ShowSelection of a drag makes the overlay visible and starts the
            ' animation; later calls only move the frame.
            If Not _animTimer.Enabled Then _animTimer.Start()
            If Not invalid.IsEmpty Then Me.Invalidate(invalid)
        End Sub

        ' 枠を消す
        Public Sub ClearSelection()
            If Me.IsDisposed Then Return
            ' Repeated clears are skipped once the frame is gone and the overlay is hidden.
            If _selectionRect.IsEmpty AndAlso Not Me.Visible Then Return

            Dim pad = CInt(focusAnimationPen.Width) + 2
            ' The repaint area is computed before the rectangle is reset, because InflateRect
            ' returns Empty for an empty rectangle.
            Dim invalid = InflateRect(_selectionRect, pad)

            _selectionRect = Rectangle.Empty
            Me.Region = Nothing
            Me.Visible = False
            If _animTimer.Enabled Then _animTimer.Stop()
            ' Resetting the offset makes every new drag start the animation at the same dash
            ' phase.
            focusAnimationPen.DashOffset = _dashOffsetMin

            If Not invalid.IsEmpty Then Me.Invalidate(invalid)
        End Sub

        ' 枠の幅（タイマー用）
        Public ReadOnly Property FrameWidth As Integer
            Get
                ' The Single pen width is converted with CInt, so fractional widths are rounded.
                Return CInt(focusAnimationPen.Width)
            End Get
        End Property

        ' 枠色と太さ
        Public Sub SetPenAppearance(ByVal color As Color, ByVal width As Integer, ByVal pattern As Single())
            ' Width is clamped to at least 1; a pattern that is Nothing or has fewer than two
            ' entries falls back to a plain Dash style with {5, 3}.
            focusAnimationPen.Color = color
            focusAnimationPen.Width = Math.Max(1, width)
            If pattern IsNot Nothing AndAlso pattern.Length >= 2 Then
                focusAnimationPen.DashStyle = Drawing2D.DashStyle.Custom
                focusAnimationPen.DashPattern = pattern
            Else
                focusAnimationPen.DashStyle = Drawing2D.DashStyle.Dash
                focusAnimationPen.DashPattern = New Single() {5.0F, 3.0F}
            End If
            ' A shown frame gets its region rebuilt and repainted because the band thickness may
            ' have changed.
            If Not _selectionRect.IsEmpty Then
                UpdateRegionForFrame(_selectionRect, CInt(focusAnimationPen.Width))
                Me.Invalidate(InflateRect(_selectionRect, CInt(focusAnimationPen.Width) + 2))
            End If
        End Sub

        ' サブルーチン
        Private Shared Function NormalizeRect(ByVal r As Rectangle) As Rectangle
            If r.Width < 0 Then r = New Rectangle(r.Right, r.Y, -r.Width, r.Height)
            If r.Height < 0 Then r = New Rectangle(r.X, r.Bottom, r.Width, -r.Height)
            Return r
        End Function

        ''' <summary>
        ''' Rectangle is a structure passed ByVal, so Inflate changes only the local copy; empty
        ''' input stays Empty, so callers skip invalidation.
        ''' </summary>
        Private Shared Function InflateRect(ByVal r As Rectangle, ByVal m As Integer) As Rectangle
            If r.IsEmpty Then Return r
            r.Inflate(m, m)
            Return r
        End Function

        ''' <summary>
        ''' Builds four strips of thickness bw along the frame edges; for frame (10,10,100,50) and
        ''' bw 4: top (10,10,100,4), bottom (10,56,100,4), left (10,10,4,50), right (106,10,4,50).
        ''' </summary>
        Private Sub UpdateRegionForFrame(ByVal frameRect As Rectangle, ByVal bw As Integer)

            If frameRect.IsEmpty Then
                Me.Region = Nothing
                Return
            End If

            Dim gp As New Drawing2D.GraphicsPath
            gp.AddRectangle(New Rectangle(frameRect.X, frameRect.Y, frameRect.Width, bw))                     '上
            gp.AddRectangle(New Rectangle(frameRect.X, frameRect.Bottom - bw, frameRect.Width, bw))           '下
            gp.AddRectangle(New Rectangle(frameRect.X, frameRect.Y, bw, frameRect.Height))                    '左
            gp.AddRectangle(New Rectangle(frameRect.Right - bw, frameRect.Y, bw, frameRect.Height))           '右
            Me.Region = New Region(gp)
            gp.Dispose()
        End Sub

    End Class

    'オーバーレイ上でドラッグを管理：開始/更新/終了でオーバーレイをON/OFF
    Partial Public Class DragSelectManager
        Implements IMessageFilter, IDisposable

#Region "Fields"

        Private ReadOnly _flp As FlowLayoutPanel
        Private ReadOnly _overlay As SelectionOverlay
        ''' <summary>
        ''' True only between an accepted mouse-down and the next mouse-up; move and up messages are
        ''' ignored otherwise.
        ''' </summary>
        Private _isSelecting As Boolean = False
        Private _startLogical As Point
        ''' <summary>
        ''' The last pointer position seen during the drag; mouse-up computes the selection from
        ''' this point, not from the release position.
        ''' </summary>
        Private _lastClientMouse As Point
        Private _autoScrollTimer As Timer
        ''' <summary>
        ''' False selects every child the rectangle touches; True would select only children lying
        ''' fully inside it.
        ''' </summary>
        Private _selectModeContains As Boolean = False

        Private Const EdgeThreshold As Int32 = 24
        Private Const ScrollStep As Int32 = 32
        Private Const TimerIntervalMs As Int32 = 20

        ''' <summary>
        ''' Set by RequestShutdown; every mouse handler returns at once after that.
        ''' </summary>
        Private _isShuttingDown As Boolean = False

#End Region

#Region "property"

        ''' <summary>
        ''' Controls checked on mouse-down: a focused JalnorexComboEditor whose list is dropped down
        ''' stops a drag from starting.
        ''' </summary>
        Public Property OutsideFocusControl As List(Of Control) = New List(Of Control)

#End Region

        '初期化
        Public Sub New(ByVal flp As FlowLayoutPanel, ByVal overlay As SelectionOverlay)

            _flp = flp
            _overlay = overlay

            ' Keeps the overlay aligned with the panel when the panel or its parent moves, resizes
            ' or lays out; the immediate call sets the starting bounds, and RequestShutdown
            ' removes these handlers.
            AddHandler _flp.Parent.Resize, AddressOf SyncOverlayBounds
            AddHandler _flp.Parent.Layout, AddressOf SyncOverlayBounds
            AddHandler _flp.SizeChanged, AddressOf SyncOverlayBounds
            AddHandler _flp.LocationChanged, AddressOf SyncOverlayBounds
            SyncOverlayBounds(Nothing, EventArgs.Empty)

            ' The auto-scroll timer runs only from mouse-down to mouse-up.
            _autoScrollTimer = New Timer With {.Interval = TimerIntervalMs}
            AddHandler _autoScrollTimer.Tick, AddressOf OnAutoScrollTick
            ' The filter sees every message of this thread's message loop, so RemoveMessageFilter
            ' in RequestShutdown is required to stop it.
            Application.AddMessageFilter(Me)

        End Sub

        ' Dispose
        Private _disposed As Boolean = False

        ''' <summary>
        ''' Dispose can be called more than once; the form calls RequestShutdown and then Dispose,
        ''' and repeating RequestShutdown only removes already removed handlers.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If _disposed Then Exit Sub
            _disposed = True
            RequestShutdown()
            If _autoScrollTimer IsNot Nothing Then
                RemoveHandler _autoScrollTimer.Tick, AddressOf OnAutoScrollTick
                _autoScrollTimer.Dispose() : _autoScrollTimer = Nothing
            End If
            GC.SuppressFinalize(Me)
        End Sub

        Public Sub RequestShutdown()
            _isShuttingDown = True
            If _autoScrollTimer IsNot Nothing Then
                RemoveHandler _autoScrollTimer.Tick, AddressOf OnAutoScrollTick
                _autoScrollTimer.Stop()
            End If
            Application.RemoveMessageFilter(Me)

            If _flp IsNot Nothing Then
                ' The parent may already be gone at close time, so its handlers are removed only
                ' when it still exists.
                If _flp.Parent IsNot Nothing Then
                    RemoveHandler _flp.Parent.Resize, AddressOf SyncOverlayBounds
                    RemoveHandler _flp.Parent.Layout, AddressOf SyncOverlayBounds
                End If
                RemoveHandler _flp.SizeChanged, AddressOf SyncOverlayBounds
                RemoveHandler _flp.LocationChanged, AddressOf SyncOverlayBounds

            End If
        End Sub

#Region "override メソッド"
        'メッセージの処理
        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage

            Const WM_LBUTTONDOWN As Int32 = &H201
            Const WM_MOUSEMOVE As Int32 = &H200
            Const WM_LBUTTONUP As Int32 = &H202

            ' Each handler returns False on every path, so the filter only watches these messages
            ' and never stops them from being delivered.
            Select Case m.Msg
                Case WM_LBUTTONDOWN
                    Return HandleMouseDown()

                Case WM_MOUSEMOVE
                    Return HandleMouseMove()

                Case WM_LBUTTONUP
                    Return HandleMouseUp()

                Case Else
                    Return False
            End Select

        End Function

        '左クリックされたらドラッグ開始
        Private Function HandleMouseDown() As Boolean

            If _isShuttingDown OrElse _flp Is Nothing OrElse _flp.IsDisposed Then Return False
            ' MousePosition is in screen coordinates, so the point is correct even when the
            ' message targets a child thumbnail window.
            Dim clientPt = _flp.PointToClient(MousePosition)
            Dim clientRect = _flp.ClientRectangle
            If Not clientRect.Contains(clientPt) Then Return False 'パネル外ならなにもしない
            ' A press on a thumbnail's check box does not start a drag, so the check box toggles
            ' normally.
            If IsOnChildCheckedEditor(clientPt) Then Return False
            Dim frm = _flp.FindForm()
            ' Clicks are only handled while this form is the active form and holds the focus.
            If frm Is Nothing OrElse Form.ActiveForm IsNot frm OrElse Not frm.ContainsFocus Then Return False 'もし親フォームがアクティブでないならなにもしない

            For Each c As Control In OutsideFocusControl
                If c.Focused Then
                    ' The type test is exact, so subclasses of JalnorexComboEditor are not
                    ' checked.
                    If c.GetType Is GetType(JalnorexComboEditor) Then
                        Dim temp As Combo = DirectCast(c, JalnorexComboEditor)
                        If temp.DroppedDown Then
                            Return False ' コンボてぎスタート時動作キャンセル
                        End If
                    End If
                End If
            Next

            _isSelecting = True
            _lastClientMouse = clientPt '現在のクライアント座標を仮で入れる
            _startLogical = ClientToLogical(clientPt) '_startLogical：論理座標
            ' The first frame is zero-size at the anchor; ShowSelection widens it to 1x1.
            ShowOverlayRect(_startLogical, _startLogical)
            _autoScrollTimer.Start()

            Return False

        End Function

        'マウス左クリック中移動
        Private Function HandleMouseMove() As Boolean

            If _isShuttingDown OrElse _flp Is Nothing OrElse _flp.IsDisposed Then Return False
            If Not _isSelecting Then Return False
            Dim clientPt = _flp.PointToClient(MousePosition)
            _lastClientMouse = clientPt
            Dim curLogical = ClientToLogical(clientPt)
            ' Only the overlay frame is updated while moving; the selection is computed once, on
            ' mouse-up.
            ShowOverlayRect(_startLogical, curLogical)
            ' 行列再配置等は行わず、オーバーレイ枠のみ更新する（安定化）

            Return False

        End Function

        'マウスリリース時に選択判定
        Private Function HandleMouseUp() As Boolean

            If _isShuttingDown OrElse _flp Is Nothing OrElse _flp.IsDisposed Then Return False
            If Not _isSelecting Then Return False
            ' Dragging state is reset and the overlay cleared before SelectedControl is raised.
            _isSelecting = False
            _autoScrollTimer.Stop()
            _overlay.ClearSelection()
            Dim endLogical = ClientToLogical(_lastClientMouse)
            Dim selRect = MakeRect(_startLogical, endLogical)
            Dim targer As New List(Of Control)
            For Each c As Control In _flp.Controls
                Dim cb = BoundsToLogical(c.Bounds)
                ' Example: selection (0,0,100,100) and child (90,90,50,50) intersect, so the child
                ' is chosen in the default mode, but the selection does not contain it.
                Dim selected As Boolean = If(_selectModeContains, selRect.Contains(cb), selRect.IntersectsWith(cb))
                If selected Then targer.Add(c)
            Next

            ' An empty result raises no event, so a drag that hits nothing leaves the form's
            ' current multi-selection unchanged.
            If targer.Count > 0 Then
                RaiseEvent SelectedControl(targer)
            End If

            Return False

        End Function

        Private Function IsOnChildCheckedEditor(ByVal clientPt As Point) As Boolean

            ' GetChildAtPoint returns only direct children of the panel; the check box is then
            ' searched inside that child.
            Dim child = _flp.GetChildAtPoint(clientPt, GetChildAtPointSkip.None)
            If child Is Nothing Then Return False
            Dim ck = TryGetCheckedEditor(child)
            If ck Is Nothing OrElse Not ck.Visible OrElse Not ck.Enabled Then Return False
            If TypeOf ck IsNot CheckBox Then Return False
            ' The panel point is converted to the child's client coordinates through screen
            ' coordinates before the hit test.
            Dim pt = child.PointToClient(_flp.PointToScreen(clientPt))
            Return ck.Bounds.Contains(pt)

        End Function

        ''' <summary>
        ''' flpのChildチェックボックスを取得
        ''' </summary>
        ''' <param name="owner"></param>
        ''' <returns></returns>
        Public Shared Function TryGetCheckedEditor(ByVal owner As Control) As CheckBox

            If owner Is Nothing Then Return Nothing
            Return FindFirstByTypeRecursive(Of CheckBox)(owner)

        End Function

        ''' <summary>
        ''' Direct children are checked before any recursion, so a CheckBox one level down wins over
        ''' a deeper one found in an earlier branch.
        ''' </summary>
        Private Shared Function FindFirstByTypeRecursive(Of T As Control)(ByVal root As Control) As T

            If root Is Nothing Then Return Nothing

            For Each c As Control In root.Controls
                Dim m As T = TryCast(c, T)
                If m IsNot Nothing Then Return m
            Next

            For Each c As Control In root.Controls
                Dim m As T = FindFirstByTypeRecursive(Of T)(c)
                If m IsNot Nothing Then Return m
            Next

            Return Nothing

        End Function

#End Region

#Region "event"
        '選択が確定したときに発火するイベント
        Public Event SelectedControl As SelectedControlEventHandler

#End Region

    End Class

#End Region

#Region "Fields"
#End Region

#Region "Properties"

    ''' <summary>
    ''' WithEvents lets the Handles clause below bind to SelectedControl; setting the field to
    ''' Nothing detaches it.
    ''' </summary>
    Private WithEvents _manager As DragSelectManager

#End Region

#Region "Controls"
#End Region

    ''' <summary>
    ''' Stores m_LocalFolderPath under the key "LocalFolder", or "LocalFolder:" plus the KomonsakiID
    ''' when the first M_ZaiFintechInfo row enables that flag; in that case a plain "LocalFolder"
    ''' entry is added only if none exists.
    ''' </summary>
    Private Sub SetLocalFolderPath()
        Dim PathInfo As New PathInfoData
        PathInfo.FormID = Me.FormID
        PathInfo.HelpID = Me.HelpID
        If ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).IsKomonsakiLocalFolder Then
            PathInfo.Control = String.Format("LocalFolder:{0}", Me.UserContext.Komonsaki.KomonsakiID)
        Else
            PathInfo.Control = "LocalFolder"
        End If
        PathInfo.Path = m_LocalFolderPath
        PathController.Instance.SetPathInfo(PathInfo)

        If ReceiptImportData.FintechInfoData.M_ZaiFintechInfo(0).IsKomonsakiLocalFolder Then
            Dim defaultLocal = PathController.Instance.GetPathInfo(Me.FormID, Me.HelpID, "LocalFolder")
            If defaultLocal Is Nothing Then
                defaultLocal = New PathInfoData
                defaultLocal.FormID = Me.FormID
                defaultLocal.HelpID = Me.HelpID
                defaultLocal.Control = "LocalFolder"
                defaultLocal.Path = m_LocalFolderPath
                PathController.Instance.SetPathInfo(defaultLocal)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first thumbnail with a given hash is never flagged; a later one is flagged only when
    ''' imageDuplicationList counts the hash above 1 and its status is None or NewImplant. With
    ''' three copies counted as 3, the first gets False and the other two True.
    ''' </summary>
    Private Sub ResetImageDuplication()
        Dim confirmedImagesHash As New List(Of String)
        Dim IsConfirmedImage As Boolean = False
        Dim hash As String
        For Each Content As ZaiFtFintechThumbnailControl In pnlThumbnail.Controls
            ' Thumbnails without a hash or marked for destruction keep whatever duplicate flag
            ' they had.
            If Content.ImageHash IsNot Nothing AndAlso Not Content.IsDestroyControl Then
                '画像に重複が存在しないかチェック
                hash = BitConverter.ToString(Content.ImageHash).Replace("-", "")
                If confirmedImagesHash.Contains(hash) Then
                    '重複有り
                    If imageDuplicationList.ContainsKey(hash) Then
                        If imageDuplicationList(hash) > 1 Then
                            If Content.ImageStatus = ZaiFw2Const.FintechThumbnailControl.Status.None OrElse
                                Content.ImageStatus = ZaiFw2Const.FintechThumbnailControl.Status.NewImplant Then
                                Content.IsImageDuplication = True
                                Continue For
                            End If
                        End If
                    End If
                    Content.IsImageDuplication = False
                Else
                    '重複なし
                    Content.IsImageDuplication = False
                    confirmedImagesHash.Add(hash)
                End If
            End If
        Next
        confirmedImagesHash.Clear()
        confirmedImagesHash = Nothing
    End Sub

    ''' <summary>
    ''' SynchronizingObject = Me delivers watcher events on the form's UI thread; Created, Changed
    ''' and Deleted share one handler, and RemoveFolderWatch detaches the same handlers.
    ''' </summary>
    Private Sub SetFolderWatch(path As String)
        watcher = New System.IO.FileSystemWatcher()
        watcher.Path = path
        watcher.NotifyFilter = (System.IO.NotifyFilters.DirectoryName Or System.IO.NotifyFilters.FileName Or
                          System.IO.NotifyFilters.LastWrite)
        watcher.Filter = "*"
        watcher.SynchronizingObject = Me
        AddHandler watcher.Changed, AddressOf watcher_Changed
        AddHandler watcher.Created, AddressOf watcher_Changed
        AddHandler watcher.Deleted, AddressOf watcher_Changed
        AddHandler watcher.Renamed, AddressOf watcher_Renamed
        watcher.EnableRaisingEvents = True

    End Sub

    Private Sub RemoveFolderWatch()
        If watcher Is Nothing = False Then
            watcher.EnableRaisingEvents = False
            RemoveHandler watcher.Changed, AddressOf watcher_Changed
            RemoveHandler watcher.Created, AddressOf watcher_Changed
            RemoveHandler watcher.Deleted, AddressOf watcher_Changed
            RemoveHandler watcher.Renamed, AddressOf watcher_Renamed
            watcher.Dispose()
            watcher = Nothing
        End If
    End Sub

    ''' <summary>
    ''' A new viewer form is created on each call, and SetZoomImage runs before ShowVoucherImage, so
    ''' the image is loaded before the viewer is shown.
    ''' </summary>
    Private Sub ZoomImageWindow()
        pnlZoomImage.Visible = False
        picZoomImage.ImageFiles = Nothing
        frmVoucherImage = New frmZaiFwVoucherImage

        AddHandler frmVoucherImage.FormClosed, AddressOf frmVoucherImage_Closed
        AddHandler frmVoucherImage.NoImage, AddressOf picZoomImage_NoImage

        IsImageImplant = False

        Call SetZoomImage()
        Call ShowVoucherImage()

    End Sub

    Private Sub ShowVoucherImage()

        '画像ビューア表示
        frmVoucherImage.Show(Me.Owner)

        ' Index -8 is GWL_HWNDPARENT, so this sets the viewer's owner window to this form.
        SetWindowLong(frmVoucherImage.Handle, -8, Me.Handle) '親に

    End Sub

    Private Sub MultSelectClear()
        For Each target As ZaiFtFintechThumbnailControl In _multiSelected
            ' The thumbnail that currently has focus keeps its focus look; all entries are still
            ' removed from the list.
            If target IsNot ActiveControl Then '現在のフォーカスコントロール以外のフォーカス解除
                target.SetUnFocus()
            End If
        Next
        _multiSelected.Clear()
    End Sub

    ''' <summary>
    ''' PDF変換中断リストに追加する
    ''' </summary>
    ''' <param name="path"></param>
    Private Sub SetInterrupt(ByVal path As String)

        ' "C:\w\scan_001.jpg" splits into "C:\w\scan" and "001.jpg", giving "C:\w\scan.pdf";
        ' underscores earlier in the path are joined back, and a name without one is skipped.
        Dim tempList As String() = path.Split("_"c)  'FileName_XXX.jpg ファイル名から_XXXを除外してPDFを割り出す

        If tempList.Length > 1 Then

            Dim str As String = String.Join("_", tempList.Take(tempList.Length - 1)) & ".pdf"

            If IO.File.Exists(str) AndAlso pdfConvInterrupt.Contains(str) = False Then

                SyncLock pdfConvInterrupt
                    pdfConvInterrupt.Add(str)
                End SyncLock

                ' A suspended thumbnail thread is resumed once a PDF has been queued for
                ' interruption.
                If threadImageThumbnail.ThreadState = Threading.ThreadState.Suspended Then
                    threadImageThumbnail.Resume()
                End If

            End If

        End If

    End Sub

    Private Sub frmZaiFtReceiptDataImportThumbnail_UserControlMultiSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' The overlay is placed in front of the thumbnail panel; the manager's bounds handlers
            ' then fit it over the panel.
            _overlay = New SelectionOverlay()
            Me.pnlUpperRight.Controls.Add(_overlay)
            _overlay.BringToFront()

            _manager = New DragSelectManager(pnlThumbnail, _overlay)
            ' Registering cboAiteKamoku means an open dropdown on it blocks a drag from starting.
            _manager.OutsideFocusControl.Add(cboAiteKamoku)


        Catch ex As Exception

            ' If setup fails, the form is minimized, hidden and closed.
            UIUtil.ShowErrorMessage("画面起動時のマルチセレクター処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            MyBase.CloseMe()

        End Try

    End Sub

    Private Sub frmZaiFtReceiptDataImportThumbnail_UserControlMultiSelector_FormClosed(sender As Object, e As FormClosedEventArgs) _
            Handles Me.FormClosed

        Try

            ' The frame is cleared before the manager is shut down so no overlay is left drawn.
            If _overlay IsNot Nothing AndAlso Not _overlay.IsDisposed Then
                _overlay.ClearSelection()
            End If

            If _manager IsNot Nothing Then
                _manager.RequestShutdown()
                _manager.Dispose()
                _manager = Nothing
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub DragSelectManager_SelectedControl(ByVal targer As System.Collections.Generic.List(Of System.Windows.Forms.Control)) Handles _manager.SelectedControl

        Try

            ' Count is used as a Boolean, so any non-zero count takes this branch; every old entry
            ' loses its focus look, including the active one.
            If _multiSelected.Count Then

                For Each target In _multiSelected
                    target.SetUnFocus()
                Next

                Call MultSelectClear()

            End If

            Dim temp As Boolean = False

            For Each c As Control In targer

                ' Only exact ZaiFtFintechThumbnailControl children are taken; the list follows the
                ' panel's control order.
                If c.GetType Is GetType(ZaiFtFintechThumbnailControl) Then

                    Dim conv As ZaiFtFintechThumbnailControl = DirectCast(c, ZaiFtFintechThumbnailControl)
                    conv.SetFocus(False)
                    _multiSelected.Add(conv)

                    If Me.ActiveControl Is conv.chkAnalyze Then
                        temp = True
                    End If

                End If

            Next

            ' Focus moves to the first selected thumbnail's chkAnalyze only when no selected
            ' thumbnail's check box already has it.
            If temp = False AndAlso _multiSelected.Count Then
                Me.ActiveControl = _multiSelected(0).chkAnalyze
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("サムネイル選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#Region "frmZaiFtReceiptDataImportThumbnail"

#End Region

End Class
