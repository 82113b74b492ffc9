' Lets the user pick one of six radio options (optShiteiNasi, All, White, Red, Yellow, Blue) and
' type text beside them. ColorType translates between the checked radio and the ClipNoteColorType
' enum, and the Font, ForeColor and BackColor overrides pass appearance down to child controls.
' One shared handler runs on every radio change: it enables the text box unless optShiteiNasi is
' checked, clears the text when disabled, then re-raises CheckedChanged from this control. Focus
' and click handlers link each radio to its swatch or label, and ShiteiNashiVisible hides or shows
' optShiteiNasi and the text box and moves the remaining options to fixed pixel positions.
Imports GrapeCity.Win.Input
Public Class ZaiFwNarrowClipNote
    Inherits ZaiFwUserControlBase

#Region "イベントの定義"

    ''' <summary>
    ''' Raised for a Checked change on any of the six radios, with this control as sender, after the
    ''' text box has been enabled or disabled and cleared.
    ''' </summary>
    Public Event CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Passes the inner text box's event args object through unchanged, with only the sender
    ''' replaced by this control.
    ''' </summary>
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Fontの取得、設定.
    ''' </summary>
    Overrides Property Font() As Drawing.Font
        Set(ByVal Value As Drawing.Font)
            MyBase.Font = Value
            ' Copies the font read back from the base, not Value, so the text box matches whatever
            ' the base reports after the assignment.
            txtInputText.Font = MyBase.Font
        End Set
        Get
            Return MyBase.Font
        End Get
    End Property

    ''' <summary>
    ''' ForeColorの取得、設定
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As Color)
            MyBase.ForeColor = Value
            ' Only the text box receives the colour; the labels and swatches keep their own.
            txtInputText.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' BackColorの取得、設定
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            MyBase.BackColor = Value
            ' Only the six radios follow BackColor; the text box, labels and swatch pictures are
            ' left as they are.
            optShiteiNasi.BackColor = MyBase.BackColor
            optAll.BackColor = MyBase.BackColor
            optWhite.BackColor = MyBase.BackColor
            optRed.BackColor = MyBase.BackColor
            optYellow.BackColor = MyBase.BackColor
            optBlue.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' 入力テキストの取得、設定.
    ''' </summary>
    Property InputText() As String
        Get
            Return txtInputText.Text
        End Get
        Set(ByVal Value As String)
            txtInputText.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ClipNoteの色の取得、設定
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ClipNoteColorType), "NoColor")> _
    Property ColorType() As Zai.Fw.Data.ZaiFwConst.ClipNoteColorType
        Get
            ' Tested in a fixed order (White, Red, Yellow, Blue, All), so the first checked one
            ' wins; when none of these is checked, including when optShiteiNasi is, the result is
            ' NoColor.
            If optWhite.Checked = True Then
                Return Data.ZaiFwConst.ClipNoteColorType.White
            ElseIf optRed.Checked = True Then
                Return Data.ZaiFwConst.ClipNoteColorType.Red
            ElseIf optYellow.Checked = True Then
                Return Data.ZaiFwConst.ClipNoteColorType.Yellow
            ElseIf optBlue.Checked = True Then
                Return Data.ZaiFwConst.ClipNoteColorType.Blue
            ElseIf optAll.Checked = True Then
                Return Data.ZaiFwConst.ClipNoteColorType.All
            Else
                Return Data.ZaiFwConst.ClipNoteColorType.NoColor
            End If
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiFwConst.ClipNoteColorType)
            ' A value outside the six listed cases matches nothing and leaves the current
            ' selection as it was.
            Select Case Value
                Case Data.ZaiFwConst.ClipNoteColorType.NoColor
                    optShiteiNasi.Checked = True
                Case Data.ZaiFwConst.ClipNoteColorType.All
                    optAll.Checked = True
                Case Data.ZaiFwConst.ClipNoteColorType.White
                    optWhite.Checked = True
                Case Data.ZaiFwConst.ClipNoteColorType.Red
                    optRed.Checked = True
                Case Data.ZaiFwConst.ClipNoteColorType.Yellow
                    optYellow.Checked = True
                Case Data.ZaiFwConst.ClipNoteColorType.Blue
                    optBlue.Checked = True
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Starts True to match the DefaultValue, so a layout change happens only when a caller sets a
    ''' different value; the setter skips repeat assignments of the same value.
    ''' </summary>
    Private m_ShiteiNashiVisible As Boolean = True
    ''' <summary>
    ''' 指定なしの表示、非表示の設定、取得をする.
    ''' </summary>
    <System.ComponentModel.DefaultValue(True)> _
    Public Property ShiteiNashiVisible() As Boolean
        Set(ByVal Value As Boolean)
            If m_ShiteiNashiVisible <> Value Then
                m_ShiteiNashiVisible = Value
                Call ShiteiNashiVisibleChange()
            End If

        End Set
        Get
            Return m_ShiteiNashiVisible
        End Get
    End Property

#End Region
    ''' <summary>
    ''' 指定なしの表示、非表示を切り替えて配置を変更する.
    ''' </summary>
    Private Sub ShiteiNashiVisibleChange()
        ' In the hidden layout the options slide left into the space optShiteiNasi used, e.g.
        ' optAll moves from X 88 to 2 and lblAll from 104 to 18.
        If m_ShiteiNashiVisible = False Then
            optShiteiNasi.Visible = False
            lblShiteiNasi.Visible = False
            txtInputText.Visible = False

            ' Y comes from optAll's current row and is reused for every control. Point is a
            ' structure, so assigning it copies the value, and changing Location.X afterwards
            ' never moves a control already placed.
            Dim Location As System.Drawing.Point = New Point(2, optAll.Location.Y)
            optAll.Location = Location
            Location.X = 18
            lblAll.Location = Location
            Location.X = 58
            optWhite.Location = Location
            Location.X = 72
            pctWhite.Location = Location
            Location.X = 106
            optRed.Location = Location
            Location.X = 122
            pctRed.Location = Location
            Location.X = 154
            optYellow.Location = Location
            Location.X = 170
            pctYellow.Location = Location
            Location.X = 202
            optBlue.Location = Location
            Location.X = 217
            pctBlue.Location = Location
        Else
            optShiteiNasi.Visible = True
            lblShiteiNasi.Visible = True
            txtInputText.Visible = True

            ' Y is taken from optShiteiNasi's current row. The X values undo the hidden layout,
            ' e.g. optAll returns from 2 to 88.
            Dim Location As System.Drawing.Point = New Point(2, optShiteiNasi.Location.Y)
            optShiteiNasi.Location = Location
            Location.X = 18
            lblShiteiNasi.Location = Location
            Location.X = 88
            optAll.Location = Location
            Location.X = 104
            lblAll.Location = Location
            Location.X = 144
            optWhite.Location = Location
            Location.X = 158
            pctWhite.Location = Location
            Location.X = 192
            optRed.Location = Location
            Location.X = 208
            pctRed.Location = Location
            Location.X = 240
            optYellow.Location = Location
            Location.X = 254
            pctYellow.Location = Location
            Location.X = 286
            optBlue.Location = Location
            Location.X = 300
            pctBlue.Location = Location
        End If
    End Sub
