' Wraps the inner GrapeCity combo cboSeikyuKbn in a user control that lists SeikyuKbn entries
' fetched through ZaiFwSeikyuKbnLogicGW. Each entry is shown as a padded code, a colon and a
' display name, and a blank entry always comes first at index 0. The Load handler, or a changed
' TargetDate, calls GetDBtoGuideData. That method obtains the basic info, sharing it through the
' parent form when the form implements IZaiFwBaseDataInterface, and then calls
' RefreshSeikyuKbnData to rebuild the items. Changing IsMaster rebuilds the items from the stored
' basic info, but only after that first fetch has run. The Code and DBValue setters select entries
' by searching the display text and fall back to the blank entry when nothing matches, while the
' inner combo's events are re-raised with this control as sender.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input

''' <summary>
''' 請求区分コンボボックスコントロール
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwSeikyuKbnComboEditor
    Inherits ZaiFwUserControlBase
    Implements IJalnorexErrorControl

#Region "内部変数"

    ''' <summary>コンボボックスの値で使用する請求区分コードデータ</summary>
    Private dtComboItem As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
    ''' <summary>
    ''' Refreshed only in the SelectedIndexChanged handler. The SelectedIndex getter returns this
    ''' cached value instead of asking the combo, so it holds the last index the combo reported
    ''' through that event.
    ''' </summary>
    Private m_SelectedIndex As Integer = 0 ' SelectedIndexを保持するためのプロパティ
    ''' <summary>
    ''' While this holds the default Date value, RefreshSeikyuKbnData substitutes the date from
    ''' ZaiFwUIUtil.GetZeiritsuValidDate; any other value goes to the gateway as is. Setting a
    ''' different value through TargetDate refetches the basic info and rebuilds the list.
    ''' </summary>
    Private m_TargetDate As Date = Nothing ''使用するマスタの終了区分に使用する日付
    ''' <summary>基本情報</summary>
    Private m_BasicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' True selects GetSeikyuKbnMaster with MasterHyojiName text and drops entries flagged
    ''' IsMasterHide. False selects GetSeikyuKbn with HyojiName text and keeps every entry.
    ''' </summary>
    Private m_IsMaster As Boolean = False

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Keeps the inner combo's font in step with the control's own font. The getter reads only the
    ''' base value, so a font assigned directly to cboSeikyuKbn is not reported here.
    ''' </summary>
    Public Overrides Property Font() As Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            MyBase.Font = value
            cboSeikyuKbn.Font = MyBase.Font
        End Set
    End Property

    ''' <summary>
    ''' Textプロパティ (コード：表示名)
    ''' </summary>
    ''' <value>文字列</value>
    ''' <returns>Stringを返します</returns>
    ''' <remarks>メソッド名の後の括弧()に意味はありません</remarks>
    <Browsable(True)>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    Public Overrides Property Text() As String
        Get
            ' Returns the "code:name" text shown, the same form the setter writes.
            If Me.cboSeikyuKbn.SelectedItem Is Nothing Then
                ' With no selected item, an empty string is returned even if the combo is holding
                ' some text.
                Return String.Empty
            Else
                Return Me.cboSeikyuKbn.Text
            End If
        End Get
        Set(ByVal value As String)
            ' Writes raw text into the combo without searching the list, so which entry ends up
            ' selected is left to the combo. The Code and DBValue setters instead choose an index
            ' themselves.
            cboSeikyuKbn.Text = value
        End Set
    End Property

    ''' <summary>
    ''' コード値を持つプロパティ
    ''' </summary>
    ''' <value>文字列</value>
    ''' <returns>Stringを返します</returns>
    ''' <remarks>メソッド名の後の括弧()に意味はありません</remarks>
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Code() As String
        Get
            ' Works from the displayed text only. Text containing no colon comes back whole and
            ' trimmed, because Split then returns the entire string as its first element.
            If Me.cboSeikyuKbn.Text.Trim = String.Empty Then
                Return String.Empty
            Else
                ' Takes everything before the first colon of the display text, without the
                ' padding. The entry "5 :N" yields "5". The blank entry has empty text and
                ' yields an empty string.
                Return Me.cboSeikyuKbn.Text.Split(CChar(":"))(0).Trim()
            End If
        End Get
        Set(ByVal value As String)
            ' The code is first looked up in the full gateway list by comparing the string form of
            ' each Code with value. A value with different padding, such as " 5", finds nothing
            ' and selects the blank entry.
            Dim tempSeikyuKbn As ZaiFwSeikyuKbnData = Me.dtComboItem.FirstOrDefault(Function(x) x.Code.ToString() = value)
            If tempSeikyuKbn Is Nothing Then
                Me.cboSeikyuKbn.SelectedIndex = 0
            Else
                ' Searches item text for a prefix built with the same {0,-2} padding used when the
                ' items were made. Code 1 gives "1 :", which matches "1 :name" but not "12:name",
                ' so a short code cannot hit a longer code that starts with the same digit.
                Dim targetIndex As Integer = Me.cboSeikyuKbn.FindString(String.Format("{0,-2}:", tempSeikyuKbn.Code), 0, TargetMember.Text)
                ' A code that is in dtComboItem but has no item finds no text and falls back to
                ' the blank entry at index 0. This happens, for example, with an IsMasterHide
                ' entry that was skipped in master mode.
                Me.cboSeikyuKbn.SelectedIndex = If(targetIndex = -1, 0, targetIndex)
            End If
        End Set
    End Property

    ''' <summary>
    ''' DefaultValue lets the designer treat WindowText as unchanged and leave it out of serialized
    ''' code. The setter mirrors each new color onto the inner combo, but the getter reports only
    ''' the base color.
    ''' </summary>
    <DefaultValue(GetType(Color), "WindowText")>
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            MyBase.ForeColor = value
            cboSeikyuKbn.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as ForeColor, with Window as the designer default.
    ''' </summary>
    <DefaultValue(GetType(Color), "Window")>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
            cboSeikyuKbn.BackColor = MyBase.BackColor
        End Set
    End Property

    ''' <summary>
    ''' ReadOnlyプロパティ
    ''' </summary>
    ''' <value>読込専用の情報</value>
    ''' <returns>Booleanを返します</returns>
    ''' <remarks>メソッド名の後の括弧()に意味はありません</remarks>
    <Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    <Category("Jalnorex")> _
    <DefaultValue(False)> _
    Public Property [ReadOnly]() As Boolean
        Get
            ' DropDown.EnabledはFalseで読込専用
            Return Not Me.cboSeikyuKbn.DropDown.Enabled
        End Get
        Set(ByVal value As Boolean)
            Me.cboSeikyuKbn.DropDown.Enabled = Not value
        End Set
    End Property

    ''' <summary>
    '''  DBのNULLを（長さ0の文字列）に変換したい場合に使用する
    ''' </summary>
    ''' <value>なし</value>
    ''' <returns>なし</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex")> _
    <Description("DBから値を取得する場合に使用する")> _
    Public Property DBValue() As Object
        Get
            ' Reads straight from the inner combo. The setter below does not store its value but
            ' selects an entry, so what reads back is whatever the combo reports for that entry.
            Return Me.cboSeikyuKbn.DBValue
        End Get
        Set(ByVal value As Object)
            ' With an empty list, as before the first load, nothing can match and the blank entry
            ' does not exist yet. The selection is therefore cleared to -1 instead of being set to
            ' index 0.
            If Me.cboSeikyuKbn.Items.Count = 0 Then
                Me.cboSeikyuKbn.SelectedIndex = -1
                Return
            End If

            ' DBNull and an empty string both mean no value, and they select the blank entry at
            ' index 0.
            If value Is DBNull.Value Or value Is String.Empty Then
                Me.cboSeikyuKbn.SelectedIndex = 0
            Else
                ' Any other value is cast to String and must equal an item's whole display text,
                ' padding included. "5 :N" selects that entry, while "5" alone finds nothing and
                ' falls back to the blank entry.
                Dim targetIndex As Integer = Me.cboSeikyuKbn.FindStringExact(CType(value, String), 0, TargetMember.Text)
                If targetIndex = -1 Then
                    Me.cboSeikyuKbn.SelectedIndex = 0
                Else
                    Me.cboSeikyuKbn.SelectedIndex = targetIndex
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' ドロップダウン部分が表示されているかどうかを取得または設定します。
    ''' </summary>
    ''' <value>読込専用の情報</value>
    ''' <returns>Booleanを返します</returns>
    ''' <remarks>メソッド名の後の括弧()に意味はありません</remarks>
    <Browsable(False)> _
    <DefaultValue(False)> _
    <Description("ドロップダウン部分が表示されているかどうかを取得または設定します")> _
    <Category("Jalnorex")> _
    Public Property DroppedDown() As Boolean
        Get
            Return Me.cboSeikyuKbn.DroppedDown
        End Get
        Set(ByVal value As Boolean)
            ' Opens or closes the list from code by handing the flag to the inner combo.
            Me.cboSeikyuKbn.DroppedDown = value
        End Set
    End Property

    ''' <summary>
    ''' 現在選択されている項目を示すインデックスを取得または設定します
    ''' </summary>
    ''' <value>選択された値を扱う整数</value>
    ''' <returns>Integerを返します</returns>
    ''' <remarks>メソッド名の後の括弧()に意味はありません</remarks>
    <Category("Jalnorex")> _
    <Description("現在選択されている項目を示すインデックスを取得または設定します")> _
    <DefaultValue(0)> _
    Public Property SelectedIndex() As Integer
        Get
            ' Right after the setter runs, this returns the new index only if the combo raised
            ' SelectedIndexChanged for the change, because that handler is what updates the cache.
            Return Me.m_SelectedIndex
        End Get
        Set(ByVal value As Integer)
            ' Writes through to the combo, so the combo decides how out-of-range values are
            ' handled. The cache is not touched here.
            Me.cboSeikyuKbn.SelectedIndex = value
        End Set
    End Property

    ''' <summary>
    ''' Itemプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>メソッド名の後の括弧()に意味はありません</remarks>
    <DefaultValue("")> _
    <Description("現在選択されている項目を取得または設定します")> _
    <Category("Jalnorex")> _
    Public Property SelectedItem() As ComboItem
        Get
            ' Returns the inner ComboItem itself. Its Value holds SeikyuKbn and its text is the
            ' padded code and the name.
            Return Me.cboSeikyuKbn.SelectedItem
        End Get
        Set(ByVal value As ComboItem)
            Me.cboSeikyuKbn.SelectedItem = value
        End Set
    End Property

    ''' <summary>
    ''' SelectedTextプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>メソッド名の後の括弧()に意味はありません</remarks>
    <Description("選択されているテキストの文字列を取得または設定します")> _
    <DefaultValue("")> _
    <Category("Jalnorex")>
    Public Property SelectedText() As String
        Get
            Return Me.cboSeikyuKbn.SelectedText
        End Get
        Set(ByVal value As String)
            Me.cboSeikyuKbn.SelectedText = value
        End Set
    End Property

    ''' <summary>
    ''' マスタ用の請求区分を選択したかのフラグ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Jalnorex")> _
    <Description("マスタ用の請求区分を表示するかの選択を取得または設定します")> _
    <DefaultValue(False)> _
    Public Property IsMaster() As Boolean
        Get
            Return Me.m_IsMaster
        End Get
        Set(ByVal value As Boolean)
            ' The list is reloaded only on a real change, and it reuses the basic info already
            ' held. Only GetDBtoGuideData fetches that info, so before the first load the flag is
            ' only stored and used when that load runs.
            If Me.m_IsMaster <> value Then
                Me.m_IsMaster = value
                If Me.m_BasicInfo IsNot Nothing Then
                    RefreshSeikyuKbnData()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' 変更されたかを示す値を取得します。
    ''' 【備考】
    ''' 値の設定はプログラムで変更した場合はtrue、エディタで入力により変更されればtrue、
    ''' 戻すときはユーザーもしくはプログラムでfalseを設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)>
    Public Property Modified() As Boolean
        Get
            ' Passes the combo's Modified flag through unchanged.
            Return Me.cboSeikyuKbn.Modified
        End Get
        Set(ByVal value As Boolean)
            Me.cboSeikyuKbn.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' エラー状態を取得します
    ''' </summary>
    ''' <returns>エラー状態ならTrueを返します</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
        Get
            ' Error state lives only in the inner combo. SetError and ClearError write it there,
            ' and this property reads it back.
            Return Me.cboSeikyuKbn.IsError
        End Get
    End Property

    ''' <summary>
    ''' 使用するマスタの終了区分に使用する日付
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TargetDate() As Date
        Get
            Return Me.m_TargetDate
        End Get
        Set(ByVal value As Date)
            ' Only a changed date triggers a reload, and that reload refetches basic info through
            ' GetDBtoGuideData, whereas IsMaster reuses the info already held. GetDBtoGuideData
            ' leaves errors to its caller, so gateway failures propagate out of this setter.
            If Me.m_TargetDate <> value Then
                Me.m_TargetDate = value
                GetDBtoGuideData()
            End If
        End Set
    End Property

