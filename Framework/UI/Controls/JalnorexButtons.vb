' Buttons for the screens, built on the WinForms Button. JalnorexButton maps an Infragistics
' Appearance onto the button's own text alignment, fore color and image, and turns Enter and
' Shift+Enter into a click or a focus move. On a modal form it holds the button's DialogResult
' until the Click handlers have run, by writing it into the form's private field. The menu button
' adds the IDs of the screen it opens, the flags that AccessController.CanUse reads, and a context
' menu with a Help item. The function button never takes the focus and shows either its normal or
' its Shift caption and image.
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面で使用する標準ボタン
    ''' </summary>
    Public Class JalnorexButton
        Inherits System.Windows.Forms.Button

        Private m_Appearance As Infragistics.Win.Appearance
        Private m_BackColorInternal As Color = SystemColors.ControlLight

        Public Sub New()
            MyBase.New()
            ' While visual-style back color is on, the BackColor set next would not show.
            Me.UseVisualStyleBackColor = False
            MyBase.BackColor = m_BackColorInternal
            JalnorexRadioButton.DrawCaptionAsWindows(Me)
        End Sub

        ''' <summary>Enterキーでクリックを実行するか</summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property ExecuteEnterClick As Boolean = True

        ''' <summary>Shift+Enterで前のコントロールへ移動するか</summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property MoveShiftEnter As Boolean = True

        <Category("Jalnorex")>
        Public Property BackColorInternal As Color
            Get
                Return m_BackColorInternal
            End Get
            Set(value As Color)
                m_BackColorInternal = value
                ' An empty color is remembered but leaves the current BackColor as it is.
                If Not value.IsEmpty Then MyBase.BackColor = value
            End Set
        End Property

        <Category("Jalnorex")>
        Public Property Appearance As Infragistics.Win.Appearance
            Get
                ' The lazily made Appearance is not applied at once. Its alignment and fore color
                ' reach the button at the next paint; its other settings apply only when an
                ' Appearance is assigned.
                If m_Appearance Is Nothing Then m_Appearance = New Infragistics.Win.Appearance()
                Return m_Appearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_Appearance = value
                ApplyAppearance()
            End Set
        End Property

        Public Property HotTrackAppearance As Infragistics.Win.Appearance
        Public Property UseHotTracking As DefaultableBoolean
        ''' <summary>画像の半透明表示</summary>
        Public Property AlphaBlendMode As Infragistics.Win.AlphaBlendMode
        ''' <summary>ボタンの画像の大きさ</summary>
        Public Property ImageSize As Size
        ''' <summary>OS のテーマで描くか</summary>
        Public Property UseOsThemes As DefaultableBoolean
        Public Property UseFlatMode As DefaultableBoolean
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property ShowFocusRect As Boolean = True
        Public Property ShowOutline As Boolean = True
        Public Property SupportThemes As Boolean = True
        Public Property AcceptsFocus As Boolean = True

        Private m_ShapeImage As Image
        Public Property ShapeImage As Image
            Get
                Return m_ShapeImage
            End Get
            Set(value As Image)
                m_ShapeImage = value
                ' The shape image fills Image only while no image is set, so an Image set earlier
                ' is kept.
                If value IsNot Nothing AndAlso Me.Image Is Nothing Then Me.Image = value
            End Set
        End Property

        ''' <summary>文字を置ける幅(派生ボタンで画像などの分を差し引きます)</summary>
        Protected Overridable Function CalculateWidthAvailable(ByVal width As Integer) As Integer
            Return width
        End Function

        Protected Sub ApplyAppearance()
            If m_Appearance Is Nothing Then Return
            m_Appearance.ApplyTo(Me)
            ' Alignment defaults to middle center when the Appearance sets none. The image is
            ' taken only when the Appearance holds an actual Image object.
            Me.TextAlign = m_Appearance.GetContentAlignment(ContentAlignment.MiddleCenter)
            If TypeOf m_Appearance.Image Is Image Then Me.Image = DirectCast(m_Appearance.Image, Image)
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            If m_Appearance IsNot Nothing Then
                ' Checked on every paint, so later edits to the same Appearance's alignment or
                ' fore color still show. Each setter runs only on a change, which avoids setting
                ' the property again on every paint.
                Dim a As ContentAlignment = m_Appearance.GetContentAlignment(ContentAlignment.MiddleCenter)
                If Me.TextAlign <> a Then Me.TextAlign = a
                If Not m_Appearance.ForeColor.IsEmpty AndAlso Me.ForeColor <> m_Appearance.ForeColor Then Me.ForeColor = m_Appearance.ForeColor
            End If
            MyBase.OnPaint(pevent)
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            ' keyData includes the modifiers, so Shift+Enter never matches the plain Enter tests.
            ' Enter clicks when ExecuteEnterClick is True. Otherwise it falls through to the third
            ' test and moves forward to the next tab stop, wrapping at the end. With no parent,
            ' the keys go to the base handling.
            If keyData = Keys.Enter AndAlso ExecuteEnterClick Then
                Me.PerformClick()
                Return True
            End If
            If keyData = (Keys.Shift Or Keys.Enter) AndAlso MoveShiftEnter AndAlso Me.Parent IsNot Nothing Then
                ' Moves backward over tab stops only, into nested containers, wrapping round.
                Me.Parent.SelectNextControl(Me, False, True, True, True)
                Return True
            End If
            If keyData = Keys.Enter AndAlso Me.Parent IsNot Nothing Then
                Me.Parent.SelectNextControl(Me, True, True, True, True)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>
        ''' A button with a DialogResult on a modal form: as on Windows, the form holds the button's result while the Click
        ''' handlers run and closes after them, unless a handler set its DialogResult back to None (a refused entry). Mono's
        ''' Form.DialogResult closes a modal form the moment it is set (its closing events run then), so the button's result
        ''' is put in the form's field and handed to the form after the handlers.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            Dim form As Form = Me.FindForm()
            Dim held As Reflection.FieldInfo = GetType(Form).GetField("dialog_result", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim result As DialogResult = Me.DialogResult
            ' Falls back to an ordinary click when the button has no result, sits on no form or on
            ' a modeless one, or the Form class has no such private field.
            If result = DialogResult.None OrElse form Is Nothing OrElse Not form.Modal OrElse held Is Nothing Then
                MyBase.OnClick(e)
                Return
            End If
            ' Written to the field, not through the property, so the form holds the result without
            ' closing yet.
            held.SetValue(form, result)
            ' Cleared during the handlers so that the base Click does not hand the result to the
            ' form itself. The Finally puts it back even if a handler throws.
            Me.DialogResult = DialogResult.None
            Try
                MyBase.OnClick(e)
            Finally
                Me.DialogResult = result
            End Try
            ' When a handler changed the form's result, for example back to None, the form stays
            ' open. Otherwise setting the property now closes it, unless the form was already
            ' disposed or hidden.
            If Not form.IsDisposed AndAlso form.Visible AndAlso form.DialogResult = result Then form.DialogResult = result
        End Sub

    End Class

    ''' <summary>
    ''' ユーザーコントロール上で使用するボタン
    ''' </summary>
    Public Class JalnorexButtonForUserControl
        Inherits JalnorexButton
    End Class

    ''' <summary>
    ''' メニュー画面のボタン。押されたときに開く画面・機能を持ちます。
    ''' </summary>
    Public Class JalnorexMenuButton
        Inherits JalnorexButton

        ''' <summary>右クリックメニューの「ヘルプ」項目</summary>
        Protected WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem

        Public Sub New()
            MyBase.New()
            ' The Help item is WithEvents, so a derived button can handle its Click; this class
            ' adds no handler.
            HelpMenu = New System.Windows.Forms.ToolStripMenuItem("ヘルプ")
            Dim menu As New System.Windows.Forms.ContextMenuStrip()
            menu.Items.Add(HelpMenu)
            Me.ContextMenuStrip = menu
        End Sub

        ''' <summary>権限判定に使用する機能ID</summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property FunctionID As String = ""

        ''' <summary>表示するメニュー番号</summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property MenuNumber As String = ""

        ''' <summary>押されたときに開く画面ID</summary>
        <DefaultValue(""), Category("Jalnorex")>
        Public Property FormID As String = ""

        ''' <summary>クラウド環境で使用できるか</summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property IsCloudEnabled As Boolean = True

        ''' <summary>顧問先ユーザーが使用できるか</summary>
        <DefaultValue(True), Category("Jalnorex")>
        Public Property UseKomonsakiUser As Boolean = True

    End Class

    ''' <summary>
    ''' ファンクションキー領域のボタン
    ''' </summary>
    Public Class JalnorexFunctionButton
        Inherits JalnorexButton

        Private m_FunctionButtonText As String = ""
        Private m_ShiftButtonText As String = ""
        Private m_IsShift As Boolean

        Public Sub New()
            MyBase.New()
            Me.TabStop = False
            ' A function key acts on the control that has the focus (a sheet's row keys on its active row): pressing
            ' its button leaves the focus there, as the F-key itself does.
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub

        ''' <summary>
        ''' ボタンのクリックを発生させます(画面のキーがボタンを押します)。Button の PerformClick はフォーカスを取れるボタンだけを
        ''' 押すため、フォーカスを取らないこのボタンは、表示されて使用できるときに押します
        ''' </summary>
        Public Shadows Sub PerformClick()
            ' This is Shadows, not Overrides, so a call reaches this version only through a
            ' JalnorexFunctionButton reference. A hidden or disabled button ignores it.
            If Me.Visible AndAlso Me.Enabled Then Me.OnClick(EventArgs.Empty)
        End Sub

        Public Property FunctionImage As Image
        Public Property ShiftImage As Image

        Public Property FunctionButtonText As String
            Get
                Return m_FunctionButtonText
            End Get
            Set(value As String)
                m_FunctionButtonText = If(value, "")
                RefreshText()
            End Set
        End Property

        Public Property ShiftButtonText As String
            Get
                Return m_ShiftButtonText
            End Get
            Set(value As String)
                m_ShiftButtonText = If(value, "")
                RefreshText()
            End Set
        End Property

        ''' <summary>Shiftキーが押されている間はShift側の表示にします</summary>
        Public Property IsShift As Boolean
            Get
                Return m_IsShift
            End Get
            Set(value As Boolean)
                m_IsShift = value
                RefreshText()
            End Set
        End Property

        Private Sub RefreshText()
            ' The text always follows the side shown, but the image changes only when that side
            ' has one. After switching to a side without an image, the other side's image stays.
            ' FunctionImage and ShiftImage have no setter logic, so set them before the texts or
            ' IsShift.
            Dim t As String = If(m_IsShift, m_ShiftButtonText, m_FunctionButtonText)
            Me.Text = t
            Dim img As Image = If(m_IsShift, ShiftImage, FunctionImage)
            If img IsNot Nothing Then Me.Image = img
        End Sub

    End Class

End Namespace
