' Stand-in for the Infragistics tree, tab and tool-tip types, written for this project from the
' way its files call them (not the vendor's code). The tree derives from the Windows Forms TreeView
' (the tab control is in UltraWinTabControl.vb); the tool-tip manager uses a Windows Forms ToolTip.
Namespace Infragistics.Win.UltraWinTree

    Public Enum NodeStyle
        [Default] = 0
        Standard
        CheckBox
        OptionButton
    End Enum

    Public Enum SelectType
        [Default] = 0
        None
        [Single]
        Extended
    End Enum

    ''' <summary>Settings applied to the nodes of a tree or of a node.</summary>
    Public Class Override
        Public Property SelectionType As SelectType
        Public Property NodeStyle As NodeStyle
        ''' <summary>Look of a node (made on first use, as a node's own override is written to)</summary>
        Public Property NodeAppearance As Infragistics.Win.Appearance
            Get
                If m_NodeAppearance Is Nothing Then m_NodeAppearance = New Infragistics.Win.Appearance()
                Return m_NodeAppearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_NodeAppearance = value
            End Set
        End Property
        Public Property ActiveNodeAppearance As Infragistics.Win.Appearance
        Public Property SelectedNodeAppearance As Infragistics.Win.Appearance
        Private m_NodeAppearance As Infragistics.Win.Appearance
        Private m_ExpandedNodeAppearance As Infragistics.Win.Appearance
        ''' <summary>Look of an expanded node (its Image is shown while the node is expanded)</summary>
        Public Property ExpandedNodeAppearance As Infragistics.Win.Appearance
            Get
                If m_ExpandedNodeAppearance Is Nothing Then m_ExpandedNodeAppearance = New Infragistics.Win.Appearance()
                Return m_ExpandedNodeAppearance
            End Get
            Set(value As Infragistics.Win.Appearance)
                m_ExpandedNodeAppearance = value
            End Set
        End Property
    End Class

    ''' <summary>Overrides per node level (0 = root nodes), created as they are asked for</summary>
    Public Class NodeLevelOverrideCollection
        Private ReadOnly m_Items As New Dictionary(Of Integer, Override)()
        Default Public ReadOnly Property Item(ByVal level As Integer) As Override
            Get
                Dim o As Override = Nothing
                If Not m_Items.TryGetValue(level, o) Then
                    o = New Override() With {.NodeAppearance = New Infragistics.Win.Appearance()}
                    m_Items(level) = o
                End If
                Return o
            End Get
        End Property
        Friend Function Find(ByVal level As Integer) As Override
            Dim o As Override = Nothing
            m_Items.TryGetValue(level, o)
            Return o
        End Function
    End Class

    Public Class UltraTreeOverride
        Inherits Override
    End Class

    ''' <summary>
    ''' Nodes of a tree or of a node: Add(key, text) makes an UltraTreeNode, and the items are read as
    ''' UltraTreeNode. It converts to the Windows Forms TreeNodeCollection it wraps.
    ''' </summary>
    Public Class TreeNodesCollection
        Implements System.Collections.ICollection

        Private ReadOnly m_Nodes As System.Windows.Forms.TreeNodeCollection

        Friend Sub New(ByVal nodes As System.Windows.Forms.TreeNodeCollection)
            m_Nodes = nodes
        End Sub

        Public ReadOnly Property Count As Integer Implements System.Collections.ICollection.Count
            Get
                Return m_Nodes.Count
            End Get
        End Property

        ''' <summary>Copies the nodes into an array (New ArrayList(nodes) reads them so)</summary>
        Public Sub CopyTo(ByVal array As Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo
            DirectCast(m_Nodes, System.Collections.ICollection).CopyTo(array, index)
        End Sub

        Public ReadOnly Property IsSynchronized As Boolean Implements System.Collections.ICollection.IsSynchronized
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SyncRoot As Object Implements System.Collections.ICollection.SyncRoot
            Get
                Return m_Nodes
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraTreeNode
            Get
                Return TryCast(m_Nodes(index), UltraTreeNode)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As UltraTreeNode
            Get
                Return TryCast(m_Nodes(key), UltraTreeNode)
            End Get
        End Property

        Public Function Add(ByVal key As String, ByVal text As String) As UltraTreeNode
            Dim node As New UltraTreeNode(key, text)
            m_Nodes.Add(node)
            Return node
        End Function

        ''' <summary>Inserts a new node with a key at the index</summary>
        Public Function Insert(ByVal index As Integer, ByVal key As String, ByVal text As String) As UltraTreeNode
            Dim node As New UltraTreeNode(key, text)
            m_Nodes.Insert(index, node)
            Return node
        End Function

        Public Function Add(ByVal node As System.Windows.Forms.TreeNode) As Integer
            Return m_Nodes.Add(node)
        End Function

        Public Sub AddRange(ByVal nodes As System.Windows.Forms.TreeNode())
            m_Nodes.AddRange(nodes)
        End Sub

        Public Sub Remove(ByVal node As System.Windows.Forms.TreeNode)
            m_Nodes.Remove(node)
        End Sub

        Public Sub Clear()
            m_Nodes.Clear()
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return m_Nodes.GetEnumerator()
        End Function

        Public Shared Widening Operator CType(ByVal nodes As TreeNodesCollection) As System.Windows.Forms.TreeNodeCollection
            Return If(nodes Is Nothing, Nothing, nodes.m_Nodes)
        End Operator
    End Class

    ''' <summary>Tree node with a key (its Name).</summary>
    Public Class UltraTreeNode
        Inherits System.Windows.Forms.TreeNode
        Public Sub New()
        End Sub
        Public Sub New(ByVal key As String, ByVal text As String)
            MyBase.New(text)
            Me.Name = key
        End Sub
        Public Shadows ReadOnly Property Nodes As TreeNodesCollection
            Get
                Return New TreeNodesCollection(MyBase.Nodes)
            End Get
        End Property
        Public Property Key As String
            Get
                Return Me.Name
            End Get
            Set(value As String)
                Me.Name = value
            End Set
        End Property
        Public Property Selected As Boolean
            Get
                Return Me.IsSelected
            End Get
            Set(value As Boolean)
                If value AndAlso TypeOf Me.TreeView Is UltraTree Then DirectCast(Me.TreeView, UltraTree).m_Active = Me
                If value AndAlso Me.TreeView IsNot Nothing Then Me.TreeView.SelectedNode = Me
            End Set
        End Property
        Public Property Override As New Override()
        Private m_LeftImages As NodeImages
        ''' <summary>Images shown left of the node's text (the last one added is shown)</summary>
        Public ReadOnly Property LeftImages As NodeImages
            Get
                If m_LeftImages Is Nothing Then m_LeftImages = New NodeImages(Me)
                Return m_LeftImages
            End Get
        End Property
        ''' <summary>Whether the node's children are shown</summary>
        Public Property Expanded As Boolean
            Get
                Return Me.IsExpanded
            End Get
            Set(value As Boolean)
                If value Then Me.Expand() Else Me.Collapse()
            End Set
        End Property
        ''' <summary>Whether the node is in the visible part of the tree</summary>
        Public ReadOnly Property IsInView As Boolean
            Get
                Return Me.IsVisible
            End Get
        End Property
        Public Shadows ReadOnly Property Parent As UltraTreeNode
            Get
                Return TryCast(MyBase.Parent, UltraTreeNode)
            End Get
        End Property
        Public Shadows ReadOnly Property PrevVisibleNode As UltraTreeNode
            Get
                Return TryCast(MyBase.PrevVisibleNode, UltraTreeNode)
            End Get
        End Property
        Public Shadows ReadOnly Property NextVisibleNode As UltraTreeNode
            Get
                Return TryCast(MyBase.NextVisibleNode, UltraTreeNode)
            End Get
        End Property
        Private m_Enabled As Boolean = True
        ''' <summary>Whether the node can be selected (a disabled node is shown grey and cannot be selected)</summary>
        Public Property Enabled As Boolean
            Get
                Return m_Enabled
            End Get
            Set(value As Boolean)
                m_Enabled = value
                Me.ForeColor = If(value, Color.Empty, SystemColors.GrayText)
            End Set
        End Property
        ''' <summary>Whether the node is a top node of the tree</summary>
        Public ReadOnly Property IsRootLevelNode As Boolean
            Get
                Return MyBase.Parent Is Nothing
            End Get
        End Property
        Public Property CheckedState As CheckState
            Get
                Return If(Me.Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                Me.Checked = (value = CheckState.Checked)
            End Set
        End Property
    End Class

    ''' <summary>Arguments of the event raised before a node is selected (Cancel keeps the old one).</summary>
    ''' <summary>Images of a node, shown through the tree's ImageList</summary>
    Public Class NodeImages
        Private ReadOnly m_Node As System.Windows.Forms.TreeNode
        Private ReadOnly m_Images As New List(Of Image)()
        Friend Sub New(ByVal node As System.Windows.Forms.TreeNode)
            m_Node = node
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return m_Images.Count
            End Get
        End Property
        Public Sub Add(ByVal image As Image)
            m_Images.Add(image)
            Dim tree As System.Windows.Forms.TreeView = m_Node.TreeView
            If tree Is Nothing OrElse image Is Nothing Then Return
            If tree.ImageList Is Nothing Then tree.ImageList = New ImageList()
            Dim key As String = "img" & image.GetHashCode().ToString()
            If Not tree.ImageList.Images.ContainsKey(key) Then tree.ImageList.Images.Add(key, image)
            m_Node.ImageKey = key
            m_Node.SelectedImageKey = key
        End Sub
        Public Sub Clear()
            m_Images.Clear()
            m_Node.ImageKey = Nothing
            m_Node.SelectedImageKey = Nothing
        End Sub
    End Class

    ''' <summary>Arguments of BeforeActivate: the node about to become active; Cancel keeps the old one</summary>
    Public Class CancelableNodeEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public Sub New(ByVal node As UltraTreeNode)
            Me.TreeNode = node
        End Sub
        Public ReadOnly Property TreeNode As UltraTreeNode
    End Class

    ''' <summary>Arguments of AfterSelect: the nodes now selected</summary>
    Public Class SelectEventArgs
        Inherits EventArgs
        Public Sub New(ByVal newSelections As List(Of UltraTreeNode))
            Me.NewSelections = newSelections
        End Sub
        Public ReadOnly Property NewSelections As List(Of UltraTreeNode)
    End Class

    ''' <summary>Arguments of AfterCheck, AfterExpand and AfterCollapse: the node concerned</summary>
    Public Class NodeEventArgs
        Inherits EventArgs
        Public Sub New(ByVal node As UltraTreeNode)
            Me.TreeNode = node
        End Sub
        Public ReadOnly Property TreeNode As UltraTreeNode
    End Class

    Public Class BeforeSelectEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public Sub New(ByVal newSelections As List(Of UltraTreeNode))
            Me.NewSelections = newSelections
        End Sub
        Public ReadOnly Property NewSelections As List(Of UltraTreeNode)
    End Class

    ''' <summary>Tree view with keyed nodes, an active node and a cancellable BeforeSelect.</summary>
    Public Class UltraTree
        Inherits System.Windows.Forms.TreeView
        Implements System.ComponentModel.ISupportInitialize

        Public Shadows Event BeforeSelect(ByVal sender As Object, ByVal e As BeforeSelectEventArgs)

        Public Property Override As New Override()

        ''' <summary>the tree's top nodes (added with a key as UltraTreeNode)</summary>
        Public Shadows ReadOnly Property Nodes As TreeNodesCollection
            Get
                Return New TreeNodesCollection(MyBase.Nodes)
            End Get
        End Property

        ''' <summary>the node last made active or selected (Mono's TreeView forgets its SelectedNode when its handle is made)</summary>
        Friend m_Active As UltraTreeNode

        ''' <summary>the node selected last while it is still in this tree (Nothing if none)</summary>
        Private Function KeptNode() As UltraTreeNode
            Dim n As UltraTreeNode = TryCast(Me.SelectedNode, UltraTreeNode)
            If n Is Nothing AndAlso m_Active IsNot Nothing AndAlso m_Active.TreeView Is Me Then n = m_Active
            Return n
        End Function

        ''' <summary>the active node; a tree with nodes and none active has its first node active (callers use it right after rebuilding the nodes)</summary>
        Public Property ActiveNode As UltraTreeNode
            Get
                Dim n As UltraTreeNode = KeptNode()
                If n Is Nothing AndAlso MyBase.Nodes.Count > 0 Then n = TryCast(MyBase.Nodes(0), UltraTreeNode)
                Return n
            End Get
            Set(value As UltraTreeNode)
                m_Active = value
                Me.SelectedNode = value
            End Set
        End Property

        Public ReadOnly Property SelectedNodes As List(Of UltraTreeNode)
            Get
                Dim l As New List(Of UltraTreeNode)()
                Dim n As UltraTreeNode = KeptNode()
                If n IsNot Nothing Then l.Add(n)
                Return l
            End Get
        End Property

        ''' <summary>Node with a key anywhere in the tree (Nothing if none)</summary>
        Public Function GetNodeByKey(ByVal key As String) As UltraTreeNode
            Dim found As System.Windows.Forms.TreeNode() = MyBase.Nodes.Find(key, True)
            Return If(found.Length > 0, TryCast(found(0), UltraTreeNode), Nothing)
        End Function

        ''' <summary>Overrides per node level: a level's NodeAppearance.Image / ExpandedNodeAppearance.Image
        ''' are shown on its nodes that have no image of their own</summary>
        Public ReadOnly Property NodeLevelOverrides As New NodeLevelOverrideCollection()

        Private Sub ApplyLevelImage(ByVal node As System.Windows.Forms.TreeNode)
            Dim un As UltraTreeNode = TryCast(node, UltraTreeNode)
            If un Is Nothing OrElse un.LeftImages.Count > 0 Then Return
            Dim o As Override = NodeLevelOverrides.Find(node.Level)
            If o Is Nothing Then Return
            Dim img As Image = TryCast(If(node.IsExpanded, o.ExpandedNodeAppearance.Image, If(o.NodeAppearance Is Nothing, Nothing, o.NodeAppearance.Image)), Image)
            If img Is Nothing Then Return
            If Me.ImageList Is Nothing Then Me.ImageList = New ImageList()
            Dim key As String = "img" & img.GetHashCode().ToString()
            If Not Me.ImageList.Images.ContainsKey(key) Then Me.ImageList.Images.Add(key, img)
            node.ImageKey = key : node.SelectedImageKey = key
        End Sub

        Public Shadows Event AfterExpand(ByVal sender As Object, ByVal e As NodeEventArgs)
        Public Shadows Event AfterCollapse(ByVal sender As Object, ByVal e As NodeEventArgs)
        Public Shadows Event AfterCheck(ByVal sender As Object, ByVal e As NodeEventArgs)

        Protected Overrides Sub OnAfterExpand(e As TreeViewEventArgs)
            ApplyLevelImage(e.Node)
            MyBase.OnAfterExpand(e)
            RaiseEvent AfterExpand(Me, New NodeEventArgs(TryCast(e.Node, UltraTreeNode)))
        End Sub

        Protected Overrides Sub OnAfterCollapse(e As TreeViewEventArgs)
            ApplyLevelImage(e.Node)
            MyBase.OnAfterCollapse(e)
            RaiseEvent AfterCollapse(Me, New NodeEventArgs(TryCast(e.Node, UltraTreeNode)))
        End Sub

        Protected Overrides Sub OnAfterCheck(e As TreeViewEventArgs)
            MyBase.OnAfterCheck(e)
            RaiseEvent AfterCheck(Me, New NodeEventArgs(TryCast(e.Node, UltraTreeNode)))
        End Sub

        Public Event BeforeActivate(ByVal sender As Object, ByVal e As CancelableNodeEventArgs)
        Public Shadows Event AfterSelect(ByVal sender As Object, ByVal e As SelectEventArgs)

        Protected Overrides Sub OnBeforeSelect(e As TreeViewCancelEventArgs)
            Dim activate As New CancelableNodeEventArgs(TryCast(e.Node, UltraTreeNode))
            If activate.TreeNode IsNot Nothing AndAlso Not activate.TreeNode.Enabled Then activate.Cancel = True
            If Not activate.Cancel Then RaiseEvent BeforeActivate(Me, activate)
            If activate.Cancel Then
                e.Cancel = True
            Else
                Dim args As New BeforeSelectEventArgs(New List(Of UltraTreeNode)({TryCast(e.Node, UltraTreeNode)}))
                RaiseEvent BeforeSelect(Me, args)
                e.Cancel = args.Cancel
            End If
            MyBase.OnBeforeSelect(e)
        End Sub

        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            m_Active = TryCast(e.Node, UltraTreeNode)
            MyBase.OnAfterSelect(e)
            RaiseEvent AfterSelect(Me, New SelectEventArgs(Me.SelectedNodes))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinToolTip

    Public Class UltraToolTipInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal toolTipText As String, ByVal toolTipImage As Infragistics.Win.ToolTipImage, ByVal toolTipTitle As String, ByVal enabled As Infragistics.Win.DefaultableBoolean)
            Me.ToolTipText = toolTipText : Me.ToolTipImage = toolTipImage : Me.ToolTipTitle = toolTipTitle : Me.Enabled = enabled
        End Sub
        Public Property ToolTipText As String
        Public Property ToolTipTitle As String
        Public Property ToolTipImage As Infragistics.Win.ToolTipImage
        Public Property Enabled As Infragistics.Win.DefaultableBoolean
    End Class

    ''' <summary>Shows the tool tip set for each control.</summary>
    Public Class UltraToolTipManager
        Inherits System.ComponentModel.Component
        Private ReadOnly m_Tip As New ToolTip()
        Private ReadOnly m_Infos As New Dictionary(Of Control, UltraToolTipInfo)()
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property ContainingControl As ContainerControl
        Public Property InitialDelay As Integer
        Public Sub SetUltraToolTip(ByVal control As Control, ByVal info As UltraToolTipInfo)
            m_Infos(control) = info
            m_Tip.ToolTipTitle = If(info Is Nothing, "", info.ToolTipTitle)
            m_Tip.SetToolTip(control, If(info Is Nothing OrElse info.Enabled = Infragistics.Win.DefaultableBoolean.False, "", info.ToolTipText))
        End Sub
        ''' <summary>Shows the control's tool tip at a screen point</summary>
        Public Sub ShowToolTip(ByVal control As Control, ByVal screenPoint As Point)
            Dim info As UltraToolTipInfo = GetUltraToolTip(control)
            If info.Enabled = Infragistics.Win.DefaultableBoolean.False Then Return
            m_Tip.ToolTipTitle = If(info.ToolTipTitle, "")
            m_Tip.Show(If(info.ToolTipText, ""), control, control.PointToClient(screenPoint))
            m_Shown = control
        End Sub

        ''' <summary>Hides the tool tip shown by ShowToolTip</summary>
        Public Sub HideToolTip()
            If m_Shown IsNot Nothing Then m_Tip.Hide(m_Shown)
            m_Shown = Nothing
        End Sub

        Private m_Shown As Control

        Public Function GetUltraToolTip(ByVal control As Control) As UltraToolTipInfo
            Dim info As UltraToolTipInfo = Nothing
            If Not m_Infos.TryGetValue(control, info) Then
                info = New UltraToolTipInfo()
                m_Infos(control) = info
            End If
            Return info
        End Function
    End Class

End Namespace
