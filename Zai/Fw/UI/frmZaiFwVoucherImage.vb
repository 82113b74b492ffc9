' Shows voucher images in a window whose image properties all pass straight through to the
' picImage control, and relays picImage's NoImage and ImageToDataViewEvent events to whoever hosts
' the form. When the owner is a FormBase, Load restores the bounds saved under the owner's FormID
' and HelpID with the key "frmZaiFwVoucherImage", and FormClosing writes the current bounds back
' under that same key. With no saved record, the window opens at 750 by 750 at the top-left of the
' owner's monitor working area. Shown runs the page-change clamp once and returns focus to the
' owner, and Disposed releases the displayed image.
Imports System.IO
Imports System.Drawing
Imports System.ComponentModel

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 証憑イメージの表示を行うフォームです。
''' </summary>
''' <remarks></remarks>
Public Class frmZaiFwVoucherImage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 表示するビットマップがない場合に発生させるイベント
    ''' </summary>
    ''' <param name="path">ビットマップのパス</param>
    ''' <remarks></remarks>
    Public Event NoImage(ByVal path As String)

    ''' <summary>
    ''' Imageをクリックした際、DataViewの座標を通知する
    ''' </summary>
    ''' <param name="page">ページ</param>
    ''' <param name="x">開始座標のX</param>
    ''' <param name="y">開始座標のY</param>
    ''' <remarks></remarks>
    Public Event ImageToDataViewEvent(ByVal page As Integer, ByVal x As Integer, ByVal y As Integer)

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' 表示するビットマップのパスを取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Jalnorex"), _
     Description("表示するイメージファイルのフルパスを取得または設定します")> _
    Public Property ImageFiles() As List(Of String)
        Get
            Return picImage.ImageFiles
        End Get
        Set(ByVal value As List(Of String))
            ' A list with the same items in the same order is not passed on, so the control only
            ' receives a list whose contents differ. A Nothing value, or a control that holds no
            ' list yet, always goes through to the assignment.
            If value IsNot Nothing AndAlso picImage.ImageFiles IsNot Nothing AndAlso picImage.ImageFiles.SequenceEqual(value) Then Exit Property
            picImage.ImageFiles = value
        End Set
    End Property

    ''' <summary>
    ''' 解析座標を設定する
    ''' </summary>
    ''' <value>解析座標</value>
    ''' <remarks></remarks>
    <Browsable(False), _
    Description("解析座標位置情報を設定します")>
    Public Property AnalysisPosition As List(Of String)
        Get
            Return picImage.AnalysisPosition
        End Get
        Set(ByVal value As List(Of String))
            picImage.AnalysisPosition = value
        End Set
    End Property

#Region "プロパティ"
    ''' <summary>
    ''' 現在表示しているPage数を取得、設定
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Jalnorex"), _
     Description("表示するイメージファイルが複数ある場合、表示するページ数を取得または設定します"), _
     DefaultValue(CInt(-1))>
    Public Property Page() As Integer
        Get
            Return picImage.Page
        End Get
        Set(ByVal value As Integer)
            ' Values below 1, such as 0 or -1, are stored as 1. The control is only assigned when
            ' the page number actually differs from the one it holds.
            If value < 1 Then value = 1
            If picImage.Page <> value Then
                picImage.Page = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' 解析座標位置を描画するか否か
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Jalnorex"), _
        Description("解析座標位置を描画するか否かを取得または設定します"),
        DefaultValue(CBool(True))>
    Public Property IsAnalysisPositionDraw() As Boolean
        Get
            Return picImage.IsAnalysisPositionDraw
        End Get
        Set(ByVal value As Boolean)
            picImage.IsAnalysisPositionDraw = value
        End Set
    End Property

    ''' <summary>
    ''' 親フォーム
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property MyOwner As Form
        Get
            Return Me.Owner
        End Get
    End Property
#End Region

#Region "イベント"
    ''' <summary>
    ''' フォーム読み込み
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwVoucherImage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The taskbar ID is set only for a FormBase owner. The guide lookup below is also
            ' done only for a FormBase owner; any other owner uses the default placement.
            If TypeOf Me.Owner Is FormBase Then
                UIUtil.SetTaskBarID(Me, DirectCast(Me.Owner, FormBase).UserContext, Nothing)
            End If
            'ガイド情報の取得
            Dim ZaiFwGuideInfo As GuideInfoData = Nothing
            ' The lookup uses the same FormID, HelpID and control-name key that FormClosing saves
            ' under, so the window reopens where it was last closed for that owner screen.
            If TypeOf Me.Owner Is FormBase Then
                ZaiFwGuideInfo = _
                GuideController.Instance.GetGuideInfo(DirectCast(Me.Owner, FormBase).FormID, _
                                                      DirectCast(Me.Owner, FormBase).HelpID, _
                                                      "frmZaiFwVoucherImage")
            End If
            'モニタ画面情報
            Dim monitorWorkArea = MonitorController.GetNearestMonitor(Me.Owner).WorkingArea

            'ガイド情報がある場合はそれを使用
            If ZaiFwGuideInfo IsNot Nothing Then
                Me.Left = ZaiFwGuideInfo.Left
                Me.Top = ZaiFwGuideInfo.Top
                ' A saved width or height below MinimumSize falls back to 750, not to the minimum.
                ' For example, with a MinimumSize width of 300, a saved 200 becomes 750 while a
                ' saved 400 is kept.
                Me.Width = If(ZaiFwGuideInfo.Width < MinimumSize.Width _
                              , 750 _
                              , ZaiFwGuideInfo.Width)
                Me.Height = If(ZaiFwGuideInfo.Height < MinimumSize.Height _
                              , 750 _
                              , ZaiFwGuideInfo.Height)
            Else
                ' Without a saved record, the window goes to the top-left corner of the working
                ' area of the owner's nearest monitor.
                Me.Location = monitorWorkArea.Location
                Me.Size = New Size(750, 750)
            End If

            '最大化ボタンを押した場合の大きさを設定
            Dim maxLength = CInt(Math.Min(monitorWorkArea.Width, monitorWorkArea.Height))
            Me.MaximumSize = New Size(maxLength, maxLength)
        Catch ex As Exception
            ' The error is shown and not rethrown, so the form still opens with whatever bounds
            ' were set before the failure.
            UIUtil.ShowErrorMessage("証憑イメージ画面のロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーム表示(shown)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwVoucherImage_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Calling picImage_PageChange directly clamps the restored position into the monitor's
        ' working area once, because Load applies saved Left and Top unchecked. With no Owner,
        ' Owner.Focus throws, the catch shows the error, and SetOwnerFormEvent is then skipped.
        Try
            ' 初回ページ変更処理
            picImage_PageChange()
            ' 親Formにフォーカスをセット
            Owner.Focus()
            picImage.SetOwnerFormEvent()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("証憑イメージ画面の表示時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwVoucherImage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            'ガイド情報の操作
            If Not TypeOf Me.Owner Is FormBase Then Exit Sub
            Dim ZaiFwGuideInfo As New GuideInfoData
            ZaiFwGuideInfo.FormID = DirectCast(Me.Owner, FormBase).FormID
            ZaiFwGuideInfo.HelpID = DirectCast(Me.Owner, FormBase).HelpID
            ZaiFwGuideInfo.Control = "frmZaiFwVoucherImage"
            ZaiFwGuideInfo.Left = Me.Left
            ZaiFwGuideInfo.Top = Me.Top
            ZaiFwGuideInfo.Width = Me.Width
            ZaiFwGuideInfo.Height = Me.Height
            ' This record carries only bounds, so the column name and width arrays are filled with
            ' two empty entries.
            ZaiFwGuideInfo.ColumnName = New String() {"", ""}
            ZaiFwGuideInfo.ColumnWidth = New Integer() {0, 0}

            GuideController.Instance.SetGuideInfo(ZaiFwGuideInfo)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("証憑イメージ画面を閉じる際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 破棄
    ''' </summary>
    Private Sub frmZaiFwVoucherImage_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        Try
            ' The image held by the control is disposed and the reference cleared. Any exception
            ' raised here is ignored.
            If picImage.Image IsNot Nothing Then
                picImage.Image.Dispose()
            End If
            picImage.Image = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 表示するビットマップがない場合　※PictureBoxControlからのイベント
    ''' </summary>
    ''' <param name="path">ビットマップのパス</param>
    ''' <remarks></remarks>
    Private Sub picZoomImage_NoImage(ByVal path As String) Handles picImage.NoImage
        Try
            ' Exceptions thrown by NoImage handlers are swallowed here. ImageToDataViewEvent,
            ' below, lets its handlers' exceptions propagate back to picImage.
            RaiseEvent NoImage(path)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Imageをクリックした際の座標を通知する　※PictureBoxControlからのイベント
    ''' </summary>
    ''' <param name="pageNo">ページ</param>
    ''' <param name="x">開始座標のX</param>
    ''' <param name="y">開始座標のY</param>
    ''' <remarks></remarks>
    Private Sub picImage_ImageToDataViewEvent(pageNo As Integer, x As Integer, y As Integer) Handles picImage.ImageToDataViewEvent
        RaiseEvent ImageToDataViewEvent(pageNo, x, y)
    End Sub

    ''' <summary>
    ''' Runs on every page change from picImage and once from Shown, pulling the form inside the
    ''' working area of its nearest monitor. Left and top are fixed first and right and bottom last,
    ''' so a form taller than the area ends bottom-aligned. For example, an area 0 to 1040 high with
    ''' Top 100 and Height 1200 gives Top -160.
    ''' </summary>
    Private Sub picImage_PageChange() Handles picImage.PageChange
        ' フレームのドラッグした際のはみ出し範囲
        Dim monitorWorkArea = MonitorController.GetNearestMonitor(Me).WorkingArea
        If Me.Left < monitorWorkArea.Left Then Me.Left = monitorWorkArea.Left
        If Me.Top < monitorWorkArea.Top Then Me.Top = monitorWorkArea.Top
        If monitorWorkArea.Right < (Me.Left + Me.Width) Then Me.Left = monitorWorkArea.Right - Me.Width
        If monitorWorkArea.Bottom < (Me.Top + Me.Height) Then Me.Top = monitorWorkArea.Bottom - Me.Height
    End Sub

#End Region

#Region "関数"
    ''' <summary>
    ''' 解析座標をクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearAnalysisPosition()
        ' Clearing is left entirely to the picImage control.
        picImage.ClearAnalysisPosition()
    End Sub
#End Region

End Class
