' Draws a horizontal slider whose handles split the track into colored segments, and lets the user
' drag one handle at a time. OnMouseDown picks the handle nearest the click into _dragIndex.
' OnMouseMove turns the pointer X into a value, keeps it between its neighbors and inside
' MinValue..MaxValue, stores it and raises ValuesChanged. OnMouseUp ends the drag. OnPaint and the
' mouse handlers share the same 20-pixel margins and the ValueToX/XToValue mapping, so a handle is
' hit where it is drawn.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI

Public Class ZaiMsMultiThresholdSliderEditor
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    Implements IJalnorexErrorControl

    ' 複数の閾値（基準値）を保持するリスト（内部固定データ）
    Private _values As New List(Of Integer) From {60, 80, 85, 90}

    ' ドラッグ中のつまみインデックス
    Private _dragIndex As Integer = -1

    ' つまみの半径（描画・判定用）
    Private _handleRadius As Integer = 7

    ' つまみラベルの表示位置
    Private _labelPosition As LabelPositionType = LabelPositionType.Bottom

    ' values が変化したときに発生するイベント
    Public Event ValuesChanged As ValuesChangedEventHandler

    ' 表示範囲の最小値（表示用）
    Public Property MinValue As Integer = 50

    ' 表示範囲の最大値（表示用）
    Public Property MaxValue As Integer = 100

    ' 各セグメントの塗り色（外部設定用）
    Public Property SegmentColors As List(Of Color) = New List(Of Color) From {Color.DarkGray, Color.LightGray, Color.Yellow, Color.Orange, Color.LightGreen}

    ' 閾値データ（読み書き可）
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public Property Values As List(Of Integer)
        Get
            Return _values
        End Get
        Set(value As List(Of Integer))
            ' The list is stored by reference, not copied, so NormalizeAll sorts the caller's own
            ' list in place and later drags change that same list.
            _values = value
            NormalizeAll()
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' エラー状態を取得します。
    ''' </summary>
    Public ReadOnly Property IsError As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get

        End Get
    End Property

    ' つまみラベルの表示位置を指定するプロパティ
    <Category("Appearance")>
    <Description("値ラベルの表示位置を指定します。")>
    Public Property LabelPosition As LabelPositionType
        Get
            Return _labelPosition
        End Get
        Set(value As LabelPositionType)
            _labelPosition = value
            Me.Invalidate()
        End Set
    End Property

    ' 閾値を変更したときのイベント引数を定義
    Public Class ValuesChangedEventArgs
        Inherits EventArgs
        Private _Values As New List(Of Integer)
        Public ReadOnly Property Values As List(Of Integer)
            Get
                Return _Values
            End Get
        End Property

        ' イベント引数の初期化
        Public Sub New(vals As List(Of Integer))
            ' Copies the list so handlers get a snapshot that later drags of _values do not alter.
            _Values = New List(Of Integer)(vals)
        End Sub
    End Class

    ' ラベル表示位置の種類
    Public Enum LabelPositionType
        Top
        Bottom
        Hidden
    End Enum

    Public Delegate Sub ValuesChangedEventHandler(sender As Object, e As ValuesChangedEventArgs)

    ' コンストラクタ
    Public Sub New()
        ' Double buffering stops flicker while OnMouseMove forces a repaint on every value change.
        DoubleBuffered = True
        Me.Height = 60 ' 必要に応じて数値を調整
    End Sub

    ' 描画処理（マルチ閾値スライダー部分）
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        Try
            Dim g = e.Graphics
            Dim sliderY As Integer = Me.Height \ 2  ' 中央に配置
            ' The track runs from 20 pixels inside each edge, so the control must be wider than 40
            ' pixels for the mapping to have a positive span.
            Dim xMin As Integer = 20
            Dim xMax As Integer = Me.Width - 20

            ' 各セグメントを塗りつぶし
            Dim prevX As Integer = xMin
            ' Runs one step past the last index, so N values give N+1 segments, and the extra step
            ' ends the last segment at xMax. Example: with the defaults and a width of 220, the
            ' first segment spans 20 to 56, because 60 maps to 20 + (60-50)/50*180.
            For i As Integer = 0 To _values.Count
                Dim x = If(i = _values.Count, xMax, ValueToX(_values(i), xMin, xMax))
                ' Segments past the end of SegmentColors reuse its last color, so a shorter color
                ' list still draws.
                Dim color = SegmentColors(Math.Min(i, SegmentColors.Count - 1))

                ' 各セグメントを描画
                Using brush As New SolidBrush(color)
                    g.FillRectangle(brush, prevX, sliderY - 4, x - prevX, 8)
                End Using
                prevX = x
            Next

            ' つまみ描画とラベル描画
            For i As Integer = 0 To _values.Count - 1
                Dim x = ValueToX(_values(i), xMin, xMax)
                ' Takes the color of the segment to the right of the handle, clamped the same way
                ' as the segment colors.
                Dim handleColor = SegmentColors(Math.Min(i + 1, SegmentColors.Count - 1)) ' つまみの色

                Dim handleRect As New Rectangle(x - _handleRadius, sliderY - _handleRadius, _handleRadius * 2, _handleRadius * 2)
                Using brush As New SolidBrush(handleColor)
                    g.FillEllipse(brush, handleRect) ' つまみを描画
                End Using
                g.DrawEllipse(Pens.Black, handleRect) ' つまみの枠線

                ' ラベルの表示
                Dim label As String = _values(i).ToString() & "%"
                Dim labelSize As SizeF = g.MeasureString(label, Me.Font)

                ' ラベルの位置を決定
                Dim labelY As Single
                Select Case _labelPosition
                    Case LabelPositionType.Top
                        ' Puts the label's bottom edge at the top of the handle.
                        labelY = sliderY - _handleRadius - labelSize.Height
                    Case LabelPositionType.Bottom
                        labelY = sliderY + 10
                    Case Else
                        ' Hidden skips only the label; the handle is already drawn.
                        Continue For ' 表示しない場合
                End Select

                ' Centers the text horizontally on the handle.
                g.DrawString(label, Me.Font, Brushes.Black, x - labelSize.Width / 2, labelY)
            Next

        Catch ex As System.Exception

        End Try
    End Sub

    ' マウスダウン時のマウス座標を取得、対象のつまみの選択
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)

        Try
            Dim xMin As Integer = 20
            Dim xMax As Integer = Me.Width - 20
            Dim minDist As Integer = Integer.MaxValue

            ' クリック位置から最も近いつまみを探す
            For i As Integer = 0 To _values.Count - 1
                Dim x = ValueToX(_values(i), xMin, xMax)
                Dim dist = Math.Abs(e.X - x)
                ' Only horizontal distance counts, and only handles closer than twice the radius
                ' (14 pixels by default) qualify. The strict less-than keeps the lower index when
                ' two handles are equally near, so of two stacked handles the lower one is grabbed
                ' and can then move only leftward. If no handle qualifies, _dragIndex keeps its
                ' previous value, which is -1 after OnMouseUp.
                If dist < minDist AndAlso dist < _handleRadius * 2 Then
                    minDist = dist
                    _dragIndex = i
                End If
            Next

        Catch ex As System.Exception
            ' マウスボタン押下時の処理で例外が発生しました。
            UIUtil.ShowErrorMessage("マウスボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ' ドラッグ中のつまみを移動
    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)

        Try
            ' ドラッグ中のインデックスが無効な場合は処理を終了します。
            If _dragIndex = -1 Then Return

            Dim xMin As Integer = 20
            Dim xMax As Integer = Me.Width - 20
            Dim newValue = XToValue(e.X, xMin, xMax)

            ' 値の範囲と順序チェック
            If _dragIndex > 0 Then newValue = Math.Max(newValue, _values(_dragIndex - 1))
            ' The neighbor bounds let handles meet but never cross, which keeps the list ascending
            ' without re-sorting. Example: dragging the 60 handle to the far right gives 100,
            ' which is clamped to its neighbor 80.
            If _dragIndex < _values.Count - 1 Then newValue = Math.Min(newValue, _values(_dragIndex + 1))

            ' 全体の範囲に収める
            newValue = Math.Max(MinValue, Math.Min(MaxValue, newValue))

            ' ValuesChanged fires only when the rounded value changes, not on every mouse move.
            If _values(_dragIndex) <> newValue Then
                _values(_dragIndex) = newValue ' 値を更新
                Invalidate() ' 再描画
                RaiseEvent ValuesChanged(Me, New ValuesChangedEventArgs(_values)) ' イベントを発生
            End If
        Catch ex As System.Exception
            ' マウス移動時の処理で例外が発生しました。
            UIUtil.ShowErrorMessage("マウス移動時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ' マウスボタンを離した時、つまみの選択を解除
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)

        Try
            ' Resetting to -1 makes later moves without a grabbed handle return early in
            ' OnMouseMove.
            _dragIndex = -1 ' ドラッグ解除
        Catch ex As System.Exception
            ' マウスボタンを離した時の処理で例外が発生しました。
            UIUtil.ShowErrorMessage("マウスボタンを離した時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ' 値をX座標に変換
    Private Function ValueToX(value As Integer, left As Integer, right As Integer) As Integer
        ' The / operator yields a Double, so the ratio keeps its fraction. MaxValue must differ
        ' from MinValue, and values outside that range map outside the track.
        Dim ratio = (value - MinValue) / (MaxValue - MinValue)
        ' CInt rounds to the nearest integer, with halves going to the even one.
        Return CInt(left + ratio * (right - left))
    End Function

    ' X座標を値に変換
    Private Function XToValue(x As Integer, left As Integer, right As Integer) As Integer
        ' Works as the inverse of ValueToX. Example: X 110 on a 220-wide control gives
        ' (110-20)/180 = 0.5 and the value 75. An X outside the track gives a value outside
        ' MinValue..MaxValue, which OnMouseMove then clamps.
        Dim ratio = (x - left) / (right - left)
        Dim value = MinValue + ratio * (MaxValue - MinValue)
        ' Math.Round sends halves to the even integer by default.
        Return CInt(Math.Round(value))
    End Function

    ' 値が順番通りになっているかを確認し、順序を維持
    Private Sub NormalizeAll()
        ' Sorts ascending in place; the values are not clamped to MinValue..MaxValue here, since
        ' only dragging clamps them.
        _values.Sort()
        For i As Integer = 1 To _values.Count - 1
            ' 順序が守られていない場合、調整
            If _values(i) < _values(i - 1) Then _values(i) = _values(i - 1)
        Next
    End Sub

    ''' <summary>
    ''' エラー情報を解除します。
    ''' </summary>
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError

    End Sub

    ''' <summary>
    ''' エラー情報を設定します。
    ''' </summary>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError

    End Sub

    Public Sub SetError(ErrorCaption As String, ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError

    End Sub
End Class
