' Drives a bar of twelve function-key buttons, keeping text, an enabled flag, a tooltip and a
' highlight flag for each of F1–F12 and Shift+F1–F12 in one dictionary of KeyInfo records named
' "F1" to "SF12". Every property setter updates its record and then calls RefreshButtons.
' RefreshButtons redraws all twelve buttons from either the F or the SF records, depending on
' IsShift. Button clicks and outside callers both go through PerformFunctionKey, which checks
' IsKeyEnabled and raises the matching event. The class reads no keyboard events itself, so keys
' arrive only through callers of PerformFunctionKey and IsShift. LayoutButtons spreads the buttons
' over the width in three groups of four, recomputed on resize and layout.
Imports System.ComponentModel

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面下部のファンクションキー領域。F1～F12 とShift+F1～F12 の表示文字・使用可否を持ち、
    ''' ボタンのクリックまたは画面でのキー押下で対応する xxKeyDown イベントを発生させます。
    ''' Shift キーを押している間は Shift 側の表示に切り替わります。
    ''' </summary>
    <DefaultEvent("F12KeyDown")>
    Public Class JalnorexFunctionControl
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' One event per key with no arguments; handlers tell keys apart only by which event they
        ''' subscribe to.
        ''' </summary>
        Public Event F1KeyDown()
        Public Event F2KeyDown()
        Public Event F3KeyDown()
        Public Event F4KeyDown()
        Public Event F5KeyDown()
        Public Event F6KeyDown()
        Public Event F7KeyDown()
        Public Event F8KeyDown()
        Public Event F9KeyDown()
        Public Event F10KeyDown()
        Public Event F11KeyDown()
        Public Event F12KeyDown()
        Public Event SF1KeyDown()
        Public Event SF2KeyDown()
        Public Event SF3KeyDown()
        Public Event SF4KeyDown()
        Public Event SF5KeyDown()
        Public Event SF6KeyDown()
        Public Event SF7KeyDown()
        Public Event SF8KeyDown()
        Public Event SF9KeyDown()
        Public Event SF10KeyDown()
        Public Event SF11KeyDown()
        Public Event SF12KeyDown()

        ''' <summary>
        ''' A record that is never configured has empty text and Enabled True, so its button is
        ''' shown blank and disabled until text is set.
        ''' </summary>
        Private Class KeyInfo
            Public Text As String = ""
            Public Enabled As Boolean = True
            Public ToolTip As String = ""
            Public Highlight As Boolean
        End Class

        ''' <summary>
        ''' Case-insensitive, so "sf3" and "SF3" share one record; entries are created on first
        ''' access through GetKey.
        ''' </summary>
        Private ReadOnly m_Keys As New Dictionary(Of String, KeyInfo)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>
        ''' Index i holds the button for key number i + 1; each button serves both the F and the SF
        ''' key of that number.
        ''' </summary>
        Private ReadOnly m_Buttons(11) As JalnorexFunctionButton
        Private ReadOnly m_ToolTip As New ToolTip()
        ''' <summary>
        ''' Chooses which record set the buttons display; changed only through IsShift.
        ''' </summary>
        Private m_IsShift As Boolean

        Public Sub New()
            MyBase.New()
            Me.TabStop = False
            Me.Size = New Size(1016, 38)
            For i As Integer = 0 To 11
                Dim b As New JalnorexFunctionButton()
                b.TabStop = False
                b.ExecuteEnterClick = False
                b.Tag = i + 1
                ' The names btnF1 to btnF12 follow the key number, not the shift state.
                b.Name = "btnF" & (i + 1).ToString()
                AddHandler b.Click, AddressOf Button_Click
                m_Buttons(i) = b
                Me.Controls.Add(b)
            Next
            ' Placement first, then the initial blank, disabled state from the default records.
            LayoutButtons()
            RefreshButtons()
        End Sub

        Private Function GetKey(name As String) As KeyInfo
            Dim k As KeyInfo = Nothing
            ' On a miss it stores a new default record, so callers always get a record and any
            ' name asked for gains an entry.
            If Not m_Keys.TryGetValue(name, k) Then
                k = New KeyInfo()
                m_Keys(name) = k
            End If
            Return k
        End Function

        ''' <summary>Shift 側の表示か</summary>
        <Browsable(False)>
        Public Property IsShift As Boolean
            Get
                Return m_IsShift
            End Get
            Set(value As Boolean)
                ' Only a real change redraws; assigning the current value skips RefreshButtons.
                If m_IsShift <> value Then
                    m_IsShift = value
                    RefreshButtons()
                End If
            End Set
        End Property

        ''' <summary>キーが使用できるか</summary>
        Public Function IsKeyEnabled(ByVal number As Integer, ByVal shift As Boolean) As Boolean
            Dim k As KeyInfo = GetKey(If(shift, "SF", "F") & number.ToString())
            ' Both the whole control and the key must be enabled. Text is not consulted here,
            ' although RefreshButtons also disables a button whose text is blank.
            Return Me.Enabled AndAlso k.Enabled
        End Function

        ''' <summary>指定のファンクションキーを押したときの処理を行います</summary>
        ''' <returns>イベントを発生させた場合 True</returns>
        Public Function PerformFunctionKey(ByVal number As Integer, ByVal shift As Boolean) As Boolean
            ' Numbers outside 1 to 12 return False before GetKey, so no record is created for
            ' them.
            If number < 1 OrElse number > 12 Then Return False
            If Not IsKeyEnabled(number, shift) Then Return False
            ' Example: number 5 with shift True builds "SF5", passes IsKeyEnabled(5, True) and
            ' raises SF5KeyDown.
            Dim name As String = If(shift, "SF", "F") & number.ToString()
            Select Case name
                Case "F1" : RaiseEvent F1KeyDown()
                Case "F2" : RaiseEvent F2KeyDown()
                Case "F3" : RaiseEvent F3KeyDown()
                Case "F4" : RaiseEvent F4KeyDown()
                Case "F5" : RaiseEvent F5KeyDown()
                Case "F6" : RaiseEvent F6KeyDown()
                Case "F7" : RaiseEvent F7KeyDown()
                Case "F8" : RaiseEvent F8KeyDown()
                Case "F9" : RaiseEvent F9KeyDown()
                Case "F10" : RaiseEvent F10KeyDown()
                Case "F11" : RaiseEvent F11KeyDown()
                Case "F12" : RaiseEvent F12KeyDown()
                Case "SF1" : RaiseEvent SF1KeyDown()
                Case "SF2" : RaiseEvent SF2KeyDown()
                Case "SF3" : RaiseEvent SF3KeyDown()
                Case "SF4" : RaiseEvent SF4KeyDown()
                Case "SF5" : RaiseEvent SF5KeyDown()
                Case "SF6" : RaiseEvent SF6KeyDown()
                Case "SF7" : RaiseEvent SF7KeyDown()
                Case "SF8" : RaiseEvent SF8KeyDown()
                Case "SF9" : RaiseEvent SF9KeyDown()
                Case "SF10" : RaiseEvent SF10KeyDown()
                Case "SF11" : RaiseEvent SF11KeyDown()
                Case "SF12" : RaiseEvent SF12KeyDown()
            End Select
            ' True means an event was raised, whether or not any handler is attached.
            Return True
        End Function

        Private Sub Button_Click(sender As Object, e As EventArgs)
            ' Tag holds 1 to 12, set in the constructor.
            Dim n As Integer = CInt(DirectCast(sender, Control).Tag)
            ' Shift counts if either the Shift display is on or the Shift key is held at click
            ' time: with IsShift False and Shift held, clicking btnF3 raises SF3KeyDown.
            PerformFunctionKey(n, m_IsShift OrElse (Control.ModifierKeys And Keys.Shift) = Keys.Shift)
        End Sub

        Private Sub LayoutButtons()
            ' Layout can run while the constructor is still adding buttons, so it waits until the
            ' last one exists.
            If m_Buttons(11) Is Nothing Then Return
            Dim gap As Integer = 8
            ' The slot width leaves room for four 8-pixel gaps and 4 pixels of margin: at 1016
            ' wide, (1016 − 32 − 4) \ 12 = 81. The result is floored at 20 for narrow bars.
            Dim w As Integer = Math.Max(20, (Me.ClientSize.Width - gap * 4 - 4) \ 12)
            Dim x As Integer = 2
            For i As Integer = 0 To 11
                ' Each button is 2 pixels narrower than its slot and 4 pixels shorter than the
                ' bar, which gives 79 by 34 at the initial 1016 by 38.
                m_Buttons(i).SetBounds(x, 2, w - 2, Math.Max(10, Me.ClientSize.Height - 4))
                x += w
                ' A gap after every fourth button forms the groups F1–F4, F5–F8 and F9–F12,
                ' starting at x 2, 334 and 666 at 1016 wide.
                If (i + 1) Mod 4 = 0 Then x += gap
            Next
        End Sub

        Private Sub RefreshButtons()
            For i As Integer = 0 To 11
                If m_Buttons(i) Is Nothing Then Continue For
                Dim k As KeyInfo = GetKey(If(m_IsShift, "SF", "F") & (i + 1).ToString())
                m_Buttons(i).Text = k.Text
                ' A button is clickable only when its key is enabled and has non-empty text.
                m_Buttons(i).Enabled = k.Enabled AndAlso k.Text <> ""
                ' Tooltips are reapplied from the shown set on every refresh, so toggling IsShift
                ' swaps them along with the texts.
                m_ToolTip.SetToolTip(m_Buttons(i), k.ToolTip)
                ' Highlight paints the button gold; otherwise BackColorInternal is put back, so
                ' leaving a highlighted key restores the normal color.
                m_Buttons(i).BackColor = If(k.Highlight, Color.Gold, m_Buttons(i).BackColorInternal)
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutButtons()
        End Sub

        ''' <summary>画面がフォントに合わせて拡大したときも、キーはこの領域の幅に並べ直します(拡大はキーの位置も広げます)</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutButtons()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ' Copies the control's font to every existing button each time the font changes.
            For Each b As JalnorexFunctionButton In m_Buttons
                If b IsNot Nothing Then b.Font = Me.Font
            Next
        End Sub

        ''' <summary>F8 のボタンを目立たせて表示するか</summary>
        <DefaultValue(False), Category("Jalnorex")>
        Public Property F8Highlight As Boolean
            Get
                Return GetKey("F8").Highlight
            End Get
            Set(value As Boolean)
                ' Only F8, F9, F11 and F12 have highlight setters, and nothing sets Highlight on
                ' an SF record, so gold shows only while IsShift is False.
                GetKey("F8").Highlight = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>F9 のボタンを目立たせて表示するか</summary>
        <DefaultValue(False), Category("Jalnorex")>
        Public Property F9Highlight As Boolean
            Get
                Return GetKey("F9").Highlight
            End Get
            Set(value As Boolean)
                ' Like every setter in this class, it redraws all twelve buttons.
                GetKey("F9").Highlight = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>F11 のボタンを目立たせて表示するか</summary>
        <DefaultValue(False), Category("Jalnorex")>
        Public Property F11Highlight As Boolean
            Get
                Return GetKey("F11").Highlight
            End Get
            Set(value As Boolean)
                ' Highlight only affects color; a blank F11 still stays disabled.
                GetKey("F11").Highlight = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>F12 のボタンを目立たせて表示するか</summary>
        <DefaultValue(False), Category("Jalnorex")>
        Public Property F12Highlight As Boolean
            Get
                Return GetKey("F12").Highlight
            End Get
            Set(value As Boolean)
                ' Turned off, the F12 button goes back to BackColorInternal on the next refresh.
                GetKey("F12").Highlight = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Text of the first button while IsShift is False; left empty, the button stays disabled
        ''' even when F1Enabled is True. DefaultValue("") matches the record's initial text, so the
        ''' designer writes only non-empty values.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F1KeyText As String
            Get
                Return GetKey("F1").Text
            End Get
            Set(value As String)
                GetKey("F1").Text = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' DefaultValue(True) mirrors the record default. False also makes PerformFunctionKey(1,
        ''' False) return False without raising F1KeyDown.
        ''' </summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property F1Enabled As Boolean
            Get
                Return GetKey("F1").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F1").Enabled = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Shown on the first button only while the F set is displayed; SF1ToolTipText replaces it
        ''' under IsShift.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F1ToolTipText As String
            Get
                Return GetKey("F1").ToolTip
            End Get
            Set(value As String)
                GetKey("F1").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Second button, at x 83 at the initial width; the stored text is kept while IsShift shows
        ''' SF2 instead.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F2KeyText As String
            Get
                Return GetKey("F2").Text
            End Get
            Set(value As String)
                GetKey("F2").Text = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Disabling F2 leaves SF2 usable; the two records are independent.
        ''' </summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property F2Enabled As Boolean
            Get
                Return GetKey("F2").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F2").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F2ToolTipText As String
            Get
                Return GetKey("F2").ToolTip
            End Get
            Set(value As String)
                GetKey("F2").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Third button; Shift-clicking it raises SF3KeyDown rather than F3KeyDown, whatever this
        ''' text is.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F3KeyText As String
            Get
                Return GetKey("F3").Text
            End Get
            Set(value As String)
                GetKey("F3").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property F3Enabled As Boolean
            Get
                Return GetKey("F3").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F3").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F3ToolTipText As String
            Get
                Return GetKey("F3").ToolTip
            End Get
            Set(value As String)
                GetKey("F3").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Last button of the first group, followed by the 8-pixel gap.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F4KeyText As String
            Get
                Return GetKey("F4").Text
            End Get
            Set(value As String)
                GetKey("F4").Text = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Checked by IsKeyEnabled before F4KeyDown is raised, for clicks and for callers of
        ''' PerformFunctionKey alike.
        ''' </summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property F4Enabled As Boolean
            Get
                Return GetKey("F4").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F4").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F4ToolTipText As String
            Get
                Return GetKey("F4").ToolTip
            End Get
            Set(value As String)
                GetKey("F4").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' First button of the second group, at x 334 when the bar is 1016 wide.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F5KeyText As String
            Get
                Return GetKey("F5").Text
            End Get
            Set(value As String)
                GetKey("F5").Text = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' False disables the fifth button at the next refresh, which this setter runs at once.
        ''' </summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property F5Enabled As Boolean
            Get
                Return GetKey("F5").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F5").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F5ToolTipText As String
            Get
                Return GetKey("F5").ToolTip
            End Get
            Set(value As String)
                GetKey("F5").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Sixth button; its text and enabled flag together decide whether it can be clicked.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F6KeyText As String
            Get
                Return GetKey("F6").Text
            End Get
            Set(value As String)
                GetKey("F6").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property F6Enabled As Boolean
            Get
                Return GetKey("F6").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F6").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F6ToolTipText As String
            Get
                Return GetKey("F6").ToolTip
            End Get
            Set(value As String)
                GetKey("F6").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Seventh button; an empty value disables it even if F7Enabled stays True.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F7KeyText As String
            Get
                Return GetKey("F7").Text
            End Get
            Set(value As String)
                GetKey("F7").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property F7Enabled As Boolean
            Get
                Return GetKey("F7").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F7").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F7ToolTipText As String
            Get
                Return GetKey("F7").ToolTip
            End Get
            Set(value As String)
                GetKey("F7").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Eighth button; F8Highlight can color it gold, but a blank text still leaves it disabled.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F8KeyText As String
            Get
                Return GetKey("F8").Text
            End Get
            Set(value As String)
                GetKey("F8").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property F8Enabled As Boolean
            Get
                Return GetKey("F8").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F8").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F8ToolTipText As String
            Get
                Return GetKey("F8").ToolTip
            End Get
            Set(value As String)
                GetKey("F8").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' First button of the third group, at x 666 when the bar is 1016 wide; F9Highlight can
        ''' color it.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F9KeyText As String
            Get
                Return GetKey("F9").Text
            End Get
            Set(value As String)
                GetKey("F9").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property F9Enabled As Boolean
            Get
                Return GetKey("F9").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F9").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F9ToolTipText As String
            Get
                Return GetKey("F9").ToolTip
            End Get
            Set(value As String)
                GetKey("F9").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Tenth button; its text appears only while IsShift is False.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F10KeyText As String
            Get
                Return GetKey("F10").Text
            End Get
            Set(value As String)
                GetKey("F10").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property F10Enabled As Boolean
            Get
                Return GetKey("F10").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F10").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F10ToolTipText As String
            Get
                Return GetKey("F10").ToolTip
            End Get
            Set(value As String)
                GetKey("F10").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Eleventh button; F11Highlight can color it gold.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F11KeyText As String
            Get
                Return GetKey("F11").Text
            End Get
            Set(value As String)
                GetKey("F11").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property F11Enabled As Boolean
            Get
                Return GetKey("F11").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F11").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F11ToolTipText As String
            Get
                Return GetKey("F11").ToolTip
            End Get
            Set(value As String)
                GetKey("F11").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Last button. F12KeyDown is also the class's DefaultEvent, the one the designer wires on
        ''' double-click.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property F12KeyText As String
            Get
                Return GetKey("F12").Text
            End Get
            Set(value As String)
                GetKey("F12").Text = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' False makes PerformFunctionKey(12, False) return False, so F12KeyDown is not raised.
        ''' </summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property F12Enabled As Boolean
            Get
                Return GetKey("F12").Enabled
            End Get
            Set(value As Boolean)
                GetKey("F12").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property F12ToolTipText As String
            Get
                Return GetKey("F12").ToolTip
            End Get
            Set(value As String)
                GetKey("F12").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Shown on the first button only while IsShift is True; a click there raises SF1KeyDown
        ''' even without Shift held.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF1KeyText As String
            Get
                Return GetKey("SF1").Text
            End Get
            Set(value As String)
                GetKey("SF1").Text = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Independent of F1Enabled; IsKeyEnabled(1, True) reads only this flag and the control's
        ''' Enabled.
        ''' </summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF1Enabled As Boolean
            Get
                Return GetKey("SF1").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF1").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF1ToolTipText As String
            Get
                Return GetKey("SF1").ToolTip
            End Get
            Set(value As String)
                GetKey("SF1").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Second button in the Shift set; with IsShift False it is reached only by Shift-clicking
        ''' or PerformFunctionKey(2, True).
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF2KeyText As String
            Get
                Return GetKey("SF2").Text
            End Get
            Set(value As String)
                GetKey("SF2").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF2Enabled As Boolean
            Get
                Return GetKey("SF2").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF2").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF2ToolTipText As String
            Get
                Return GetKey("SF2").ToolTip
            End Get
            Set(value As String)
                GetKey("SF2").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Third button while IsShift is True; an empty text disables it in that mode only.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF3KeyText As String
            Get
                Return GetKey("SF3").Text
            End Get
            Set(value As String)
                GetKey("SF3").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF3Enabled As Boolean
            Get
                Return GetKey("SF3").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF3").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF3ToolTipText As String
            Get
                Return GetKey("SF3").ToolTip
            End Get
            Set(value As String)
                GetKey("SF3").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Last of the first group in the Shift set.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF4KeyText As String
            Get
                Return GetKey("SF4").Text
            End Get
            Set(value As String)
                GetKey("SF4").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF4Enabled As Boolean
            Get
                Return GetKey("SF4").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF4").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF4ToolTipText As String
            Get
                Return GetKey("SF4").ToolTip
            End Get
            Set(value As String)
                GetKey("SF4").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' First of the second group in the Shift set, at x 334 at the initial width.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF5KeyText As String
            Get
                Return GetKey("SF5").Text
            End Get
            Set(value As String)
                GetKey("SF5").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF5Enabled As Boolean
            Get
                Return GetKey("SF5").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF5").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF5ToolTipText As String
            Get
                Return GetKey("SF5").ToolTip
            End Get
            Set(value As String)
                GetKey("SF5").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Sixth button when IsShift is True.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF6KeyText As String
            Get
                Return GetKey("SF6").Text
            End Get
            Set(value As String)
                GetKey("SF6").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF6Enabled As Boolean
            Get
                Return GetKey("SF6").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF6").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF6ToolTipText As String
            Get
                Return GetKey("SF6").ToolTip
            End Get
            Set(value As String)
                GetKey("SF6").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Seventh button when IsShift is True.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF7KeyText As String
            Get
                Return GetKey("SF7").Text
            End Get
            Set(value As String)
                GetKey("SF7").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF7Enabled As Boolean
            Get
                Return GetKey("SF7").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF7").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF7ToolTipText As String
            Get
                Return GetKey("SF7").ToolTip
            End Get
            Set(value As String)
                GetKey("SF7").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Eighth button in the Shift set; it never turns gold, since highlighting is kept only on
        ''' the F records.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF8KeyText As String
            Get
                Return GetKey("SF8").Text
            End Get
            Set(value As String)
                GetKey("SF8").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF8Enabled As Boolean
            Get
                Return GetKey("SF8").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF8").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF8ToolTipText As String
            Get
                Return GetKey("SF8").ToolTip
            End Get
            Set(value As String)
                GetKey("SF8").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' First of the third group in the Shift set.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF9KeyText As String
            Get
                Return GetKey("SF9").Text
            End Get
            Set(value As String)
                GetKey("SF9").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF9Enabled As Boolean
            Get
                Return GetKey("SF9").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF9").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF9ToolTipText As String
            Get
                Return GetKey("SF9").ToolTip
            End Get
            Set(value As String)
                GetKey("SF9").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Tenth button when IsShift is True.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF10KeyText As String
            Get
                Return GetKey("SF10").Text
            End Get
            Set(value As String)
                GetKey("SF10").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF10Enabled As Boolean
            Get
                Return GetKey("SF10").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF10").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF10ToolTipText As String
            Get
                Return GetKey("SF10").ToolTip
            End Get
            Set(value As String)
                GetKey("SF10").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Eleventh button when IsShift is True; not highlighted even when F11Highlight is on.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF11KeyText As String
            Get
                Return GetKey("SF11").Text
            End Get
            Set(value As String)
                GetKey("SF11").Text = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF11Enabled As Boolean
            Get
                Return GetKey("SF11").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF11").Enabled = value : RefreshButtons()
            End Set
        End Property

        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF11ToolTipText As String
            Get
                Return GetKey("SF11").ToolTip
            End Get
            Set(value As String)
                GetKey("SF11").ToolTip = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Last button in the Shift set; with an empty text it is disabled, but
        ''' PerformFunctionKey(12, True) still raises SF12KeyDown while SF12Enabled is True.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF12KeyText As String
            Get
                Return GetKey("SF12").Text
            End Get
            Set(value As String)
                GetKey("SF12").Text = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Checked by IsKeyEnabled together with the control's Enabled before SF12KeyDown is
        ''' raised.
        ''' </summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property SF12Enabled As Boolean
            Get
                Return GetKey("SF12").Enabled
            End Get
            Set(value As Boolean)
                GetKey("SF12").Enabled = value : RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Shown on the twelfth button only while the Shift set is displayed.
        ''' </summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property SF12ToolTipText As String
            Get
                Return GetKey("SF12").ToolTip
            End Get
            Set(value As String)
                GetKey("SF12").ToolTip = value : RefreshButtons()
            End Set
        End Property


    End Class

End Namespace
