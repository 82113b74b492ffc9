' Shows a list of rows (code, name, amount) in a window that either floats on its own or sits
' inside one of the owner form's two docking panels, pnlZandakaDockingLeft or
' pnlZandakaDockingRight. Load sizes the form from the row count, picks embedded or floating mode
' and fills the row controls; the ZandakaPopupData setter refreshes them later. A drag runs
' through WndProc, which detaches an embedded form on a title-bar press and calls FormMove while
' moving. ResizeEnd then hit-tests the drop point against the translucent strips from
' ShowDockingArea and calls either Docking or SetWindowStyle. The ZandakaDispPosition and
' ZandakaDispEmbedPosition setters save the chosen mode and side into the owner's BasicInfoData
' row 0.
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class frmZaiFwZandakaGuideform

#Region "宣言(プライベート)"

    ''' <summary> ドッキングするための帯の透過率 </summary>
    Private Const dockAreaOpacity As Single = 0.4F
    ''' <summary>
    ''' Win32 window messages that WndProc intercepts to detect a title-bar press, its release, the
    ''' start of a move or size loop, and ongoing movement.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const WM_NCLBUTTONUP As Integer = &HA2
    Private Const WM_ENTERSIZEMOVE As Integer = &H231
    Private Const WM_NCMOUSELEAVE As Integer = &H2A2
    Private Const WM_MOVING As Integer = &H216
    ''' <summary> 残高行表示コントロールの接頭語 </summary>
    Private Const RowControlName As String = "ZandakaRow"
    ''' <summary> 埋め込みエリアの幅 </summary>
    Private Const DockAreaWidth As Integer = 22
    ''' <summary>
    ''' Attribute index passed to DwmGetWindowAttribute in CheckFlatDesign to read the window's
    ''' extended frame bounds.
    ''' </summary>
    Private Const DwmwaExtendedFrameBounds As Integer = 9

    ''' <summary>
    ''' Translucent overlay forms that mark the drop zones. They exist only between ShowDockingArea
    ''' and DockingAreaClose, and are Nothing at all other times.
    ''' </summary>
    Private frmRight, frmLeft As System.Windows.Forms.Form
    ''' <summary>残高表示用データ </summary>
    Private m_zandakaPopupData As CZaiZandakaPopupData
    ''' <summary> 移動中フラグ </summary>
    Private isMove As Boolean = False
    ''' <summary> タイトルバーのクリック判定フラグ </summary>
    Private isTitleClick As Boolean = False
    ''' <summary> ドッキング解除中フラグ </summary>
    Private isUnDocking As Boolean = False
    ''' <summary>
    ''' Stays True until Load has finished, so the ZandakaPopupData setter does not resize or
    ''' rebuild rows before Load has laid them out.
    ''' </summary>
    Private isLoad As Boolean = True
    ''' <summary> ドッキング解除フラグ </summary>
    Private DockingLeaveFlg As DockingLeaveStatus = DockingLeaveStatus.NoDocking
    ''' <summary> ドッキングエリア(左)の座標 </summary>
    Private rectRight As Rectangle
    ''' <summary> ドッキングエリア(右)の座標 </summary>
    Private rectLeft As Rectangle
    ''' <summary> 移動前の座標 </summary>
    Private beforeMousePosition As Point
    ''' <summary> 残高行数 </summary>
    Private rowCount As Integer = 0
    ''' <summary> 移動前のWindowState </summary>
    Private beforeWindowState As FormWindowState = FormWindowState.Normal
    ''' <summary> ディスプレイ変更フラグ </summary>
    Private isDisplaySettingChange As Boolean = False
    ''' <summary> 残高表示画面を表示しているかどうか </summary>
    Private m_ZandakaDispPosition As String = "1"
    ''' <summary>
    ''' Side and vertical anchor used when embedding. Load reads it from BasicInfoData, and
    ''' ResizeEnd and ReDocking change it.
    ''' </summary>
    Private m_ZandakaDispEmbedPosition As DockingEmbedPotision = DockingEmbedPotision.UpRight
    Private isFlatDesign As Boolean = False
    Private ownerFormWindowState As FormWindowState
    ''' <summary>
    ''' One-shot timer, stopped in its own Tick handler. It delays the layout fix after the owner
    ''' returns to Normal so the restore can finish first.
    ''' </summary>
    Private WithEvents ownerWindowStateChangeTimer As New Timer With {.Interval = 500}

    ''' <summary> ドッキングエリアのRegionを作成するための制御用 </summary>
    Private dockAreaFromTypes As Byte() = New Byte(7) {1, 1, 1, 1, 1, 1, 1, 1}

    ''' <summary>
    ''' Reads a window attribute through the Desktop Window Manager. The Rect structure below
    ''' receives the four edges for the attribute this form asks for.
    ''' </summary>
    <DllImport("dwmapi.dll", EntryPoint:="DwmGetWindowAttribute")>
    Private Shared Function DwmGetWindowAttribute(ByVal hwnd As IntPtr, ByVal dwAttribute As Integer, ByRef pvAttribute As Rect, ByVal cbAttribute As Integer) As Integer
    End Function

#End Region

#Region "定数(パブリック)"

    ''' <summary> 自画面位置変更の通知イベント </summary>
    Friend Event ZandakaFormLocationChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "変数(パブリック)"

#End Region

