' Shows a multi-page input screen driven by a tree. A derived screen first calls NodeAdd for each
' node, which records node key to page class name, and then calls CreateInstance, which builds
' each page by reflection from the screen's own assembly and scales it to the screen's accumulated
' scale. Selecting a node first asks the current page through DoBeforeSelect whether to block the
' move. If the move goes ahead, the old page is hidden and the node's page is added to the app
' panel on first use, shown and told through DoAfterSelect. Function keys and the previous/next
' buttons are forwarded only to the current page. Pages reach back to the screen through FindForm,
' so MoveNext, IsLastPage and FunctionControler work only once the page sits on the screen.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinTree

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' ツリー表示
    ''' </summary>
    Public Class JalnorexTree
        Inherits Infragistics.Win.UltraWinTree.UltraTree

        ''' <summary>False: typed characters do not jump to a node</summary>
        Public Property AllowKeyboardSearch As Boolean = True

        ''' <summary>
        ''' When keyboard search is off, every printable character is marked handled before the base
        ''' tree receives it, so typing cannot move the selection. Control characters still pass
        ''' with Handled untouched: 'a' is swallowed, but Enter (Chr(13)) and Backspace (Chr(8)) are
        ''' not.
        ''' </summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not AllowKeyboardSearch AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    ''' <summary>
    ''' ツリー入力画面のページ。ページを離れる前の確認(PageBeforeSelect)、表示後の処理(PageAfterSelect)、
    ''' 保存(PageSave)を派生ページで定義します。確認ボタンで次のページへ進みます。
    ''' 画面のファンクションキー(F1～F12 / Shift+F1～F12)は、表示中のページにも xxKeyDown イベントとして通知されます。
    ''' </summary>
    Public Class TreePageBase2
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' A page can raise these events only through RaiseFunctionKey, which the hosting
        ''' TreeInputBase2 calls for the current page. A page that is hidden, or not on such a
        ''' screen, never raises them.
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
        ''' <summary>
        ''' Raised for the same numbers as F1 to F12, but when the screen reports Shift held
        ''' (RaiseFunctionKey with shift True).
        ''' </summary>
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
        ''' <summary>画面の[前へ]でこのページから前のページへ移る前に発生します(PageBeforeSelect の前)</summary>
        Public Event Click_btnBaseMovePrevious()
        ''' <summary>画面の[次へ]でこのページから次のページへ移る前に発生します(PageBeforeSelect の前)</summary>
        Public Event Click_btnBaseMoveNext()

        ''' <summary>
        ''' Built in the constructor rather than by a designer. WithEvents lets derived pages handle
        ''' its Click with a Handles clause, and Protected Friend lets the screen reach it too.
        ''' </summary>
        Protected Friend WithEvents btnAffirmation As JalnorexButton

        Public Sub New()
            MyBase.New()
            ' ページの設計時の大きさ(ページの確認ボタン・固定ガイドはこの大きさに置かれています)
            Me.Size = New Size(850, 595)
            ' The design size must be set before this point, because the button's location below
            ' is computed from Me.Width and Me.Height.
            btnAffirmation = New JalnorexButton()
            btnAffirmation.Name = "btnAffirmation"
            btnAffirmation.Text = "確認"
            btnAffirmation.Size = New Size(96, 28)
            ' Anchoring to the bottom-right keeps the button's margins when the page is later
            ' scaled by CreateInstance or resized.
            btnAffirmation.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            ' 850 - 104 = 746 and 595 - 34 = 561, so the 96x28 button leaves an 8-pixel right
            ' margin and a 6-pixel bottom margin. Math.Max keeps the location non-negative if the
            ' page were smaller than the offsets.
            btnAffirmation.Location = New Point(Math.Max(0, Me.Width - 104), Math.Max(0, Me.Height - 34))
            Me.Controls.Add(btnAffirmation)
        End Sub

        ''' <summary>ページを表示した後に呼ばれます</summary>
        Protected Overridable Sub PageAfterSelect()
        End Sub

        ''' <summary>ページを離れる前に呼ばれます。True で離れません(入力誤りなど)</summary>
        Protected Overridable Function PageBeforeSelect() As Boolean
            ' The base never blocks leaving, so a page that does not override this can always be
            ' left.
            Return False
        End Function

        ''' <summary>ページの内容を保存します。False で保存失敗</summary>
        Protected Overridable Function PageSave() As Boolean
            ' The base reports success, so a page with nothing to save never stops SaveAllPages.
            Return True
        End Function

        ''' <summary>ページの入力を確認します。False で入力誤り</summary>
        Protected Overridable Function PageCheck() As Boolean
            ' The base always passes. DoSave runs this before PageSave, so an override can stop
            ' saving by returning False.
            Return True
        End Function

        ''' <summary>ファンクションキー(番号・Shift)に当たるページのイベントを発生させます</summary>
        Friend Sub RaiseFunctionKey(ByVal number As Integer, ByVal shift As Boolean)
            ' Builds a key such as "F" & 5 = "F5" or "SF" & 5 = "SF5". Numbers outside 1 to 12
            ' match no Case and raise nothing.
            Select Case If(shift, "SF", "F") & number.ToString()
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
        End Sub

        ''' <summary>
        ''' The screen calls this from its [前へ] handler before it changes the selection, so handlers
        ''' still run while this page is current.
        ''' </summary>
        Friend Sub RaiseMovePrevious()
            RaiseEvent Click_btnBaseMovePrevious()
        End Sub

        ''' <summary>
        ''' Called from the screen's [次へ] handler before MoveNext, so handlers run while this page
        ''' is still current and selected.
        ''' </summary>
        Friend Sub RaiseMoveNext()
            RaiseEvent Click_btnBaseMoveNext()
        End Sub

        ''' <summary>フォーカスのあるコントロールとそれを含むコントロールを(内側から、このページの手前まで)検証します(FormBase.Validate と同じ)</summary>
        Public Shadows Function Validate() As Boolean
            ' The walk stops at this page, so focused controls are validated only up to the page.
            ' The screen's own panels outside the page are not validated, and the result is False
            ' as soon as one Validating handler cancels.
            Return FormBase.ValidateActiveControl(Me)
        End Function

        ''' <summary>
        ''' TreeInputBase2 is not derived from this class, so it cannot call the Protected
        ''' overridables directly. These Friend wrappers are its only way in.
        ''' </summary>
        Friend Sub DoAfterSelect()
            PageAfterSelect()
        End Sub

        Friend Function DoBeforeSelect() As Boolean
            Return PageBeforeSelect()
        End Function

        Friend Function DoSave() As Boolean
            ' AndAlso short-circuits, so PageSave never runs after PageCheck returns False, and
            ' that False also stops SaveAllPages.
            Return PageCheck() AndAlso PageSave()
        End Function

        Private ReadOnly Property InputForm As TreeInputBase2
            Get
                ' FindForm walks up to the top-level form, and TryCast yields Nothing when that
                ' form is not a TreeInputBase2. A page is added to the screen only when its node
                ' is first selected, so this is Nothing until then, including in the constructor.
                Return TryCast(Me.FindForm(), TreeInputBase2)
            End Get
        End Property

        ''' <summary>このページを表示している画面(TreeInputBase2)</summary>
        <Browsable(False)>
        Public ReadOnly Property TreeBase As TreeInputBase2
            Get
                Return InputForm
            End Get
        End Property

        ''' <summary>ページ選択の通知を受けるページか(設定値として保持します)</summary>
        Public Property RaisePageSelect As Boolean

        ''' <summary>最後のページか</summary>
        Protected ReadOnly Property IsLastPage As Boolean
            Get
                ' With no hosting screen the page reports itself as the last page.
                Return InputForm Is Nothing OrElse InputForm.IsLastPage
            End Get
        End Property

        ''' <summary>最後のページか(IsLastPage と同じ)</summary>
        Protected ReadOnly Property IsLastNode As Boolean
            Get
                Return IsLastPage
            End Get
        End Property

        ''' <summary>次のページへ移動します</summary>
        Protected Sub MoveNext()
            ' Does nothing when the page is not on a TreeInputBase2. Otherwise the screen picks
            ' the next node that has a page, in tree order.
            If InputForm IsNot Nothing Then InputForm.MoveNext()
        End Sub

        ''' <summary>前のページへ移動します</summary>
        Protected Sub MovePrevious()
            ' Does nothing when the page is not on a TreeInputBase2. Otherwise the screen picks
            ' the previous node that has a page, in tree order.
            If InputForm IsNot Nothing Then InputForm.MovePrevious()
        End Sub

        ''' <summary>このページを表示している画面のファンクションキー領域(画面がなければ Nothing)</summary>
        <Browsable(False)>
        Protected ReadOnly Property FunctionControler As JalnorexFunctionControl
            Get
                ' Callers must check for Nothing, which they get whenever the page has not yet
                ' been shown on a screen.
                Return If(InputForm Is Nothing, Nothing, InputForm.uclBaseFunction)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' 左のツリーでページを選んで入力する画面。ツリーの節(NodeAdd)ごとにページ(TreePageBase2)を持ち、
    ''' 節を選ぶと前のページの PageBeforeSelect を確認してから、そのページを右の領域に表示します。
    ''' </summary>
    Public Class TreeInputBase2
        Inherits FormBase

        ''' <summary>
        ''' All parts are created in the constructor below rather than by a designer. Protected
        ''' Friend WithEvents lets derived screens handle their events with Handles clauses.
        ''' </summary>
        Protected Friend WithEvents uclBaseHeader As JalnorexHeaderControl
        Protected Friend WithEvents uclBaseFunction As JalnorexFunctionControl
        Protected Friend WithEvents pnlBaseTree As JalnorexPanel
        Protected Friend WithEvents pnlBaseFixedArea As JalnorexPanel
        Protected Friend WithEvents pnlBaseApp As JalnorexPanel
        Protected Friend WithEvents treBase As JalnorexTree
        Protected Friend WithEvents chkBaseMoveItem As JalnorexCheckEditor
        Protected Friend WithEvents JalnorexGroupBox1 As JalnorexGroupBox
        Protected Friend WithEvents pnlBaseMove As JalnorexPanel
        Protected Friend WithEvents btnBaseMovePrevious As JalnorexButton
        Protected Friend WithEvents btnBaseMoveNext As JalnorexButton

        ''' <summary>
        ''' Maps a node key to a page class name. It is filled only by NodeAdd calls with a
        ''' non-empty pageName, and a repeated key replaces the earlier name.
        ''' </summary>
        Private ReadOnly m_PageNames As New Dictionary(Of String, String)()
        ''' <summary>
        ''' Maps a node key to its created page and is filled by CreateInstance. A node counts as a
        ''' page node for navigation, IsLastPage and selection only when its key is here.
        ''' </summary>
        Private ReadOnly m_Pages As New Dictionary(Of String, TreePageBase2)()
        ''' <summary>
        ''' The page last shown by AfterSelect. It is Nothing until the first page is shown, and it
        ''' is the only page that receives forwarded function keys and button events.
        ''' </summary>
        Private m_CurrentPage As TreePageBase2
        ''' <summary>画面がフォントに合わせて拡大した倍率(その後に生成するページも同じに拡大します)</summary>
        Private m_Scale As New SizeF(1.0F, 1.0F)

        Protected Overrides Sub ScaleCore(ByVal dx As Single, ByVal dy As Single)
            ' Multiplies rather than replaces, so repeated scaling accumulates. For example, 1.25
            ' followed by 1.2 gives 1.5, and pages created later by CreateInstance are scaled by
            ' that total.
            m_Scale = New SizeF(m_Scale.Width * dx, m_Scale.Height * dy)
            MyBase.ScaleCore(dx, dy)
        End Sub

        Public Sub New()
            MyBase.New()
            uclBaseHeader = New JalnorexHeaderControl() With {.Name = "uclBaseHeader", .Dock = DockStyle.Top}
            uclBaseFunction = New JalnorexFunctionControl() With {.Name = "uclBaseFunction", .Dock = DockStyle.Bottom}
            pnlBaseTree = New JalnorexPanel() With {.Name = "pnlBaseTree", .Dock = DockStyle.Left, .Width = 166}  ' 1016 幅の画面のうち、ページ(幅 850)の残り
            pnlBaseFixedArea = New JalnorexPanel() With {.Name = "pnlBaseFixedArea", .Dock = DockStyle.Fill}
            pnlBaseApp = New JalnorexPanel() With {.Name = "pnlBaseApp", .Dock = DockStyle.Fill}
            ' The app panel fills the fixed area and is where pages are added as they are first
            ' shown.
            pnlBaseFixedArea.Controls.Add(pnlBaseApp)
            treBase = New JalnorexTree() With {.Name = "treBase", .Dock = DockStyle.Fill, .HideSelection = False}
            chkBaseMoveItem = New JalnorexCheckEditor() With {.Name = "chkBaseMoveItem", .Dock = DockStyle.Bottom, .Text = "確認で次の項目へ移動", .Checked = True}
            JalnorexGroupBox1 = New JalnorexGroupBox() With {.Name = "JalnorexGroupBox1"}
            uclBaseFunction.F12KeyText = "終了"
            pnlBaseMove = New JalnorexPanel() With {.Name = "pnlBaseMove", .Dock = DockStyle.Bottom, .Height = 30}
            btnBaseMovePrevious = New JalnorexButton() With {.Name = "btnBaseMovePrevious", .Text = "前へ", .Location = New Point(20, 4), .Size = New Size(48, 23), .TabStop = False}
            btnBaseMoveNext = New JalnorexButton() With {.Name = "btnBaseMoveNext", .Text = "次へ", .Location = New Point(72, 4), .Size = New Size(48, 23), .TabStop = False}
            pnlBaseMove.Controls.Add(btnBaseMovePrevious)
            pnlBaseMove.Controls.Add(btnBaseMoveNext)
            pnlBaseTree.Controls.Add(treBase)
            ' Within the tree panel the control added last docks first. The move-button strip
            ' therefore takes the bottom edge, the checkbox sits just above it, and the tree fills
            ' the rest.
            pnlBaseTree.Controls.Add(chkBaseMoveItem)
            pnlBaseTree.Controls.Add(pnlBaseMove)
            ' Docking runs from the last control added back to the first. The header takes the top
            ' edge, the function area the bottom, and the tree panel the left, and the fixed area
            ' fills what is left, so header and function area span the full width.
            Me.Controls.Add(pnlBaseFixedArea)
            Me.Controls.Add(pnlBaseTree)
            Me.Controls.Add(uclBaseFunction)
            Me.Controls.Add(uclBaseHeader)
            ' 166 for the tree panel plus 850 for a page gives the 1016 width.
            Me.ClientSize = New Size(1016, 696)
            ' 画面のファンクションキーを表示中のページへも通知します
            AddHandler Me.F1KeyDown, Sub() ForwardFunctionKey(1, False)
            AddHandler Me.F2KeyDown, Sub() ForwardFunctionKey(2, False)
            AddHandler Me.F3KeyDown, Sub() ForwardFunctionKey(3, False)
            AddHandler Me.F4KeyDown, Sub() ForwardFunctionKey(4, False)
            AddHandler Me.F5KeyDown, Sub() ForwardFunctionKey(5, False)
            AddHandler Me.F6KeyDown, Sub() ForwardFunctionKey(6, False)
            AddHandler Me.F7KeyDown, Sub() ForwardFunctionKey(7, False)
            AddHandler Me.F8KeyDown, Sub() ForwardFunctionKey(8, False)
            AddHandler Me.F9KeyDown, Sub() ForwardFunctionKey(9, False)
            AddHandler Me.F10KeyDown, Sub() ForwardFunctionKey(10, False)
            AddHandler Me.F11KeyDown, Sub() ForwardFunctionKey(11, False)
            AddHandler Me.F12KeyDown, Sub() ForwardFunctionKey(12, False)
            ' Shift variants pass True, so the current page raises its SF events for the same
            ' numbers.
            AddHandler Me.SF1KeyDown, Sub() ForwardFunctionKey(1, True)
            AddHandler Me.SF2KeyDown, Sub() ForwardFunctionKey(2, True)
            AddHandler Me.SF3KeyDown, Sub() ForwardFunctionKey(3, True)
            AddHandler Me.SF4KeyDown, Sub() ForwardFunctionKey(4, True)
            AddHandler Me.SF5KeyDown, Sub() ForwardFunctionKey(5, True)
            AddHandler Me.SF6KeyDown, Sub() ForwardFunctionKey(6, True)
            AddHandler Me.SF7KeyDown, Sub() ForwardFunctionKey(7, True)
            AddHandler Me.SF8KeyDown, Sub() ForwardFunctionKey(8, True)
            AddHandler Me.SF9KeyDown, Sub() ForwardFunctionKey(9, True)
            AddHandler Me.SF10KeyDown, Sub() ForwardFunctionKey(10, True)
            AddHandler Me.SF11KeyDown, Sub() ForwardFunctionKey(11, True)
            AddHandler Me.SF12KeyDown, Sub() ForwardFunctionKey(12, True)
        End Sub

        Private Sub ForwardFunctionKey(ByVal number As Integer, ByVal shift As Boolean)
            ' Keys pressed before any page is shown are dropped.
            If m_CurrentPage IsNot Nothing Then m_CurrentPage.RaiseFunctionKey(number, shift)
        End Sub

        ''' <summary>ツリーに節を追加します</summary>
        ''' <param name="key">節のキー</param>
        ''' <param name="text">表示文字</param>
        ''' <param name="pageName">表示するページのクラス名(空はページなし)</param>
        ''' <param name="parentKey">親の節のキー(Nothing はルート)</param>
        ''' <param name="enabled">選べる節か</param>
        Protected Sub NodeAdd(ByVal key As String, ByVal text As String, ByVal pageName As String, ByVal image As Object, ByVal expandedImage As Object,
                              ByVal style As NodeStyle, ByVal checkState As CheckState, ByVal parentKey As String, ByVal enabled As Boolean)
            ' Creates the node with the caller's key and text and applies the node style.
            Dim node As New UltraTreeNode(key, text)
            node.Override.NodeStyle = style
            If style = NodeStyle.CheckBox Then
                ' Windows Forms のツリーはチェックボックスをツリー全体で表示します
                treBase.CheckBoxes = True
                node.CheckedState = checkState
            End If
            If Not enabled Then node.ForeColor = SystemColors.GrayText
            ' An empty parentKey, or a key not yet in the tree, adds the node at the root. Parents
            ' must therefore be added before their children.
            Dim parent As TreeNode = If(String.IsNullOrEmpty(parentKey), Nothing, treBase.GetNodeByKey(parentKey))
            If parent Is Nothing Then treBase.Nodes.Add(node) Else parent.Nodes.Add(node)
            ' Nodes without a page name are never recorded, so they are never page nodes and
            ' previous/next navigation skips them.
            If Not String.IsNullOrEmpty(pageName) Then m_PageNames(key) = pageName
        End Sub

        ''' <summary>各節のページを生成します(画面と同じアセンブリのクラス名から)</summary>
        Protected Sub CreateInstance()
            ' Keys that already have a page are skipped, so calling this again after more NodeAdd
            ' calls creates only the new pages.
            For Each kv As KeyValuePair(Of String, String) In m_PageNames
                If m_Pages.ContainsKey(kv.Key) Then Continue For
                ' Matches by simple class name, not namespace, among types assignable to
                ' TreePageBase2 in the assembly of the screen's runtime type, that is the derived
                ' screen. The first match wins, and a name with no such class leaves that node
                ' without a page.
                Dim t As Type = Me.GetType().Assembly.GetTypes().FirstOrDefault(Function(x) x.Name = kv.Value AndAlso GetType(TreePageBase2).IsAssignableFrom(x))
                If t Is Nothing Then Continue For
                ' Activator.CreateInstance needs a public parameterless constructor on the page
                ' class.
                Dim page As TreePageBase2 = DirectCast(Activator.CreateInstance(t), TreePageBase2)
                ' The page's Name becomes its class name, not the node key.
                page.Name = kv.Value
                ' Pages stay hidden until their node is selected.
                page.Visible = False
                ' ページは設計時の大きさ(画面と同じ倍率)のまま置きます: 固定ガイドなど位置の決まったコントロールに、広げた一覧が重ならないように
                ScaleMaximumSize(page)
                ' Pages are created after the screen has scaled, so without this they would stay
                ' at 1.0. For example, at m_Scale 1.5 an 850x595 page becomes about 1275x893.
                page.Scale(m_Scale)
                m_Pages(kv.Key) = page
            Next
        End Sub

        ''' <summary>ページのコントロールの最大の大きさも画面と同じ倍率にします(拡大でその大きさに切られないように)</summary>
        Private Sub ScaleMaximumSize(ByVal parent As Control)
            For Each c As Control In parent.Controls
                ' A (0,0) MaximumSize means no limit and is left as is. Otherwise both parts are
                ' multiplied, and a zero part stays zero. For example, 201x30 at 1.5 becomes
                ' 302x45, because CInt rounds 301.5 to the even 302.
                If Not c.MaximumSize.IsEmpty Then c.MaximumSize = New Size(CInt(c.MaximumSize.Width * m_Scale.Width), CInt(c.MaximumSize.Height * m_Scale.Height))
                ' Recurses into every descendant, not just the page's direct children.
                ScaleMaximumSize(c)
            Next
        End Sub

        ''' <summary>表示中のページ</summary>
        <Browsable(False)>
        Public ReadOnly Property CurrentPage As TreePageBase2
            Get
                Return m_CurrentPage
            End Get
        End Property

        ''' <summary>ページのある節をツリーの並び順に返します</summary>
        Private Function PageNodes() As List(Of TreeNode)
            Dim result As New List(Of TreeNode)()
            Dim walk As Action(Of TreeNodeCollection) = Nothing
            ' Depth-first pre-order walk: a parent comes before its children, and siblings keep
            ' collection order. Matching is by each node's Name against the page keys.
            walk = Sub(nodes)
                       For Each n As TreeNode In nodes
                           If m_Pages.ContainsKey(n.Name) Then result.Add(n)
                           walk(n.Nodes)
                       Next
                   End Sub
            walk(treBase.Nodes)
            Return result
        End Function

        ''' <summary>表示中のページが最後のページか</summary>
        Public ReadOnly Property IsLastPage As Boolean
            Get
                Dim nodes As List(Of TreeNode) = PageNodes()
                ' With no page nodes, any state counts as last. Otherwise only the final page node
                ' in tree order does, so a selected node without a page is not last.
                Return nodes.Count = 0 OrElse treBase.SelectedNode Is nodes(nodes.Count - 1)
            End Get
        End Property

        Public ReadOnly Property IsLastNode As Boolean
            Get
                Return IsLastPage
            End Get
        End Property

        ''' <summary>キーの節を選び、そのページを表示します(キーの節がなければ何もしません)</summary>
        Protected Sub treeActiveControl(ByVal key As String)
            ' An unknown key leaves the selection unchanged.
            Dim node As TreeNode = treBase.GetNodeByKey(key)
            If node IsNot Nothing Then treBase.SelectedNode = node
        End Sub

        ''' <summary>ツリーのチェック状態を保つか(設定値として保持します)</summary>
        Public Property KeepCheckState As Boolean

        ''' <summary>同時に生成しておくページの数(設定値として保持します。ページは CreateInstance ですべて生成します)</summary>
        Public Property MaxInstancePage As Integer

        Private Sub btnBaseMovePrevious_Click(sender As Object, e As EventArgs) Handles btnBaseMovePrevious.Click
            ' The page's event runs first and the move always follows, whatever the page's
            ' handlers did.
            If m_CurrentPage IsNot Nothing Then m_CurrentPage.RaiseMovePrevious()
            MovePrevious()
        End Sub

        Private Sub btnBaseMoveNext_Click(sender As Object, e As EventArgs) Handles btnBaseMoveNext.Click
            ' The page's event runs first, then the screen moves to the next page node whatever
            ' the handlers did.
            If m_CurrentPage IsNot Nothing Then m_CurrentPage.RaiseMoveNext()
            MoveNext()
        End Sub

        ''' <summary>前のページの節を選びます</summary>
        Public Sub MovePrevious()
            Dim nodes As List(Of TreeNode) = PageNodes()
            ' IndexOf returns -1 when nothing is selected or the selected node has no page. With i
            ' = -1 or i = 0, nothing moves.
            Dim i As Integer = nodes.IndexOf(treBase.SelectedNode)
            If i > 0 Then treBase.SelectedNode = nodes(i - 1)
        End Sub

        ''' <summary>次のページの節を選びます</summary>
        Public Sub MoveNext()
            Dim nodes As List(Of TreeNode) = PageNodes()
            Dim i As Integer = nodes.IndexOf(treBase.SelectedNode)
            ' With i = -1 this selects nodes(0), the first page. On the last page i + 1 equals
            ' Count, so nothing moves.
            If i + 1 < nodes.Count Then treBase.SelectedNode = nodes(i + 1)
        End Sub

        ''' <summary>全ページを保存します。False で保存されなかったページがあります</summary>
        Protected Function SaveAllPages() As Boolean
            ' Goes through every created page, including ones never shown, in the dictionary's
            ' enumeration order rather than tree order. It stops at the first failure, so pages
            ' saved earlier stay saved and later ones are neither checked nor saved.
            For Each p As TreePageBase2 In m_Pages.Values
                If Not p.DoSave() Then Return False
            Next
            Return True
        End Function

        Private Sub treBase_BeforeSelect(sender As Object, e As BeforeSelectEventArgs) Handles treBase.BeforeSelect
            ' A True from the current page's PageBeforeSelect cancels the change, so that page
            ' stays selected and shown.
            If m_CurrentPage IsNot Nothing AndAlso m_CurrentPage.DoBeforeSelect() Then e.Cancel = True
        End Sub

        Private Sub treBase_AfterSelect(sender As Object, e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles treBase.AfterSelect
            Dim page As TreePageBase2 = Nothing
            Dim node As TreeNode = treBase.SelectedNode
            ' Selecting a node with no page leaves the previous page visible and current.
            If node Is Nothing OrElse Not m_Pages.TryGetValue(node.Name, page) Then Return
            ' Reselecting the node of the current page skips the hide, so the page does not
            ' flicker.
            If m_CurrentPage IsNot Nothing AndAlso m_CurrentPage IsNot page Then m_CurrentPage.Visible = False
            m_CurrentPage = page
            ' A page joins the page area when first shown: the screens take the pages there for loaded ones.
            If page.Parent Is Nothing Then pnlBaseApp.Controls.Add(page)
            page.Visible = True
            ' All pages share the app panel, so the shown page is brought above pages that were
            ' hidden there earlier.
            page.BringToFront()
            ' Runs after the page is on the screen and visible, so PageAfterSelect can already use
            ' TreeBase, MoveNext and FunctionControler.
            page.DoAfterSelect()
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            Dim nodes As List(Of TreeNode) = PageNodes()
            ' On first display, if nothing is selected, the first page node in tree order is
            ' selected. If CreateInstance made no pages, nothing is selected.
            If treBase.SelectedNode Is Nothing AndAlso nodes.Count > 0 Then treBase.SelectedNode = nodes(0)
        End Sub

    End Class

End Namespace
