' A user control that presents one list of choices through the inner editor cboInputKbn and
' reports the chosen value as an Integer ID. When the control loads outside design mode,
' GetDBtoGuideData fills the list from the first table returned by
' ZaiFwInputKbnLogicGW.GetInputKbn. The list starts with a blank item whose Value is -1, followed
' by one item per row. DBValue turns a stored value into a selection by matching item values, and
' GetInputKbnID turns the selection back into a number. Appearance properties, search methods and
' error marking are forwarded to cboInputKbn, and each inner event is re-raised with this control
' as sender.
Option Strict Off

Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' This wraps a single JalnorexComboEditor that fills the control. Properties, search methods,
''' error marking and events are passed through to it. Items come from GetDBtoGuideData at Load.
''' </summary>
Public Class ZaiFwInputKbnComboEditor
    Inherits ZaiFwUserControlBase
    Implements Framework.UI.IJalnorexErrorControl
    ''' <summary>
    ''' Holds the index last reported by the inner control's SelectedIndexChanged. SelectedIndex
    ''' reads the inner control itself, not this copy.
    ''' </summary>
    Private m_SelectedIndex As Integer = 0

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The constructor does not load any items; they are added in Load. Until then the list is
    ''' empty, so setting DBValue clears the selection instead of choosing an item.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

    ''' <summary>
    ''' Each of these events is raised only by the matching cboInputKbn handler below. Only the
    ''' sender is replaced; the same e object is passed on, so a subscriber that sets e.Handled or
    ''' e.Cancel changes the arguments the inner control sees.
    ''' </summary>
    Public Event DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DropDownClose(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DropDownOpen(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Event SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SpinDown(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SpinUp(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Event ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    ''' <summary>
    ''' The getter returns the base font, and the setter copies the base value into cboInputKbn. The
    ''' inner editor therefore follows the font only when it is assigned through this property.
    ''' </summary>
    Public Overrides Property Font() As Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As Drawing.Font)
            MyBase.Font = Value
            Me.cboInputKbn.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' Text is read from and written to cboInputKbn, not the base control. The attributes let the
    ''' designer show this property and save it.
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property Text() As String
        Get
            Return cboInputKbn.Text
        End Get
        Set(ByVal Value As String)
            cboInputKbn.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' As with Font, the base colour is the stored value, and each set copies it into cboInputKbn.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As Drawing.Color)
            MyBase.ForeColor = Value
            Me.cboInputKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' BackColor follows the same rule: the base holds the value, and each set also copies it into
    ''' cboInputKbn.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Drawing.Color)
            MyBase.BackColor = Value
            Me.cboInputKbn.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' ReadOnly is the inverse of DropDown.Enabled, so True turns the drop-down off and False turns
    ''' it back on. This property changes no other setting of cboInputKbn.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False), _
     System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"), _
     System.ComponentModel.Category("Jalnorex")> _
    Property [ReadOnly]() As Boolean
        Get
            Return If(Me.cboInputKbn.DropDown.Enabled, False, True)
        End Get
        Set(ByVal Value As Boolean)
            Me.cboInputKbn.DropDown.Enabled = If(Value, False, True)
        End Set
    End Property

    ''' <summary>
    ''' The getter passes through the inner DBValue. The setter ignores that property and chooses an
    ''' item by matching its Value instead.
    ''' </summary>
    <System.ComponentModel.Description("DBから値を取得する場合に使用する") _
    , System.ComponentModel.Category("Jalnorex")> _
          Public Property DBValue() As Object
        Get
            Return Me.cboInputKbn.DBValue
        End Get
        Set(ByVal Value As Object)
            'Itemが空ならシステムの動作に任せる　ex)nullでもOK
            If Me.cboInputKbn.Items.Count = 0 Then
                ' With no items in the list, any Value, including a valid ID, only clears the
                ' selection. A value set before Load has filled the list is therefore lost.
                Me.cboInputKbn.SelectedIndex = -1
                Exit Property
            End If

            ' DBNull and String.Empty both select index 0. GetDBtoGuideData puts the blank item
            ' there, with Value -1.
            If Value Is System.DBNull.Value Or Value Is String.Empty Then
                Me.cboInputKbn.SelectedIndex = 0
            Else
                Dim index As Integer
                ' The value is converted to text and compared exactly against each item's Value,
                ' starting from index 0; the first match wins. Example: table rows hold IDs 5, 8
                ' and 12, so the items are blank(0), 5(1), 8(2) and 12(3). DBValue = 12 becomes
                ' "12", which finds index 3.
                index = Me.cboInputKbn.FindStringExact(CStr(Value), 0, TargetMember.Value)
                ' An ID that is not in the list selects the blank item without raising an error.
                ' Reading the control back then gives -1, not the ID that was assigned.
                If index = -1 Then
                    '見つからない場合の動作は0番目を選択とする
                    Me.cboInputKbn.SelectedIndex = 0
                Else
                    Me.cboInputKbn.SelectedIndex = index
                End If
            End If
        End Set
    End Property

#Region "ComboEditorのプロパティをラップ(一部)"

    ''' <summary>
    ''' Reading or writing this opens or closes the inner list. Browsable(False) keeps it out of the
    ''' property grid.
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.Description("ドロップダウン部分が表示されているかどうかを取得または設定します"), _
     System.ComponentModel.DefaultValue(False), _
     System.ComponentModel.Browsable(False)> _
    Public Property DroppedDown() As Boolean
        Get
            Return cboInputKbn.DroppedDown
        End Get
        Set(ByVal Value As Boolean)
            cboInputKbn.DroppedDown = Value
        End Set
    End Property

    ''' <summary>
    ''' DefaultValue(0) only affects how the designer shows and serialises this property. It does
    ''' not select an item at run time.
    ''' </summary>
    <System.ComponentModel.Description("現在選択されている項目を示すインデックスを取得または設定します"), _
     System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.DefaultValue(0)> _
    Public Property SelectedIndex() As Integer
        Get
            ' This reads cboInputKbn.SelectedIndex directly, so it matches the inner control even
            ' before any SelectedIndexChanged has fired.
            Return cboInputKbn.SelectedIndex
        End Get
        Set(ByVal Value As Integer)
            cboInputKbn.SelectedIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' The Value of the selected item is what GetInputKbnID converts to an Integer.
    ''' </summary>
    <System.ComponentModel.Description("現在選択されている項目を取得または設定します"), _
     System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.DefaultValue("")> _
    Public Property SelectedItem() As ComboItem
        Get
            Return cboInputKbn.SelectedItem
        End Get
        Set(ByVal Value As ComboItem)
            cboInputKbn.SelectedItem = Value
        End Set
    End Property

    <System.ComponentModel.Description("選択されているテキストの文字列を取得または設定します"), _
     System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.DefaultValue("")> _
    Public Property SelectedText() As String
        Get
            Return cboInputKbn.SelectedText
        End Get
        Set(ByVal Value As String)
            cboInputKbn.SelectedText = Value
        End Set
    End Property

    ''' <summary>
    ''' Modified is read and written on cboInputKbn itself. This control keeps no change flag of its
    ''' own.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property Modified() As Boolean
        Get
            Return Me.cboInputKbn.Modified
        End Get
        Set(ByVal Value As Boolean)
            Me.cboInputKbn.Modified = Value
        End Set
    End Property

#End Region
    ''' <summary>
    ''' The error state lives only in cboInputKbn, set and cleared through the methods in the
    ''' IJalnorexErrorControl region.
    ''' </summary>
    Public ReadOnly Property IsError As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            Return Me.cboInputKbn.IsError
        End Get
    End Property

    ''' <summary>
    ''' Design mode exits early, so the designer surface never calls the gateway. At run time every
    ''' Load rebuilds the item list.
    ''' </summary>
    Private Sub ZaiFwInputKbnComboEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode Then
            Exit Sub
        End If

        '個別処理
        Me.GetDBtoGuideData()
    End Sub

    Private Sub cboInputKbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub cboInputKbn_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.DataSourceChanged
        RaiseEvent DataSourceChanged(Me, e)
    End Sub

    Private Sub cboInputKbn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub cboInputKbn_DropDownClose(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.DropDownClose
        RaiseEvent DropDownClose(Me, e)
    End Sub

    Private Sub cboInputKbn_DropDownOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.DropDownOpen
        RaiseEvent DropDownOpen(Me, e)
    End Sub

    Private Sub cboInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.Enter
        RaiseEvent Enter(Me, e)
    End Sub

    Private Sub cboInputKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub cboInputKbn_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles cboInputKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub cboInputKbn_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub cboInputKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboInputKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub cboInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboInputKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    ''' <summary>
    ''' The KeyPressEventArgs instance is shared with cboInputKbn, so setting Handled in a
    ''' subscriber acts on the inner control's key handling.
    ''' </summary>
    Private Sub cboInputKbn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboInputKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub cboInputKbn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboInputKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub cboInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub cboInputKbn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub cboInputKbn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboInputKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub cboInputKbn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub cboInputKbn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub cboInputKbn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub cboInputKbn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboInputKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub cboInputKbn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboInputKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub cboInputKbn_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboInputKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub cboInputKbn_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles cboInputKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub cboInputKbn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.SelectedIndexChanged
        ' The copy is updated before the event is raised.
        Me.m_SelectedIndex = Me.cboInputKbn.SelectedIndex
        RaiseEvent SelectedIndexChanged(Me, e)
    End Sub

    Private Sub cboInputKbn_SpinDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.SpinDown
        RaiseEvent SpinDown(Me, e)
    End Sub

    Private Sub cboInputKbn_SpinUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.SpinUp
        RaiseEvent SpinUp(Me, e)
    End Sub

    Private Sub cboInputKbn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub cboInputKbn_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles cboInputKbn.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub cboInputKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    ''' <summary>
    ''' Because e is the inner control's CancelEventArgs, a subscriber that sets e.Cancel = True
    ''' cancels validation of cboInputKbn itself.
    ''' </summary>
    Private Sub cboInputKbn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboInputKbn.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub cboInputKbn_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInputKbn.ValueChanged
        RaiseEvent ValueChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 現在選択されている項目のIDを取得する
    ''' </summary>
    ''' <returns>選択項目の項目ID</returns>
    ''' <remarks></remarks>
    Public Function GetInputKbnID() As Integer
        ' -1 is returned when nothing is selected. The blank item also has Value -1, so "no
        ' selection" and "blank chosen" cannot be told apart by the result.
        Dim InputKbnID As Integer = -1

        If cboInputKbn.SelectedItem IsNot Nothing Then
            ' CInt converts the item's Value, which GetDBtoGuideData takes from the KbnNameItemID
            ' column. A value that cannot be converted to Integer makes CInt throw instead of
            ' returning.
            InputKbnID = CInt(cboInputKbn.SelectedItem.Value)
        End If

        Return InputKbnID
    End Function

#Region "ComboEditorのメソッドをラップ"
    ''' <summary>
    ''' These methods forward unchanged to cboInputKbn. Overloads without startIndex return a
    ''' collection of matches; overloads with startIndex return one index, and DBValue treats -1
    ''' from such a call as no match.
    ''' </summary>
    Public Function FindObject(ByVal obj As Object, ByVal findTarget As TargetMember) As MatchedComboItemCollection
        Return cboInputKbn.FindObject(obj, findTarget)
    End Function
    Public Function FindObject(ByVal obj As Object, ByVal startIndex As Integer, ByVal findTarget As TargetMember) As Integer
        Return cboInputKbn.FindObject(obj, startIndex, findTarget)
    End Function
    Public Function FindString(ByVal s As String, ByVal findTarget As TargetMember) As MatchedComboItemCollection
        Return cboInputKbn.FindString(s, findTarget)
    End Function
    Public Function FindString(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As TargetMember) As Integer
        Return cboInputKbn.FindString(s, startIndex, findTarget)
    End Function
    Public Function FindStringExact(ByVal s As String, ByVal findTarget As TargetMember) As MatchedComboItemCollection
        Return cboInputKbn.FindStringExact(s, findTarget)
    End Function
    Public Function FindStringExact(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As TargetMember) As Integer
        Return cboInputKbn.FindStringExact(s, startIndex, findTarget)
    End Function
#End Region

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData()

        ' Clearing first means a repeated call, from Load or from a caller, replaces the list
        ' rather than appending to it. Any current selection is dropped along with the items.
        Me.cboInputKbn.Items.Clear()
        Dim dt As DataTable
        Dim index As Integer
        ' A new gateway is created on each call, and its query uses the UserContext supplied by
        ' the base class.
        Dim gw As New ZaiFwInputKbnLogicGW

        ' Only the first table of the returned data set is read.
        dt = gw.GetInputKbn(Me.UserContext).Tables(0)
        '一番最初に空白を入れる
        index = cboInputKbn.Items.Add(New ComboItem(""))
        ' The blank entry always sits at index 0 with Value -1. DBValue selects it for DBNull, for
        ' empty input and for unknown IDs, and GetInputKbnID reports it as -1.
        cboInputKbn.Items(index).Value = -1

        ' Rows are added in table order, so row i ends up at index i + 1. KbnNameItemName1 gives
        ' the display text and KbnNameItemID gives the Value. Example: three rows give four items,
        ' indices 0 to 3. An empty table leaves only the blank item.
        For i As Integer = 0 To dt.Rows.Count - 1
            '表示名
            index = cboInputKbn.Items.Add(New ComboItem(dt.Rows(i)("KbnNameItemName1")))
            '値
            cboInputKbn.Items(index).Value = dt.Rows(i)("KbnNameItemID")
        Next
    End Sub

#Region "IJalnorexErrorControl"
    ''' <summary>
    ''' Both SetError overloads and ClearError pass straight to cboInputKbn, so marks set here are
    ''' what IsError reports.
    ''' </summary>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        cboInputKbn.SetError()
    End Sub

    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        cboInputKbn.SetError(ErrorCaption, ErrorText)
    End Sub

    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        cboInputKbn.ClearError()
    End Sub

#End Region

End Class
