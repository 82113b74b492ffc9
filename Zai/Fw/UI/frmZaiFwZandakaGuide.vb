' Manages a balance guide window (frmZaiFwZandakaGuideform) shown next to a FormBase parent and
' filled from a CZaiZandakaPopupData set. Callers set ParentForm and zandakaPopupData, then
' DisplayGuide creates the window, sizes and places it from guide info saved under the parent's
' FormID and HelpID with an empty control key, and queues the actual Show on the parent through
' BeginInvoke. UpdateGuide resizes the window when the row count changes, or closes it once no
' rows remain. DeleteGuide closes it and keeps its window state for the next DisplayGuide. Moves
' and resizes of a sizable guide are saved as offsets from the parent, and closing the guide
' window disposes this component.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 残高入力ガイドの処理を行うコンポーネントです。
''' </summary>
Public Class frmZaiFwZandakaGuide
    Inherits System.ComponentModel.Component

#Region " Windows コンポーネント デザイナで生成されたコード "

    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub

    ''' <summary>
    ''' The component is added to the given container after normal construction, so disposing the
    ''' container also disposes this guide component.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'コンテナ コントロールをサポートします。
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

    End Sub

    '
    ' コンポーネントがリソースをクリーンアップするための dispose メソッドをオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            'コンポーネント デザイナで作成された
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使って変更できます。  
    'コード エディタを使って変更しないでください。
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 親フォーム(FormBase)を保持する変数
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents m_ParentForm As FormBase = Nothing

    ''' <summary>
    ''' 残高ガイドフォーム
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents ZandakaGuideForm As frmZaiFwZandakaGuideform = Nothing

    ''' <summary>
    ''' ウィンドウ状態
    ''' </summary>
    ''' <remarks></remarks>
    Private myWindowstate As FormWindowState

    ''' <summary>
    ''' 残高ガイドDataSet
    ''' </summary>
    ''' <remarks></remarks>
    Private m_zandakaPopupData As CZaiZandakaPopupData

    ''' <summary>
    ''' 残高行数
    ''' </summary>
    ''' <remarks></remarks>
    Private m_beforeRowCount As Integer = -1

    ''' <summary>
    ''' ガイドを表示しているか判断する変数
    ''' </summary>
    ''' <remarks></remarks>
    Private isZandakaShow As Boolean = False

    ''' <summary>
    ''' 親フォーム(FormBase)を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    <Description("親フォームを指定します。")> _
    <Category("Jalnorex")> _
    Public Property ParentForm() As Jalnorex.Ixvorio.Framework.UI.FormBase
        Get
            Return Me.m_ParentForm
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Framework.UI.FormBase)
            ' Nothing checks the value here. DisplayGuide throws Pap05ArgumentException only when
            ' it has rows to show and no parent is set.
            Me.m_ParentForm = Value
        End Set
    End Property

    ''' <summary>
    ''' 残高ガイドDataSetのプロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property zandakaPopupData() As CZaiZandakaPopupData
        Get
            Return Me.m_zandakaPopupData
        End Get
        Set(value As CZaiZandakaPopupData)
            ' Setting the data only stores it. The guide window sees the new set the next time
            ' DisplayGuide or UpdateGuide runs.
            m_zandakaPopupData = value
        End Set
    End Property

#End Region

