' Wraps a single inner editor, txtTekiyo, in a user control. Most properties read and write
' straight through to that editor, while Font, ForeColor and BackColor are stored on the base
' control first and then copied down. Every event the inner editor raises is re-raised from this
' control with Me as sender and the original event args, so callers handle the wrapper rather than
' the inner box. Before a text change is accepted, the TextChanging handler caps the Shift_JIS
' byte length of the whole text and of each of at most two lines, with both limits derived from
' MaxLength. The same handler keeps a pre-edit snapshot in BeforeText, driven by two flags.
' KeyDown and the cut, paste and undo handlers set those flags, and the Text and DBValue setters
' reset them, which restarts the tracking.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Framework.Library
Imports System.ComponentModel

Partial Public Class ZaiFwTekiyoTextEditor
    Inherits ZaiFwUserControlBase
    Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl

#Region "プロパティ"
    ''' <summary>
    ''' フォント
    ''' </summary>
    ''' <value>フォント</value>
    ''' <returns>フォント</returns>
    ''' <remarks></remarks>
    Public Overrides Property Font() As System.Drawing.Font
        Set(ByVal value As System.Drawing.Font)
            ' The base control takes the value first, and the inner editor then receives the
            ' base's resulting font, so the getter and the visible editor agree.
            MyBase.Font = value
            Me.txtTekiyo.Font = MyBase.Font
        End Set
        Get
            ' The getter reads the base control, not txtTekiyo, so a font assigned directly to
            ' txtTekiyo elsewhere is not reported here.
            Return MyBase.Font
        End Get
    End Property


    ''' <summary>
    ''' 前景色
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(GetType(System.Drawing.Color), "WindowText")>
    Public Overrides Property ForeColor() As System.Drawing.Color
        Set(ByVal value As System.Drawing.Color)
            ' This follows the same order as Font: the base stores the color and the inner editor
            ' copies it, so the getter and the displayed color stay in step.
            MyBase.ForeColor = value
            Me.txtTekiyo.ForeColor = MyBase.ForeColor
        End Set
        Get
            Return MyBase.ForeColor
        End Get
    End Property

    ''' <summary>
    ''' 背景色
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(GetType(System.Drawing.Color), "Window")>
    Public Overrides Property BackColor() As System.Drawing.Color
        Set(ByVal value As System.Drawing.Color)
            ' This follows the same pattern as ForeColor; the getter below reports the base
            ' control's value.
            MyBase.BackColor = value
            Me.txtTekiyo.BackColor = MyBase.BackColor
        End Set
        Get
            Return MyBase.BackColor
        End Get
    End Property

    ''' <summary>
    ''' 読み込み専用設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"),
    System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.DefaultValue(False)>
    Public Property [ReadOnly]() As Boolean
        Get
            ' No copy is kept in this class, so the value is always whatever txtTekiyo currently
            ' holds.
            Return Me.txtTekiyo.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.txtTekiyo.ReadOnly = value
        End Set
    End Property


    ''' <summary>
    ''' 適用 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    <Browsable(True)>
    Public Overrides Property Text() As String
        Set(ByVal value As String)
            ' Assigning Text from code also restarts the change tracking used by
            ' txtTekiyo_TextChanging.
            Me.txtTekiyo.Text = value
            ' The snapshot is read back from the editor rather than taken from value, so it
            ' matches what the editor actually holds after the assignment.
            BeforeText = Me.txtTekiyo.Text
            ' Clearing this flag makes the next non-keyboard change in TextChanging take a fresh
            ' BeforeText snapshot instead of keeping an older one.
            isTextChenge = False
        End Set
        Get
            Return Me.txtTekiyo.Text
        End Get
    End Property

    ''' <summary>
    ''' 適用 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(74)>
    Public Property MaxLength() As Integer
        Set(ByVal value As Integer)
            ' This value drives the byte limits in txtTekiyo_TextChanging. With the default of 74,
            ' the whole text may hold 72 Shift_JIS bytes and each of two lines may hold 36.
            Me.txtTekiyo.MaxLength = value
        End Set
        Get
            Return Me.txtTekiyo.MaxLength
        End Get
    End Property

    ''' <summary>
    ''' ガイド内のDataSet値を取得します
    ''' </summary>
    ''' <value>ガイド内のDataSet値</value>
    ''' <returns>ガイド内のDataSet値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.Description("ガイド内のデータセットを取得または設定します")>
    <System.ComponentModel.DefaultValue("")>
    Public Property DBValue() As Object
        Set(ByVal value As Object)
            ' The value goes to the inner editor unchanged, and the getter returns the inner
            ' editor's value.
            Me.txtTekiyo.DBValue = value

            ' As in the Text setter, the snapshot comes from the editor text after the value is
            ' applied, and tracking restarts.
            BeforeText = Me.txtTekiyo.Text
            isTextChenge = False
        End Set
        Get
            Return Me.txtTekiyo.DBValue
        End Get
    End Property

    ''' <summary>
    ''' 現在の入力制御の外枠の色を設定、または取得します
    ''' </summary>
    ''' <value>Color</value>
    ''' <returns>Color</returns>
    ''' <remarks></remarks>
    <DefaultValue(GetType(System.Drawing.Color), "WindowFrame"),
 Browsable(True),
 Category("表示"),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    Public Property SingleBorderColor() As System.Drawing.Color
        Set(ByVal value As System.Drawing.Color)
            ' The border color is stored on the inner editor, and the effect below is chosen again
            ' on every set.
            Me.txtTekiyo.SingleBorderColor = value

            ' Only SteelBlue gives the rounded effect; any other color, including the default
            ' WindowFrame, switches the effect off. System.Drawing.Color equality also compares
            ' named-color state, so a color built with FromArgb from the same components does not
            ' match here.
            If Object.Equals(value, System.Drawing.Color.SteelBlue) Then
                Me.txtTekiyo.ControlEffect = GrapeCity.Win.Input.ControlEffect.ArcRound
            Else
                Me.txtTekiyo.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
            End If

        End Set
        Get
            Return Me.txtTekiyo.SingleBorderColor
        End Get
    End Property

    ''' <summary>
    ''' コントロールの境界線の種類を取得または設定します。
    ''' </summary>
    ''' <value>System.Windows.Forms.BorderStyle</value>
    ''' <returns>System.Windows.Forms.BorderStyle</returns>
    ''' <remarks></remarks>
    <Description("コントロールの境界線の種類を取得または設定します。"),
    DefaultValueAttribute(GetType(System.Windows.Forms.BorderStyle), "FixedSingle"),
    Category("表示")>
    Public Shadows Property BorderStyle() As System.Windows.Forms.BorderStyle
        Set(ByVal value As System.Windows.Forms.BorderStyle)
            ' Because this property uses Shadows, code holding a base-type reference sets the user
            ' control's own border, not txtTekiyo's.
            Me.txtTekiyo.BorderStyle = value
        End Set
        Get
            Return Me.txtTekiyo.BorderStyle
        End Get
    End Property

    ''' <summary>
    ''' 値が変更されているかどうかを取得または設定します。
    ''' </summary>
    ''' <value>値が変更されているかどうかを示す true、値が変更されていないかどうかを示す値 false。</value>
    ''' <returns>値が変更されているかどうかを示す true、値が変更されていないかどうかを示す値 false。</returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Shadows Property Modified() As Boolean
        Set(ByVal value As Boolean)
            ' This is the inner editor's own flag, and it is separate from BeforeText and the two
            ' tracking flags in this class.
            Me.txtTekiyo.Modified = value
        End Set
        Get
            Return Me.txtTekiyo.Modified
        End Get
    End Property

    ''' <summary>
    ''' インストラタコントロールがエラーかどうかを返します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsError() As Boolean Implements IJalnorexErrorControl.IsError
        Get
            ' Error state is read from the inner editor, and SetError and ClearError below change
            ' that same state.
            Return Me.txtTekiyo.IsError
        End Get
    End Property


    ''' <summary>
    ''' フォーカス表示時の背景色の取得または設定をおこないます
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(GetType(System.Drawing.Color), "Window")>
    Public Property FocusBackColor() As System.Drawing.Color
        Get
            ' The focus and disabled colors are held only by txtTekiyo, and these accessors add no
            ' logic of their own.
            Return Me.txtTekiyo.FocusBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.txtTekiyo.FocusBackColor = value
        End Set
    End Property

    ''' <summary>
    ''' フォーカス表示時の前景色の取得または設定をおこないます
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Black")>
    Public Property FocusForeColor() As System.Drawing.Color
        Get
            Return Me.txtTekiyo.FocusForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.txtTekiyo.FocusForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' 使用不可の背景色を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Control")>
    Public Shadows Property DisabledBackColor() As System.Drawing.Color
        Get
            ' Because this property uses Shadows, a base-type reference reaches the base member
            ' instead of this pass-through.
            Return Me.txtTekiyo.DisabledBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.txtTekiyo.DisabledBackColor = value
        End Set
    End Property

    ''' <summary>
    ''' 使用不可の前景色を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "GrayText")>
    Public Shadows Property DisabledForeColor() As System.Drawing.Color
        Get
            Return Me.txtTekiyo.DisabledForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.txtTekiyo.DisabledForeColor = value
        End Set
    End Property

