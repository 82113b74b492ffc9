' A thumbnail tile that shows one image with a check box for picking it for analysis, plus overlay
' marks for processed, reparseable, locked, error, duplicate and size-over states. Each state
' setter updates the overlays and then calls SetAnalyzeAutoCheck, which decides from those
' overlays and the status whether a user click may toggle the check box. Checking or unchecking
' records a selection order and IsSeizo from the parent form and raises CheckEvent or UnCheckEvent
' unless IsNotCheckedCallBack is set. Keyboard navigation finds sibling tiles by the name "C_n"
' built from ControlNo, so it needs a JalnorexFlowLayoutPanel parent holding tiles named C_1 to
' C_count, on a frmZaiFtReceiptDataImportThumbnail form. In page move mode the tile becomes a
' button that raises PageMove, and a focused normal tile shows a moving dashed border drawn by a
' timer.
Imports System.ComponentModel
Imports System.IO

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Public Class ZaiFtFintechThumbnailControl

#Region "   定数定義  "
#End Region

#Region "   変数定義  "
    ''' <summary>
    ''' Position of the tile, which the ControlNo setter turns into the control name;
    ''' GetTargetControl and the Shift+Tab check for "C_1" depend on that name.
    ''' </summary>
    Private m_ControlNo As Integer = 0
    Private m_ThumbnailImage As Image

    Private m_ImageFullPath As String = String.Empty

    ''' <summary>
    ''' Nothing here is the enum's zero value, so the status starts as whatever that member is until
    ''' ImageStatus is set.
    ''' </summary>
    Private m_Status As ZaiFw2Const.FintechThumbnailControl.Status = Nothing

    Private m_IsImageDuplication As Boolean = False

    Private m_isPageMoveMode As Boolean = False

    Private m_isFoward As Boolean = False

#End Region

#Region "   イベント定義  "

    ''' <summary>
    ''' isMove is True when raised from keyboard moves (SendEvent) or the page move button, and
    ''' False when raised by SetFocus.
    ''' </summary>
    Public Event FocusEvent(ByVal sender As Object, ByVal isMove As Boolean)

    Public Event CheckEvent(ByVal sender As Object)

    Public Event UnCheckEvent(ByVal sender As Object)

    Public Event PageMove(ByVal isFoward As Boolean)

#End Region

