' Wraps an inner combo editor, cboKakuninMark, so that it lists confirmation-mark names from a
' data table and lets callers read and write the selection as display text, as an index or as the
' internal ID stored in each item's Value. The list is filled by GetDBtoGuideData, which the
' isGetData flag guards, so it normally runs once. The Load handler, the Shown handler and the
' selection setters call it lazily before they touch the items. When the parent form derives from
' frmZaiFwShiwakeInputBase, loading waits until that form is shown and reads the form's own data.
' Otherwise a service gateway is queried. Events from the inner editor are raised again with this
' control as sender, and error-state calls are passed through to it.
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.Input

''' <summary>
''' 在庫系 確認印プルダウンコントロール
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwKakuninMarkComboEditor
    Implements Framework.UI.IJalnorexErrorControl

#Region "フィールド"
    ''' <summary>
    ''' Cache of the inner editor's selected index, refreshed only in the SelectedIndexChanged
    ''' handler. It starts at 0 even before any items exist.
    ''' </summary>
    Private m_SelectedIndex As Integer = 0
    ''' <summary>
    ''' Set to True only at the end of a GetDBtoGuideData run that completes. An early return leaves
    ''' it False, so the next setter or Shown handler tries the load again.
    ''' </summary>
    Private isGetData As Boolean = False
#End Region

