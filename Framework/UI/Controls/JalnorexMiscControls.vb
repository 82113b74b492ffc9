' These controls are thin subclasses of a rich text box and a tab control, plus a scroll bar whose
' nested settings object passes Enabled and LargeChange straight to the bar. JalnorexColorPicker
' is an owner-drawn combo box that lists the filled custom color slots first, then opaque known
' colors that are not system colors. Setting a slot's color rebuilds the list through FillItems,
' which restores the selection through Value. NativeMessage mirrors the Win32 MSG layout for
' native calls.
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 書式つき文字(下線など)を入力する欄
    ''' </summary>
    Public Class JalnorexRichTextEditor
        Inherits System.Windows.Forms.RichTextBox
    End Class

    ''' <summary>
    ''' タブで切り替える画面領域(タブごとのページと、全タブ共通のコントロール)
    ''' </summary>
    Public Class JalnorexTabControl
        Inherits Infragistics.Win.UltraWinTabControl.UltraTabControl
    End Class

    ''' <summary>
    ''' 一覧を送るスクロールバー。ScrollBarInfo の設定(使用可否・大きな変化量)をスクロールバーに反映します。
    ''' </summary>
    Public Class JalnorexScrollBar
        Inherits Infragistics.Win.UltraWinScrollBar.UltraScrollBar

        ''' <summary>スクロールバーの設定</summary>
        Public Class ScrollBarSettings
            Private ReadOnly m_Owner As JalnorexScrollBar
            Friend Sub New(ByVal owner As JalnorexScrollBar)
                m_Owner = owner
            End Sub
            Public Property Enabled As Boolean
                Get
                    Return m_Owner.Enabled
                End Get
                Set(value As Boolean)
                    ' This writes straight through to the bar, so the settings object keeps no
                    ' copy of Enabled or LargeChange.
                    m_Owner.Enabled = value
                End Set
            End Property
            Public Property LargeChange As Integer
                Get
                    Return m_Owner.LargeChange
                End Get
                Set(value As Integer)
                    m_Owner.LargeChange = value
                End Set
            End Property
            ''' <summary>向き(縦のスクロールバーです。設定値として保持します)</summary>
            Public Property Orientation As Orientation = Orientation.Vertical
            ''' <summary>クリックでフォーカスを得るか(設定値として保持します)</summary>
            Public Property SetFocusOnClick As Boolean
        End Class

        Public Sub New()
            MyBase.New()
            ' The object is created once per bar; Content serialization makes the designer write
            ' its properties through this read-only property.
            ScrollBarInfo = New ScrollBarSettings(Me)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ScrollBarInfo As ScrollBarSettings

        ''' <summary>自動で大きさを変えないときの大きさ(設定値として保持します)</summary>
        Public Property NonAutoSize As Size

    End Class

    ''' <summary>
    ''' 色を選ぶ一覧。先頭にユーザー定義の色(CustomColors)、続いて名前のある色を並べ、Value は選ばれた色です。
    ''' </summary>
    Public Class JalnorexColorPicker
        Inherits System.Windows.Forms.ComboBox
        Implements ISupportInitialize

        ''' <summary>ユーザー定義の色の枠</summary>
        Public Class CustomColor
            Private ReadOnly m_Owner As JalnorexColorPicker
            Private m_Color As Color = Color.Empty
            Friend Sub New(ByVal owner As JalnorexColorPicker)
                m_Owner = owner
            End Sub
            Public Property Color As Color
                Get
                    Return m_Color
                End Get
                Set(value As Color)
                    m_Color = value
                    ' Every change rebuilds the whole list, so filling all 16 slots rebuilds it 16
                    ' times.
                    m_Owner.FillItems()
                End Set
            End Property
        End Class

        Private ReadOnly m_CustomColors As New List(Of CustomColor)()
        Private m_Filling As Boolean

        Public Sub New()
            MyBase.New()
            ' DropDownList stops typed text, so every item is a Color; OwnerDrawFixed sends
            ' drawing to OnDrawItem.
            Me.DropDownStyle = ComboBoxStyle.DropDownList
            Me.DrawMode = DrawMode.OwnerDrawFixed
            For i As Integer = 0 To 15
                m_CustomColors.Add(New CustomColor(Me))
            Next
            ' All slots are empty at this point, so the first list holds only the known colors.
            FillItems()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property Appearance As Infragistics.Win.Appearance

        ''' <summary>ユーザー定義の色(16 枠)</summary>
        <Browsable(False)>
        Public ReadOnly Property CustomColors As List(Of CustomColor)
            Get
                ' The live list is returned; changing a slot's color rebuilds the items, but
                ' adding or removing slots does not until the next rebuild.
                Return m_CustomColors
            End Get
        End Property

        ''' <summary>既定の色</summary>
        Public Property DefaultColor As Color = Color.Empty

        ''' <summary>選ばれた色(Color)。一覧にない色は一覧に加えて選びます</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Value As Object
            Get
                ' With nothing selected, DefaultColor is returned, which may be Color.Empty.
                If Me.SelectedItem Is Nothing Then Return DefaultColor
                Return CType(Me.SelectedItem, Color)
            End Get
            Set(value As Object)
                ' Nothing or a value that is not a Color clears the selection instead of throwing.
                If value Is Nothing OrElse Not TypeOf value Is Color Then
                    Me.SelectedIndex = -1
                    Return
                End If
                Dim c As Color = DirectCast(value, Color)
                Dim index As Integer = IndexOfColor(c)
                ' A color not in the list is appended, and Add's return value becomes the
                ' selection.
                If index < 0 Then index = Me.Items.Add(c)
                Me.SelectedIndex = index
            End Set
        End Property

        Private Function IndexOfColor(ByVal c As Color) As Integer
            For i As Integer = 0 To Me.Items.Count - 1
                ' Colors are compared by ARGB value, so Color.Red and Color.FromArgb(255, 255, 0,
                ' 0) match the same item.
                If CType(Me.Items(i), Color).ToArgb() = c.ToArgb() Then Return i
            Next
            Return -1
        End Function

        ''' <summary>一覧を作り直します(選択中の色は残します)</summary>
        Friend Sub FillItems()
            If m_Filling Then Return
            m_Filling = True
            Try
                Dim selected As Object = If(Me.SelectedItem Is Nothing, Nothing, Me.SelectedItem)
                ' The selection is read before Clear, which drops it.
                Me.Items.Clear()
                For Each cc As CustomColor In m_CustomColors
                    ' Empty slots are skipped, and two slots holding the same color give one item.
                    If Not cc.Color.IsEmpty AndAlso IndexOfColor(cc.Color) < 0 Then Me.Items.Add(cc.Color)
                Next
                For Each k As KnownColor In [Enum].GetValues(GetType(KnownColor))
                    Dim c As Color = Color.FromKnownColor(k)
                    ' This skips system colors and Transparent (alpha 0); of named colors with
                    ' equal values, such as Aqua and Cyan, only the first is listed.
                    If Not c.IsSystemColor AndAlso c.A = 255 AndAlso IndexOfColor(c) < 0 Then Me.Items.Add(c)
                Next
                ' Value adds the old color back if it is no longer listed, so the selection
                ' survives the rebuild.
                If selected IsNot Nothing Then Value = selected
            Finally
                ' The guard is reset even if the rebuild throws, so later changes still refill the
                ' list.
                m_Filling = False
            End Try
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                Dim c As Color = CType(Me.Items(e.Index), Color)
                Dim box As New Rectangle(e.Bounds.Left + 2, e.Bounds.Top + 2, 24, e.Bounds.Height - 4)
                Using b As New SolidBrush(c)
                    e.Graphics.FillRectangle(b, box)
                End Using
                e.Graphics.DrawRectangle(Pens.Gray, box)
                ' A color without a name shows as hex RGB without alpha; FromArgb(255, 16, 32, 48)
                ' shows as #102030.
                Dim name As String = If(c.IsNamedColor, c.Name, String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B))
                TextRenderer.DrawText(e.Graphics, name, e.Font, New Point(box.Right + 4, e.Bounds.Top + 1), e.ForeColor)
            End If
            e.DrawFocusRectangle()
            ' The base call raises DrawItem after the swatch and name are drawn, so handlers draw
            ' on top.
            MyBase.OnDrawItem(e)
        End Sub

    End Class

    ''' <summary>
    ''' ウィンドウメッセージ(Win32 の MSG 構造体)。メッセージ取得の API に渡します。
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure NativeMessage
        ''' <summary>
        ''' With sequential layout, the field order and types must stay as they are to match MSG.
        ''' </summary>
        Public handle As IntPtr
        Public msg As Integer
        Public wParam As IntPtr
        Public lParam As IntPtr
        Public time As Integer
        Public p As Point
    End Structure

End Namespace