#Region "変数(プロパティ)"

    ''' <summary> 残高表示用データ</summary>
    Public Property ZandakaPopupData() As CZaiZandakaPopupData
        Get
            ' Returns the data as last assigned, with no copy.
            Return m_zandakaPopupData
        End Get
        Set(ByVal value As CZaiZandakaPopupData)
            m_zandakaPopupData = value
            ' A full relayout (size limits, row heights, header text) happens only when the row
            ' count changed after Load. Any other assignment, including Nothing, only rewrites the
            ' visible row values.
            If m_zandakaPopupData IsNot Nothing AndAlso m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count <> rowCount AndAlso Not isLoad Then
                ' Row 0 of pnlZandaka is the header, so the number of data rows shown can never
                ' exceed the panel's control count minus one.
                rowCount = Math.Min(m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count, pnlZandaka.Controls.Count - 1)
                SetFormSize()
                SetZandakaListData(True)
                PanelSizeChange()
            Else
                SetZandakaListData(False)
            End If
        End Set
    End Property

    ''' <summary> 残高表示画面を表示しているかどうか </summary>
    Public Property ZandakaDispPosition() As String
        Get
            Return m_ZandakaDispPosition
        End Get
        Set(ByVal value As String)
            ' The value is also stored in BasicInfoData row 0, so every assignment, including the
            ' fallbacks in Load and SetWindowStyle, is saved with the owner's settings.
            m_ZandakaDispPosition = value
            OwnerForm.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition = m_ZandakaDispPosition
            ' "1" is the embedded mode and always marks the owner as expanded. Otherwise the owner
            ' stays expanded only when its FormExpansionType is non-zero.
            If m_ZandakaDispPosition = "1" Then
                OwnerForm.IsExpansioned = True
            Else
                If OwnerForm.FormExpansionType = 0 Then
                    OwnerForm.IsExpansioned = False
                Else
                    OwnerForm.IsExpansioned = True
                End If
            End If

        End Set
    End Property

    ''' <summary> リモートかどうか</summary>
    Public Property IsRemote() As Boolean

    ''' <summary> Fontの最適化を反映するかどうか </summary>
    Public Property IsOptimumFont() As Boolean = True

    ''' <summary> 枠の幅 </summary>
    Friend ReadOnly Property FormBorder(Optional isDisplaySize As Boolean = False) As Integer
        Get
            ' FixedToolWindow is the style Docking applies, so an embedded form uses the fixed
            ' frame width. A floating form uses the sizable frame width, or the thin border when
            ' flat design is on and isDisplaySize is asked for.
            If FormBorderStyle = FormBorderStyle.FixedToolWindow Then
                Return SystemInformation.FixedFrameBorderSize.Width
            End If
            If isFlatDesign Then
                If isDisplaySize Then
                    Return SystemInformation.BorderSize.Width
                End If
            End If
            Return SystemInformation.FrameBorderSize.Width
        End Get
    End Property

    ''' <summary> タイトルバーの高さ </summary>
    Friend ReadOnly Property TitleBarHeight() As Integer
        Get
            ' The caption height follows the same rule: the tool-window caption while embedded,
            ' the normal caption otherwise. SetFormSize relies on this value for the height
            ' limits.
            If FormBorderStyle = FormBorderStyle.FixedToolWindow Then
                Return SystemInformation.ToolWindowCaptionHeight
            End If
            Return SystemInformation.CaptionHeight
        End Get
    End Property

    ''' <summary> 残高表示画面を埋め込み表示しているかどうか </summary>
    Private Property ZandakaDispEmbedPosition() As DockingEmbedPotision
        Get
            Return m_ZandakaDispEmbedPosition
        End Get
        Set(ByVal value As DockingEmbedPotision)
            m_ZandakaDispEmbedPosition = value
            ' The enum is stored as a string in BasicInfoData. ReDocking later compares it back to
            ' this field through CInt.
            OwnerForm.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition = CType(m_ZandakaDispEmbedPosition, String)
        End Set
    End Property

    ''' <summary> オーナーフォーム </summary>
    Private ReadOnly Property OwnerForm() As frmZaiFwShiwakeInputBase
        Get
            ' Needs Owner to be a frmZaiFwShiwakeInputBase. Nearly every method reads the owner's
            ' panels and settings through this cast.
            Return DirectCast(Me.Owner, frmZaiFwShiwakeInputBase)
        End Get
    End Property

    ''' <summary> 残高表示用基本情報データ </summary>
    Private ReadOnly Property BasicInfoData() As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            ' The settings always come from the first row of the owner's M_ZaiBasicInfo table.
            Return OwnerForm.BasicInfoData.M_ZaiBasicInfo(0)
        End Get
    End Property

    ''' <summary> オーナーフォームの枠の幅 </summary>
    Private ReadOnly Property OwnerFormBorder(Optional isDisplaySize As Boolean = False) As Integer
        Get
            ' Same rule as FormBorder, minus the tool-window case, because the owner is never
            ' shown in that style here.
            If isFlatDesign Then
                If isDisplaySize Then
                    Return SystemInformation.BorderSize.Width
                End If
            End If
            Return SystemInformation.FrameBorderSize.Width
        End Get
    End Property

#End Region

#Region "コンストラクタ"
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Visible = False
        Me.ResizeRedraw = True
        ' ResizeRedraw and DoubleBuffered repaint the whole client area on every resize without
        ' flicker, which matters because the row heights change whenever the height does.
        Me.DoubleBuffered = True
    End Sub

#End Region

#Region "関数・メソッド(パブリック)"

#End Region