#Region "コントロールイベントのデリゲート宣言"
    ''' <summary>
    ''' Each of these events is raised from the matching handler of cboKakuninMark with Me as
    ''' sender, so subscribers see the wrapper and not the inner editor. The event arguments are
    ''' passed on unchanged, which lets Cancel on Validating and Handled on the key events reach the
    ''' inner editor.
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
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' コントロールで使用されるフォントを取得または設定します。
    ''' </summary>
    ''' <value>コントロールのテキストを描画するために使用するフォントのオブジェクト。</value>
    ''' <returns>現在のフォント。</returns>
    ''' <remarks></remarks>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            ' The base value is set first and then copied to the inner editor, so both draw with
            ' the same font object.
            MyBase.Font = value
            Me.cboKakuninMark.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' コントロールに関連付けられているテキストを取得または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)>
    <System.ComponentModel.Browsable(True)>
    Public Overrides Property Text() As String
        Get
            ' Text is not stored on the base control; it is read from and written to the inner
            ' editor alone.
            Return Me.cboKakuninMark.Text
        End Get
        Set(ByVal value As String)
            Me.cboKakuninMark.Text = value
        End Set
    End Property

    ''' <summary>
    ''' コントロールの前景色を取得または設定します。
    ''' </summary>
    '''<value>コントロールの前景色。</value>
    '''<returns>現在の色。</returns>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")>
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Same order as Font: the base control is updated, then its resulting color is pushed
            ' to the inner editor. BackColor below does the same.
            MyBase.ForeColor = value
            Me.cboKakuninMark.ForeColor = MyBase.ForeColor
            Return
        End Set
    End Property

    ''' <summary>
    ''' コントロールの背景色を取得または設定します。
    ''' </summary>
    '''<value>コントロールの背景色。</value>
    '''<returns>現在の色。</returns>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")>
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
            Me.cboKakuninMark.BackColor = MyBase.BackColor
            Return
        End Set
    End Property

    ''' <summary>
    ''' コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"),
    System.ComponentModel.DefaultValue(False)>
    Public Property [ReadOnly]() As Boolean
        Get
            ' The read-only state is held only in the Enabled flag of the inner editor's drop-down
            ' part, which is inverted here. Setting True disables the drop-down and reading it
            ' back gives True.
            Return Not Me.cboKakuninMark.DropDown.Enabled
        End Get
        Set(ByVal value As Boolean)
            Me.cboKakuninMark.DropDown.Enabled = Not value
        End Set
    End Property

    ''' <summary>
    ''' DBから値を取得する場合に使用する
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.Description("DBから値を取得する場合に使用する")>
    Public Property DBValue() As Object
        Get
            ' Reading does not trigger a load; before data is fetched this returns whatever the
            ' inner editor reports.
            Return Me.cboKakuninMark.DBValue
        End Get

        Set(ByVal value As Object)
            ' The list must be filled before a text match can be attempted, so a first write of
            ' DBValue can cause the data fetch.
            If Not isGetData Then
                GetDBtoGuideData()
            End If

            ' If loading returned early or the table was empty, nothing can be selected, so the
            ' selection is cleared with -1.
            If Me.cboKakuninMark.Items.Count = 0 Then
                Me.cboKakuninMark.SelectedIndex = -1
            Else
                ' A DBNull or empty value selects index 0, which GetDBtoGuideData always fills
                ' with the blank entry whose Value is -1.
                If value Is DBNull.Value OrElse value Is String.Empty Then
                    Me.cboKakuninMark.SelectedIndex = 0
                Else
                    ' Looks for an item whose display text equals the value exactly, starting at
                    ' index 0. With items "", "A", "B", the value "B" gives index 2.
                    Dim index As Integer = Me.cboKakuninMark.FindStringExact(CType(value, String), 0, GrapeCity.Win.Input.TargetMember.Text)
                    ' An unknown text falls back to the blank entry rather than leaving the
                    ' previous selection. With the items above, "Z" gives -1 here and so selects
                    ' index 0.
                    If index = -1 Then
                        Me.cboKakuninMark.SelectedIndex = 0
                    Else
                        Me.cboKakuninMark.SelectedIndex = index
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' ドロップダウン部分が表示されているかどうかを取得または設定します
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"),
     System.ComponentModel.DefaultValue(False),
     System.ComponentModel.Browsable(False),
     System.ComponentModel.Description("ドロップダウン部分が表示されているかどうかを取得または設定します")>
    Public Property DroppedDown() As Boolean
        Get
            ' Opens or closes the inner editor's drop-down list directly; no data load is
            ' triggered here.
            Return cboKakuninMark.DroppedDown
        End Get

        Set(ByVal Value As Boolean)
            cboKakuninMark.DroppedDown = Value
        End Set
    End Property

    ''' <summary>
    ''' 現在選択されている項目を示すインデックスを取得または設定します
    ''' </summary>
    <System.ComponentModel.Description("現在選択されている項目を示すインデックスを取得または設定します"),
    System.ComponentModel.DefaultValue(0),
    System.ComponentModel.Category("Jalnorex")>
    Public Property SelectedIndex() As Integer
        Get
            ' Returns the cached index, not the inner editor's live value. It only changes after
            ' the inner editor raises SelectedIndexChanged.
            Return m_SelectedIndex
        End Get
        Set(ByVal Value As Integer)
            ' Items are loaded first so that the index refers to the fetched list; an index out of
            ' range is handled by the inner editor.
            If Not isGetData Then
                GetDBtoGuideData()
            End If

            Me.cboKakuninMark.SelectedIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' 現在選択されている項目を取得または設定します
    ''' </summary>
    <System.ComponentModel.Description("現在選択されている項目を取得または設定します"),
    System.ComponentModel.DefaultValue(""),
    System.ComponentModel.Category("Jalnorex")>
    Public Property SelectedItem() As ComboItem
        Get
            Return cboKakuninMark.SelectedItem
        End Get
        Set(ByVal Value As ComboItem)
            ' Only a non-Nothing item needs the list, so clearing the selection with Nothing does
            ' not force a data fetch.
            If Value IsNot Nothing Then
                If Not isGetData Then
                    GetDBtoGuideData()
                End If
            End If

            cboKakuninMark.SelectedItem = Value
        End Set
    End Property

    ''' <summary>
    ''' 選択されているテキストの文字列を取得または設定します
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.Description("選択されているテキストの文字列を取得または設定します"),
    System.ComponentModel.DefaultValue("")>
    Public Property SelectedText() As String
        Get
            Return cboKakuninMark.SelectedText
        End Get
        Set(ByVal Value As String)
            ' As with SelectedItem, an empty string does not trigger loading, while any other text
            ' fills the list before it is handed to the inner editor.
            If Not Value = String.Empty Then
                If Not isGetData Then
                    GetDBtoGuideData()
                End If
            End If

            cboKakuninMark.SelectedText = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property Modified As Boolean
        Get
            ' Passes the inner editor's modified flag through unchanged in both directions.
            Return cboKakuninMark.Modified
        End Get
        Set(value As Boolean)
            cboKakuninMark.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' 現在値がエラー値状態かを示す値を取得します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsError() As Boolean Implements Framework.UI.IJalnorexErrorControl.IsError
        Get
            ' The error state lives in the inner editor; this control only reports it, and the
            ' SetError and ClearError methods below change it.
            Return Me.cboKakuninMark.IsError()
        End Get
    End Property

    ''' <summary>
    ''' フォーカスのある時の背景色を取得または設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")>
    Public Property FocusBackColor() As System.Drawing.Color
        Get
            ' The focus, disabled and border color properties that follow have no state of their
            ' own; each reads and writes the same property on the inner editor.
            Return Me.cboKakuninMark.FocusBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.cboKakuninMark.FocusBackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' フォーカスのある時の前景色を取得または設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Black")>
    Public Property FocusForeColor() As System.Drawing.Color
        Get
            Return Me.cboKakuninMark.FocusForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.cboKakuninMark.FocusForeColor = Value
        End Set
    End Property

    ''' <summary>
    ''' 無効なときの背景色を取得または設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Control")>
    Public Property DisabledBackColor() As System.Drawing.Color
        Get
            Return Me.cboKakuninMark.DisabledBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.cboKakuninMark.DisabledBackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' 無効なときの前景色を取得または設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "GrayText")>
    Public Property DisabledForeColor() As System.Drawing.Color
        Get
            Return Me.cboKakuninMark.DisabledForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.cboKakuninMark.DisabledForeColor = Value
        End Set
    End Property

    ''' <summary>
    ''' コントロールの境界線色を取得または設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "SteelBlue")>
    Public Property SingleBorderColor() As System.Drawing.Color
        Get
            Return Me.cboKakuninMark.SingleBorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.cboKakuninMark.SingleBorderColor = Value
        End Set
    End Property
#End Region

#Region "コントロールイベント発生処理"

    Private Sub ZaiFwKakuninMarkComboEditor_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Nothing is fetched in the designer. At run time ParentForm must already be set here. The
        ' IsSubclassOf check matches only types derived from frmZaiFwShiwakeInputBase, not that
        ' exact type, so an instance of the base type itself takes the immediate-load branch.
        If Me.DesignMode Then Return

        '-- それぞれのフォームへ流す
        If Me.ParentForm.[GetType]().IsSubclassOf(GetType(Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase)) Then
            '-- 仕訳入力フォームの親フォームの場合
            AddHandler CType(Me.ParentForm, Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase).Shown, AddressOf OwnerFromShown

        Else
            '-- ガイドデータのコンボボックスのデータがセットされていない場合
            GetDBtoGuideData()
        End If
    End Sub

    ''' <summary>
    ''' 仕訳入力フォームの親フォームが表示された後かどうか
    ''' </summary>
    ''' <param name="sender">ｲﾍﾞﾝﾄを発生させたｵﾌﾞｼﾞｪｸﾄ</param>
    ''' <param name="e">このｲﾍﾞﾝﾄに関連付けられているｲﾍﾞﾝﾄ ﾃﾞｰﾀ</param>
    ''' <remarks></remarks>
    Private Sub OwnerFromShown(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Detaches first so that the handler runs once per form even if Shown fires again. The
        ' isGetData check then skips the fetch if a setter already loaded the list.
        RemoveHandler CType(Me.ParentForm, Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase).Shown, AddressOf OwnerFromShown

        '-- ガイドデータのコンボボックスのデータがセットされていない場合
        If Not isGetData Then
            GetDBtoGuideData()
        End If
    End Sub

    ''' <summary>
    ''' This handler and those below only forward the event. The SelectedIndexChanged handler also
    ''' updates m_SelectedIndex before raising.
    ''' </summary>
    Private Sub cboKakuninMark_Click(sender As Object, e As System.EventArgs) Handles cboKakuninMark.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub cboKakuninMark_DataSourceChanged(sender As Object, e As System.EventArgs) Handles cboKakuninMark.DataSourceChanged
        RaiseEvent DataSourceChanged(Me, e)
    End Sub

    Private Sub cboKakuninMark_DoubleClick(sender As Object, e As System.EventArgs) Handles cboKakuninMark.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub cboKakuninMark_DropDownClose(sender As Object, e As System.EventArgs) Handles cboKakuninMark.DropDownClose
        RaiseEvent DropDownClose(Me, e)
    End Sub

    Private Sub cboKakuninMark_DropDownOpen(sender As Object, e As System.EventArgs) Handles cboKakuninMark.DropDownOpen
        RaiseEvent DropDownOpen(Me, e)
    End Sub

    Private Sub cboKakuninMark_Enter(sender As Object, e As System.EventArgs) Handles cboKakuninMark.Enter
        RaiseEvent Enter(Me, e)
    End Sub

    Private Sub cboKakuninMark_GotFocus(sender As Object, e As System.EventArgs) Handles cboKakuninMark.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub cboKakuninMark_Invalidated(sender As Object, e As System.Windows.Forms.InvalidateEventArgs) Handles cboKakuninMark.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub cboKakuninMark_InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKakuninMark.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub cboKakuninMark_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cboKakuninMark.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub cboKakuninMark_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboKakuninMark.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub cboKakuninMark_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboKakuninMark.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub cboKakuninMark_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cboKakuninMark.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub cboKakuninMark_Leave(sender As Object, e As System.EventArgs) Handles cboKakuninMark.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub cboKakuninMark_LostFocus(sender As Object, e As System.EventArgs) Handles cboKakuninMark.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub cboKakuninMark_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles cboKakuninMark.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub cboKakuninMark_MouseEnter(sender As Object, e As System.EventArgs) Handles cboKakuninMark.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub cboKakuninMark_MouseHover(sender As Object, e As System.EventArgs) Handles cboKakuninMark.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub cboKakuninMark_MouseLeave(sender As Object, e As System.EventArgs) Handles cboKakuninMark.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub cboKakuninMark_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles cboKakuninMark.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub cboKakuninMark_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles cboKakuninMark.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub cboKakuninMark_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles cboKakuninMark.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub cboKakuninMark_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles cboKakuninMark.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub cboKakuninMark_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboKakuninMark.SelectedIndexChanged
        ' Updating the cache before RaiseEvent means subscribers who read SelectedIndex inside the
        ' event already get the new value.
        Me.m_SelectedIndex = Me.cboKakuninMark.SelectedIndex
        RaiseEvent SelectedIndexChanged(Me, e)
    End Sub

    Private Sub cboKakuninMark_SpinDown(sender As Object, e As System.EventArgs) Handles cboKakuninMark.SpinDown
        RaiseEvent SpinDown(Me, e)
    End Sub

    Private Sub cboKakuninMark_SpinUp(sender As Object, e As System.EventArgs) Handles cboKakuninMark.SpinUp
        RaiseEvent SpinUp(Me, e)
    End Sub

    Private Sub cboKakuninMark_TextChanged(sender As Object, e As System.EventArgs) Handles cboKakuninMark.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub cboKakuninMark_TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles cboKakuninMark.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub cboKakuninMark_Validated(sender As Object, e As System.EventArgs) Handles cboKakuninMark.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    Private Sub cboKakuninMark_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cboKakuninMark.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub cboKakuninMark_ValueChanged(sender As Object, e As System.EventArgs) Handles cboKakuninMark.ValueChanged
        RaiseEvent ValueChanged(Me, e)
    End Sub
#End Region

    ''' <summary>
    ''' 選択されている確認印名の内部ＩＤを取得します
    ''' </summary>
    ''' <returns>内部ID</returns>
    ''' <remarks></remarks>
    Public Function GetKakuninMarkNaibuID() As Integer
        ' Starts at -1 so that "nothing selected" and the blank entry, whose Value is also -1,
        ' give the same result.
        Dim naibuID As Integer = -1

        If Not Me.cboKakuninMark.SelectedItem Is Nothing Then
            ' Value is converted to Integer. For loaded rows this is the KakuninMarkNaibuID
            ' column, so a value that cannot be converted raises an error here.
            naibuID = CType(Me.cboKakuninMark.SelectedItem.Value, Integer)
        End If

        Return naibuID
    End Function

    ''' <summary>
    ''' 確認印名内部ＩＤを設定します
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Public Sub SetKakuninMarkNaibuID(ByVal value As Integer)
        ' Loads the list first so the ID can be found among the fetched items.
        If Not isGetData Then
            GetDBtoGuideData()
        End If

        ' Searches the items' Value member, not their text. An ID absent from the list gives -1,
        ' which clears the selection instead of selecting the blank entry.
        Me.cboKakuninMark.SelectedIndex = Me.cboKakuninMark.FindObject(CType(value, Object), -1, Global.GrapeCity.Win.Input.TargetMember.Value)
    End Sub

    ''' <summary>
    ''' コントロールに含まれる項目のValueまたはData member で指定されたプロパティと等しいオブジェクトを検索します。
    ''' </summary>
    ''' <param name="obj">検索するオブジェクト</param>
    ''' <param name="findTarget">検索対象プロパティを表す列挙値</param>
    ''' <returns>見つかった項目が格納されたMatchedComboItemCollectionオブジェクトを返します。見つからない場合は、空のコレクションが返されます。</returns>
    ''' <remarks>コントロールの先頭の項目から検索されます。</remarks>
    Public Function FindObject(ByVal obj As Object, ByVal findTarget As GrapeCity.Win.Input.TargetMember) As GrapeCity.Win.Input.MatchedComboItemCollection
        ' Like the other Find overloads below, this forwards straight to the inner editor and does
        ' not trigger a load. Called before the data is fetched, it searches the items present at
        ' that moment, which may be none.
        Return Me.cboKakuninMark.FindObject(obj, findTarget)
    End Function

    ''' <summary>
    ''' コントロールに含まれる項目のValueまたはData member で指定されたプロパティと等しいオブジェクトのインデックスを検索します。
    ''' </summary>
    ''' <param name="obj">検索するオブジェクト</param>
    ''' <param name="startIndex">検索を開始する位置を表すインデックス</param>
    ''' <param name="findTarget">検索対象プロパティを表す列挙値</param>
    ''' <returns>見つかった項目のインデックスを返します。見つからない場合は -1 を返します。</returns>
    ''' <remarks></remarks>
    Public Function FindObject(ByVal obj As Object, ByVal startIndex As Integer, ByVal findTarget As GrapeCity.Win.Input.TargetMember) As Integer
        ' Returns the index found by the inner editor, or -1 when no item matches.
        Return Me.cboKakuninMark.FindObject(obj, startIndex, findTarget)
    End Function

    ''' <summary>
    ''' コントロールに含まれる項目のValueまたはData member の文字列が指定された文字列で始まる項目を検索します。
    ''' </summary>
    ''' <param name="s">検索する文字列</param>
    ''' <param name="findTarget">検索対象プロパティを表す列挙値</param>
    ''' <returns>見つかった項目が格納されたMatchedComboItemCollectionオブジェクトを返します。見つからない場合は、空のコレクションが返されます。</returns>
    ''' <remarks>コントロールの先頭の項目から検索されます。</remarks>
    Public Function FindString(ByVal s As String, ByVal findTarget As GrapeCity.Win.Input.TargetMember) As MatchedComboItemCollection
        ' Prefix search on the chosen member, forwarded without loading.
        Return Me.cboKakuninMark.FindString(s, findTarget)
    End Function

    ''' <summary>
    ''' コントロールに含まれる項目のValueまたはData member の文字列が指定された文字列で始まる項目のインデックスを検索します。
    ''' </summary>
    ''' <param name="s">検索する文字列</param>
    ''' <param name="startIndex">検索を開始する位置を表すインデックス</param>
    ''' <param name="findTarget">検索対象プロパティを表す列挙値</param>
    ''' <returns>見つかった項目のインデックスを返します。見つからない場合は -1 を返します。</returns>
    ''' <remarks></remarks>
    Public Function FindString(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As GrapeCity.Win.Input.TargetMember) As Integer
        ' Indexed form of the prefix search; the start position is passed through unchanged.
        Return Me.cboKakuninMark.FindString(s, startIndex, findTarget)
    End Function

    ''' <summary>
    ''' コントロールに含まれる項目のValueまたはData member の文字列が指定された文字列と等しい項目を検索します。
    ''' </summary>
    ''' <param name="s">検索する文字列</param>
    ''' <param name="findTarget">検索対象プロパティを表す列挙値</param>
    ''' <returns>見つかった項目が格納されたMatchedComboItemCollectionオブジェクトを返します。見つからない場合は、空のコレクションが返されます。</returns>
    ''' <remarks>コントロールの先頭の項目から検索されます。</remarks>
    Public Function FindStringExact(ByVal s As String, ByVal findTarget As GrapeCity.Win.Input.TargetMember) As MatchedComboItemCollection
        ' Exact-match search returning every matching item; DBValue's setter uses the indexed
        ' overload on the inner editor instead.
        Return Me.cboKakuninMark.FindStringExact(s, findTarget)
    End Function

    ''' <summary>
    ''' コントロールに含まれる項目のValueまたはData member の文字列が指定された文字列と等しい項目のインデックスを検索します。
    ''' </summary>
    ''' <param name="s">検索する文字列</param>
    ''' <param name="startIndex">検索を開始する位置を表すインデックス</param>
    ''' <param name="findTarget">検索対象プロパティを表す列挙値</param>
    ''' <returns>見つかった項目のインデックスを返します。見つからない場合は -1 を返します。</returns>
    ''' <remarks></remarks>
    Public Function FindStringExact(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As GrapeCity.Win.Input.TargetMember) As Integer
        ' Indexed exact-match search, forwarded unchanged.
        Return Me.cboKakuninMark.FindStringExact(s, startIndex, findTarget)
    End Function
    ''' <summary>
    ''' DBのガイドデータをコンボボックスにセットします
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData()
        '　アイテムクリア
        Me.cboKakuninMark.Items.Clear()

        ' The item list is cleared before this point, so each call rebuilds the list from scratch
        ' instead of adding duplicates.
        Dim newIndex As Integer
        Dim kakuninMarkDt As DataTable
        ' Uses the same parent-form test as the Load handler, so a form's controls take their data
        ' from the same source whether loading started from Load, Shown or a setter.
        If Me.ParentForm.[GetType]().IsSubclassOf(GetType(Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase)) Then
            '-- 仕訳入力フォームの親フォームの場合

            '-- 仕訳入力ベースデータホルダがnothingの場合は中断する
            If CType(Me.ParentForm, Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase).ShiwakeInputBaseDataHolder Is Nothing Then
                ' Returning here leaves the list empty and isGetData False. A later setter
                ' therefore finds zero items, and DBValue's setter selects -1 until a load
                ' succeeds.
                Return
            End If

            '-- 確認印データを取得
            kakuninMarkDt = CType(Me.ParentForm, Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase).KakuninMark.Tables(0)

        Else
            '-- 確認印データを取得
            Dim svc As New ZaiFwKakuninMarkLogicGW()
            ' Outside the journal-entry form the data comes from the logic gateway, called with
            ' this control's user context. Only the first table of the returned data set is used.
            kakuninMarkDt = svc.GetKakuninMark(Me.UserContext).Tables(0)
        End If

        ''空白行を追加する
        newIndex = Me.cboKakuninMark.Items.Add(New GrapeCity.Win.Input.ComboItem(""))
        ' The blank entry always comes first with Value -1. DBValue's fallback to index 0 and the
        ' -1 from GetKakuninMarkNaibuID both depend on this.
        Me.cboKakuninMark.Items(newIndex).Value = -1

        ' The loop variable counts rows, not columns; each row becomes at most one item.
        For columnIndex As Integer = 0 To kakuninMarkDt.Rows.Count - 1
            ' Rows with a null or empty KakuninMarkName are skipped. Rows ("A",10), (null,11),
            ' ("",12), ("B",13) give items "" (-1), "A" (10) and "B" (13) at indices 0, 1 and 2.
            If kakuninMarkDt.Rows(columnIndex)("KakuninMarkName") Is DBNull.Value Then
                Continue For
            ElseIf CType(kakuninMarkDt.Rows(columnIndex)("KakuninMarkName"), String) = "" Then
                Continue For
            End If
            ' The name becomes the display text and KakuninMarkNaibuID becomes the item's Value,
            ' which SetKakuninMarkNaibuID searches and GetKakuninMarkNaibuID reads back.
            newIndex = Me.cboKakuninMark.Items.Add(New GrapeCity.Win.Input.ComboItem(kakuninMarkDt.Rows(columnIndex)("KakuninMarkName")))
            Me.cboKakuninMark.Items(newIndex).Value = kakuninMarkDt.Rows(columnIndex)("KakuninMarkNaibuID")
        Next

        ' Set only after every row has been added, so a failure partway through leaves the flag
        ' False and a later call rebuilds the list.
        isGetData = True
    End Sub
    ''' <summary>
    ''' エラー状態を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError() Implements Framework.UI.IJalnorexErrorControl.SetError
        ' Error display is handled entirely by the inner editor; the overload with a caption and
        ' text passes both strings through unchanged.
        Me.cboKakuninMark.SetError()
    End Sub
    ''' <summary>
    ''' エラー状態を設定します。
    ''' </summary>
    ''' <param name="ErrorCaption">エラーキャプション</param>
    ''' <param name="ErrorText">エラー内容</param>
    ''' <remarks></remarks>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements Framework.UI.IJalnorexErrorControl.SetError
        Me.cboKakuninMark.SetError(ErrorCaption, ErrorText)
    End Sub
    ''' <summary>
    ''' エラー状態をクリアします。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearError() Implements Framework.UI.IJalnorexErrorControl.ClearError
        ' Clears the inner editor's error state, after which IsError reports whatever the inner
        ' editor now returns.
        Me.cboKakuninMark.ClearError()
    End Sub
End Class
