' Wraps a GrapeCity combo box (cboZeiritsuKbn) in a user control that lists consumption-tax rate
' categories for the current user context and lets callers read the chosen rate back.
' GetDBtoGuideData rebuilds the list: it fetches rate data through the logic gateways and picks
' one of three list queries from the display flags. It then puts a blank entry first and filters
' the rows by the zero-percent, display and forced-use settings. It runs on Load and again
' whenever ValidDate or ShowUnknownTax is set, so the other flags take effect only if set before
' one of those points or followed by an explicit GetDBtoGuideData call. GetZeiRitsu and
' GetZeiRitsuList match the selected item's Value against ZeiritsuKbn in the cached list, and the
' inner combo's events are re-raised with this control as sender.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input

''' <summary>
''' The error-control contract is met by passing IsError, SetError and ClearError straight to
''' cboZeiritsuKbn, so the error state lives in the inner combo and not in this wrapper.
''' </summary>
Public Class ZaiFwZeiRitsuKbnComboEditor
    Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

#End Region

#Region "変数"
    ''' <summary>
    ''' Date passed to each of the three list queries as the validity date; its property setter
    ''' triggers a rebuild, so assigning it is also how a screen reloads the candidates for another
    ''' date.
    ''' </summary>
    Private m_ValidDate As Date '税率範囲（日付）
    ''' <summary>
    ''' Holds every row from the last list query, including rows the display filters kept out of the
    ''' combo; it is Nothing until the first rebuild that reaches the query, and is replaced on each
    ''' later one.
    ''' </summary>
    Private m_GetZeiRitsuList() As ZaiFwZeiritsuListData
    ''' <summary>
    ''' Mirror of the inner combo's index, written only in the SelectedIndexChanged handler; the
    ''' SelectedIndex getter reads this copy rather than the combo itself.
    ''' </summary>
    Private m_SelectedIndex As Integer = 0 '選択された行を示すインデックス
    Private m_ShowTaxAutoSetteiItem As Boolean = False '「自動設定」の表示フラグ
    Private m_ShowZeroPercentItem As Boolean = True '「0%」の表示フラグ（デフォルトではTrue）
    ''' <summary>
    ''' Loaded on the first rebuild that has a user context and kept for all later rebuilds, so its
    ''' UseBeforeTermNewTax value is not re-read while this control lives.
    ''' </summary>
    Private m_basicDs As ZaiBasicInfoData = Nothing
    ''' <summary>
    ''' Membership here overrides the display flags in GetDBtoGuideData but not the zero-percent
    ''' filter, which is checked first for each row.
    ''' </summary>
    Private m_ForcedUseZeiritsuKbn As New List(Of String) '税率非表示設定に関わらず強制的に表示する使用可能消費税率区分リスト

    ''' <summary>税率不明の表示を行うか判定する事実</summary>
    Private m_ShowUnknownTax As Boolean = True

    '新税率施行日前に新税率を使用する機能を使用するか否か
    Private _IsUseBeforeTermNewTax As Boolean = True
    '仕訳伝票入力画面関連で本コントロールを使用するか否か(仕訳入力では非表示の税率を仕訳で使用していても表示しない)
    Private _IsUseShiwakeInput As Boolean = False
    '消費税率表示設定。ガイド非表示設定を無視し使用可能な全税率を使用するか否か
    Private _IsAllItemUse As Boolean = False

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' 表示名称を設定します。
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible), System.ComponentModel.Browsable(True)> Public Overrides Property [Text]() As [String]
        Get
            ' Text is the inner combo's text, so assigning it bypasses the matching and
            ' blank-entry fallback that the DBValue setter applies.
            Return Me.cboZeiritsuKbn.Text
        End Get
        Set(ByVal Value As [String])
            Me.cboZeiritsuKbn.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' コントロールの前景色を設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' The base value is set first and then copied to the inner combo; BackColor and Font
            ' below follow the same order.
            MyBase.ForeColor = Value
            Me.cboZeiritsuKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' コントロールの背景色を設定します
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.BackColor = Value
            Me.cboZeiritsuKbn.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' フォントを設定します
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value
            Me.cboZeiritsuKbn.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' 読み込み専用か設定します。フォーカスは移動します。
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    <System.ComponentModel.DefaultValue(False)> Public Property [ReadOnly]() As Boolean
        Get
            ' Only the drop-down part is switched, and the getter reads back its inverse; focus
            ' still moves to the control, as the summary says.
            Return Not Me.cboZeiritsuKbn.DropDown.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.cboZeiritsuKbn.DropDown.Enabled = Not Value
        End Set
    End Property

    ''' <summary>
    ''' 取得値を設定します
    ''' </summary>
    ''' <value>インデックス</value>
    <System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.Description("DBから値を取得する場合に使用する")> _
    Public Property DBValue() As Object
        Get
            ' Read straight from the inner combo; the setter below does its own lookup and
            ' fallback instead of writing this property back.
            Return cboZeiritsuKbn.DBValue
        End Get
        Set(ByVal Value As Object)
            '存在しない場合対策
            If Me.cboZeiritsuKbn.Items.Count = 0 Then
                ' With no items there is no blank entry to fall back to, so the selection is
                ' cleared to -1 instead.
                Me.cboZeiritsuKbn.SelectedIndex = -1
                Exit Property
            End If

            ' Null or empty input selects index 0, which after a rebuild is the blank entry that
            ' GetDBtoGuideData adds first.
            If Value Is DBNull.Value Or Value Is String.Empty Then
                Me.cboZeiritsuKbn.SelectedIndex = 0
            Else
                Dim index As Integer
                ' Searches from the first item for an exact match of the value's string form, with
                ' the target member cast from 0; the result is an index or -1.
                index = Me.cboZeiritsuKbn.FindStringExact(CStr(Value), 0, CType(0, GrapeCity.Win.Input.TargetMember))
                ' An unmatched value also falls back to the blank entry rather than keeping the
                ' previous selection, so a code that the filters left out of the list ends up at
                ' index 0.
                If index = -1 Then
                    Me.cboZeiritsuKbn.SelectedIndex = 0
                Else
                    Me.cboZeiritsuKbn.SelectedIndex = index
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' ドロップダウン部分が表示されているかどうかを取得または設定します
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.Description("ドロップダウン部分が表示されているかどうかを取得または設定します"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DefaultValue(False)> Public Property [DroppedDown]() As [Boolean]
        Get
            Return Me.cboZeiritsuKbn.DroppedDown
        End Get
        Set(ByVal Value As [Boolean])
            Me.cboZeiritsuKbn.DroppedDown = Value
        End Set
    End Property

    ''' <summary>
    ''' 現在選択されている項目を示すインデックスを取得または設定します
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.Description("現在選択されている項目を示すインデックスを取得または設定します"), _
     System.ComponentModel.DefaultValue(0)> Public Property [SelectedIndex]() As Integer
        Get
            ' Returns the cached copy, so a value assigned through the setter shows up here only
            ' once the inner combo raises SelectedIndexChanged.
            Return m_SelectedIndex
        End Get
        Set(ByVal value As Integer)
            Me.cboZeiritsuKbn.SelectedIndex = value
        End Set
    End Property

    ''' <summary>
    ''' 現在選択されている項目を取得または設定します
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.Description("現在選択されている項目を取得または設定します"), _
     System.ComponentModel.DefaultValue("")> Public Property [SelectedItem]() As GrapeCity.Win.Input.ComboItem
        Get
            Return Me.cboZeiritsuKbn.SelectedItem
        End Get
        Set(ByVal value As GrapeCity.Win.Input.ComboItem)
            Me.cboZeiritsuKbn.SelectedItem = value
        End Set
    End Property

    ''' <summary>
    ''' 税率範囲（日付）を設定します
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.Description("税率範囲（日付）を設定します"), _
     System.ComponentModel.DefaultValue("")> Public Property [ValidDate]() As Date
        Get
            Return m_ValidDate
        End Get
        Set(ByVal value As Date)
            ' The rebuild clears and refills the items and does not restore the previous
            ' selection, so DBValue or SelectedIndex has to be set again after changing the date.
            m_ValidDate = value

            '更に、注釈をセットします。
            GetDBtoGuideData()
        End Set
    End Property

    ''' <summary>
    ''' オブジェクトの内容が変更されているか設定します。
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Public Property [Modified]() As [Boolean]
        Get
            Return Me.cboZeiritsuKbn.Modified
        End Get
        Set(ByVal Value As [Boolean])
            Me.cboZeiritsuKbn.Modified = Value
        End Set
    End Property

    ''' <summary>項目の一意性の検証に失敗したか示す値を取得します。</summary>
    ''' <returns>項目の一意性の検証に失敗している場合はTrueを返します。 
    ''' 既定値はFalseです。</returns>
    Public ReadOnly Property [IsError]() As Boolean Implements IJalnorexErrorControl.IsError
        Get
            Return Me.cboZeiritsuKbn.IsError
        End Get
    End Property

    ''' <summary>ShowTaxAutoSetteiItemを設定または取得する項目を示す文字列を取得または設定します。</summary>
    <System.ComponentModel.Category("Jalnorex"), _
         System.ComponentModel.Description("アイテムに'自動設定'の選択肢を表示するかを取得または設定します"), _
         System.ComponentModel.DefaultValue(False)> _
    Public Property [ShowTaxAutoSetteiItem]() As Boolean
        Get
            Return Me.m_ShowTaxAutoSetteiItem
        End Get
        Set(ByVal Value As Boolean)
            Me.m_ShowTaxAutoSetteiItem = Value
        End Set
    End Property

    ''' <summary>ShowZeroPercentItemを設定または取得する項目を示す文字列を取得または設定します。</summary>
    <System.ComponentModel.Category("Jalnorex"), _
         System.ComponentModel.Description("アイテムに'0%'の選択肢を表示するかを取得または設定します"), _
         System.ComponentModel.DefaultValue(True)> _
    Public Property [ShowZeroPercentItem]() As Boolean
        Get
            Return Me.m_ShowZeroPercentItem
        End Get
        Set(ByVal Value As Boolean)
            Me.m_ShowZeroPercentItem = Value
        End Set
    End Property

    ''' <summary>
    ''' 新税率施行日前に新税率を使用する機能を使用するか否かを取得または設定します
    ''' </summary>
    ''' <remarks>デフォルトはTrueになるため基本的には設定を変更する必要がありません。
    ''' 伝票・仕訳・帳票入力、各マスタメンテ等・検索画面全てが常に新税率施行日前に新税率を使用する機能に対応し本設定が必要なくなった際に削除を行います。
    ''' その為、この機能に依存せず現状新税率以降も同一画面でコントロールされる画面のみFalseに設定して下さい。
    ''' Falseに設定することで従来のデータベース設定に依存しない税率候補選択設定と同一の動作を行います。</remarks>
    <System.ComponentModel.Description("新税率施行日前に新税率を使用する機能を使用するか否かを取得または設定します"), _
    System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.DefaultValue(True)> _
    Public Property [IsUseBeforeTermNewTax]() As Boolean
        Get
            Return _IsUseBeforeTermNewTax
        End Get
        Set(ByVal Value As Boolean)
            _IsUseBeforeTermNewTax = Value
        End Set
    End Property
    ''' <summary>仕訳伝票入力画面関連で本コントロールを使用するか否かを取得または設定します</summary>
    ''' <remarks>本設定はFalseに設定しても仕訳で登録されていない消費税率区分は表示しません。</remarks>
    <System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.Description("仕訳伝票入力画面関連で本コントロールを使用するか否かを取得または設定します(仕訳入力では非表示の税率を仕訳で使用していても表示しません)"), _
    System.ComponentModel.DefaultValue(False)> _
    Public Property IsUseShiwakeInput() As Boolean
        Get
            Return _IsUseShiwakeInput
        End Get
        Set(value As Boolean)
            _IsUseShiwakeInput = value
        End Set
    End Property
    ''' <summary>消費税率表示設定のガイド非表示設定を無視し使用可能な全税率を使用するか否かを取得または設定します</summary>
    <System.ComponentModel.Description("消費税率表示設定のガイド非表示設定を無視し使用可能な全税率を使用するか否かを取得または設定します"), _
    System.ComponentModel.DefaultValue(False), _
    System.ComponentModel.Category("Jalnorex")> _
    Public Property IsAllItemUse() As Boolean
        Get
            Return _IsAllItemUse
        End Get
        Set(value As Boolean)
            _IsAllItemUse = value
        End Set
    End Property
    ''' <summary>非表示設定されていても選択を許容し、強制的に表示する税率区分のリストを設定・取得します。</summary>
    ''' <remarks>
    ''' ※注意※
    ''' 税率候補選択機能の矛盾を回避する為、現状新税率以降も同一画面でコントロールされる画面のみでこの設定を行って下さい。
    ''' </remarks>
    <System.ComponentModel.Description("非表示に設定されていても強制的に表示する税率区分を取得または設定します(メモリ上の仕訳データを抽出する条件を指定する場合に使用します)"), _
    System.ComponentModel.Browsable(False)> _
    Public Property ForcedUseZeiritsuKbn() As List(Of String)
        Get
            Return m_ForcedUseZeiritsuKbn
        End Get
        Set(ByVal value As List(Of String))
            ' Nothing empties the list already held instead of being stored, so the getter never
            ' returns Nothing and the Contains check in GetDBtoGuideData always has a list to
            ' search.
            If value Is Nothing Then
                m_ForcedUseZeiritsuKbn.Clear()
            Else
                ' A non-null list is kept by reference, so changes the caller later makes to it
                ' are seen by the next rebuild.
                m_ForcedUseZeiritsuKbn = value
            End If
        End Set
    End Property

    ''' <summary>税率不明の表示を行うにセットするかを設定または取得します。</summary>
    <System.ComponentModel.Description("税率不明の表示を行うかを設定または取得します。" & vbCrLf & _
    "※ShowTaxAutoSetteiItemと併用できません。共にTrueに設定した場合、ShowTaxAutoSetteiItemが優先されます。"), _
         System.ComponentModel.Category("Jalnorex"), _
         System.ComponentModel.DefaultValue(True)> _
    Public Property [ShowUnknownTax]() As Boolean
        Get
            Return Me.m_ShowUnknownTax
        End Get
        Set(ByVal Value As Boolean)
            ' This flag chooses which list query runs, so the list is rebuilt at once; it has no
            ' effect while ShowTaxAutoSetteiItem is True, because that branch is tested first.
            Me.m_ShowUnknownTax = Value

            '更に、注釈をセットします。
            GetDBtoGuideData()
        End Set
    End Property