#Region "関数・メソッド(プライベート)"

    ''' <summary>
    ''' Expects ZandakaPopupData to be set before the form is shown, because the row count is read
    ''' from it directly further down.
    ''' </summary>
    Private Sub frmZaiFwZandakaGuideform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' フラットデザインかどうかチェック
            CheckFlatDesign()
            ' 残高表示画面の表示位置が空文字の場合、0に設定
            If BasicInfoData.IsZandakaDispPositionNull Then
                ' The setter is used here rather than the field so that the default "0" is also
                ' written back into BasicInfoData.
                ZandakaDispPosition = "0"
            Else
                m_ZandakaDispPosition = BasicInfoData.ZandakaDispPosition
            End If
            ' 残高表示画面の押し込み表示位置が空文字の場合、UpRight(右上)に設定
            If BasicInfoData.IsZandakaDispEmbedPositionNull Then
                ZandakaDispEmbedPosition = DockingEmbedPotision.UpRight
            Else
                m_ZandakaDispEmbedPosition = CType(BasicInfoData.ZandakaDispEmbedPosition, DockingEmbedPotision)
            End If
			' ZandakaKamokuNaibuID5 equal to 1 turns off font optimisation; any other value keeps
			' it on.
			IsOptimumFont = If(BasicInfoData.ZandakaKamokuNaibuID5 = 1, False, True)
			' コントロールの色に関してExcel設定を行います。
			SetColor(pnlZandaka)
            ' 残高行数
            rowCount = Math.Min(m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count, pnlZandaka.Controls.Count - 1)

            ' フォームサイズをセットする。
            SetFormSize()

            ' In embedded mode the form is embedded only if it fits. If it does not fit at its
            ' current width but its minimum width is no larger than GetJustSize, it still embeds,
            ' and Docking narrows it to that size. If even the minimum width is too wide, it falls
            ' back to floating.
            If ZandakaDispPosition = "1" Then
                ' ドッキング可能かどうか
                If isDocking() Then
                    ' 押し込み表示
                    Docking(m_ZandakaDispEmbedPosition)
                    OwnerForm.IsExpansioned = True
                Else
                    Dim justSize As Integer = GetJustSize()
                    If Me.MinimumSize.Width <= justSize Then
                        ' 押し込み表示
                        Docking(m_ZandakaDispEmbedPosition)
                        OwnerForm.IsExpansioned = True
                    Else
                        ZandakaDispPosition = "0"
                        OwnerForm.IsExpansioned = If(OwnerForm.FormExpansionType = 0, False, True)
                    End If
                End If

            Else
                OwnerForm.IsExpansioned = If(OwnerForm.FormExpansionType = 0, False, True)
                ' A floating form leaves both docking panels collapsed to 1 pixel, and the owner
                ' shrinks to fit them.
                DockingAreaInitSize()
            End If
            Me.Visible = True
            ' The first fill passes the owner's fore color, so every row control takes the owner's
            ' text color.
            SetZandakaListData(True, OwnerForm.GetFormForeColor)

            PanelSizeChange()

            ' ディスプレイ変更イベント追加
            AddHandler Microsoft.Win32.SystemEvents.DisplaySettingsChanged, AddressOf SystemDisplaySettingChanged

            ownerFormWindowState = OwnerForm.WindowState
            AddHandler OwnerForm.SizeChanged, AddressOf OwnerForm_SizeChanged

            ' Cleared only after all setup, so later ZandakaPopupData assignments may rebuild the
            ' layout.
            isLoad = False

            OwnerForm.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高表示画面ロード時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs at the end of a move or size loop. WndProc also calls it directly, with Nothing
    ''' arguments, when a title-bar press on an embedded form ends without a move loop.
    ''' </summary>
    Private Sub frmZaiFwZandakaGuideform_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        Try
            Try
                If IsRemote Then
                    ' In remote sessions there is no docking: the form only reports its new
                    ' position and refits the rows.
                    RaiseEvent ZandakaFormLocationChanged(sender, e)
                    PanelSizeChange()
                    Me.Refresh()
                Else
                    Dim isResize As Boolean = False
                    If Me.isMove OrElse isTitleClick Then
                        If Not frmLeft Is Nothing Then
                            frmRight.Visible = False
                        End If
                        If Not frmLeft Is Nothing Then
                            frmLeft.Visible = False
                        End If
                        ' Layout is suspended on both forms while the form moves between its
                        ' parent panel and top-level state, so neither form lays out half-changed.
                        Me.OwnerForm.SuspendLayout()
                        Me.SuspendLayout()
                        ' The drop is judged by the recorded mouse position, not by the form's
                        ' final location.
                        Dim mousePoint As Point = beforeMousePosition
                        If isMove AndAlso rectLeft.Contains(mousePoint) Then
                            ZandakaDispPosition = "1"

                            ' The lower half of the left strip picks DownLeft. The second test
                            ' point lies one border width higher, so a drop up to one border width
                            ' below the strip still counts. For example, with a strip at Y 100 and
                            ' height 400, any point from Y 300 on picks DownLeft.
                            Dim leftBottomRect As New Rectangle(rectLeft.X, rectLeft.Y + CInt(rectLeft.Height / 2), rectLeft.Width, CInt(rectLeft.Height / 2))
                            Dim leftBottomOffsetPoint As Point = New Point(mousePoint.X, mousePoint.Y - FormBorder(True))
                            Dim embedPosition As DockingEmbedPotision
                            If leftBottomRect.Contains(leftBottomOffsetPoint) OrElse leftBottomRect.Contains(mousePoint) Then
                                embedPosition = DockingEmbedPotision.DownLeft
                            Else
                                embedPosition = DockingEmbedPotision.UpLeft
                            End If

                            Docking(embedPosition)
                            ZandakaDispEmbedPosition = embedPosition
                        ElseIf isMove AndAlso rectRight.Contains(mousePoint) Then
                            ZandakaDispPosition = "1"

                            ' Same split as the left side: the lower half of the right strip gives
                            ' DownRight, the upper half UpRight.
                            Dim rightBottomRect As New Rectangle(rectRight.X, rectRight.Y + CInt(rectRight.Height / 2), rectRight.Width, CInt(rectRight.Height / 2))
                            Dim rightBottomOffsetPoint As Point = New Point(mousePoint.X, mousePoint.Y - FormBorder(True))
                            Dim embedPosition As DockingEmbedPotision
                            If rightBottomRect.Contains(rightBottomOffsetPoint) OrElse rightBottomRect.Contains(mousePoint) Then
                                embedPosition = DockingEmbedPotision.DownRight
                            Else
                                embedPosition = DockingEmbedPotision.UpRight
                            End If

                            Docking(embedPosition)
                            ZandakaDispEmbedPosition = embedPosition
                        Else
                            ' A drop outside both strips leaves the form floating. The left
                            ' panel's minimum width, which Docking set, is released so the panel
                            ' can collapse again.
                            SetWindowStyle()
                            OwnerForm.pnlZandakaDockingLeft.MinimumSize = New Size(1, 1)
                            ' When the form was just pulled out of a panel, that panel still has
                            ' the form's width, so both panels are collapsed and the rows are
                            ' refitted after layout resumes.
                            If Me.DockingLeaveFlg <> DockingLeaveStatus.NoDocking Then
                                DockingAreaInitSize()
                                isResize = True
                            End If
                            RaiseEvent ZandakaFormLocationChanged(sender, e)
                        End If
                        Me.ResumeLayout()
                        Me.OwnerForm.ResumeLayout()
                        If isResize Then
                            PanelSizeChange()
                            Me.Refresh()
                        End If
                    Else
                        ' A plain resize of a form that still has the tool-window style turns it
                        ' back into a sizable floating window first.
                        If FormBorderStyle <> FormBorderStyle.Sizable Then
                            SetWindowStyle()
                            OwnerForm.pnlZandakaDockingLeft.MinimumSize = New Size(1, 1)
                            If Me.DockingLeaveFlg <> DockingLeaveStatus.NoDocking Then
                                DockingAreaInitSize()
                            End If
                            RaiseEvent ZandakaFormLocationChanged(sender, e)
                        End If
                        ' The width changes by one pixel and then back, which leaves the size
                        ' unchanged but resizes twice and refits the rows. At the maximum width a
                        ' +1 step would be clamped, so the step becomes −1 instead.
                        Dim preventionSuitScreen As Integer = 1

                        If Me.Width >= Me.MaximumSize.Width Then
                            preventionSuitScreen = -1
                        End If
                        Me.Size = New Size(Me.Width + preventionSuitScreen, Me.Height)
                        Me.Size = New Size(Me.Width - preventionSuitScreen, Me.Height)
                        PanelSizeChange()
                        RaiseEvent ZandakaFormLocationChanged(sender, e)
                    End If
                End If
                OwnerForm.Focus()
            Catch ex As Exception
                UIUtil.ShowErrorMessage("残高表示画面の移動時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End Try
        Finally
            ' 念のためドッキングエリアのクローズ
            DockingAreaClose()
        End Try
    End Sub

    Private Sub frmZaiFwZandakaGuideform_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ClientSizeChanged
        Try
            ' Minimized or maximized sizes are skipped, because the row heights fit only the
            ' normal client area.
            If Me.WindowState = FormWindowState.Normal Then
                ' パネルサイズ変更
                PanelSizeChange()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高表示画面のサイズ変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiFwZandakaGuideform_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            ' The drop-zone forms exist only during a drag, so only then is there anything to
            ' close.
            If isMove Then
                ' 念のためドッキングエリアのクローズ
                DockingAreaClose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SystemDisplaySettingChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Only records that display settings changed. The handler may run on another thread,
            ' so it touches no controls.
            isDisplaySettingChange = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmZaiFwZandakaGuideform_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' 念のためドッキングエリアのクローズ
            DockingAreaClose()
            m_zandakaPopupData = Nothing
            ' When the form is still embedded, it is taken out of its docking panel and the panels
            ' collapse, so the owner does not keep an empty gap.
            If Not Me.TopLevel AndAlso Not Me.Parent Is Nothing Then
                Me.Parent.Controls.Remove(Me)
                DockingAreaInitSize()
            End If
            ' ディスプレイ変更イベント削除
            RemoveHandler Microsoft.Win32.SystemEvents.DisplaySettingsChanged, AddressOf SystemDisplaySettingChanged
            ' Both handlers added in Load are removed here, and the timer is disposed so no Tick
            ' reaches a closed form.
            RemoveHandler OwnerForm.SizeChanged, AddressOf OwnerForm_SizeChanged
            ownerWindowStateChangeTimer.Dispose()
            ownerWindowStateChangeTimer = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高表示画面の終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary> サイズ変更、移動等は変更する </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            ' A title-bar press on an embedded form detaches it so the drag moves a real window.
            ' The screen position is taken before removal, while Parent is still set. The side is
            ' recorded in DockingLeaveFlg so ResizeEnd collapses that panel.
            If m.Msg = WM_NCLBUTTONDOWN Then
                ' タイトルバーを選択した時にドッキング解除と移動を行います。
                ' ドッキング中かつマウスでの選択時
                If IsRemote Then
                    ' In remote sessions an embedded form returns without calling the base
                    ' procedure, so the title-bar press is dropped and the form stays where it is.
                    If Not Me.TopLevel Then
                        Exit Sub
                    End If
                Else
                    If Not Me.TopLevel Then
                        ZandakaDispPosition = "0"
                        Me.isUnDocking = True
                        Dim screenLocation As Point = Me.Parent.PointToScreen(Me.Location)
                        If Me.Parent Is OwnerForm.pnlZandakaDockingLeft Then
                            Me.DockingLeaveFlg = DockingLeaveStatus.LeftSide
                        Else
                            Me.DockingLeaveFlg = DockingLeaveStatus.RightSide
                        End If

                        Me.Parent.Controls.Remove(Me)
                        Me.Location = screenLocation
                        Me.TopLevel = True
                        Me.isUnDocking = False
                        Me.isTitleClick = True
                    End If
                End If
            ElseIf m.Msg = WM_ENTERSIZEMOVE Then
                ' Entering a move or size loop clears the title-click flag, so the direct
                ' ResizeEnd call below runs only for presses that never started a loop; the
                ' ResizeEnd event covers the others.
                isTitleClick = False
            ElseIf m.Msg = WM_NCLBUTTONUP OrElse m.Msg = WM_NCMOUSELEAVE Then
                ' マウスボタンを離した時にサイズ変更した時の処理を行います。
                If Not isMove AndAlso isTitleClick AndAlso Not IsRemote Then
                    frmZaiFwZandakaGuideform_ResizeEnd(Nothing, Nothing)
                End If
            ElseIf m.Msg = WM_MOVING AndAlso Not IsRemote Then
                ' 移動中
                FormMove()
            End If
            ' Every message, including those handled above, still goes to the base procedure,
            ' unless the remote branch returned early.
            MyBase.WndProc(m)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OwnerForm_SizeChanged(sender As Object, e As EventArgs)
        ' Only real WindowState changes count; resizes within one state are ignored.
        If OwnerForm.WindowState <> ownerFormWindowState Then
            If OwnerForm.WindowState = FormWindowState.Normal Then
                ' On a return to Normal, a fix is scheduled only if it is needed: floating while
                ' the owner is wider than its content plus the right panel, or embedded while the
                ' owner shows a horizontal scrollbar.
                If (ZandakaDispPosition = "0" AndAlso (1 + OwnerForm.JalnorexPanel1.Width + OwnerForm.pnlZandakaDockingRight.Width) < OwnerForm.Width) OrElse
                        (ZandakaDispPosition = "1" AndAlso OwnerForm.HorizontalScroll.Visible) Then
                    ownerWindowStateChangeTimer.Start()
                End If
            End If
            ownerFormWindowState = OwnerForm.WindowState
        End If
    End Sub

    Private Sub OwnerWindowStateChangeTimer_Event() Handles ownerWindowStateChangeTimer.Tick
        Try
            ' Stopped first, so each Start gives exactly one Tick. DoEvents lets the pending
            ' restore messages finish before the widths are read.
            ownerWindowStateChangeTimer.Stop()
            Application.DoEvents()

            ' Embedded mode widens the owner again to hold the form; floating mode collapses the
            ' panels and shrinks the owner.
            If ZandakaDispPosition = "1" Then
                OwnerFormResize()
            Else
                DockingAreaInitSize()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetZandakaListData(ByVal isFirst As Boolean, Optional ByVal formForeColor As Color = Nothing)
        If m_zandakaPopupData IsNot Nothing Then

        ' rowCount is worked out again on every call, so it always matches the current data and
        ' the number of row controls.
        rowCount = Math.Min(m_zandakaPopupData.C_ZaiZandakaPopup.Rows.Count, pnlZandaka.Controls.Count - 1)
        End If
        ' A Color argument left out arrives as an empty Color, so only an explicit color updates
        ' the rows' fore color.
        Dim isForeColor As Boolean = (formForeColor <> Nothing)
        Dim rowHeight As Integer
        Dim clientHeight As Integer
        Dim restHeight As Integer = 0
        If isFirst Then
            ' On the first fill the height, less twice the system border, is split evenly over the
            ' header and data rows. The remainder from rounding down goes to the header.
            clientHeight = Me.ClientSize.Height - SystemInformation.BorderSize.Height * 2
            rowHeight = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(clientHeight / (rowCount + 1), 0)
            restHeight = clientHeight - (rowHeight * (rowCount + 1))
        End If
        If isFirst Then
            Dim controlList As New List(Of Control)
            '埋め込みロジック処理
            For index As Integer = 0 To pnlZandaka.Controls.Count - 1
                Dim rowControl As Control = pnlZandaka.Controls(String.Format("{0}{1}", RowControlName, index))
                pnlZandaka.Controls.Remove(rowControl)
                rowControl.Visible = True
                controlList.Add(rowControl)
            Next
            For index As Integer = 0 To controlList.Count - 1
                pnlZandaka.Controls.Add(controlList(index))
                pnlZandaka.Controls.SetChildIndex(controlList(index), pnlZandaka.Controls.Count - 1 - index)
            Next
            controlList.Clear()
        End If

        For row As Integer = 0 To pnlZandaka.Controls.Count - 1

            Dim rowControl As ZaiFwZandakaPopup = TryCast(pnlZandaka.Controls(String.Format("{0}{1}", RowControlName, row)), ZaiFwZandakaPopup)

            If rowControl IsNot Nothing Then

                ' Row 0 is the header. Its captions and height are set only on the first fill, and
                ' it never shows data.
                If row = 0 Then
                    If isFirst Then
                        rowControl.lblCode.Text = "コード"
                        rowControl.lblCode.TextAlign = ContentAlignment.BottomCenter
                        rowControl.lblName.Text = "名称"
                        rowControl.lblName.TextAlign = ContentAlignment.BottomCenter
                        rowControl.lblKingaku.Text = "残高"
                        rowControl.lblKingaku.TextAlign = ContentAlignment.BottomCenter

                        rowControl.Height = rowHeight + restHeight

                        If isForeColor Then
                            rowControl.FormForeColor = formForeColor
                        End If
                    End If
                Else
                    If isForeColor Then
                        rowControl.FormForeColor = formForeColor
                    End If

                    ' Row controls past rowCount are hidden. A control with index n shows data row
                    ' n−1.
                    If row > rowCount Then
                        rowControl.Visible = False
                    Else
                        If isFirst Then
                            rowControl.Visible = True
                            rowControl.Height = rowHeight
                        End If

                        Dim targetData As CZaiZandakaPopupData.C_ZaiZandakaPopupRow = m_zandakaPopupData.C_ZaiZandakaPopup(row - 1)
                        ' The code is padded to four characters, and a sub-code is added only when
                        ' the row uses one and has its internal id. For example, code 12 with
                        ' sub-code 3 becomes "12  -3".
                        rowControl.code = targetData.KamokuCode.ToString.PadRight(4) & If(targetData.HojoShiyoKbn AndAlso Not targetData.IsHojoNaibuIDNull, "-" & targetData.HojoCode, "")
                        rowControl.kamokuName = targetData.KamokuName
                        rowControl.kingaku = targetData.DispZandaka
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary> コントロールの色コントロール </summary>
    ''' <param name="targetControl">基準となるパネル</param>
    Private Sub SetColor(ByVal targetControl As Control)
        ' 型が特定されていたら再帰処理を行う。
        For Each vtargetControl As Control In targetControl.Controls
            ' Children are colored before their parent. Every descendant of the panel goes through
            ' the owner's ctrlChangeColor.
            If vtargetControl.Controls.Count <> 0 Then SetColor(vtargetControl)
            ' 入力形式の種別に従って条件式を設定します。
            Call OwnerForm.ctrlChangeColor(vtargetControl)
        Next
    End Sub

    ''' <summary>
    ''' With no argument the form's current width is tested. ShowDockingArea passes the minimum
    ''' width to ask whether any embedding could fit.
    ''' </summary>
    Private Function isDocking(Optional ByVal virtualWidth As Integer = -1) As Boolean
        Dim screenWidth As Integer
        Dim workingArea As Rectangle = Screen.GetWorkingArea(OwnerForm)
        screenWidth = workingArea.Width
        ' −1 is the sentinel for "use Me.Width".
        If virtualWidth = -1 Then virtualWidth = Me.Width
        With Me.OwnerForm
            ' Embedding fits only if the working area can hold the owner's JalnorexPanel1, this
            ' form, two margins and the owner's outer borders. The current docking panel widths
            ' are subtracted because the embedded form replaces them.
            If screenWidth < .JalnorexPanel1.Width + virtualWidth + Me.Margin.Left + Me.Margin.Left - (.pnlZandakaDockingLeft.Width + .pnlZandakaDockingRight.Width) + GetOutSideSize(True) Then
                Return False
            End If
        End With
        Return True
    End Function

    Private Sub ShowDockingArea()
        ' メイン画面の幅に表示幅に対して２倍の幅以下であれば埋め込み処理を行わない
        If Not isDocking(Me.MinimumSize.Width) Then Exit Sub

        Me.isMove = True
        ' 左側ドッキングエリア表示
        Me.frmLeft = New Form With {.TopMost = True, .StartPosition = FormStartPosition.Manual, .FormBorderStyle = FormBorderStyle.None, .MinimumSize = New Size(1, 1), .Opacity = dockAreaOpacity, .ShowInTaskbar = False, .BackColor = Color.Blue}
        ' Only the Y position comes from the left panel. X is then set to the owner's left edge
        ' plus its frame border.
        Me.frmLeft.Location = OwnerForm.pnlZandakaDockingLeft.PointToScreen(New Point(0, 0))
        ' メニュー幅分プラス
        Me.frmLeft.Location = New Point(Me.OwnerForm.Location.X + OwnerFormBorder(), Me.frmLeft.Location.Y)

        ' A panel wider than 1 pixel already holds something, so the zone covers it. A collapsed
        ' panel gets the fixed 22-pixel strip.
        If OwnerForm.pnlZandakaDockingLeft.Width > 1 Then
            Me.frmLeft.Size = New Size(OwnerForm.pnlZandakaDockingLeft.Width, OwnerForm.pnlZandakaDockingLeft.Height)
        Else
            Me.frmLeft.Size = New Size(DockAreaWidth, OwnerForm.pnlZandakaDockingLeft.Height)
        End If
        DockingAreaAddText(frmLeft)
        Me.frmLeft.Show(Me)
        ' The screen rectangles saved here are what ResizeEnd tests the drop point against, after
        ' the overlay forms are gone.
        Me.rectLeft = frmLeft.RectangleToScreen(Me.frmLeft.ClientRectangle)

        ' 右側ドッキングエリア表示
        Me.frmRight = New Form With {.TopMost = True, .StartPosition = FormStartPosition.Manual, .FormBorderStyle = FormBorderStyle.None, .MinimumSize = New Size(1, 1), .Opacity = dockAreaOpacity, .ShowInTaskbar = False, .BackColor = Color.Blue}
        ' 右メニューがない場合、リサイズした長さで表示
        If OwnerForm.Width - OwnerForm.pnlZandakaDockingRight.Left - Me.OwnerFormBorder() < DockAreaWidth Then
            Me.frmRight.Size = New Size(DockAreaWidth, OwnerForm.pnlZandakaDockingRight.Height)
            Me.frmRight.Location = New Point(Me.OwnerForm.PointToScreen(New Point(0, 0)).X + OwnerForm.ClientSize.Width - frmRight.Size.Width, OwnerForm.pnlZandakaDockingRight.PointToScreen(New Point(0, 0)).Y)
        Else
            Me.frmRight.Size = New Size(Me.OwnerForm.ClientSize.Width - OwnerForm.pnlZandakaDockingRight.Left, OwnerForm.pnlZandakaDockingRight.Height)
            Me.frmRight.Location = New Point(OwnerForm.pnlZandakaDockingRight.PointToScreen(New Point(0, 0)).X, OwnerForm.pnlZandakaDockingRight.PointToScreen(New Point(0, 0)).Y)
        End If
        DockingAreaAddText(frmRight)
        Me.frmRight.Show(Me)
        Me.rectRight = frmRight.RectangleToScreen(Me.frmRight.ClientRectangle)
        OwnerForm.Focus()
    End Sub

    ''' <summary> ドッキング表示時のテキスト追加 </summary>
    Private Sub DockingAreaAddText(ByVal frm As Form)

        ' The label fills the overlay so the caption stays centered whatever the strip size.
        Dim lblText As New Label With {.Name = "lblText", .Font = New Font(Me.Font.Name, 11, FontStyle.Bold), .AutoSize = False, .ForeColor = Color.White, .TextAlign = ContentAlignment.MiddleCenter, .Text = "埋 込 可 能 領 域", .Padding = New System.Windows.Forms.Padding(0), .Dock = DockStyle.Fill}
        frm.Controls.Add(lblText)

        Dim regionPoints As Point() = New Point(7) {}

        ' Eight points cut each corner by 2 pixels. For a 22×300 strip they run (0,2), (0,298),
        ' (2,300), (20,300), (22,298), (22,2), (20,0), (2,0).
        regionPoints(0) = New Point(0, 2)
        regionPoints(1) = New Point(0, (frm.Height - 2))
        regionPoints(2) = New Point(2, frm.Height)
        regionPoints(3) = New Point((frm.Width - 2), frm.Height)
        regionPoints(4) = New Point(frm.Width, (frm.Height - 2))
        regionPoints(5) = New Point(frm.Width, 2)
        regionPoints(6) = New Point((frm.Width - 2), 0)
        regionPoints(7) = New Point(2, 0)
        ' dockAreaFromTypes gives one point-type entry per point. Both arrays have eight entries,
        ' and GraphicsPath needs equal lengths.
        Dim frmRegaion As Region = New Region(New System.Drawing.Drawing2D.GraphicsPath(regionPoints, Me.dockAreaFromTypes))
        frm.Region = frmRegaion

        lblText = Nothing
    End Sub

    Private Sub Docking(ByVal embedPosition As DockingEmbedPotision)
        ' サイズ変更の有無
        If Not isDocking() Then
            ' A form too wide to embed is narrowed to the largest width that fits next to the
            ' owner's content.
            Me.Width = GetJustSize()
        End If

        ' When the form is being re-docked after leaving a panel, the owner keeps its size. Only a
        ' fresh dock widens the owner to fit.
        If Me.DockingLeaveFlg = DockingLeaveStatus.NoDocking Then
            OwnerFormResize()
            If embedPosition = DockingEmbedPotision.UpRight OrElse embedPosition = DockingEmbedPotision.DownRight Then
                OwnerForm.pnlZandakaDockingRight.Width = Me.Width
            End If
        End If
        If embedPosition = DockingEmbedPotision.UpLeft OrElse embedPosition = DockingEmbedPotision.DownLeft Then
            ' The minimum size stops the left panel from shrinking below the form while embedded.
            ' The opposite panel's minimum is cleared further down.
            OwnerForm.pnlZandakaDockingLeft.MinimumSize = New Size(Me.Width, 1)
            OwnerForm.pnlZandakaDockingLeft.Width = Me.Width
        End If
        Me.SuspendLayout()
        Me.pnlZandaka.SuspendLayout()

        If Me.isMove AndAlso Not Me.ShowInTaskbar Then Me.ShowInTaskbar = True

        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.ControlBox = False
        ' The form must stop being top-level before it can be added to a panel as a child control.
        Me.TopLevel = False
        Me.ShowIcon = False
        Dim direction As FlowDirection
        ' Down positions stack from the bottom of the flow panel, up positions from the top.
        If embedPosition = DockingEmbedPotision.DownLeft OrElse embedPosition = DockingEmbedPotision.DownRight Then
            direction = FlowDirection.BottomUp
        Else
            direction = FlowDirection.TopDown
        End If
        Me.ShowInTaskbar = False
        If embedPosition = DockingEmbedPotision.UpLeft OrElse embedPosition = DockingEmbedPotision.DownLeft Then
            OwnerForm.pnlZandakaDockingLeft.FlowDirection = direction
            OwnerForm.pnlZandakaDockingLeft.Controls.Add(Me)
        Else
            OwnerForm.pnlZandakaDockingRight.FlowDirection = direction
            OwnerForm.pnlZandakaDockingRight.Controls.Add(Me)
        End If

        ' The inner panel takes the full client area of the tool-window frame before the rows are
        ' refitted.
        pnlZandaka.Size = New Size(Me.ClientRectangle.Size.Width, Me.ClientRectangle.Height)

        ' パネルサイズ変更
        PanelSizeChange()

        Me.BringToFront()
        If embedPosition = DockingEmbedPotision.UpRight OrElse embedPosition = DockingEmbedPotision.DownRight Then
            OwnerForm.pnlZandakaDockingLeft.MinimumSize = New Size(1, 1)
        ElseIf embedPosition = DockingEmbedPotision.UpLeft OrElse embedPosition = DockingEmbedPotision.DownLeft Then
            OwnerForm.pnlZandakaDockingRight.MinimumSize = New Size(1, 1)
        End If

        pnlZandaka.ResumeLayout()
        Me.ResumeLayout()

    End Sub

    ''' <summary> フォームサイズをセットする。 </summary>
    Private Sub SetFormSize()

        ' Height limits come from the row count plus the header. For example, 5 data rows give at
        ' least 15×6 = 90 and at most 30×6 = 180 pixels of rows, plus caption and two borders. The
        ' width runs from 200, or 235 in flat design, to 400.
        Me.MinimumSize = New Size(If(isFlatDesign, 235, 200), 15 * (rowCount + 1) + TitleBarHeight + FormBorder * 2)

        Me.MaximumSize = New Size(400, 30 * (rowCount + 1) + TitleBarHeight + FormBorder * 2)

    End Sub

    Private Sub PanelSizeChange()
        Dim clientHeight As Integer = Me.ClientSize.Height
        Dim restHeight As Integer
        ' The height is split evenly over the rows, and the rounding leftover goes to the header
        ' only. For example, a client height of 100 with 2 data rows and a row height of 33 leaves
        ' 1, so the header is 34 pixels.
        Dim rowHeight As Integer = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(clientHeight / (rowCount + 1), 0)
        restHeight = clientHeight - (rowHeight * (rowCount + 1))
        For row As Integer = 0 To rowCount
            Dim rowControl As ZaiFwZandakaPopup = TryCast(pnlZandaka.Controls(String.Format("{0}{1}", RowControlName, row)), ZaiFwZandakaPopup)
            If rowControl IsNot Nothing Then
                rowControl.Height = rowHeight + restHeight
            End If
            ' After the header the remainder is cleared, so the other rows get the plain row
            ' height.
            restHeight = 0
        Next
    End Sub

    ''' <summary> 最大幅を返す </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetJustSize() As Integer
        Dim workingArea As Rectangle = Screen.GetWorkingArea(OwnerForm)
        Dim ownerSize As Integer = 1 + OwnerForm.JalnorexPanel1.Width + Me.Margin.Left
        ' This is the widest the form can be while sitting beside JalnorexPanel1 inside the
        ' owner's working area. It can come out below MinimumSize.Width on a narrow screen.
        Return workingArea.Width - (ownerSize + Me.Margin.Left + 2 + GetOutSideSize(False, True))
    End Function

    ''' <summary> ドッキングエリアのクローズ </summary>
    Private Sub DockingAreaClose()
        ' Closes both drop-zone forms if they exist and ends the drag state, so DockingLeaveFlg,
        ' isMove and isTitleClick are always reset afterwards.
        Me.Cursor = Cursors.Default
        If Not frmRight Is Nothing Then
            frmRight.Close()
            frmRight.Dispose()
            frmRight = Nothing
        End If
        If Not frmLeft Is Nothing Then
            frmLeft.Close()
            frmLeft.Dispose()
            frmLeft = Nothing
        End If
        DockingLeaveFlg = DockingLeaveStatus.NoDocking
        isMove = False
        isTitleClick = False
    End Sub

    Private Sub DockingAreaInitSize()
        ' The minimum sizes are cleared before the widths, or a minimum width left by Docking
        ' would block the collapse to 1 pixel.
        OwnerForm.pnlZandakaDockingLeft.MinimumSize = New Size(1, 1)
        OwnerForm.pnlZandakaDockingRight.MinimumSize = New Size(1, 1)
        OwnerForm.pnlZandakaDockingLeft.Width = 1
        OwnerForm.pnlZandakaDockingRight.Width = 1

        ' フォームがMaximizeの状態の時と、ウィンドウ幅がぎりぎりで左右にはみ出てていない状態かどうか？
        If OwnerForm.WindowState <> FormWindowState.Maximized AndAlso 1 + OwnerForm.JalnorexPanel1.Width + OwnerForm.pnlZandakaDockingRight.Width < OwnerForm.Width Then
            ' The new owner width is the left panel's right edge plus the content, the right panel
            ' and the outer borders, so the owner drops the space the embedded form used.
            OwnerForm.Width = OwnerForm.pnlZandakaDockingLeft.Left + OwnerForm.pnlZandakaDockingLeft.Width + OwnerForm.JalnorexPanel1.Width + OwnerForm.pnlZandakaDockingRight.Width + GetOutSideSize(True)
        End If

    End Sub

    Private Sub CheckFlatDesign()
        Dim dwmResult As Rect
        Try
            If OwnerForm IsNot Nothing Then
                'フラットデザインかどうか判定
                Dim getResult As Integer = DwmGetWindowAttribute(OwnerForm.Handle, DwmwaExtendedFrameBounds, dwmResult, Marshal.SizeOf(GetType(Rect)))
                ' When the DWM frame width differs from the WinForms width, the window has
                ' invisible borders, and isFlatDesign is set. If the call throws, isFlatDesign
                ' stays False.
                If Math.Abs(dwmResult.Right - dwmResult.Left) <> OwnerForm.Width Then
                    isFlatDesign = True
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies an embed position that was changed in BasicInfoData from outside. A different value
    ''' moves the form to the new side.
    ''' </summary>
    Friend Sub ReDocking()
        ' DockingLeaveFlg is set to the current side, so Docking moves the form without resizing
        ' the owner again. It is reset to NoDocking afterwards.
        If CInt(BasicInfoData.ZandakaDispEmbedPosition) <> ZandakaDispEmbedPosition Then
            If ZandakaDispEmbedPosition = DockingEmbedPotision.DownLeft OrElse ZandakaDispEmbedPosition = DockingEmbedPotision.UpLeft Then
                DockingLeaveFlg = DockingLeaveStatus.LeftSide
            Else
                DockingLeaveFlg = DockingLeaveStatus.RightSide
            End If
            m_ZandakaDispEmbedPosition = CType(BasicInfoData.ZandakaDispEmbedPosition, DockingEmbedPotision)

            ' Only the stored position changes while floating. The form is embedded only in mode
            ' "1".
            If Me.ZandakaDispPosition = "1" Then
                Docking(m_ZandakaDispEmbedPosition)
            End If
            Me.DockingLeaveFlg = DockingLeaveStatus.NoDocking
        End If

    End Sub

    Private Function GetOutSideSize(ByVal isOwner As Boolean, Optional ByVal isDisplaySize As Boolean = False) As Integer
        If isOwner Then
            ' Four system borders plus two frame borders. For example, a border of 1 and a frame
            ' of 4 give 12 pixels.
            Return (SystemInformation.BorderSize.Width * 4 + OwnerFormBorder(isDisplaySize) * 2)
        Else
            Return (SystemInformation.BorderSize.Width * 4 + FormBorder(isDisplaySize) * 2)
        End If
    End Function

    Private Sub OwnerFormResize()
        ' A maximized owner is never resized. It widens only when it is narrower than its content,
        ' this form, the margins and borders.
        If OwnerForm.WindowState <> FormWindowState.Maximized Then
            If 1 + OwnerForm.JalnorexPanel1.Width + Me.Margin.Left + Me.Margin.Left + Me.Width + 2 + OwnerFormBorder() * 2 > OwnerForm.Width Then
                ' The owner widens to hold JalnorexPanel1, this form, margins and borders. If that
                ' pushes past the working area's right edge, it shifts left by the overflow. With
                ' working area X 0 and width 1920, Left 1000 and Width 1200 overflow by 280, so
                ' baseX is 720.
                OwnerForm.Width = Me.OwnerForm.JalnorexPanel1.Width + Me.Width + 1 + Me.Margin.Left + Me.Margin.Left + GetOutSideSize(True) + 2
                Dim workingArea As Rectangle = Screen.GetWorkingArea(OwnerForm)
                If workingArea.Width < Math.Abs(workingArea.X - OwnerForm.Left) + OwnerForm.Width Then
                    Dim baseX As Integer = OwnerForm.Left - (Math.Abs(workingArea.X - OwnerForm.Left) + OwnerForm.Width - workingArea.Width)
                    ' If the shifted left edge is still inside the working area, the owner moves
                    ' there; in flat design it moves one more border width, inward for a positive
                    ' X and outward at 0 or below. Otherwise it snaps to the working area's left
                    ' edge.
                    If workingArea.Contains(New Point(baseX, OwnerForm.Top)) Then
                        OwnerForm.Left = baseX + If(isFlatDesign, Me.FormBorder * If(baseX <= 0, -1, 1), 0)
                    Else
                        OwnerForm.Left = workingArea.Left - If(isFlatDesign, Me.FormBorder, 0)
                    End If
                ElseIf Not workingArea.Contains(OwnerForm.Location) Then
                    OwnerForm.Left = MonitorController.GetNearestMonitor(OwnerForm).WorkingArea.Left
                End If
            End If
        End If

    End Sub

    Private Sub SetWindowStyle()
        ' Going through the setter saves floating mode in BasicInfoData and updates the owner's
        ' expansion state before the window style changes.
        ZandakaDispPosition = "0"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ShowInTaskbar = True
        Me.ControlBox = True
        Me.ShowIcon = True
        Me.AutoSize = False
        UIUtil.SetTaskBarID(Me, OwnerForm.UserContext, Nothing)
    End Sub
#End Region

#Region "構造体(プライベート)"

    ''' <summary>
    ''' Four consecutive Integer fields, in the order of the Win32 RECT layout, so
    ''' DwmGetWindowAttribute can fill it by reference.
    ''' </summary>
    Private Structure Rect
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer

        Public Function ToRectangle() As Rectangle
            Return Rectangle.FromLTRB(Left, Top, Right, Bottom)
        End Function
    End Structure

#End Region

#Region "列挙体(プライベート)"

    ''' <summary> 埋め込み表示位置 </summary>
    Private Enum DockingEmbedPotision As Integer
        ''' <summary>
        ''' These values are saved as strings in BasicInfoData. Up and Down decide the flow
        ''' direction inside the panel, Left and Right decide which panel holds the form.
        ''' </summary>
        UpLeft = 0
        UpRight = 1
        DownLeft = 2
        DownRight = 3
    End Enum

    ''' <summary> ドッキング解除状態 </summary>
    Private Enum DockingLeaveStatus As Integer
        ''' <summary>
        ''' Records which panel the form was just pulled out of. Any value other than NoDocking
        ''' makes Docking keep the owner's size and makes ResizeEnd collapse the panels.
        ''' </summary>
        NoDocking = 0
        LeftSide = 1
        RightSide = 2
    End Enum

#End Region

End Class
