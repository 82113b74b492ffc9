Imports System.ComponentModel

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' チェックボックス
    ''' </summary>
    Public Class JalnorexCheckEditor
        Inherits Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Implements ISupportInitialize

        Public Sub New()
            MyBase.New()
            ' as JalnorexRadioButton: a caption taller than the box showed nothing under Mono
            JalnorexRadioButton.DrawCaptionAsWindows(Me)
        End Sub

        ''' <summary>デザイナーの初期化の開始・終了(することはありません)</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private m_Appearance As Infragistics.Win.Appearance
        Private m_BackColorInternal As Color = Color.Empty

        Public Shadows Property Appearance As Infragistics.Win.Appearance
            Get
                If m_Appearance Is Nothing Then m_Appearance = New Infragistics.Win.Appearance()
                Return m_Appearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_Appearance = value
                If value IsNot Nothing Then value.ApplyTo(Me)
            End Set
        End Property

        ''' <summary>枠の種類(設定値として保持します)</summary>
        Public Property BorderStyle As Infragistics.Win.UIElementBorderStyle

        Public Property BackColorInternal As Color
            Get
                Return m_BackColorInternal
            End Get
            Set(value As Color)
                m_BackColorInternal = value
                If Not value.IsEmpty Then
                    Try
                        MyBase.BackColor = value
                    Catch ex As ArgumentException
                    End Try
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' ラジオボタン
    ''' </summary>
    Public Class JalnorexRadioButton
        Inherits System.Windows.Forms.RadioButton

        Shared Sub New()
            Application.AddMessageFilter(New TabKey())
        End Sub

        Public Sub New()
            MyBase.New()
            DrawCaptionAsWindows(Me)
        End Sub

        ''' <summary>
        ''' Mono's button draws its caption as a text box's (TextBoxControl: whole lines only, as its Label, see JalnorexLabel):
        ''' a caption taller than the button, or wrapped past its height, showed nothing at all. It is drawn as Windows does.
        ''' </summary>
        Friend Shared Sub DrawCaptionAsWindows(ByVal button As ButtonBase)
            Dim flags As Reflection.FieldInfo = GetType(ButtonBase).GetField("text_format_flags", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If flags IsNot Nothing Then flags.SetValue(button, CType(flags.GetValue(button), TextFormatFlags) And Not TextFormatFlags.TextBoxControl)
        End Sub

        ''' <summary>
        ''' Entered not by a press on the button (whose release clicks it) and not by the Tab key (the screen's first focus, Enter,
        ''' the arrows, Focus()), the button is clicked, as .NET's RadioButton.OnEnter does; Mono's only checks it when none of
        ''' its group is, so the screens' Click handlers of the option focused on load never ran (13-61's 設定: 表示しない, whose
        ''' handler sets the columns an erased account is found by). A button down elsewhere counts as none: Mono's grid clicks
        ''' a cell (opening 設定's screen) on the press, .NET's on the release. Mono has no GetKeyState: TabKey keeps the Tab
        ''' key's state from the messages.
        ''' </summary>
        Protected Overrides Sub OnEnter(e As EventArgs)
            If (Control.MouseButtons = System.Windows.Forms.MouseButtons.None OrElse Not ClientRectangle.Contains(PointToClient(Control.MousePosition))) AndAlso Not TabKey.Down Then OnClick(e)
            MyBase.OnEnter(e)
        End Sub

        Private Class TabKey
            Implements IMessageFilter
            Friend Shared Down As Boolean
            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                If (m.Msg = &H100 OrElse m.Msg = &H101) AndAlso m.WParam.ToInt32() = Keys.Tab Then Down = (m.Msg = &H100)
                Return False
            End Function
        End Class

        ''' <summary>A click takes the focus, as on Windows, also on the button already checked (so the screen's keys reach it again)</summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso Not Me.Focused AndAlso Me.CanFocus Then Me.Focus()
            MyBase.OnMouseDown(e)
        End Sub

        ''' <summary>
        ''' The focus shows on the focused button, as on Windows once the keys are used: Mono shows it only after a Tab, so
        ''' the option the Enter key moves to (01-34's cursor-move option after the account code) looked unfocused
        ''' </summary>
        Protected Overrides ReadOnly Property ShowFocusCues As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

End Namespace