#Region "  プロパティ定義  "
    ''' <summary>
    ''' コントロール番号を設定・取得します。
    ''' </summary>
    <DescriptionAttribute("コントロール番号を設定・取得します。"), _
     CategoryAttribute("Jalnorex")> _
    Public Property ControlNo() As Integer
        Get
            Return m_ControlNo
        End Get

        Set(ByVal Value As Integer)
            ' Zero is ignored, so the old number and name stay; for example, setting 3 names the
            ' control "C_3".
            If Value <> 0 Then
                m_ControlNo = Value
                Me.Name = "C_" & m_ControlNo.ToString
            End If
        End Set
    End Property

    ''' <summary>
    ''' イメージの状態を設定・取得します。
    ''' </summary>
    <DescriptionAttribute("イメージの状態を設定・取得します。"), _
     CategoryAttribute("Jalnorex"), _
     DefaultValue(ZaiFw2Const.FintechThumbnailControl.Status.Normal)> _
    Public Property ImageStatus() As ZaiFw2Const.FintechThumbnailControl.Status
        Get
            Return m_Status
        End Get

        Set(ByVal Value As ZaiFw2Const.FintechThumbnailControl.Status)
            m_Status = Value

            '処理済みの場合、目印を表示
            picAlready.Visible = (m_Status = ZaiFw2Const.FintechThumbnailControl.Status.Already) OrElse (m_Status = ZaiFw2Const.FintechThumbnailControl.Status.Already_Reparseable)
            '再処理可
            lblReparseable.Visible = (m_Status = ZaiFw2Const.FintechThumbnailControl.Status.Already_Reparseable)

            ' A locked tile hides the error mark, and the ThumbnailImage setter also refuses to
            ' show it while locked.
            If m_Status = ZaiFw2Const.FintechThumbnailControl.Status.Occupancy Then
                lblLock.Visible = True
                picError.Visible = False
            Else
                lblLock.Visible = False
            End If

            ' Runs after lblLock and picError are updated, because SetAnalyzeAutoCheck reads their
            ' visibility.
            SetAnalyzeAutoCheck()

            ' Only Already forces the box off; any other status keeps the current check state.
            Select Case Value
                Case ZaiFw2Const.FintechThumbnailControl.Status.Normal
                Case ZaiFw2Const.FintechThumbnailControl.Status.Already
                    chkAnalyze.Checked = False
            End Select
        End Set
    End Property

    ''' <summary>
    ''' 解析チェックの状態を設定・取得します。
    ''' </summary>
    <DescriptionAttribute("解析チェックの状態を設定・取得します。"), _
 CategoryAttribute("Jalnorex"), _
 DefaultValue(False)> _
    Public Property [Checked]() As Boolean
        Get
            Return chkAnalyze.Checked
        End Get

        Set(ByVal Value As Boolean)
            chkAnalyze.Checked = Value
            ' If the box was already checked, CheckedChanged does not fire, so IsSeizo is
            ' refreshed here as well; this needs the parent form to be
            ' frmZaiFtReceiptDataImportThumbnail.
            If chkAnalyze.Checked = True AndAlso IsNotSetSeizo = False Then
                IsSeizo = CType(MyBase.ParentForm, frmZaiFtReceiptDataImportThumbnail).IsSeizo
            End If
        End Set
    End Property

    ''' <summary>
    ''' サムネイルに表示するイメージを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("サムネイルに表示するイメージを設定・取得します。"), _
     CategoryAttribute("Jalnorex")> _
    Public Property ThumbnailImage() As Image
        Get
            Return m_ThumbnailImage
        End Get

        Set(ByVal Value As Image)
            m_ThumbnailImage = Value

            ' 処理中(作成中)は非表示にする
            picImagePreparation.Visible = False
            ' With no image, only the error mark is shown; picImage.Image is not cleared, so any
            ' earlier image stays underneath.
            If Value Is Nothing = True Then
                If m_Status <> ZaiFw2Const.FintechThumbnailControl.Status.Occupancy Then
                    picError.Visible = True
                End If
            Else
                picError.Visible = False
                picImage.SizeMode = PictureBoxSizeMode.CenterImage
                picImage.Image = m_ThumbnailImage
            End If
            ' picError may have changed, so whether clicks may toggle the box is worked out again.
            SetAnalyzeAutoCheck()
        End Set
    End Property

    ''' <summary>
    ''' フルイメージのパスを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("フルイメージのパスを設定・取得します。"), _
CategoryAttribute("Jalnorex")> _
    Public Property ImageFullPath() As String
        Get
            Return m_ImageFullPath
        End Get

        Set(ByVal Value As String)
            m_ImageFullPath = Value
            If m_ImageFullPath = String.Empty Then
                lblFileName.Text = String.Empty
            Else
                ' Only the file name is shown, with hyphens changed to the full-width minus; for
                ' example "scan-01.png" shows as "scan−01.png". The stored path keeps the original
                ' text.
                lblFileName.Text = Path.GetFileName(m_ImageFullPath).Replace("-", "−")

            End If
        End Set
    End Property

    ''' <summary>
    ''' PDFファイルの場合、PDFファイルを画像ファイルに変換したファイルのパスを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("PDFファイルの場合、PDFファイルを画像ファイルに変換したファイルのパスを設定・取得します。"), _
    CategoryAttribute("Jalnorex")> _
    Public Property PDFImagePath() As List(Of String)

    Public Property PDFSplitFiles() As List(Of ZaiFwFintechSplitPageData)


    ''' <summary>
    ''' 回転補正前ファイルのパスを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("回転補正前ファイルのパスを設定・取得します。"), _
    CategoryAttribute("Jalnorex")> _
    Public Property BeforeRotateImagePath() As String = String.Empty

    ''' <summary>
    ''' 解析位置を描画するかを設定・取得します。
    ''' </summary>
    <DescriptionAttribute(" 解析位置を描画するかを設定・取得します。"), _
     CategoryAttribute("Jalnorex")> _
    Public Property IsAnalysisPositionDraw() As Boolean = True
    ''' <summary>
    ''' When True, CheckedChanged still updates SelectionOrder and IsSeizo but raises no CheckEvent
    ''' or UnCheckEvent, so code can set Checked without the callbacks.
    ''' </summary>
    Public Property IsNotCheckedCallBack() As Boolean = False

    ''' <summary>
    ''' When True, checking does not copy IsSeizo from the parent form.
    ''' </summary>
    Public Property IsNotSetSeizo() As Boolean = False

    ''' <summary>
    ''' イメージのハッシュ値を設定・取得します。
    ''' </summary>
    <DescriptionAttribute("イメージのハッシュ値を設定・取得します。"), _
    CategoryAttribute("Jalnorex")> _
    Public Property ImageHash() As Byte()

    ''' <summary>
    ''' 帳票ポストから取得した画像イメージの場合、ファイルのプロパティを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("帳票ポストから取得した画像イメージの場合、ファイルのプロパティを設定・取得します。"), _
    CategoryAttribute("Jalnorex")> _
    Public Property FormPostInfoData() As ZaiFwFintechFormPostFile = Nothing

    ''' <summary>
    ''' イメージ重複ラベルを表示するか非表示にするかを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("イメージ重複ラベルを表示するか非表示にするかを設定・取得します。"), _
     CategoryAttribute("Jalnorex")> _
    Public Property IsImageDuplication() As Boolean
        Get
            Return m_IsImageDuplication
        End Get
        Set(ByVal Value As Boolean)
            m_IsImageDuplication = Value
            lblImageDuplication.Visible = m_IsImageDuplication
            ' The duplicate flag is stored before this call so the auto check sees it; setting
            ' True then forces the box off.
            SetAnalyzeAutoCheck()
            If Value = True Then
                chkAnalyze.Checked = False
            Else
                ' Clearing the flag re-runs the ThumbnailImage setter with the current image,
                ' which restores the error mark or image and works out the auto check again.
                ThumbnailImage = m_ThumbnailImage
            End If
        End Set
    End Property

    ''' <summary>
    ''' 画像サイズが許容以上の場合のラベルを表示するか非表示にするかを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("画像サイズが許容以上の場合のラベルを表示するか非表示にするかを設定・取得します。"), _
     CategoryAttribute("Jalnorex")> _
    Public Property IsImageSizeOver() As Boolean
        Get
            ' Backed by the label's visibility, not a field, so it also reads False after page
            ' move mode hides the label.
            Return lblSizeOver.Visible
        End Get
        Set(ByVal Value As Boolean)
            lblSizeOver.Visible = Value
            SetAnalyzeAutoCheck()
            If Value = True Then
                chkAnalyze.Checked = False
            Else
                ThumbnailImage = m_ThumbnailImage
            End If
        End Set
    End Property


    ''' <summary>
    ''' 本コントロールを破棄して、使用できない様にするかを設定・取得します。
    ''' </summary>
    <DescriptionAttribute("本コントロールを破棄して、使用できない様にするかを設定・取得します。"), _
    CategoryAttribute("Jalnorex")> _
    Public Property IsDestroyControl() As Boolean = False

    Public Property FixGuide() As JalnorexFixGuide = Nothing
    Public Property FixGuideText() As String = String.Empty

    Public Property IsPageMoveMode As Boolean
        Get
            Return m_isPageMoveMode
        End Get
        Set(ByVal Value As Boolean)
            m_isPageMoveMode = Value
            ' The check box is moved off-screen and out of the tab order instead of hidden, and
            ' every overlay is hidden; the duplicate field is cleared directly, so its setter
            ' logic does not run.
            If m_isPageMoveMode Then
                btnPageMove.TabStop = True
                btnPageMove.Visible = True
                chkAnalyze.TabStop = False
                chkAnalyze.Location = New Point(-100, -100)
                m_IsImageDuplication = False
                lblImageDuplication.Visible = False
                lblSizeOver.Visible = False
                picAlready.Visible = False
                picError.Visible = False
                lblLock.Visible = False
                picImagePreparation.Visible = False
                picWaitConvert.Visible = False
            Else
                btnPageMove.TabStop = False
                btnPageMove.Visible = False
            End If
        End Set
    End Property

    Public Property IsFoward As Boolean
        Get
            Return m_isFoward
        End Get
        Set(ByVal Value As Boolean)
            m_isFoward = Value
            If m_isFoward Then
                ' The text uses PageMoveValue at the time IsFoward is set; with 1000 it reads
                ' "次の1,000画像". Changing PageMoveValue later does not update the text until
                ' IsFoward is set again.
                btnPageMove.Text = String.Format("次の{0:#,##0}画像", PageMoveValue)
            Else
                btnPageMove.Text = String.Format("前の{0:#,##0}画像", PageMoveValue)
            End If
        End Set
    End Property

    Public Property PageMoveValue As Integer = 100


    ''' <summary>
    ''' -1 means not selected; checking fills it once from the parent form's count, and unchecking
    ''' resets it to -1.
    ''' </summary>
    Public Property SelectionOrder As Integer = -1

    Public Property IsSeizo As Boolean = False
#End Region

    ''' <summary>
    ''' 1行に並ぶサムネイルの個数を取得します
    ''' </summary>
    Private ReadOnly Property ColumnCount() As Integer
        Get
            ' Parent width minus a visible vertical scroll bar, divided by tile width plus both
            ' margins; for example (820 − 17) \ (150 + 3 + 3) = 5 columns. The parent must be a
            ' ScrollableControl.
            Dim displayWidth As Integer = Parent.Width - If(DirectCast(Parent, ScrollableControl).VerticalScroll.Visible, SystemInformation.VerticalScrollBarWidth, 0)
            Dim cellWidth As Integer = Me.Width + Margin.Left
            Return displayWidth \ (cellWidth + Margin.Right)
        End Get
    End Property