#End Region

#Region " イベント "

    ' Declares the DataSourceChanged event.
    Public Event DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event DropDownClose(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event DropDownOpen(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event InvalidInput(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Event SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event SpinDown(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event SpinUp(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)
    Public Event ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Declared on this class and raised only from the inner combo's handlers below, so subscribers
    ''' receive this control as sender instead of cboZeiritsuKbn.
    ''' </summary>
    Public Event Click(sender As Object, e As EventArgs)
    Public Event DoubleClick(sender As Object, e As EventArgs)
    Public Event Enter(sender As Object, e As EventArgs)
    Public Event GotFocus(sender As Object, e As EventArgs)
    Public Event Invalidated(sender As Object, e As Windows.Forms.InvalidateEventArgs)
    Public Event KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs)
    Public Event KeyPress(sender As Object, e As Windows.Forms.KeyPressEventArgs)
    Public Event KeyUp(sender As Object, e As Windows.Forms.KeyEventArgs)
    Public Event Leave(sender As Object, e As EventArgs)
    Public Event LostFocus(sender As Object, e As EventArgs)
    Public Event MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs)
    Public Event MouseEnter(sender As Object, e As EventArgs)
    Public Event MouseHover(sender As Object, e As EventArgs)
    Public Event MouseLeave(sender As Object, e As EventArgs)
    Public Event MouseMove(sender As Object, e As Windows.Forms.MouseEventArgs)
    Public Event MouseUp(sender As Object, e As Windows.Forms.MouseEventArgs)
    Public Event MouseWheel(sender As Object, e As Windows.Forms.MouseEventArgs)
    Public Event Paint(sender As Object, e As Windows.Forms.PaintEventArgs)
    Public Event TextChanged(sender As Object, e As EventArgs)
    Public Event Validated(sender As Object, e As EventArgs)
    Public Event Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
#End Region

#Region " メソッド "

    'ロード時
    Private Sub ZaiFwZeiRitsuKbnComboEditor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Loading is skipped in the designer; GetDBtoGuideData repeats this check because the
        ' ValidDate and ShowUnknownTax setters also call it.
        If Me.DesignMode Then
            Return
        End If
        GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' Each handler below re-raises the inner combo's event with Me as sender and the same argument
    ''' object, so anything a subscriber sets on e, such as Handled or Cancel, reaches the inner
    ''' combo's event.
    ''' </summary>
    Private Sub cboZeiritsuKbn_SpinUp(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.SpinUp
        RaiseEvent SpinUp(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_SpinDown(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.SpinDown
        RaiseEvent SpinDown(Me, e)
    End Sub

    Private Sub cboZeiritsuKbn_Click(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.Click
        RaiseEvent Click(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_DataSourceChanged(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.DataSourceChanged
        RaiseEvent DataSourceChanged(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_DoubleClick(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_DropDownClose(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.DropDownClose
        RaiseEvent DropDownClose(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_DropDownOpen(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.DropDownOpen
        RaiseEvent DropDownOpen(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_Enter(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.Enter
        RaiseEvent Enter(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_GotFocus(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_Invalidated(sender As Object, e As Windows.Forms.InvalidateEventArgs) Handles cboZeiritsuKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_InvalidInput(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles cboZeiritsuKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboZeiritsuKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_KeyPress(sender As Object, e As Windows.Forms.KeyPressEventArgs) Handles cboZeiritsuKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_KeyUp(sender As Object, e As Windows.Forms.KeyEventArgs) Handles cboZeiritsuKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_Leave(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.Leave
        RaiseEvent Leave(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_LostFocus(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs) Handles cboZeiritsuKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_MouseEnter(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_MouseHover(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_MouseLeave(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_MouseMove(sender As Object, e As Windows.Forms.MouseEventArgs) Handles cboZeiritsuKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_MouseUp(sender As Object, e As Windows.Forms.MouseEventArgs) Handles cboZeiritsuKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_MouseWheel(sender As Object, e As Windows.Forms.MouseEventArgs) Handles cboZeiritsuKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_Paint(sender As Object, e As Windows.Forms.PaintEventArgs) Handles cboZeiritsuKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.SelectedIndexChanged
        ' The cache is written before the event is raised, so subscribers already read the new
        ' index through SelectedIndex.
        m_SelectedIndex = Me.cboZeiritsuKbn.SelectedIndex
        RaiseEvent SelectedIndexChanged(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_TextChanged(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_TextChanging(sender As Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles cboZeiritsuKbn.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_Validated(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub
    ''' <summary>
    ''' The same CancelEventArgs instance is passed on, so a subscriber setting Cancel cancels
    ''' validation of the inner combo.
    ''' </summary>
    Private Sub cboZeiritsuKbn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cboZeiritsuKbn.Validating
        RaiseEvent Validating(Me, e)
    End Sub
    Private Sub cboZeiritsuKbn_ValueChanged(sender As Object, e As EventArgs) Handles cboZeiritsuKbn.ValueChanged
        RaiseEvent ValueChanged(Me, e)
    End Sub

    ''' <summary>選択されている税率を返します。</summary>
    ''' <returns>消費税率</returns>
    Public Function GetZeiRitsu() As Decimal
        Dim i As Integer
        ' -1 is returned when nothing is selected, when the blank entry is selected, or when no
        ' list entry has a ZeiritsuKbn equal to the selected Value.
        Dim ResultZeiritsu As Decimal = -1

        ' The blank entry is recognised by its empty Content before the cached list is searched.
        If Me.SelectedItem IsNot Nothing Then
            If Not CStr(Me.SelectedItem.Content).Equals("") Then
                For i = 0 To m_GetZeiRitsuList.Length - 1
                    ' Compares the selected Value, through NStr, with each cached row's
                    ' ZeiritsuKbn and takes the first match; for example, if the second row's
                    ' ZeiritsuKbn equals the selected Value, that row's Zeiritsu is returned and
                    ' the loop stops.
                    If m_GetZeiRitsuList(i).ZeiritsuKbn = NStr(Me.SelectedItem.Value) Then
                        ResultZeiritsu = m_GetZeiRitsuList(i).Zeiritsu
                        Exit For
                    End If
                Next
            End If
        End If

        Return ResultZeiritsu
    End Function

    ''' <summary>選択されている税率を返します。</summary>
    ''' <returns>消費税率リストデータ</returns>
    Public Function GetZeiRitsuList() As ZaiFwZeiritsuListData
        Dim ResultZeirituList As ZaiFwZeiritsuListData = Nothing

        ' Unlike GetZeiRitsu, this returns Nothing rather than -1 when nothing matches, and it
        ' also returns Nothing when the list has not been loaded yet.
        If Me.SelectedItem IsNot Nothing AndAlso m_GetZeiRitsuList IsNot Nothing Then
            For i = 0 To m_GetZeiRitsuList.Length - 1
                ' The blank entry's Value is the integer -1, which CStr turns into "-1", so it
                ' matches only a row whose ZeiritsuKbn is that string and otherwise yields
                ' Nothing.
                If CStr(Me.SelectedItem.Value).Equals(m_GetZeiRitsuList(i).ZeiritsuKbn) Then
                    ResultZeirituList = m_GetZeiRitsuList(i)
                    Exit For
                End If
            Next
        End If

        Return ResultZeirituList
    End Function

    ''' <summary>オブジェクトをコレクション内で検索します</summary>
    Public Function FindObject(obj As Object, findTarget As GrapeCity.Win.Input.TargetMember) As GrapeCity.Win.Input.MatchedComboItemCollection
        ' The Find overloads pass straight to the inner combo; those taking startIndex return a
        ' single index, the others a collection of matched items.
        Return Me.cboZeiritsuKbn.FindObject(obj, findTarget)
    End Function
    ''' <summary>オブジェクトをコレクション内で検索します(startIndexから検索)</summary>
    Public Function FindObject(obj As Object, startIndex As Integer, findTarget As GrapeCity.Win.Input.TargetMember) As Integer
        Return Me.cboZeiritsuKbn.FindObject(obj, startIndex, findTarget)
    End Function
    ''' <summary>文字列をコレクション内で検索します</summary>
    Public Function FindString(s As String, findTarget As GrapeCity.Win.Input.TargetMember) As GrapeCity.Win.Input.MatchedComboItemCollection
        Return Me.cboZeiritsuKbn.FindString(s, findTarget)
    End Function
    ''' <summary>文字列をコレクション内で検索します(startIndexから検索)</summary>
    Public Function FindString(s As String, startIndex As Integer, findTarget As GrapeCity.Win.Input.TargetMember) As Integer
        Return Me.cboZeiritsuKbn.FindString(s, startIndex, findTarget)
    End Function
    ''' <summary>一致する内容の文字列をコレクション内で検索します</summary>
    Public Function FindStringExact(s As String, findTarget As GrapeCity.Win.Input.TargetMember) As GrapeCity.Win.Input.MatchedComboItemCollection
        Return Me.cboZeiritsuKbn.FindStringExact(s, findTarget)
    End Function
    ''' <summary>一致する内容の文字列をコレクション内で検索します(startIndexから検索)</summary>
    Public Function FindStringExact(s As String, startIndex As Integer, findTarget As GrapeCity.Win.Input.TargetMember) As Integer
        Return Me.cboZeiritsuKbn.FindStringExact(s, startIndex, findTarget)
    End Function

    ''' <summary>
    ''' 注釈を含めて値を取得します。
    ''' </summary>
    Public Sub GetDBtoGuideData()
        If Me.DesignMode Then
            Return
        End If
        ' Without a user context the method returns before Items.Clear, so the existing items and
        ' the cached list are left as they were.
        If Me.UserContext Is Nothing Then
            Return
        End If

        '自会社・事業年度共通情報をチェックするためのデータ取得
        If Me.m_basicDs Is Nothing Then
            ' Fetched through the basic-info gateway only while nothing is cached; row 0 of
            ' M_ZaiBasicInfo is read further down.
            Me.m_basicDs = (New ZaiFwBasicInfoLogicGW).GetBasicInfoData(Me.UserContext)
        End If

        Dim shohizeiData As ZaiZeiritsuData '消費税率データ

        '消費税率マスタのデータ内容を無条件で取得しておく
        Me.cboZeiritsuKbn.Items.Clear()

        Dim oShohizeiKbnLogicGW As New ZaiFwShohizeiKbnLogicGW '消費税率区分ロジックゲートウェイ

        Dim UseLineNo As Integer = 0
        Dim oZeiritsuLogicGw As New ZaiFwZeiritsuLogicGW
        ' The rate master data is fetched again on every rebuild and handed to whichever list
        ' query runs.
        shohizeiData = oZeiritsuLogicGw.GetZeiritsuData(Me.UserContext)

        ' UseLineNo stays 0 when the early-use feature is off; otherwise it comes from the first
        ' basic-info row and goes to the list query along with ValidDate.
        If Me.IsUseBeforeTermNewTax Then
            '新税率施行日前に新税率を使用する事が許可されており基本情報の値に有効な期間が存在するか
            UseLineNo = Me.m_basicDs.M_ZaiBasicInfo(0).UseBeforeTermNewTax
        End If

        ' Exactly one query runs, tested in the order auto-setting, unknown-tax, plain list; only
        ' the unknown-tax query receives the extra True argument.
        If Me.m_ShowTaxAutoSetteiItem Then
            '消費税率区分用のデータを受け取り
            Me.m_GetZeiRitsuList = oShohizeiKbnLogicGW.GetZeiritsuListInput(Me.UserContext, shohizeiData, UseLineNo, Me.ValidDate)
        ElseIf Me.m_ShowUnknownTax Then
            '消費税率区分用のデータを受け取り
            Me.m_GetZeiRitsuList = oShohizeiKbnLogicGW.GetZeiritsuListUnknownTax(Me.UserContext, shohizeiData, UseLineNo, Me.ValidDate, True)
        Else
            '消費税率区分用のデータを受け取り
            Me.m_GetZeiRitsuList = oShohizeiKbnLogicGW.GetZeiritsuList(Me.UserContext, shohizeiData, UseLineNo, Me.ValidDate)
        End If

        ' The blank entry is added on every rebuild that reaches this point, even when the query
        ' returns Nothing, so index 0 is always the blank choice that DBValue falls back to.
        Dim index As Integer = Me.cboZeiritsuKbn.Items.Add(New ComboItem(""))
        ' Value -1 marks the blank entry; GetZeiRitsu identifies it by its empty Content instead,
        ' while GetZeiRitsuList sees this value as the string "-1".
        Me.cboZeiritsuKbn.Items(index).Value = -1

        If Me.m_GetZeiRitsuList IsNot Nothing Then '該当データが存在している場合
            For i = 0 To Me.m_GetZeiRitsuList.Length - 1
                ' With the flag off, rows whose Zeiritsu is 0 are skipped unless their ZeiritsuKbn
                ' is "*"; this runs before the display checks, so ForcedUseZeiritsuKbn cannot
                ' bring back a row dropped here.
                If Not Me.m_ShowZeroPercentItem Then
                    '0%を表示しない場合、マスタのデータを除外する
                    If Me.m_GetZeiRitsuList(i).Zeiritsu = 0 Then
                        '適格請求書の"-3%"など、税率ゼロではあるが控除対象外ではない場合はフィルタの対象としない
                        If Not Me.m_GetZeiRitsuList(i).ZeiritsuKbn = "*" Then
                            Continue For
                        End If
                    End If
                End If

                '全項目を使用するフラグ,仕訳呼び出しフラグによって表示条件と設定値が異なる
                If Me.IsAllItemUse = False Then
                    'コントロールフラグがオフの場合
                    If Me.IsUseShiwakeInput = False AndAlso Me.m_GetZeiRitsuList(i).SelectDisplayKbn = True Then
                        'グリッド用.一覧表示ONの場合表示
                    ElseIf Me.IsUseShiwakeInput = True AndAlso Me.m_GetZeiRitsuList(i).DisplayKbn = True Then
                        '仕訳入力用.表示ONの場合表示
                    Else
                        ' Reached only when IsAllItemUse is False and the row's display flag for
                        ' the current mode is off; such a row is still added if its ZeiritsuKbn
                        ' appears in ForcedUseZeiritsuKbn, compared by exact string.
                        If Me.ForcedUseZeiritsuKbn.Contains(Me.m_GetZeiRitsuList(i).ZeiritsuKbn) = False Then
                            Continue For
                        End If
                    End If
                End If

                ' Display text is the input number and name joined by a colon, so input number 3
                ' with name N shows as "3:N", while the item's Value holds ZeiritsuKbn, the key
                ' that GetZeiRitsu and GetZeiRitsuList compare against.
                index = Me.cboZeiritsuKbn.Items.Add(New ComboItem(Me.m_GetZeiRitsuList(i).ZeiritsuInputNo & ":" & Me.m_GetZeiRitsuList(i).ZeiritsuName))
                Me.cboZeiritsuKbn.Items(index).Value = Me.m_GetZeiRitsuList(i).ZeiritsuKbn
            Next
        End If
    End Sub

    ''' <summary>
    ''' エラーを設定します。
    ''' </summary>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        Me.cboZeiritsuKbn.SetError()
    End Sub
    ''' <summary>
    ''' エラーを設定します。
    ''' </summary>
    ''' <param name="ErrorCaption">ErrorCaption</param>
    ''' <param name="ErrorText">ErrorText</param>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        ' Caption and text are handed unchanged to the inner combo, whose error state IsError
        ' reports.
        Me.cboZeiritsuKbn.SetError(ErrorCaption, ErrorText)
    End Sub
    ''' <summary>
    ''' エラーをクリアします。
    ''' </summary>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Clears the error on the inner combo, which is the state that IsError reads.
        Me.cboZeiritsuKbn.ClearError()
    End Sub

#End Region


End Class