#Region "カスタムイベント"

    ''' <summary>
    ''' Shows which option has focus. Swatch pictures get a single-line border and the two labels a
    ''' dashed outer border; opt_Leave removes the same border.
    ''' </summary>
    Private Sub opt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAll.Enter, optBlue.Enter, optRed.Enter, optShiteiNasi.Enter, optWhite.Enter, optYellow.Enter
        Select Case True
            Case sender Is optBlue
                pctBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Case sender Is optRed
                pctRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Case sender Is optShiteiNasi
                lblShiteiNasi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dashed
            Case sender Is optAll
                lblAll.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dashed
            Case sender Is optWhite
                pctWhite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Case sender Is optYellow
                pctYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Select
    End Sub

    Private Sub opt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAll.Leave, optBlue.Leave, optRed.Leave, optShiteiNasi.Leave, optWhite.Leave, optYellow.Leave
        Select Case True
            Case sender Is optBlue
                pctBlue.BorderStyle = System.Windows.Forms.BorderStyle.None
            Case sender Is optRed
                pctRed.BorderStyle = System.Windows.Forms.BorderStyle.None
            Case sender Is optShiteiNasi
                lblShiteiNasi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
            Case sender Is optAll
                lblAll.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
            Case sender Is optWhite
                pctWhite.BorderStyle = System.Windows.Forms.BorderStyle.None
            Case sender Is optYellow
                pctYellow.BorderStyle = System.Windows.Forms.BorderStyle.None
        End Select
    End Sub

    Private Sub opt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optShiteiNasi.CheckedChanged, optAll.CheckedChanged, optWhite.CheckedChanged, optYellow.CheckedChanged, optRed.CheckedChanged, optBlue.CheckedChanged
        ' Runs for the radio being unchecked as well as the one being checked. The text box is
        ' usable only while optShiteiNasi is off, and clearing it on disable means InputText reads
        ' empty whenever ColorType is NoColor.
        txtInputText.Enabled = Not optShiteiNasi.Checked
        If txtInputText.Enabled = False Then
            txtInputText.Text = ""
        End If
        ' Raised once per radio event, after the text box state above is settled, so listeners see
        ' the final Enabled and Text values.
        RaiseEvent CheckedChanged(Me, e)
    End Sub

    Private Sub opt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles optShiteiNasi.KeyDown, optAll.KeyDown, optWhite.KeyDown, optYellow.KeyDown, optRed.KeyDown, optBlue.KeyDown
        ' Only Shift alone counts, because Modifiers must equal Shift exactly, so Ctrl+Shift+Enter
        ' and plain Enter fall through. The `And` evaluates both sides.
        If e.KeyCode = System.Windows.Forms.Keys.Return And e.Modifiers = System.Windows.Forms.Keys.Shift Then
            ' Moves focus backward from this whole control (forward = False), following tab stops,
            ' including nested controls and wrapping around. Handled stops the radio from acting
            ' on the key itself.
            Me.FindForm().SelectNextControl(Me, False, True, True, True)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking a swatch or label checks its radio and also focuses it, so opt_Enter draws the same
    ''' focus border as a direct click on the radio.
    ''' </summary>
    Private Sub pct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctBlue.Click, pctRed.Click, lblShiteiNasi.Click, lblAll.Click, pctWhite.Click, pctYellow.Click
        Select Case True
            Case sender Is pctBlue
                optBlue.Checked = True
                optBlue.Focus()
            Case sender Is pctRed
                optRed.Checked = True
                optRed.Focus()
            Case sender Is lblShiteiNasi
                optShiteiNasi.Checked = True
                optShiteiNasi.Focus()
            Case sender Is lblAll
                optAll.Checked = True
                optAll.Focus()
            Case sender Is pctWhite
                optWhite.Checked = True
                optWhite.Focus()
            Case sender Is pctYellow
                optYellow.Checked = True
                optYellow.Focus()
        End Select
    End Sub

    Private Sub txtInputText_TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtInputText.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub txtInputText_TextChanged(sender As Object, e As EventArgs) Handles txtInputText.TextChanged
        ' Surfaces the text box edit as this control's own TextChanged. The control's Text
        ' property is not changed, so listeners should read InputText.
        Me.OnTextChanged(e)
    End Sub

#End Region


End Class
