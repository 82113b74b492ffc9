' A focusable button that stores one sticky note's color type, title, text and presence flag, and
' opens them in a modal frmZaiFwClipNote dialog when clicked or when Space is pressed. Entering
' the control swaps in the focus colors, and leaving restores the colors saved on entry. After the
' dialog closes, edits are copied back only when the button is not read-only and the dialog
' returned OK. The button image is then refreshed from the color type, and ClipNoteClosed is
' raised.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst

Public Class ZaiFwClipNoteButton

    Public Event ClipNoteClosed()
    Private m_FocusForeColor As Color = SystemColors.WindowText
    ''' <summary>
    ''' Matches the DefaultValue attribute on FocusBackColor, so the designer treats this color as
    ''' the unchanged default.
    ''' </summary>
    Private m_FocusBackColor As Color = Color.FromArgb(244, 226, 189)
    Private holdForeColor As Color
    Private holdBackColor As Color
    ''' <summary>
    ''' Time of the most recent Click. Because it starts at construction time, a Click within half a
    ''' second of creation does not open the note.
    ''' </summary>
    Private TempDate As Date = Now
    Private m_ReadOnly As Boolean = False
    Private m_ClipNoteColorType As ClipNoteColorType = ClipNoteColorType.NoColor
    Private m_ClipNoteTitleText As String
    Private m_ClipNoteText As String
    Private m_HasClipNote As Boolean = False

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Reports zero available width whatever width is passed in.
    ''' </summary>
    Protected Overrides Function CalculateWidthAvailable(ByVal width As Integer) As Integer
        Return 0
    End Function

    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue(False)>
    <System.ComponentModel.Description("読み取り専用に設定します。")>
    Public Property [ReadOnly]() As Boolean
        Get
            Return m_ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            m_ReadOnly = Value
        End Set
    End Property

    <System.ComponentModel.Description("フォーカスを受取った時のフォアカラーの色を選択")>
    <System.ComponentModel.DefaultValue(GetType(Color), "WindowText")>
    <System.ComponentModel.Category("Jalnorex")>
    Public Property FocusForeColor() As Color
        Get
            Return m_FocusForeColor
        End Get
        Set(ByVal Value As Color)
            m_FocusForeColor = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue(GetType(Color), "244,226,189")>
    <System.ComponentModel.Description("フォーカスを受取った時のバックカラーの色を選択")>
    Public Property FocusBackColor() As Color
        Get
            Return m_FocusBackColor
        End Get
        Set(ByVal Value As Color)
            m_FocusBackColor = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.Description("付箋紙のカラータイプを設定します。")>
    <System.ComponentModel.DefaultValue(GetType(ClipNoteColorType), "NoColor")>
    Public Property ClipNoteColorType() As ClipNoteColorType
        Get
            Return m_ClipNoteColorType
        End Get
        Set(ByVal Value As ClipNoteColorType)
            m_ClipNoteColorType = Value

            ' Unlike the other setters, this one updates the image and repaints at once, so a
            ' color change made in code or the designer shows immediately.
            setImage()
            Me.Refresh()
        End Set
    End Property

    <System.ComponentModel.Description("付箋紙のタイトルを設定します。")>
    <System.ComponentModel.Category("Jalnorex")>
    Public Property ClipNoteTitleText() As String
        Get
            Return m_ClipNoteTitleText
        End Get
        Set(ByVal Value As String)
            m_ClipNoteTitleText = Value
        End Set
    End Property

    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.Description("付箋紙の内容を設定します。")>
    Public Property ClipNoteText() As String
        Get
            Return m_ClipNoteText
        End Get
        Set(ByVal Value As String)
            m_ClipNoteText = Value
        End Set
    End Property

    <System.ComponentModel.Description("付箋紙が存在するときはTrue、剥がされているときはFalse")>
    <System.ComponentModel.DefaultValue(False)>
    <System.ComponentModel.Category("Jalnorex")>
    Public Property HasClipNote() As Boolean
        Get
            Return (m_HasClipNote)
        End Get
        Set(ByVal Value As Boolean)
            m_HasClipNote = Value
        End Set
    End Property


    ''' <summary>
    ''' Saves the current colors before applying the focus colors, so Leave can put them back.
    ''' </summary>
    Private Sub ZaiFwClipNoteButton_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter

        holdForeColor = Me.ForeColor
        holdBackColor = Me.BackColor

        Me.ForeColor = FocusForeColor
        Me.BackColor = FocusBackColor

    End Sub

    ''' <summary>
    ''' Restores the colors saved on Enter, so any ForeColor or BackColor assigned while the button
    ''' had focus is overwritten here.
    ''' </summary>
    Private Sub ZaiFwClipNoteButton_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave

        Me.ForeColor = holdForeColor
        Me.BackColor = holdBackColor

    End Sub

    Private Sub ZaiFwClipNoteButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        'EnterキーとSpaceキーの両方で発生するので、その対応
        If TempDate.AddSeconds(0.5) <= Now Then
            DispClip()
        End If
        TempDate = Now
    End Sub

    Private Sub ZaiFwClipNoteButton_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Space opens the note directly, without the half-second check that the Click handler
        ' applies.
        If e.KeyCode = Keys.Space Then
            DispClip()
        End If
    End Sub

    Private Sub DispClip()

        Dim ClipNote As frmZaiFwClipNote = New frmZaiFwClipNote()
        ClipNote.ReadOnly = Me.m_ReadOnly
        ClipNote.BackColorMode = m_ClipNoteColorType
        ClipNote.TitleText = m_ClipNoteTitleText
        ClipNote.Text = m_ClipNoteText

        ' Requires a Parent. The parent's Location is converted through this button's
        ' PointToScreen, and the dialog is shifted left and up by its own size so that its
        ' bottom-right corner lands on that point.
        Dim p As Point = Me.PointToScreen(Me.Parent.Location)
        ClipNote.Location = New System.Drawing.Point(p.X - ClipNote.Width, p.Y - ClipNote.Height)
        Dim ret As System.Windows.Forms.DialogResult
        Try
            ret = ClipNote.ShowDialog
            ' A read-only button, or any result other than OK, leaves all stored note values
            ' unchanged.
            If m_ReadOnly = False And ret = System.Windows.Forms.DialogResult.OK Then
                ' Fields are written directly rather than through the properties, so setImage is
                ' called explicitly below and no Refresh is made.
                m_ClipNoteColorType = ClipNote.BackColorMode
                m_ClipNoteTitleText = ClipNote.TitleText
                m_ClipNoteText = ClipNote.Text
                ' HasClipNote becomes the inverse of the dialog's HagasuFlg.
                m_HasClipNote = Not ClipNote.HagasuFlg
                setImage()
            End If
        Catch ex As System.Exception
            Throw
        Finally
            ' The dialog is disposed whether ShowDialog returns normally or throws, and any
            ' exception is rethrown unchanged.
            ClipNote.Dispose()
        End Try
        ' Raised after every normal close, including Cancel and read-only use, but not when
        ' ShowDialog threw.
        RaiseEvent ClipNoteClosed()

    End Sub

    Private Sub setImage()
        ' Maps each colored type to a fixed ImageList1 index, from Pink at 0 through SkyBlue at 3.
        ' NoColor clears the image, and a value not listed leaves the current image in place.
        Select Case Me.m_ClipNoteColorType
            Case ClipNoteColorType.NoColor
                Me.Appearance.Image = Nothing
            Case ClipNoteColorType.Pink
                Me.Appearance.Image = ImageList1.Images(0)
            Case ClipNoteColorType.YellowGreen
                '黄緑
                Me.Appearance.Image = ImageList1.Images(1)
            Case ClipNoteColorType.LightYellow
                '黄
                Me.Appearance.Image = ImageList1.Images(2)
            Case ClipNoteColorType.SkyBlue
                '水色
                Me.Appearance.Image = ImageList1.Images(3)
        End Select
    End Sub

End Class