#Region "  コンストラクタ"
    ''' <summary>
    ''' At 250 ms per tick, the dash offset cycles through 8 values, so the border pattern repeats
    ''' every 2 seconds.
    ''' </summary>
    Private focusAnimationTimer As New Timer() With {.Interval = 250}
    Private focusAnimationIndex As Integer = 0
    ''' <summary>
    ''' Taken off the rectangle's width and height so the 4-wide border stays inside picImage.
    ''' </summary>
    Private focusAnimationLineThick As Integer = 4
    Private focusAnimationPen As New Pen(Color.DodgerBlue, 4) With {.DashStyle = Drawing2D.DashStyle.Dash, .DashPattern = New Single() {5, 3, 5, 3}}

    Public Sub New()

        InitializeComponent()
        SetStyle(ControlStyles.ContainerControl, False)

        ' イメージはちらつくため
        picWaitConvert.Parent = picImage
        ' As children of picImage, these marks are placed relative to the image box and drawn on
        ' top of it.
        picError.Parent = picImage
        picImagePreparation.Parent = picImage
        picAlready.Parent = picImage

        ' The preparation mark stays until ThumbnailImage is assigned, whose setter hides it.
        picImagePreparation.Visible = True
    End Sub
    Private Sub ThumbnailControl_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The tick handler is attached on Load and removed in the Disposed handler.
        AddHandler focusAnimationTimer.Tick, AddressOf focusAnimationTimer_tick

        lblImageDuplication.Parent = picImage
        lblReparseable.Parent = picImage
        lblSizeOver.Parent = picImage
        lblLock.Parent = picImage

    End Sub

#End Region
#Region "   デストラクタ "
    Private Sub ThumbnailControl_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        RemoveHandler focusAnimationTimer.Tick, AddressOf focusAnimationTimer_tick
        focusAnimationTimer.Dispose()
        ' SetUnFocus tests for Nothing, so it does nothing to the timer once this has run.
        focusAnimationTimer = Nothing
        focusAnimationPen.Dispose()

        FixGuide = Nothing
        ' Only the reference is dropped; the Image itself is not disposed here.
        m_ThumbnailImage = Nothing
        FormPostInfoData = Nothing


    End Sub
#End Region

#Region "   チェックボックス "
    Private Sub chkAnalyze_Enter(sender As Object, e As EventArgs) Handles chkAnalyze.Enter


        ' 他コントロールのフォーカスオフ
        SetFocus()

        ' Unlike btnPageMove_Enter, empty guide text is not written, so the previous guide stays.
        If FixGuide IsNot Nothing Then
            If FixGuideText.Equals(String.Empty) = False Then
                FixGuide.FixGuideString = FixGuideText
            End If
        End If

    End Sub

    Private Sub chkAnalyze_CheckedChanged(sender As Object, e As EventArgs) Handles chkAnalyze.CheckedChanged
        ' The wait mark follows the check state, so every checked tile shows it.
        picWaitConvert.Visible = chkAnalyze.Checked
        picWaitConvert.Enabled = chkAnalyze.Checked

        If chkAnalyze.Checked = True Then
            ' An order set before checking is kept; only an unset tile takes the next number from
            ' the form.
            If SelectionOrder = -1 Then
                SelectionOrder = CType(MyBase.ParentForm, frmZaiFtReceiptDataImportThumbnail).GetThumbnailSelectionIndexCount()
            End If

            If IsNotSetSeizo = False Then
                IsSeizo = CType(MyBase.ParentForm, frmZaiFtReceiptDataImportThumbnail).IsSeizo
            End If

            If IsNotCheckedCallBack = False Then
                RaiseEvent CheckEvent(Me)
            End If
        Else
            SelectionOrder = -1
            If IsNotCheckedCallBack = False Then
                RaiseEvent UnCheckEvent(Me)
            End If

        End If

    End Sub

    Private Sub chkAnalyze_Leave(sender As Object, e As EventArgs) Handles chkAnalyze.Leave
        ' In page move mode the timer was never started, so there is nothing to stop.
        If m_isPageMoveMode = False Then
            SetUnFocus()

        End If
    End Sub

    ''' <summary>
    ''' Clicks on the image or its marks move focus to whichever input the tile is using, which in
    ''' turn starts the focus handling.
    ''' </summary>
    Private Sub picImage_Click(sender As Object, e As EventArgs) Handles picImage.Click, picError.Click, picImagePreparation.Click, picAlready.Click
        If m_isPageMoveMode Then
            btnPageMove.Select()
        Else
            chkAnalyze.Select()
        End If
    End Sub

    Private Sub label_Click(sender As Object, e As EventArgs) Handles lblImageDuplication.Click, lblSizeOver.Click, lblReparseable.Click, lblLock.Click
        If m_isPageMoveMode Then
            btnPageMove.Select()
        Else
            chkAnalyze.Select()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the check box and the page button. Setting IsInputKey to True keeps these keys
    ''' from doing the form's default focus movement, so only the moves coded here happen.
    ''' </summary>
    Private Sub chkAnalyze_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles chkAnalyze.PreviewKeyDown, btnPageMove.PreviewKeyDown
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
            If e.Shift = True Then
                ' On the first tile, Shift+Enter or Shift+Tab leaves the panel backwards through
                ' the form.
                If Me.Name = "C_1" Then
                    MyBase.ParentForm.SelectNextControl(Me, False, True, True, True)
                Else
                    Parent.SelectNextControl(Me, False, True, True, True)
                    SendEvent()
                End If

            Else
                Dim samnallePanel As JalnorexFlowLayoutPanel = CType(Parent, JalnorexFlowLayoutPanel)
                ' Finds the first visible tile after this one. If there is none, Enter or Tab
                ' moves on to the next control on the form.
                Dim nextThumbnailControl As ZaiFtFintechThumbnailControl = GetTargetControl(ControlNo + 1, samnallePanel.Controls.Count, 1, 1, samnallePanel)
                If nextThumbnailControl Is Nothing Then
                    ' フォーカスが一番最後は次の画面へのタブ
                    MyBase.ParentForm.SelectNextControl(MyBase.ParentForm.ActiveControl, True, True, True, False)
                Else
                    Parent.SelectNextControl(sender, True, True, True, False)
                    SendEvent()
                End If
            End If
            ' イベントを停止する
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Left Then
            ' Left and Right follow the panel's tab order. Up and Down move by one row, and
            ' PageDown or PageUp (Keys.Next or Prior) without Ctrl move by about one screen.
            Parent.SelectNextControl(Me, False, True, True, False)
            SendEvent()
            ' イベントを停止する
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Right Then
            Parent.SelectNextControl(sender, True, True, True, False)
            SendEvent()
            ' イベントを停止する
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Down Then
            SetNextFocusControl(True, False)
            SendEvent()
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Up Then
            SetNextFocusControl(False, False)
            SendEvent()
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Next AndAlso (e.Modifiers And Keys.Control) <> Keys.Control Then
            SetNextFocusControl(True, True)
            SendEvent()
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Prior AndAlso (e.Modifiers And Keys.Control) <> Keys.Control Then
            SetNextFocusControl(False, True)
            SendEvent()
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Space AndAlso IsPageMoveMode Then
            btnPageMove.PerformClick()
            e.IsInputKey = True
        End If
    End Sub

    Private Sub btnPageMove_Enter(sender As Object, e As EventArgs) Handles btnPageMove.Enter
        RaiseEvent FocusEvent(Me, True)

        If FixGuide IsNot Nothing Then
            FixGuide.FixGuideString = FixGuideText
        End If

        btnPageMove.Appearance.BackColor2 = Color.DeepSkyBlue
        btnPageMove.SupportThemes = False
    End Sub

    Private Sub btnPageMove_Click(sender As Object, e As EventArgs) Handles btnPageMove.Click
        RaiseEvent PageMove(IsFoward)
    End Sub

    Private Sub btnPageMove_Leave(sender As Object, e As EventArgs) Handles btnPageMove.Leave
        btnPageMove.Appearance.BackColor2 = SystemColors.Control
        btnPageMove.SupportThemes = False
    End Sub


    Private Sub focusAnimationTimer_tick(sender As Object, e As EventArgs)
        Try
            SuspendLayout()

            ' Refresh repaints the tile, erasing the last border. The border is then drawn
            ' straight onto picImage's surface, so any later repaint removes it.
            Refresh()
            focusAnimationPen.DashOffset = focusAnimationIndex
            Using g As Graphics = picImage.CreateGraphics()
                g.DrawRectangle(focusAnimationPen, 1, 1, picImage.Width - focusAnimationLineThick, picImage.Height - focusAnimationLineThick)
            End Using
            ' Counts 0 to 7, which matches the 5 + 3 length of one dash and gap.
            focusAnimationIndex = If(focusAnimationIndex = 7, 0, focusAnimationIndex + 1)

        Catch ex As Exception

        Finally
            ResumeLayout()

        End Try
    End Sub
#End Region


    Private Sub SetNextFocusControl(ByVal isDown As Boolean, ByVal isScroll As Boolean)
        Dim samnallePanel As JalnorexFlowLayoutPanel = CType(Parent, JalnorexFlowLayoutPanel)

        Dim columnCnt As Integer = ColumnCount
        Dim fromIndex As Integer = 0
        Dim toIndex As Integer
        Dim startPosition As Integer
        Dim endPosition As Integer
        Dim stepCount As Integer
        If isDown = True Then
            startPosition = ControlNo + 1
            endPosition = samnallePanel.Controls.Count
            stepCount = 1
        Else
            startPosition = ControlNo - 1
            endPosition = 1
            stepCount = -1
        End If

        ' Number of full rows that fit in the panel; for example 600 \ (190 + 5 + 5) = 3 rows.
        toIndex = samnallePanel.Height \ (Me.Height + Me.Padding.Top + Me.Padding.Bottom) ' 1画面内に表示されている行数

        Dim targetControl As ZaiFtFintechThumbnailControl = Nothing
        ' A page move first tries rows × columns tiles away, then fewer rows down to one, so near
        ' the end it lands on the furthest row that exists. With 5 columns and ControlNo 12, Down
        ' counts 5 visible tiles from C_13 and usually reaches C_17.
        For i As Integer = If(isScroll = True, toIndex, 1) To 1 Step -1
            targetControl = GetTargetControl(startPosition, endPosition, stepCount, i * ColumnCount, samnallePanel)
            If targetControl Is Nothing = False Then
                Exit For
            End If
        Next

        ' Going down past the end focuses the last visible tile; going up past the start leaves
        ' focus where it is.
        If targetControl Is Nothing = True Then
            If isDown = True Then
                '一番最後の場合、次の画面へのフォーカス移動
                MyBase.ParentForm.ActiveControl = GetTargetControl(samnallePanel.Controls.Count, 1, -1, 1, samnallePanel).chkAnalyze

            End If
        Else
            MyBase.ParentForm.ActiveControl = targetControl.chkAnalyze

        End If
    End Sub

    ''' <summary>
    ''' Walks the names C_start to C_end by stepCount and returns the addValue-th visible tile, or
    ''' Nothing if there are fewer. When the range is empty for the step, such as start 0, end 1 and
    ''' step -1 from tile 1 going up, the loop does not run and Nothing is returned.
    ''' </summary>
    Private Function GetTargetControl(ByVal startPosition As Integer, ByVal endPosition As Integer, ByVal stepCount As Integer, _
                         ByVal addValue As Integer, ByVal panel As JalnorexFlowLayoutPanel) As ZaiFtFintechThumbnailControl
        Dim currentAddValue As Integer = 0
        For i = startPosition To endPosition Step stepCount

            Dim ctrl As ZaiFtFintechThumbnailControl = CType(panel.Controls.Item("C_" & i.ToString), ZaiFtFintechThumbnailControl)
            If ctrl.Visible = True Then
                currentAddValue += 1
                If currentAddValue = addValue Then
                    Return ctrl
                End If
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' isFocusOnly starts the animation without raising FocusEvent or scrolling. In page move mode
    ''' there is no animation, and focus goes to the button.
    ''' </summary>
    Public Sub SetFocus(Optional isFocusOnly As Boolean = False)
        If IsPageMoveMode = False Then
            focusAnimationTimer.Start()
            If isFocusOnly = False Then RaiseEvent FocusEvent(Me, False)
        End If
        If isFocusOnly = False Then CType(Me.Parent, JalnorexFlowLayoutPanel).ScrollControlIntoView(Me)

        If m_isPageMoveMode = True Then
            btnPageMove.Select()
        End If
    End Sub

    Public Sub SetUnFocus()
        If focusAnimationTimer IsNot Nothing Then
            focusAnimationTimer.Stop()
        End If
        If picImage IsNot Nothing = True Then
            ' Repainting picImage removes the border drawn by the timer.
            picImage.Refresh()
        End If
    End Sub

    Private Sub SetAnalyzeAutoCheck()

        ' Any duplicate, size-over, error or lock mark blocks toggling by click. Setting Checked
        ' from code still works, since AutoCheck only affects user clicks.
        If m_IsImageDuplication = False AndAlso lblSizeOver.Visible = False AndAlso picError.Visible = False AndAlso lblLock.Visible = False Then
            ' With no marks shown, a status other than Normal, Already_Reparseable or Already
            ' leaves AutoCheck as it was.
            Select Case m_Status
                '未処理のみ自動チェック
                Case ZaiFw2Const.FintechThumbnailControl.Status.Normal, ZaiFw2Const.FintechThumbnailControl.Status.Already_Reparseable
                    chkAnalyze.AutoCheck = True
                Case ZaiFw2Const.FintechThumbnailControl.Status.Already
                    chkAnalyze.AutoCheck = False
            End Select
        Else
            chkAnalyze.AutoCheck = False
        End If
    End Sub
    Private Sub SendEvent()
        ' After a keyboard move, FocusEvent (isMove True) is raised for the parent of the new
        ' active control only when that control's type is exactly ZaiFwCheckBoxEditorNoModify;
        ' derived types do not match.
        If MyBase.ParentForm.ActiveControl.GetType() Is GetType(ZaiFwCheckBoxEditorNoModify) Then
            RaiseEvent FocusEvent(MyBase.ParentForm.ActiveControl.Parent, True)
        End If
    End Sub

End Class
