' Supplies the standard parts of a business screen: a header with task, client and fiscal-year
' texts, a bottom guide panel that can load its text from a guide service keyed by screen ID, a
' status strip, a row of four help links, a reusable progress dialog, and thin wrappers over the
' WinForms open and save file dialogs. The header and the guide both find their host form through
' FindForm as a FormBase and read its UserContext. The header does this when its parent changes
' and the guide does it on load, and both keep any text already set. The header and the help links
' place their children by hand from the client size, and they redo that placement after resizing,
' scaling or layout.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面上部のヘッダー。業務名・顧問先(番号・名称・区分)・事業年度を表示します。
    ''' 値が設定されていない項目は、画面を開いたときに画面のユーザーコンテキストから表示します。
    ''' </summary>
    Public Class JalnorexHeaderControl
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' The header width is split into thirds by LayoutParts: task label, client label, then the
        ''' year label sharing the last third with picKanendo.
        ''' </summary>
        Private ReadOnly lblGyomu As New Label()
        Private ReadOnly lblKomon As New Label()
        Private ReadOnly lblNendo As New Label()
        ''' <summary>
        ''' Hidden until both IsKanendo is True and an image is set, whichever of the two is
        ''' assigned last.
        ''' </summary>
        Private ReadOnly picKanendo As New PictureBox()
        ''' <summary>
        ''' Backing fields for the header texts. The setters store Nothing as "", and that empty
        ''' string is what SetUserContext treats as not yet set.
        ''' </summary>
        Private m_KomonNumber As String = ""
        Private m_KomonName As String = ""
        Private m_NendoFrom As String = ""
        Private m_NendoTo As String = ""
        Private m_GyomuName As String = ""
        Private m_IsDisplayKomonInfo As Boolean = True

        Public Sub New()
            MyBase.New()
            ' With no border the client area equals this size, so the first LayoutParts works on
            ' 1016 by 36.
            Me.Size = New Size(1016, 36)
            Me.TabStop = False
            lblGyomu.AutoSize = False : lblGyomu.TextAlign = ContentAlignment.MiddleLeft
            lblKomon.AutoSize = False : lblKomon.TextAlign = ContentAlignment.MiddleLeft
            lblNendo.AutoSize = False : lblNendo.TextAlign = ContentAlignment.MiddleRight
            picKanendo.SizeMode = PictureBoxSizeMode.CenterImage
            picKanendo.Visible = False
            Me.Controls.AddRange(New Control() {lblGyomu, lblKomon, lblNendo, picKanendo})
            ' Places the four parts for the initial size; without it they keep their default
            ' bounds until the first resize.
            LayoutParts()
        End Sub

        Public Property ActiveSubSystem As String = ""
        Public Property ColumnColor As Color = Color.White
        Public Property KubunColor As Color = Color.Empty
        Public Property SubSystemColor As Color = Color.Empty
        Public Property KomonKubun As Short = 1
        Public Property IsDisplayBtnTodokede As Boolean
        Public Property IsDisplayBtnChangeKomon As Boolean
        Public Property IsDisplayBtnKomonInfo As Boolean = True
        ''' <summary>
        ''' Stored only. ShowTexts reads FormTitle as the fallback for an empty GyomuName, but
        ''' setting FormTitle does not repaint the label until another text setter or SetUserContext
        ''' runs.
        ''' </summary>
        Public Property FormTitle As String = ""

        Private m_IsKanendo As Boolean
        Public Property IsKanendo As Boolean
            Get
                Return m_IsKanendo
            End Get
            Set(value As Boolean)
                m_IsKanendo = value
                ' Both this setter and KanendoImage recompute visibility from the flag and the
                ' image together, so the order of assignment does not matter.
                picKanendo.Visible = value AndAlso picKanendo.Image IsNot Nothing
            End Set
        End Property

        Public Property KanendoImage As Image
            Get
                Return picKanendo.Image
            End Get
            Set(value As Image)
                picKanendo.Image = value
                picKanendo.Visible = m_IsKanendo AndAlso value IsNot Nothing
            End Set
        End Property

        Public Property GyomuName As String
            Get
                Return m_GyomuName
            End Get
            Set(value As String)
                ' Each text setter stores the value with Nothing as "" and repaints all three
                ' labels through ShowTexts.
                m_GyomuName = If(value, "")
                ShowTexts()
            End Set
        End Property

        Public Property KomonNumber As String
            Get
                Return m_KomonNumber
            End Get
            Set(value As String)
                ' A non-empty value set here survives later SetUserContext calls, which fill only
                ' empty fields.
                m_KomonNumber = If(value, "")
                ShowTexts()
            End Set
        End Property

        Public Property KomonName As String
            Get
                Return m_KomonName
            End Get
            Set(value As String)
                m_KomonName = If(value, "")
                ShowTexts()
            End Set
        End Property

        Public Property NendoFrom As String
            Get
                Return m_NendoFrom
            End Get
            Set(value As String)
                ' NendoFrom and NendoTo are shown exactly as given; only SetUserContext formats
                ' its dates as yyyy/MM/dd.
                m_NendoFrom = If(value, "")
                ShowTexts()
            End Set
        End Property

        Public Property NendoTo As String
            Get
                Return m_NendoTo
            End Get
            Set(value As String)
                m_NendoTo = If(value, "")
                ShowTexts()
            End Set
        End Property

        Public Property IsDisplayKomonInfo As Boolean
            Get
                Return m_IsDisplayKomonInfo
            End Get
            Set(value As Boolean)
                m_IsDisplayKomonInfo = value
                ' Hides only the client and year labels; picKanendo keeps the visibility that
                ' IsKanendo and the image give it.
                lblKomon.Visible = value
                lblNendo.Visible = value
            End Set
        End Property

        ''' <summary>画面のユーザーコンテキストから未設定の顧問先情報を表示します</summary>
        Public Sub SetUserContext(ByVal uc As UserContextData)
            ' A missing context or client leaves every field unchanged and skips the repaint.
            If uc Is Nothing OrElse uc.Komonsaki Is Nothing Then Return
            ' Only empty fields are filled, so repeated calls from OnParentChanged never overwrite
            ' values set through the properties.
            If m_KomonNumber = "" Then m_KomonNumber = If(uc.Komonsaki.KomonsakiID, "")
            If m_KomonName = "" Then m_KomonName = If(uc.Komonsaki.Name, "")
            ' A year value equal to Nothing is skipped, leaving that end of the year text empty
            ' instead of formatting it.
            If m_NendoFrom = "" AndAlso uc.Komonsaki.FromJigyoNendo <> Nothing Then m_NendoFrom = uc.Komonsaki.FromJigyoNendo.ToString("yyyy/MM/dd")
            If m_NendoTo = "" AndAlso uc.Komonsaki.ToJigyoNendo <> Nothing Then m_NendoTo = uc.Komonsaki.ToJigyoNendo.ToString("yyyy/MM/dd")
            ShowTexts()
        End Sub

        Private Sub ShowTexts()
            ' An empty task name falls back to FormTitle.
            lblGyomu.Text = If(m_GyomuName <> "", m_GyomuName, FormTitle)
            ' Trim removes the joining space when one part is empty, e.g. number "0012" with no
            ' name shows just "0012".
            lblKomon.Text = (m_KomonNumber & " " & m_KomonName).Trim()
            ' The year label is blank only when both ends are empty; with one end set the
            ' separator still shows, e.g. only NendoFrom gives "<from> ～ ".
            lblNendo.Text = If(m_NendoFrom = "" AndAlso m_NendoTo = "", "", m_NendoFrom & " ～ " & m_NendoTo)
        End Sub

        Private Sub LayoutParts()
            ' At 1016 by 36, w \ 3 = 338, so lblGyomu spans x 4 to 342 and lblKomon x 342 to 680.
            ' Because * binds before \ in VB, 2032 \ 3 = 677 puts picKanendo at x 681 to 721 and
            ' lblNendo at x 721 with width 338 − 48 = 290.
            Dim w As Integer = Me.ClientSize.Width
            Dim h As Integer = Me.ClientSize.Height
            lblGyomu.SetBounds(4, 0, w \ 3, h)
            lblKomon.SetBounds(w \ 3 + 4, 0, w \ 3, h)
            picKanendo.SetBounds(w * 2 \ 3 + 4, 0, 40, h)
            ' The 44 offset and 48 reduction keep the year label clear of the 40-pixel picture
            ' slot even while the picture is hidden.
            lblNendo.SetBounds(w * 2 \ 3 + 44, 0, w \ 3 - 48, h)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            ' The parts have absolute bounds rather than docking, so every resize recomputes them
            ' from ClientSize.
            LayoutParts()
        End Sub

        ''' <summary>画面と一緒に拡大します。拡大で大きさが変わると部品は OnResize で並べ直された後にもう一度拡大されるので、拡大の後に並べ直します</summary>
        Protected Overrides Sub ScaleCore(ByVal dx As Single, ByVal dy As Single)
            MyBase.ScaleCore(dx, dy)
            LayoutParts()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            ' FindForm gives Nothing while the header is not yet inside a form, and TryCast gives
            ' Nothing for a form that is not a FormBase. Then nothing is filled, and a later
            ' parent change can try again.
            Dim f As FormBase = TryCast(Me.FindForm(), FormBase)
            If f IsNot Nothing Then SetUserContext(f.UserContext)
        End Sub

    End Class

    ''' <summary>
    ''' 画面下部の固定ガイド。FixGuideString の説明文を表示します。
    ''' 既定では画面の下端(ファンクションキー領域の上)に付きます(画面は付けない時だけ Dock = None と書いています)。
    ''' </summary>
    Public Class JalnorexFixGuide
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly lblGuide As New Label()
        Private m_UseConfirmArea As Boolean = True

        Public Sub New()
            MyBase.New()
            Me.TabStop = False
            ' The guide docks to the bottom and its label fills it, so Padding (see
            ' UseConfirmArea) is what keeps space beside the text.
            Me.Dock = DockStyle.Bottom
            lblGuide.AutoSize = False
            lblGuide.Dock = DockStyle.Fill
            lblGuide.TextAlign = ContentAlignment.TopLeft
            lblGuide.BorderStyle = BorderStyle.FixedSingle
            Me.Controls.Add(lblGuide)
        End Sub

        ''' <summary>
        ''' Matches the label's empty initial text, so the designer writes only a non-empty guide.
        ''' </summary>
        <DefaultValue("")>
        Public Property FixGuideString As String
            Get
                Return lblGuide.Text
            End Get
            Set(value As String)
                lblGuide.Text = If(value, "")
            End Set
        End Property

        Public Property FixGuideFont As Font
            Get
                Return lblGuide.Font
            End Get
            Set(value As Font)
                lblGuide.Font = value
            End Set
        End Property

        Public Property ContentBackColor As Color
            Get
                Return lblGuide.BackColor
            End Get
            Set(value As Color)
                ' Color.Empty is ignored, so an unset value keeps the label's current back color.
                If Not value.IsEmpty Then lblGuide.BackColor = value
            End Set
        End Property

        Public Property ContentBorderColor As Color = Color.Empty

        ''' <summary>固定ガイドの対象外とするコントロール名</summary>
        Public Property FixGuideExclusionControlNames As New List(Of String)()

        ''' <summary>
        ''' 表示の初めに、画面IDの固定ガイド文(M_FwkFixGuide の GuideID = FormID の行)があれば表示します。
        ''' 画面のページ(TreePageBase2)に置かれたガイドは、そのページの名前が画面IDです
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim f As FormBase = TryCast(Me.FindForm(), FormBase)
            ' Without a FormBase host or its UserContext no lookup is made and the current text
            ' stays.
            If f Is Nothing OrElse f.UserContext Is Nothing Then Return
            Dim page As Control = Me.Parent
            ' Climbs the parent chain to the nearest TreePageBase2; page ends as Nothing when no
            ' ancestor is one.
            While page IsNot Nothing AndAlso TypeOf page IsNot TreePageBase2
                page = page.Parent
            End While
            ' (画面の Load より先なので、画面IDが未設定なら FormBase.OnLoad と同じく画面のクラス名です)
            Dim id As String = If(page IsNot Nothing, page.Name, If(f.FormID <> "", f.FormID, f.GetType().Name))
            ' Asks the guide gateway with the context and ID on each load, then takes the text for
            ' that same ID from the result.
            Dim guide As String = New ServiceGateway.FwkFixGuideLogicGW().GetGuideData(f.UserContext, id).GetGuideinfo(id)
            ' An empty result keeps text set earlier in the designer or by code.
            If guide <> "" Then FixGuideString = guide
        End Sub

        ''' <summary>説明文(FixGuideString): 画面がコードで Text に設定したガイド文も表示します</summary>
        Public Overrides Property Text As String
            Get
                Return FixGuideString
            End Get
            Set(value As String)
                ' Text and FixGuideString read and write the same label text, so either name gives
                ' the same value.
                FixGuideString = value
            End Set
        End Property

        ''' <summary>確認ボタン領域を空けて表示するか</summary>
        Public Property UseConfirmArea As Boolean
            Get
                Return m_UseConfirmArea
            End Get
            Set(value As Boolean)
                m_UseConfirmArea = value
                ' True reserves 120 pixels to the right of the docked label; False sets the right
                ' padding to the current left padding.
                Me.Padding = New Padding(Me.Padding.Left, Me.Padding.Top, If(value, 120, Me.Padding.Left), Me.Padding.Bottom)
            End Set
        End Property

    End Class

    ''' <summary>
    ''' 画面最下部のステータスバー
    ''' </summary>
    Public Class JalnorexStatusBar
        Inherits System.Windows.Forms.StatusStrip

        Private ReadOnly m_Panel As New ToolStripStatusLabel()

        Public Sub New()
            MyBase.New()
            ' Spring lets the single label take all the strip's free width.
            m_Panel.Spring = True
            m_Panel.TextAlign = ContentAlignment.MiddleLeft
            Me.Items.Add(m_Panel)
        End Sub

        ''' <summary>状態表示欄の文字</summary>
        Public Property StatusPanelLoad As String
            Get
                Return m_Panel.Text
            End Get
            Set(value As String)
                m_Panel.Text = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' メニューのクイックヘルプ(Q1～Q4 のリンク)
    ''' </summary>
    Public Class JalnorexQuickHelp
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' number is 1 to 4, taken from the Tag of the clicked link.
        ''' </summary>
        Public Event QClick(ByVal sender As Object, ByVal number As Integer)

        Private ReadOnly m_Links(3) As LinkLabel

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To 3
                Dim l As New LinkLabel()
                l.AutoSize = False
                ' The 1-based number raised later through QClick.
                l.Tag = i + 1
                ' 上寄せの文字を LayoutLinks が領域の縦の中ほどに置きます(Mono の LinkLabel は中央寄せのリンクを描きません)
                l.TextAlign = ContentAlignment.TopLeft
                AddHandler l.LinkClicked, AddressOf Link_Clicked
                m_Links(i) = l
                Me.Controls.Add(l)
            Next
            ' Q4 starts disabled until Q4Enabled is set to True.
            m_Links(3).Enabled = False
            LayoutLinks()
        End Sub

        Private Sub Link_Clicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
            ' sender is the clicked LinkLabel; its Tag was set to i + 1 in the constructor.
            RaiseEvent QClick(Me, CInt(DirectCast(sender, Control).Tag))
        End Sub

        Private Sub LayoutLinks()
            ' Controls.Add lays out the parent while the constructor is still filling m_Links, so
            ' placement waits until the last link exists.
            If m_Links(3) Is Nothing Then Return
            ' Example: at 400 by 30 with a 12-pixel font, w = 100, h = 16 and y = (30 − 16) \ 2 =
            ' 7, giving links at x 0, 100, 200 and 300. The Max and Min keep widths at least 10
            ' and heights within the client area.
            Dim w As Integer = Math.Max(10, Me.ClientSize.Width \ 4)
            Dim h As Integer = Math.Min(Me.ClientSize.Height, Me.Font.Height + 4)
            For i As Integer = 0 To 3
                m_Links(i).SetBounds(i * w, (Me.ClientSize.Height - h) \ 2, w, h)
            Next
        End Sub

        ''' <summary>画面がフォントに合わせて拡大したあとも、リンクをこの領域に並べ直します</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutLinks()
        End Sub

        Public Property Q1Text As String
            Get
                Return m_Links(0).Text
            End Get
            Set(value As String)
                m_Links(0).Text = value
            End Set
        End Property
        Public Property Q2Text As String
            Get
                Return m_Links(1).Text
            End Get
            Set(value As String)
                m_Links(1).Text = value
            End Set
        End Property
        Public Property Q3Text As String
            Get
                Return m_Links(2).Text
            End Get
            Set(value As String)
                m_Links(2).Text = value
            End Set
        End Property
        Public Property Q4Text As String
            Get
                Return m_Links(3).Text
            End Get
            Set(value As String)
                m_Links(3).Text = value
            End Set
        End Property
        Public Property Q2Enabled As Boolean
            Get
                Return m_Links(1).Enabled
            End Get
            Set(value As Boolean)
                m_Links(1).Enabled = value
            End Set
        End Property
        Public Property Q3Enabled As Boolean
            Get
                Return m_Links(2).Enabled
            End Get
            Set(value As Boolean)
                m_Links(2).Enabled = value
            End Set
        End Property
        Public Property Q4Enabled As Boolean
            Get
                Return m_Links(3).Enabled
            End Get
            Set(value As Boolean)
                m_Links(3).Enabled = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' 処理中に表示する進捗ダイアログ
    ''' </summary>
    ''' <summary>進捗を表示する画面(JalnorexProgressDialog などの基底)</summary>
    Public Class JalnorexProgressForm
        Inherits System.Windows.Forms.Form
    End Class

    Public Class JalnorexProgressDialog
        Inherits JalnorexProgressForm

        Private ReadOnly lblMessage As New Label()
        Private ReadOnly bar As New ProgressBar()
        ''' <summary>
        ''' Keeps the Infragistics style value as given; the WinForms bar only receives the mapped
        ''' style.
        ''' </summary>
        Private m_Style As Infragistics.Win.UltraWinProgressBar.ProgressBarStyle

        Public Sub New()
            MyBase.New()
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.ControlBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            ' The base client size; UseCancel grows the height to 134 to fit its button.
            Me.ClientSize = New Size(360, 110)
            lblMessage.SetBounds(12, 10, 336, 50)
            lblMessage.AutoSize = False
            bar.SetBounds(12, 68, 336, 24)
            bar.Maximum = 100
            Me.Controls.Add(lblMessage)
            Me.Controls.Add(bar)
        End Sub

        ''' <summary>
        ''' 閉じる: 隠すだけです。呼び出し側は一つのダイアログを表示と閉じるとに使い回し、最後に Dispose します
        ''' (frmZaiFwFormBase の myProgress、frmZaiKcShohizeiErrorCheckKikanSettei の Progress)。
        ''' </summary>
        Public Shadows Sub Close()
            ' Shadows, not Overrides: a call through a variable typed as Form still runs
            ' Form.Close. A disposed dialog is left untouched.
            If Not Me.IsDisposed Then Me.Hide()
        End Sub
        ''' <summary>The progress shows over the screen without taking the focus from the control the user is in</summary>
        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property
        ''' <summary>
        ''' Hidden, the dialog gives the focus back to its owner's active control if it has it: Mono's Form gives a form it
        ''' shows the focus (ShowWithoutActivation or not) and leaves it on the hidden one, where the keys then went
        ''' </summary>
        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            ' Read before the base call changes visibility, so it reflects the state while the
            ' dialog was still shown.
            Dim had As Boolean = Not value AndAlso Me.ContainsFocus
            MyBase.SetVisibleCore(value)
            ' When showing, or when the dialog did not hold focus, Nothing is passed instead of
            ' the owner.
            Dim active As Control = UIUtil.InnermostActiveControl(If(had, Me.Owner, Nothing))
            If active IsNot Nothing Then active.Focus()
        End Sub

        Public Property Title As String
            Get
                Return Me.Text
            End Get
            Set(value As String)
                Me.Text = value
            End Set
        End Property

        Public Property Message As String
            Get
                Return lblMessage.Text
            End Get
            Set(value As String)
                lblMessage.Text = value
                ' Repaints at once, as Show does, so each new message appears while the caller's
                ' work still blocks the message loop.
                lblMessage.Refresh()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return bar.Maximum
            End Get
            Set(value As Integer)
                bar.Maximum = value
            End Set
        End Property

        Public Property Minimum As Integer
            Get
                Return bar.Minimum
            End Get
            Set(value As Integer)
                bar.Minimum = value
            End Set
        End Property

        Private ReadOnly btnCancel As New Button()
        Private m_UseCancel As Boolean

        ''' <summary>取消ボタンが押されたとき</summary>
        Public Event Cancel()

        ''' <summary>取消ボタンを使うか</summary>
        Public Property UseCancel As Boolean
            Get
                Return m_UseCancel
            End Get
            Set(value As Boolean)
                ' The button is created and wired once, on the first True, so the Cancel handler
                ' is added only once. Later values only toggle visibility, and the 134-pixel
                ' height remains after switching off.
                If value AndAlso Not Me.Controls.Contains(btnCancel) Then
                    btnCancel.Text = "キャンセル"
                    ' y 98 places the button below the bar, which ends at 68 + 24 = 92.
                    btnCancel.SetBounds(268, 98, 80, 24)
                    Me.ClientSize = New Size(360, 134)
                    AddHandler btnCancel.Click, Sub(s, e) RaiseEvent Cancel()
                    Me.Controls.Add(btnCancel)
                End If
                m_UseCancel = value
                btnCancel.Visible = value
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return bar.Value
            End Get
            Set(value As Integer)
                ' Clamped to the bar's range so ProgressBar.Value accepts it: with 0 to 100, 150
                ' becomes 100 and −5 becomes 0.
                bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, value))
                bar.Refresh()
            End Set
        End Property

        Public Property Style As Infragistics.Win.UltraWinProgressBar.ProgressBarStyle
            Get
                Return m_Style
            End Get
            Set(value As Infragistics.Win.UltraWinProgressBar.ProgressBarStyle)
                m_Style = value
                ' Only Segmented maps to Blocks; every other value gives Continuous. Setting Style
                ' after UseWaitMessage = True replaces the marquee.
                bar.Style = If(value = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Segmented,
                               System.Windows.Forms.ProgressBarStyle.Blocks, System.Windows.Forms.ProgressBarStyle.Continuous)
            End Set
        End Property

        Public Property TextVisible As Boolean = True
        Public Property UseTimer As Boolean
        Public Property NotClosedSleep As Boolean

        ''' <summary>待機メッセージ(値の進みでなく処理中表示)にするか</summary>
        Public Property UseWaitMessage As Boolean
            Get
                Return bar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
            End Get
            Set(value As Boolean)
                ' False always returns to Continuous and drops a Blocks style set through Style,
                ' so set Style after this when both matter.
                bar.Style = If(value, System.Windows.Forms.ProgressBarStyle.Marquee, System.Windows.Forms.ProgressBarStyle.Continuous)
            End Set
        End Property

        ''' <summary>Shown, the dialog paints its message and bar at once (the caller's work keeps the message loop from painting them
        ''' until it ends; Mono's Refresh of the form leaves its child controls unpainted)</summary>
        Public Shadows Sub Show(ByVal owner As IWin32Window)
            MyBase.Show(owner)
            Me.Refresh() : lblMessage.Refresh() : bar.Refresh()
        End Sub

        Public Shadows Sub Show()
            MyBase.Show()
            Me.Refresh() : lblMessage.Refresh() : bar.Refresh()
        End Sub

    End Class

    ''' <summary>
    ''' 保存先ファイルを選ぶダイアログ(リモート接続時に使う画面)
    ''' </summary>
    ''' <summary>
    ''' ファイルを開くダイアログ
    ''' </summary>
    Public Class JalnorexOpenFileDialog
        Implements IDisposable

        ''' <summary>
        ''' Each property passes straight through to this one dialog, and Dispose releases it.
        ''' </summary>
        Private ReadOnly m_Dialog As New OpenFileDialog()

        Public Property FileName As String
            Get
                Return m_Dialog.FileName
            End Get
            Set(value As String)
                m_Dialog.FileName = value
            End Set
        End Property

        Public Property Filter As String
            Get
                Return m_Dialog.Filter
            End Get
            Set(value As String)
                m_Dialog.Filter = value
            End Set
        End Property

        Public Property InitialDirectory As String
            Get
                Return m_Dialog.InitialDirectory
            End Get
            Set(value As String)
                m_Dialog.InitialDirectory = value
            End Set
        End Property

        Public Property Title As String
            Get
                Return m_Dialog.Title
            End Get
            Set(value As String)
                m_Dialog.Title = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            ' Returns the wrapped dialog's result unchanged; FileName holds the chosen path after
            ' OK.
            Return m_Dialog.ShowDialog()
        End Function

        Public Function ShowDialog(ByVal owner As IWin32Window) As DialogResult
            Return m_Dialog.ShowDialog(owner)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Dialog.Dispose()
        End Sub

    End Class

    Public Class JalnorexSaveFileDialog
        Implements IDisposable

        ''' <summary>
        ''' Wraps one SaveFileDialog the same way; unlike the open wrapper, it has no ShowDialog
        ''' taking an owner.
        ''' </summary>
        Private ReadOnly m_Dialog As New SaveFileDialog()

        Public Property DefaultExt As String
            Get
                Return m_Dialog.DefaultExt
            End Get
            Set(value As String)
                m_Dialog.DefaultExt = value
            End Set
        End Property

        Public Property FileName As String
            Get
                Return m_Dialog.FileName
            End Get
            Set(value As String)
                m_Dialog.FileName = value
            End Set
        End Property

        Public Property Filter As String
            Get
                Return m_Dialog.Filter
            End Get
            Set(value As String)
                m_Dialog.Filter = value
            End Set
        End Property

        Public Property FilterIndex As Integer
            Get
                Return m_Dialog.FilterIndex
            End Get
            Set(value As Integer)
                m_Dialog.FilterIndex = value
            End Set
        End Property

        Public Property InitialDirectory As String
            Get
                Return m_Dialog.InitialDirectory
            End Get
            Set(value As String)
                m_Dialog.InitialDirectory = value
            End Set
        End Property

        Public Property Title As String
            Get
                Return m_Dialog.Title
            End Get
            Set(value As String)
                m_Dialog.Title = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            Return m_Dialog.ShowDialog()
        End Function

        ''' <summary>ダイアログの資源を解放します</summary>
        Public Sub Close()
            ' Close and Dispose do the same thing, and the dialog is not recreated afterwards, so
            ' after either call the wrapper holds a disposed dialog.
            m_Dialog.Dispose()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Dialog.Dispose()
        End Sub

    End Class

End Namespace