#Region "機能"

    ''' <summary>
    ''' ガイドを表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DisplayGuide()
        'デザインモード中は処理をキャンセル
        If Me.DesignMode Then Exit Sub

        Try
            ' A second call while a window exists does nothing, so refreshing an open guide has to
            ' go through UpdateGuide.
            If Me.ZandakaGuideForm IsNot Nothing Then
                Exit Sub
            End If

            'データセットとDataViewが未作成の場合や、条件に一致する行がない場合はガイドを表示しない
            If Me.m_zandakaPopupData Is Nothing OrElse Me.m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count = 0 Then
                ' A missing data set or zero rows returns silently. This check comes before the
                ' ParentForm check, so an empty guide never throws for a missing parent.
                Exit Sub
            End If

            If Me.m_ParentForm Is Nothing Then _
                Throw New Pap05ArgumentException("ParentFormプロパティが設定されていません")
            Me.ZandakaGuideForm = New frmZaiFwZandakaGuideform()
            ' This restores the window state that the last DeleteGuide recorded. Before any delete
            ' it is the default FormWindowState.Normal.
            Me.ZandakaGuideForm.WindowState = myWindowstate
            Me.ZandakaGuideForm.IsRemote = AccessController.Instance.isRemote
            UIUtil.SetTaskBarID(Me.ZandakaGuideForm, Me.m_ParentForm.UserContext, Nothing)
            '前回移動した位置を復元
            Dim ZandakaGuideInfo As GuideInfoData = GuideController.Instance.GetGuideInfo(Me.ParentForm.FormID, Me.m_ParentForm.HelpID, "")

            ' The saved Height holds one row height (see SetGuideInfo), capped at 30 and
            ' multiplied by the row count plus one, then the title bar and two borders are added.
            ' For example, a saved 20 with 5 rows gives 120 plus the frame.
            If ZandakaGuideInfo IsNot Nothing Then
                'Widthは、保存されているWidthを使用
                Me.ZandakaGuideForm.Width = CInt(ZandakaGuideInfo.Width)
                '行の高さは、前回表示したgHeight(基準値：20)と明細行数で判断する
                Me.ZandakaGuideForm.Height = CInt(If(ZandakaGuideInfo.Height > 30, 30, ZandakaGuideInfo.Height) * (Me.m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count + 1)) + Me.ZandakaGuideForm.TitleBarHeight + Me.ZandakaGuideForm.BorderWidth * 2
                'ガイドを前回の親画面からの相対位置に配置する
                Me.ZandakaGuideForm.Left = CInt(ZandakaGuideInfo.Left) + Me.ParentForm.Location.X
                ' Saved Left and Top are offsets from the parent, so the guide follows the parent.
                ' A parent at (100,50) with a saved offset of (600,20) puts the guide at (700,70).
                Me.ZandakaGuideForm.Top = CInt(ZandakaGuideInfo.Top) + Me.ParentForm.Location.Y
                '最小化、最大化以外の時フレームのドラッグした際のはみ出し範囲に入っているかの判定
                If Me.ZandakaGuideForm.WindowState <> FormWindowState.Minimized Then

                    ' Left and top are clamped before right and bottom, so a guide larger than the
                    ' working area ends aligned to its right and bottom edges.
                    Dim monitorWorkArea = MonitorController.GetNearestMonitor(Me.ZandakaGuideForm).WorkingArea
                    If Me.ZandakaGuideForm.Left < monitorWorkArea.Left Then Me.ZandakaGuideForm.Left = monitorWorkArea.Left
                    If Me.ZandakaGuideForm.Top < monitorWorkArea.Top Then Me.ZandakaGuideForm.Top = monitorWorkArea.Top

                    If monitorWorkArea.Right < (Me.ZandakaGuideForm.Left + Me.ZandakaGuideForm.Width) Then
                        Me.ZandakaGuideForm.Left = monitorWorkArea.Right - Me.ZandakaGuideForm.Width
                    End If
                    If monitorWorkArea.Bottom < (Me.ZandakaGuideForm.Top + Me.ZandakaGuideForm.Height) Then
                        Me.ZandakaGuideForm.Top = monitorWorkArea.Bottom - Me.ZandakaGuideForm.Height
                    End If
                End If
            Else
                'JalnorexIDから移動位置が取得できない場合（初回表示など)
                Dim monitorWorkArea = MonitorController.GetNearestMonitor(Me.ParentForm).WorkingArea
                ' With no saved record, only the location is set, at the top-left of the parent's
                ' monitor working area, and the size stays at the form's default.
                Me.ZandakaGuideForm.Location = monitorWorkArea.Location
            End If
            'イベントの発生するEvent
            AddHandler Me.ZandakaGuideForm.ZandakaFormLocationChanged, AddressOf Me.GuideLocationChanged
            AddHandler Me.ZandakaGuideForm.SizeChanged, AddressOf Me.GuideSizeChanged
            ' The FormClosed handler clears the window reference and disposes this component,
            ' whichever code closed the window.
            AddHandler Me.ZandakaGuideForm.FormClosed, AddressOf Me.ZandakaGuideFormClosed

            Me.ZandakaGuideForm.ZandakaPopupData = m_zandakaPopupData
            ' The row count is remembered so UpdateGuide can tell when the number of rows has
            ' changed and the height must be recomputed.
            Me.m_beforeRowCount = Me.m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count

            Dim d As New MethodInvoker(AddressOf Me.myDisplayGuide)
            ' Showing the window is queued on the parent's message loop rather than done here.
            ' BeginInvoke needs the parent's handle, and any failure lands in the catch below and
            ' is wrapped.
            Me.ParentForm.BeginInvoke(d)

        Catch ex As Pap05Exception
            'PAP05例外時は変換せずにそのまま投げる
            Throw
        Catch ex As Exception
            ' Ixvorio exceptions pass through unchanged, and all other exceptions are wrapped.
            Throw New Pap05InvalidOperationException("入力ガイドが表示できませんでした。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' ガイドを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myDisplayGuide()
        ' The queued call checks again, because DeleteGuide or the window closing may clear the
        ' reference before it runs, and then nothing is shown.
        If Me.ZandakaGuideForm Is Nothing Then Exit Sub
        'すでにフォームが消えている場合は何もしない
        If Me.ParentForm Is Nothing Then Exit Sub
        ' The guide is shown as an owned window of the parent. isZandakaShow is set only after
        ' this, and the ZandakaGuideVisible setter requires it.
        Me.ZandakaGuideForm.Show(Me.ParentForm)
        '表示中処理
        Me.isZandakaShow = True

        Me.ParentForm.Focus()
    End Sub

    ''' <summary>
    ''' ガイドを削除します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DeleteGuide()
        If Me.ZandakaGuideForm Is Nothing Then Exit Sub
        ' The window state is read before Close so that the next DisplayGuide can restore it.
        ' Close can already run ZandakaGuideFormClosed, which clears the same fields and disposes
        ' this component.
        Me.myWindowstate = ZandakaGuideForm.WindowState
        Me.ZandakaGuideForm.Close()
        Me.ZandakaGuideForm = Nothing
        Me.isZandakaShow = False
    End Sub


    ''' <summary>
    ''' ガイドを表示しているか、また表示するかの判定処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZandakaGuideVisible As Boolean
        Get
            ' The getter returns False whenever no guide window exists.
            If Me.ZandakaGuideForm Is Nothing Then Return False
            '表示されている場合の判定
            Return Me.ZandakaGuideForm.Visible
        End Get
        Set(ByVal value As Boolean)
            '表示中の時と残高ガイド上に行選択を行った時にTrueを返す
            If Me.ZandakaGuideForm IsNot Nothing AndAlso Me.isZandakaShow _
            AndAlso Me.ZandakaGuideForm.ZandakaDispPosition = "0" Then
                ' The assignment only takes effect once the queued Show has run and
                ' ZandakaDispPosition is "0", and is otherwise ignored. Setting False before
                ' myDisplayGuide has run changes nothing.
                Me.ZandakaGuideForm.Visible = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ガイドを再表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateGuide()
        If Me.ZandakaGuideForm Is Nothing Then Exit Sub

        'ガイドを表示するDataSetがなく、ガイドを表示できない状態になったら閉じる
        If Me.m_zandakaPopupData Is Nothing OrElse Me.m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count = 0 Then
            ' The window is closed through DeleteGuide, so its window state is still recorded for
            ' the next display.
            Me.DeleteGuide()
            Exit Sub
        End If


        If Me.m_beforeRowCount <> -1 AndAlso Me.m_zandakaPopupData IsNot Nothing Then
            ' When the row count changes, the height is rebuilt from the live row height times
            ' rows plus one, plus caption and two frame borders. For example, a row of 20 with 4
            ' rows gives 100 plus the frame. MaximumSize gets the same height, so the guide cannot
            ' be dragged taller.
            If Me.m_beforeRowCount <> Me.m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count Then
                '行数が変わった場合の処理
                'すべてのGridの行が表示されるようにする。
                Dim Height As Integer = (Me.ZandakaGuideForm.ZandakaRow1.Height * (Me.m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count + 1) + CInt(SystemInformation.CaptionHeight() + SystemInformation.FrameBorderSize.Height * 2))
                Me.ZandakaGuideForm.MaximumSize = New System.Drawing.Size(Me.ZandakaGuideForm.MaximumSize.Width, Height)
                Me.ZandakaGuideForm.Height = CInt(Height)
            End If
        End If

        'ガイドコントロール上の再描画処理
        Me.ZandakaGuideForm.ReDocking()
        ' The data is reassigned after ReDocking, and the new count becomes the baseline for the
        ' next comparison.
        Me.ZandakaGuideForm.ZandakaPopupData = Me.m_zandakaPopupData
        Me.m_beforeRowCount = Me.m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count
        'Windowsにフォーカスを移行
        Me.ParentForm.Focus()
    End Sub

    ''' <summary>
    ''' 登録画面を閉じる際の処理
    ''' </summary>
    ''' <param name="isSizeOnly">大きさのみの設定を行うか否か</param>
    ''' <remarks></remarks>
    Private Sub SetGuideInfo(ByVal isSizeOnly As Boolean)
        ' Builds the record DisplayGuide reads back: position as an offset from the parent, window
        ' width, and one row height as Height. For size-only changes the stored offset is kept, so
        ' resizing does not change the saved position. The current offset is used only when
        ' nothing has been saved yet.
        Dim left As Integer
        Dim top As Integer
        If isSizeOnly Then
            Dim z As GuideInfoData = GuideController.Instance.GetGuideInfo( _
                                        Me.ParentForm.FormID, Me.m_ParentForm.HelpID, "")
            If z IsNot Nothing Then
                left = CInt(z.Left)
                top = CInt(z.Top)
            Else
                left = CInt(ZandakaGuideForm.Left - Me.ParentForm.Location.X)
                top = CInt(ZandakaGuideForm.Top - Me.ParentForm.Location.Y)
            End If
        Else
            left = CInt(ZandakaGuideForm.Left - Me.ParentForm.Location.X)
            top = CInt(ZandakaGuideForm.Top - Me.ParentForm.Location.Y)
        End If

        ' For a FixedToolWindow border, the fixed frame width is swapped for the sizable frame
        ' width on both sides. For example, a width of 400 with a fixed border of 3 and a frame
        ' border of 4 gives 400 - 6 + 8 = 402.
        Dim width As Integer
        'ResizeBorderHidden表示時に幅の調整
        If ZandakaGuideForm.FormBorderStyle = FormBorderStyle.FixedToolWindow Then
            ' 枠ありの幅に修正
            width = ZandakaGuideForm.Width - SystemInformation.FixedFrameBorderSize.Width * 2 _
                + SystemInformation.FrameBorderSize.Width * 2
        Else
            width = ZandakaGuideForm.Width
        End If

        ' Height stores a single row height, not the window height. DisplayGuide scales it back up
        ' by the row count.
        Dim height As Integer = ZandakaGuideForm.ZandakaRow1.Height

        Dim ZaiFwGuideInfo As New GuideInfoData
        ZaiFwGuideInfo.FormID = Me.m_ParentForm.FormID
        ZaiFwGuideInfo.HelpID = Me.m_ParentForm.HelpID
        ' The empty control key is the same key that DisplayGuide and the size-only branch read
        ' with.
        ZaiFwGuideInfo.Control = ""
        ZaiFwGuideInfo.Left = left
        ZaiFwGuideInfo.Top = top
        ZaiFwGuideInfo.Width = width
        ZaiFwGuideInfo.Height = height
        ZaiFwGuideInfo.ColumnName = New String() {"", ""}
        ZaiFwGuideInfo.ColumnWidth = New Integer() {0, 0}
        GuideController.Instance.SetGuideInfo(ZaiFwGuideInfo)
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 残高Gridサイズ、Location変更(他)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GuideLocationChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ZandakaGuideForm Is Nothing Then Exit Sub
        '最小化の時には処理を抜ける
        If Me.ZandakaGuideForm.WindowState = FormWindowState.Minimized Then Exit Sub

        ' Only a sizable, non-minimized guide is saved. A move saves the full current offset from
        ' the parent.
        If Me.ZandakaGuideForm.FormBorderStyle <> FormBorderStyle.Sizable Then Exit Sub
        SetGuideInfo(False)
    End Sub

    ''' <summary>
    ''' 残高Gridサイズ、Location変更(フォームリサイズ)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GuideSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ZandakaGuideForm Is Nothing Then Exit Sub
        '最小化の時には処理を抜ける
        If Me.ZandakaGuideForm.WindowState = FormWindowState.Minimized Then Exit Sub

        If Me.ZandakaGuideForm.FormBorderStyle <> FormBorderStyle.Sizable Then Exit Sub
        ' A resize saves with isSizeOnly True, so the stored offset is kept and only the width and
        ' row height are updated.
        SetGuideInfo(True)
    End Sub

    ''' <summary>
    ''' フォームが閉じられる際の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZandakaGuideFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            ' Clearing the reference lets a later DisplayGuide create a new window. Dispose then
            ' disposes this component, and any exception raised here is ignored.
            Me.ZandakaGuideForm = Nothing
            '表示中処理
            Me.isZandakaShow = False

            'コンポーネントを破棄する
            Dispose()
        Catch ex As Exception
        End Try
    End Sub

#End Region
End Class
