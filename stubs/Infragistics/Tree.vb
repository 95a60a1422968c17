' Stand-in for Infragistics.Win.UltraWinTree: UltraTree built on TreeView, nodes with Key and DataKey,
' AfterActivate and BeforeExpand, and on-demand loading (ShowExpansionIndicator.CheckOnExpand/Always).

Namespace Infragistics.Win.UltraWinTree

    ' Numbered as the code assigns them as bare numbers (4 = CheckOnExpand, 3 = ToggleExpansionWhen…).
    Public Enum ShowExpansionIndicator
        [Default] = 0
        Always = 1
        Never = 2
        CheckOnDisplay = 3
        CheckOnExpand = 4
    End Enum

    Public Enum NodeDoubleClickAction
        [Default] = 0
        None = 1
        ToggleExpansion = 2
        ToggleExpansionWhenExpansionIndicatorVisible = 3
    End Enum

    Public Class NodeEventArgs
        Inherits EventArgs

        Friend Sub New(node As UltraTreeNode)
            TreeNode = node
        End Sub

        Public ReadOnly Property TreeNode As UltraTreeNode
    End Class

    Public Class CancelableNodeEventArgs
        Inherits CancelEventArgs

        Friend Sub New(node As UltraTreeNode)
            TreeNode = node
        End Sub

        Public ReadOnly Property TreeNode As UltraTreeNode
    End Class

    Public Class SelectEventArgs
        Inherits EventArgs
    End Class

    ' Settings of one node level.
    Public Class Override
        Public Property NodeAppearance As Appearance
        Public Property NodeDoubleClickAction As NodeDoubleClickAction
        Public ReadOnly Property SelectedNodeAppearance As New Appearance
        Public Property ShowExpansionIndicator As ShowExpansionIndicator
    End Class

    Public Class NodeLevelOverridesCollection
        Private ReadOnly levels As New Dictionary(Of Integer, Override)

        Default Public ReadOnly Property Item(level As Integer) As Override
            Get
                If Not levels.ContainsKey(level) Then levels(level) = New Override
                Return levels(level)
            End Get
        End Property
    End Class

    Public Class UltraTreeNode
        Inherits TreeNode

        Public Sub New(key As String, text As String)
            MyBase.New(text)
            Name = key
        End Sub

        Public ReadOnly Property Key As String
            Get
                Return Name
            End Get
        End Property

        Public Property DataKey As Object

        Public Shadows ReadOnly Property Nodes As TreeNodesCollection
            Get
                Return New TreeNodesCollection(MyBase.Nodes, TryCast(TreeView, UltraTree))
            End Get
        End Property
    End Class

    ' The nodes of the tree or of a node. A node whose level shows an expansion indicator before
    ' loading gets a hidden placeholder child, so the tree shows it as expandable.
    Public Class TreeNodesCollection
        Private ReadOnly nodes As TreeNodeCollection, tree As UltraTree

        Friend Sub New(nodes As TreeNodeCollection, tree As UltraTree)
            Me.nodes = nodes
            Me.tree = tree
        End Sub

        Public Function Add(key As String, text As String) As UltraTreeNode
            RemovePlaceholder(nodes)
            Dim node As New UltraTreeNode(key, text)
            nodes.Add(node)
            If tree IsNot Nothing AndAlso tree.ExpandsOnDemand(node.Level) Then DirectCast(node, TreeNode).Nodes.Add(New TreeNode)
            Return node
        End Function

        ' The control activates no node as the nodes go (TreeView selects the next one as each
        ' selected node goes).
        Public Sub Clear()
            If tree Is Nothing Then nodes.Clear() Else tree.Unselecting(AddressOf nodes.Clear)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return nodes.OfType(Of UltraTreeNode).Count
            End Get
        End Property

        Friend Shared Sub RemovePlaceholder(nodes As TreeNodeCollection)
            For Each n In nodes.Cast(Of TreeNode).Where(Function(x) Not TypeOf x Is UltraTreeNode).ToList
                nodes.Remove(n)
            Next
        End Sub
    End Class

    Public Class UltraTree
        Inherits TreeView
        Implements ISupportInitialize

        Public Event AfterActivate As EventHandler(Of NodeEventArgs)
        Public Shadows Event AfterSelect As EventHandler(Of SelectEventArgs)
        Public Shadows Event BeforeExpand As EventHandler(Of CancelableNodeEventArgs)

        Public ReadOnly Property Appearances As New AppearancesCollection
        Public ReadOnly Property NodeLevelOverrides As New NodeLevelOverridesCollection

        Public Shadows ReadOnly Property Nodes As TreeNodesCollection
            Get
                Return New TreeNodesCollection(MyBase.Nodes, Me)
            End Get
        End Property

        Public ReadOnly Property ActiveNode As UltraTreeNode
            Get
                Return TryCast(SelectedNode, UltraTreeNode)
            End Get
        End Property

        Private quiet As Boolean

        ' Makes a change of the nodes that activates none: a node TreeView selects meanwhile is
        ' dropped again, without AfterActivate.
        Friend Sub Unselecting(change As Action)
            Dim active = SelectedNode
            quiet = True
            change()
            If SelectedNode IsNot active Then SelectedNode = Nothing
            quiet = False
        End Sub

        ' A level without a setting (Default) shows the indicator as CheckOnDisplay does, as the
        ' control's documentation gives it: only on a node that has children.
        Friend Function ExpandsOnDemand(level As Integer) As Boolean
            Dim show = NodeLevelOverrides(level).ShowExpansionIndicator
            Return show = ShowExpansionIndicator.CheckOnExpand OrElse show = ShowExpansionIndicator.Always
        End Function

        ' The placeholder goes before the code loads the children; with none loaded the node
        ' shows no expansion indicator any more.
        Protected Overrides Sub OnBeforeExpand(e As TreeViewCancelEventArgs)
            TreeNodesCollection.RemovePlaceholder(e.Node.Nodes)
            Dim args As New CancelableNodeEventArgs(TryCast(e.Node, UltraTreeNode))
            RaiseEvent BeforeExpand(Me, args)
            e.Cancel = args.Cancel
            MyBase.OnBeforeExpand(e)
        End Sub

        ' Nor does focus activate a node (TreeView selects the first one if none is).
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Unselecting(Sub() MyBase.OnGotFocus(e))
        End Sub

        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            If quiet Then Return
            RaiseEvent AfterActivate(Me, New NodeEventArgs(TryCast(e.Node, UltraTreeNode)))
            RaiseEvent AfterSelect(Me, New SelectEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