#End Region


#Region "イベント"
    ''' <summary>
    ''' コントロールがクリックされたときに発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event Click(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールがダブルクリックされたとき発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' ユーザーがコントロールに値を入力しフォーカスを得たときに発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールがフォーカスを得た時に発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールが無効になったときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)

    ''' <summary>
    ''' 無効なキーの押下を試みたときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' キーが押されたときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    ''' <summary>
    ''' ユーザーがテキストボックスに文字を入力し、テキストボックスから抜けようとしたときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)

    ''' <summary>
    ''' キーが押されたときに発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    ''' <summary>
    ''' キーが離されたときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    ''' <summary>
    ''' 入力フォーカスがコントロールを離れたときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールがフォーカスを失ったときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' フォーカスがあるときにマウスのボタンが押されたとき発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' コントロールにマウスカーソルがフォーカスのない状態で入ったとき発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' コントロールにマウスカーソルがフォーカスのない状態で止まったとき発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' フォーカスがあるときにマウスカーソルがコントロールから離れたときに発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' フォーカスがあるときにマウスカーソルをコントロールを横切る間動かしたとき発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' フォーカスがあるときにマウスのボタンが離されたとき発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' コントロールにフォーカスがある間にマウスホイールが回転したとき発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' コントロールが再描画されるとき発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    ''' <summary>
    ''' ReadOnlyプロパティの値が変更されたときに発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Textプロパティの値が変更されたときに発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Textプロパティの値が変更されるときに発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)

    ''' <summary>
    ''' 入力された値を検証する時に発生します 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    ''' <summary>
    ''' 入力された値を検証を行った後入力が有効になった時に発生します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Shadows Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    '''　ガイドから選択を行った時に発生するイベント
    ''' </summary>
    ''' <param name="SelectCode">選択時の値</param>
    ''' <remarks></remarks>
    Public Event GuideSelected(ByVal SelectCode As Object)

    ''' <summary>
    ''' IMEモードを操作します
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.Ime

    ''' <summary>
    ''' Unlike the forwarded events, this one is declared with no arguments, so its handlers receive
    ''' no sender.
    ''' </summary>
    Public Event KeyTekiyoOpened()
#End Region


    ''' <summary>
    ''' This holds the text snapshot written by the Text and DBValue setters and by TextChanging,
    ''' and it starts empty.
    ''' </summary>
    Private BeforeText As String = ""
    ''' <summary>
    ''' This is True once TextChanging has taken a snapshot during a run of non-keyboard changes
    ''' such as IME input, so later changes keep the first snapshot. The Text and DBValue setters
    ''' and the IME-off path in TextChanging reset it.
    ''' </summary>
    Private isTextChenge As Boolean = False
    ''' <summary>
    ''' This is True after Delete, Backspace, Ctrl+C, Ctrl+X, Ctrl+V or Ctrl+Enter, or after a cut,
    ''' paste or undo event, and any other key down clears it. While it is True, TextChanging takes
    ''' the proposed text itself as the snapshot.
    ''' </summary>
    Private isKeybordTextChange As Boolean = False


#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "メンバ"
    ''' <summary>
    ''' ロード時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSwKamokuIDTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.DesignMode Then Exit Sub

    End Sub

#End Region

#Region "イベント制御"
    ''' <summary>
    ''' Click
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Click(sender As Object, e As EventArgs) Handles txtTekiyo.Click
        ' The event is re-raised with Me as sender, so subscribers see this wrapper rather than
        ' txtTekiyo. The args object is passed on unchanged, and each forwarding handler below
        ' follows the same pattern.
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' DoubleClick
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_DoubleClick(sender As Object, e As EventArgs) Handles txtTekiyo.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    ''' <summary>
    ''' Enter
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Enter(sender As Object, e As EventArgs) Handles txtTekiyo.Enter
        RaiseEvent Enter(Me, e)
    End Sub

    ''' <summary>
    ''' GotFocus
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_GotFocus(sender As Object, e As EventArgs) Handles txtTekiyo.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    ''' <summary>
    ''' Invalidated
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Invalidated(sender As Object, e As System.Windows.Forms.InvalidateEventArgs) Handles txtTekiyo.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    ''' <summary>
    ''' InvalidInput
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_InvalidInput(sender As Object, e As EventArgs) Handles txtTekiyo.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    ''' <summary>
    ''' KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTekiyo.KeyDown

        ' KeyData includes the modifier keys, so matches must be exact: Shift+Delete or
        ' Ctrl+Shift+V fall through to Case Else and clear the flag.
        Select Case e.KeyData

            Case System.Windows.Forms.Keys.Delete
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Back
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter
                isKeybordTextChange = True

            ' Any other key, including ordinary typing and IME keys, clears the flag. The next
            ' TextChanging then uses the selection-based snapshot instead of the proposed text.
            Case Else
                isKeybordTextChange = False

        End Select


        ' The event is raised after the flag is updated. Subscribers receive the same
        ' KeyEventArgs, so setting Handled or SuppressKeyPress there affects the inner editor's
        ' key handling.
        RaiseEvent KeyDown(Me, e)

    End Sub

    ''' <summary>
    ''' KeyExit
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_KeyExit(sender As System.Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTekiyo.KeyExit
        ' GrapeCity's KeyExitEventArgs are passed on as they are, so any change a subscriber makes
        ' to them reaches the inner editor.
        RaiseEvent KeyExit(Me, e)
    End Sub

    ''' <summary>
    ''' KeyPress
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTekiyo.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    ''' <summary>
    ''' KeyUp
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTekiyo.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    ''' <summary>
    ''' Leave
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Leave(sender As Object, e As EventArgs) Handles txtTekiyo.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    ''' <summary>
    ''' LostFocus
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_LostFocus(sender As Object, e As EventArgs) Handles txtTekiyo.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    ''' <summary>
    ''' MouseDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    ''' <summary>
    ''' MouseEnter
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_MouseEnter(sender As Object, e As EventArgs) Handles txtTekiyo.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    ''' <summary>
    ''' MouseHover
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_MouseHover(sender As Object, e As EventArgs) Handles txtTekiyo.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    ''' <summary>
    ''' MouseLeave
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_MouseLeave(sender As Object, e As EventArgs) Handles txtTekiyo.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    ''' <summary>
    ''' MouseMove
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    ''' <summary>
    ''' MouseUp
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    ''' <summary>
    ''' MouseWheel
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    ''' <summary>
    ''' Paint
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles txtTekiyo.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    ''' <summary>
    ''' ReadOnlyChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_ReadOnlyChanged(sender As Object, e As EventArgs) Handles txtTekiyo.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    ''' <summary>
    ''' TextChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_TextChanged(sender As Object, e As EventArgs) Handles txtTekiyo.TextChanged
        ' TextChanged is forwarded without touching the tracking state; only TextChanging updates
        ' BeforeText.
        RaiseEvent TextChanged(Me, e)
    End Sub

    ''' <summary>
    ''' TextChanging
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtTekiyo.TextChanging

        'バイト数取得用定義
        Dim ASCIIEncoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")
        'バイト数取得用
        Dim iCnt As Integer


        '全体バイト数制御(ダミーの2byteを考慮)
        If (Not e.Result = "") Then
            ' CRLF pairs are removed before counting, so a line break costs nothing against the
            ' limit. Shift_JIS counts full-width characters as two bytes and ASCII as one; for
            ' example, MaxLength 74 allows 72 bytes, which is 36 full-width characters, and a 37th
            ' is refused.
            iCnt = ASCIIEncoding.GetByteCount(Replace(e.Result, vbCrLf, ""))
            ' The limit is MaxLength minus the two bytes reserved by the comment above. With a
            ' MaxLength of 2 or less, any text of at least one byte is cancelled.
            If (MaxLength - 2) < iCnt Then
                ' Setting Cancel does not leave the handler. The line checks below still run, the
                ' snapshot is still updated and the event is still raised with Cancel already
                ' True.
                e.Cancel = True
            End If
        End If

        '2行入力制御
        Dim WordLine() As String
        ' CR and LF act as separate separators here, so one CRLF yields three entries with an
        ' empty middle one: "ab" CRLF "cd" gives "ab", "", "cd". Text with no break gives a single
        ' entry.
        WordLine = e.Result.Split(vbCrLf.ToCharArray())
        ' More than three entries means a second CRLF, which gives five entries, so at most two
        ' lines are accepted. A lone CR or LF gives only two entries and passes this check.
        If WordLine.Length > 3 Then
            e.Cancel = True
        End If

        '各行のバイト数制限
        If WordLine.Length = 3 Then

            '1行目のバイト数が4バイト以上にならないように制御
            iCnt = ASCIIEncoding.GetByteCount(WordLine(0))
            ' This check runs only when there is exactly one CRLF, and each line may use half the
            ' byte limit. The / operator divides in floating point, so MaxLength 74 gives 36 and
            ' MaxLength 75 gives 36.5, which still refuses a 37-byte line.
            If (MaxLength - 2) / 2 < iCnt Then
                e.Cancel = True
            End If

            '2行目のバイト数が4バイト以上にならないように制御
            iCnt = ASCIIEncoding.GetByteCount(WordLine(2))
            ' WordLine(2) is the second line, because index 1 is the empty piece between CR and
            ' LF.
            If (MaxLength - 2) / 2 < iCnt Then
                e.Cancel = True
            End If

        End If


        ' With the IME off, the snapshot is the editor text before this change, since Me.Text
        ' reads txtTekiyo, and tracking restarts. The handler then returns here, so in this mode
        ' the TextChanging event is not re-raised to subscribers.
        If Me.txtTekiyo.ImeMode = Windows.Forms.ImeMode.Off Then
            BeforeText = Me.Text
            isTextChenge = False
            Exit Sub
        End If

        If isKeybordTextChange = True Then
            ' After an editing key or a cut, paste or undo, the snapshot is the proposed text
            ' itself. The flag stays set until the next KeyDown of some other key.
            BeforeText = e.Result
        ElseIf isTextChenge = False Then
            ' Only the first change in a run takes a snapshot; later changes leave it alone while
            ' isTextChenge is True.
            If (e.Result = "") Then
                BeforeText = ""
            Else
                ' iLength is the number of characters the change adds beyond the text that remains
                ' once the selection is removed. For example, with text "abc", the caret at 3 and
                ' no selection, typing to get "abcd" gives 4 - (3 - 0) = 1.
                Dim iLength As Integer = e.Result.Length - (Me.txtTekiyo.Text.Length - Me.txtTekiyo.SelectionLength)

                ' A negative length means the result is shorter than the unselected text, as when
                ' characters are deleted without a keyboard flag, and the snapshot is then
                ' emptied.
                If (iLength < 0) Then
                    BeforeText = ""
                Else
                    ' Removing the inserted span at the selection start leaves the old text minus
                    ' any replaced selection. For example, "abcd" with "bc" selected (start 1)
                    ' replaced by "X" gives "aXd", iLength 3 - (4 - 2) = 1, and Remove(1, 1)
                    ' yields "ad".
                    BeforeText = e.Result.Remove(Me.txtTekiyo.SelectionStart, iLength)
                End If
            End If
            ' This marks the snapshot as taken; only the Text and DBValue setters and the IME-off
            ' path above clear it.
            isTextChenge = True
        End If

        ' Subscribers get the same args object, including any Cancel already set by the byte and
        ' line limits above.
        RaiseEvent TextChanging(Me, e)
    End Sub

    ''' <summary>
    ''' Validating
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtTekiyo.Validating
        ' The same CancelEventArgs goes to subscribers, so a subscriber that sets Cancel cancels
        ' validation of the inner editor.
        RaiseEvent Validating(Me, e)
    End Sub

    ''' <summary>
    ''' Validated
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Validated(sender As Object, e As EventArgs) Handles txtTekiyo.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    ''' <summary>
    ''' CutEvent
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_CutEvent() Handles txtTekiyo.CutEvent
        ' A cut made through the editor's own command path counts like Ctrl+X, so the next
        ' TextChanging takes the proposed text as its snapshot.
        isKeybordTextChange = True
    End Sub

    ''' <summary>
    ''' PasteEvent
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_PasteEvent() Handles txtTekiyo.PasteEvent
        ' A paste counts as a keyboard edit in the same way as Ctrl+V.
        isKeybordTextChange = True
    End Sub

    ''' <summary>
    ''' UndoEvent
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_UndoEvent() Handles txtTekiyo.UndoEvent
        ' An undo also marks the change as a keyboard edit, even though no key case in KeyDown
        ' covers it.
        isKeybordTextChange = True
    End Sub

#End Region

#Region "プロセス"

    ''' <summary>
    ''' エラーを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Error display belongs entirely to txtTekiyo and this class keeps no error state of its
        ' own, so IsError reflects these calls.
        Me.txtTekiyo.SetError()
    End Sub

    ''' <summary>
    ''' エラー表示を行う
    ''' </summary>
    ''' <param name="ErrorCaption">エラータイトル表示</param>
    ''' <param name="ErrorText">エラー表示メッセージ</param>
    ''' <remarks></remarks>
    Public Overloads Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        ' The caption and message go straight to the inner editor's two-argument overload.
        Me.txtTekiyo.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' エラーを解除します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Clearing goes to the inner editor, so IsError reads the result straight away.
        Me.txtTekiyo.ClearError()
    End Sub

#End Region

End Class