#End Region

#Region "イベント"


    ''' <summary>DataSource が変更されたときに発生するイベント</summary>
    Public Shadows Event DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>ドロップダウン部分を閉じたときに発生するイベント</summary>
    Public Shadows Event DropDownClose(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>ドロップダウン部分を開いたときに発生するイベント</summary>
    Public Shadows Event DropDownOpen(ByVal sender As Object, ByVal e As System.EventArgs)
    '
    ' 概要:
    '     入力が無効なキーのときに発生するイベントです。
    Public Shadows Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 概要:
    '     編集キー(矢印キー、Tab キーなど)が押されたときに発生するイベントです。
    Public Shadows Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    ' 概要:
    '     要素内容が変更されたときに発生するイベントです。
    Public Shadows Event SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    '
    ' 概要:
    '     SpinDown ボタンがクリックされたときに発生するイベントです。
    Public Shadows Event SpinDown(ByVal sender As Object, ByVal e As System.EventArgs)
    '
    ' 概要:
    '     SpinUp ボタンがクリックされたときに発生するイベントです。
    Public Shadows Event SpinUp(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 概要:
    '     編集中のテキストが変更されようとしているときに発生するイベントです。
    Public Shadows Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)

    '
    ' 概要:
    '     Value プロパティの値が変更されたときに発生するイベントです。
    Public Shadows Event ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' These declarations hide the inherited events of the same names. The handlers further down
    ''' re-raise each inner combo event under its own name, so subscribers receive Me as sender,
    ''' never cboSeikyuKbn.
    ''' </summary>
    Public Shadows Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)
    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Shadows Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Public Shadows Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' Skipped in design mode so that the designer never calls the gateways. At run time this is
    ''' where GetDBtoGuideData first runs and the list is first built.
    ''' </summary>
    Private Sub ZaiFwSeikyuKbnComboEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.DesignMode Then
            Return
        End If
        GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' Each handler below passes the combo's own event arguments along unchanged. A subscriber that
    ''' sets e.Handled or e.Cancel therefore acts on the same object the combo raised.
    ''' </summary>
    Private Sub cboSeikyuKbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.DataSourceChanged
        RaiseEvent DataSourceChanged(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_DropDownClose(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.DropDownClose
        RaiseEvent DropDownClose(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_DropDownOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.DropDownOpen
        RaiseEvent DropDownOpen(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.Enter
        RaiseEvent Enter(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_Invalidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles cboSeikyuKbn.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_InvalidInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSeikyuKbn.KeyDown
        RaiseEvent KeyDown(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboSeikyuKbn.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboSeikyuKbn.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSeikyuKbn.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboSeikyuKbn.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboSeikyuKbn.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboSeikyuKbn.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboSeikyuKbn.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles cboSeikyuKbn.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    ''' <summary>
    ''' コンボボックスの選択イベント
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub cboSeikyuKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.SelectedIndexChanged
        ' The cache is updated before the event is raised, so a subscriber that reads
        ' SelectedIndex sees the new index.
        m_SelectedIndex = cboSeikyuKbn.SelectedIndex
        RaiseEvent SelectedIndexChanged(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_SpinDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.SpinDown
        RaiseEvent SpinDown(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_SpinUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.SpinUp
        RaiseEvent SpinUp(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_TextChanging(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles cboSeikyuKbn.TextChanging
        RaiseEvent TextChanging(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboSeikyuKbn.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub cboSeikyuKbn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeikyuKbn.ValueChanged
        RaiseEvent ValueChanged(Me, e)
    End Sub

#End Region

#Region "メソッド"
    ' 請求区分の取得
    Public Function GetSeikyuKbn() As String
        ' SelectedItem is Nothing when nothing is chosen or before the list exists, so it is
        ' checked before Value is read.
        If Me.cboSeikyuKbn.SelectedItem Is Nothing Then
            Return String.Empty
        Else
            ' Returns the selected SeikyuKbn, or an empty string for the blank entry.
            Return Me.cboSeikyuKbn.SelectedItem.Value.ToString()
        End If

    End Function

    ' 請求区分コードの取得
    Public Function GetSeikyuCode() As String
        ' Derived from the display text, with the padding space removed.
        Return Me.Code

    End Function

    ''' <summary>
    ''' 指定された値と一致する項目を検索し、これらの項目のコレクションを返します
    ''' </summary>
    ''' <param name="obj">検索対象の Object</param>
    ''' <param name="findTarget">検索の対象アイテム</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindObject(ByVal obj As Object, ByVal findTarget As TargetMember) As MatchedComboItemCollection
        ' Returns every match as a collection, whereas the overload that takes startIndex returns
        ' the index of the first match. Both search the inner combo.
        Return Me.cboSeikyuKbn.FindObject(obj, findTarget)
    End Function
    ''' <summary>
    ''' 開始位置 startIndex の後の要素から検索対象の値と一致する最初の項目を検索し、項目のインデックスを返します。
    ''' </summary>
    ''' <param name="obj">検索対象の Object</param>
    ''' <param name="startIndex">検索を開始する要素のインデックス。</param>
    ''' <param name="findTarget">検索の対象アイテム</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindObject(ByVal obj As Object, Optional ByVal startIndex As Integer = -1, Optional ByVal findTarget As TargetMember = TargetMember.Value) As Integer
        ' With the defaults, the search runs on Value, which holds SeikyuKbn rather than the code
        ' shown in the text. The blank entry's Value is an empty string.
        Return Me.cboSeikyuKbn.FindObject(obj, startIndex, findTarget)
    End Function

    ''' <summary>
    ''' 指定された文字列で始まる項目を検索し、これらの項目のコレクションを返します
    ''' </summary>
    ''' <param name="s"></param>
    ''' <param name="findTarget">検索の対象アイテム</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindString(ByVal s As String, ByVal findTarget As TargetMember) As MatchedComboItemCollection
        ' Prefix search. To find one code, pass the padded form the items carry, such as "1 :",
        ' because a bare "1" also matches "12:".
        Return Me.cboSeikyuKbn.FindString(s, findTarget)
    End Function
    ''' <summary>
    ''' 開始位置 startIndex の後の要素から、指定された文字列で始まる最初の項目を検索し、項目のインデックスを返します。
    ''' </summary>
    ''' <param name="s">検索する文字列。</param>
    ''' <param name="startIndex">検索を開始する要素のインデックス。</param>
    ''' <param name="findTarget">検索の対象アイテム</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindString(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As TargetMember) As Integer
        ' Returns only the index of the first prefix match.
        Return Me.cboSeikyuKbn.FindString(s, startIndex, findTarget)
    End Function

    ''' <summary>
    '''  指定された文字列で始まる項目を検索し、これらの項目のコレクションを返します
    ''' </summary>
    ''' <param name="s"></param>
    ''' <param name="findTarget">検索の対象アイテム</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindStringExact(ByVal s As String, ByVal findTarget As TargetMember) As MatchedComboItemCollection
        ' Exact search on the whole item text, the same test the DBValue setter uses.
        Return Me.cboSeikyuKbn.FindStringExact(s, findTarget)
    End Function

    ''' <summary>
    ''' 開始位置 startIndex の後の要素から、指定された文字列に完全に一致する最初の項目を検索し、項目のインデックスを返します。
    ''' </summary>
    ''' <param name="s">検索する文字列。</param>
    ''' <param name="startIndex">検索を開始する要素のインデックス。</param>
    ''' <param name="findTarget">検索の対象アイテム</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindStringExact(ByVal s As String, ByVal startIndex As Integer, ByVal findTarget As TargetMember) As Integer
        ' Returns the first exact match's index, as DBValue does with a start index of 0.
        Return Me.cboSeikyuKbn.FindStringExact(s, startIndex, findTarget)
    End Function

    ''' <summary>
    ''' データベースから必要な情報を取得
    ''' </summary>
    ''' <remarks>呼び出し元でエラーを拾ってください</remarks>
    Public Sub GetDBtoGuideData()
        ' When the parent form implements IZaiFwBaseDataInterface, the basic info is fetched once
        ' and kept on the form, so later calls and other readers of that holder share one fetch.
        ' Otherwise each call asks the gateway again.
        If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
            If CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IBasicInfoData Is Nothing Then
                CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IBasicInfoData = New UI.ServiceGateway.ZaiFwBasicInfoLogicGW().GetBasicInfoData(Me.UserContext)
            End If
            ' Keeps a DataSet copy of the form's basic info, so the data held here belongs to this
            ' control and is separate from the form's shared instance.
            m_BasicInfo = CType(CType(CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IBasicInfoData, Global.System.Data.DataSet).Copy(), ZaiBasicInfoData)
        Else
            m_BasicInfo = New UI.ServiceGateway.ZaiFwBasicInfoLogicGW().GetBasicInfoData(Me.UserContext)
        End If
        ' Rebuilds the list on every call, so each Load and each TargetDate change replaces all
        ' items.
        Me.RefreshSeikyuKbnData()
    End Sub

    ''' <summary>
    ''' 請求区分のコンボボックスを初期設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefreshSeikyuKbnData()
        'デザインモードなら初期設定は行わない
        If Me.DesignMode = True Then
            Exit Sub
        End If

        ' The old items are cleared before the gateway call, so if that call throws the combo is
        ' left empty.
        Me.cboSeikyuKbn.Items.Clear()
        Dim wkidx As Integer
        Dim GW As New UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW
        '使用する請求区分データを取得する
        If Me.m_IsMaster Then
            ' Master mode also passes FromJigyoNendo. Both calls take the date from m_TargetDate,
            ' or from GetZeiritsuValidDate while m_TargetDate is the default Date value. Both also
            ' pass the two Keikasochi flags read from row 0 of M_ZaiBasicInfo, so that table must
            ' hold at least one row.
            Me.dtComboItem = GW.GetSeikyuKbnMaster(Me.UserContext, Me.UserContext.Komonsaki.FromJigyoNendo, If(Me.m_TargetDate = Nothing, ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.Flag), Me.m_TargetDate), Me.m_BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide, Me.m_BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
        Else
            Me.dtComboItem = GW.GetSeikyuKbn(Me.UserContext, If(Me.m_TargetDate = Nothing, ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.Flag), Me.m_TargetDate), Me.m_BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide, Me.m_BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
        End If

        '空白値のセット
        wkidx = Me.cboSeikyuKbn.Items.Add(New ComboItem(String.Empty))
        ' The blank entry always sits at index 0 with an empty Value. The index-0 fallbacks in
        ' Code and DBValue select this entry, and GetSeikyuKbn reports it as an empty string.
        CType(Me.cboSeikyuKbn.Items(wkidx), ComboItem).Value = String.Empty

        '項目を作成
        For i As Integer = 0 To Me.dtComboItem.Count - 1
            ' In master mode, IsMasterHide entries get no item, yet dtComboItem still holds them.
            ' An item index equals its dtComboItem position plus one only up to the first hidden
            ' entry.
            If Not (Me.m_IsMaster AndAlso Me.dtComboItem(i).IsMasterHide) Then
                ' The code is left-justified to two characters, followed by a colon and then the
                ' name. Code 5 with name N gives "5 :N" and code 12 gives "12:N"; a longer code is
                ' written in full without being cut.
                wkidx = Me.cboSeikyuKbn.Items.Add(New ComboItem(String.Format("{0,-2}:{1}", Me.dtComboItem(i).Code, If(Me.m_IsMaster, Me.dtComboItem(i).MasterHyojiName, Me.dtComboItem(i).HyojiName))))
                ' Value holds SeikyuKbn, which is kept separate from the Code shown in the text.
                ' GetSeikyuKbn returns this field.
                CType(Me.cboSeikyuKbn.Items(wkidx), ComboItem).Value = Me.dtComboItem(i).SeikyuKbn
            End If
        Next
    End Sub

#Region "IJalnorexControl関連の処理"
    ''' <summary>
    ''' エラー設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Both SetError overloads and ClearError only forward to the inner combo, which owns the
        ' error display and state.
        cboSeikyuKbn.SetError()
    End Sub

    ''' <summary>
    ''' エラー設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        cboSeikyuKbn.SetError(ErrorCaption, ErrorText)
    End Sub

    ''' <summary>
    ''' エラー解除
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        cboSeikyuKbn.ClearError()
    End Sub

#End Region

#End Region

End Class
