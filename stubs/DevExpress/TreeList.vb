' Stand-in for DevExpress XtraTreeList, written for CyveNia (not DevExpress's code).
' A TreeList is a TreeView: bound (DataSource/DataMember/KeyFieldName/ParentFieldName) or unbound (AppendNode).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Public Delegate Sub FocusedNodeChangedEventHandler(sender As Object, e As FocusedNodeChangedEventArgs)

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs
        Public Sub New(oldNode As TreeListNode, node As TreeListNode)
            Me.OldNode = oldNode
            Me.Node = node
        End Sub
        Public ReadOnly Property OldNode As TreeListNode
        Public ReadOnly Property Node As TreeListNode
    End Class

    ''' <summary>
    ''' Draws a plain TreeView, so each node shows only one column's text, unlike the DevExpress
    ''' TreeList, which shows every visible column as a grid cell.
    ''' </summary>
    Public Class TreeList
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly tree As New TreeView
        Private ReadOnly _columns As New TreeListColumnCollection
        Private ReadOnly _nodes As New TreeListNodes(tree.Nodes)
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private lastNodeId As Integer
        Private lastFocused As TreeListNode
        Friend BoundProperties As PropertyDescriptorCollection

        Public Sub New()
            tree.Dock = DockStyle.Fill
            tree.HideSelection = False
            Controls.Add(tree)
            AddHandler tree.MouseDown, AddressOf Tree_MouseDown
            AddHandler tree.Click, Sub(s, e) OnClick(e)
            AddHandler tree.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler tree.AfterSelect, AddressOf Tree_AfterSelect
        End Sub

        Public ReadOnly Property Columns As TreeListColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Nodes As TreeListNodes
            Get
                Return _nodes
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                RefreshDataSource()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
            End Set
        End Property

        Public Property KeyFieldName As String = ""
        Public Property ParentFieldName As String = ""

        Public Property FocusedNode As TreeListNode
            Get
                If tree.SelectedNode Is Nothing Then Return Nothing
                Return DirectCast(tree.SelectedNode.Tag, TreeListNode)
            End Get
            Set(value As TreeListNode)
                tree.SelectedNode = If(value Is Nothing, Nothing, value.TreeNode)
            End Set
        End Property

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler

        ' Rebuilds the nodes from the bound list: one node per row, under the row whose key is its parent
        ' field's value; rows whose parent key is no row's key are roots.
        Public Sub RefreshDataSource()
            If _dataSource Is Nothing Then Return
            Dim list As IList = TryCast(ListBindingHelper.GetList(_dataSource, _dataMember), IList)
            If list Is Nothing Then Return
            BoundProperties = ListBindingHelper.GetListItemProperties(list)
            Dim keyProp = BoundProperties.Find(KeyFieldName, True)
            Dim parentProp = BoundProperties.Find(ParentFieldName, True)
            Dim byKey As New Dictionary(Of String, TreeListNode)
            Dim all As New List(Of TreeListNode)
            For Each item As Object In list
                Dim node As New TreeListNode(Me, lastNodeId, item, Nothing)
                lastNodeId += 1
                all.Add(node)
                If keyProp IsNot Nothing Then
                    Dim key = Convert.ToString(keyProp.GetValue(item))
                    If Not byKey.ContainsKey(key) Then byKey.Add(key, node)
                End If
            Next
            tree.BeginUpdate()
            tree.Nodes.Clear()
            For Each node In all
                Dim parent As TreeListNode = Nothing
                If parentProp IsNot Nothing Then byKey.TryGetValue(Convert.ToString(parentProp.GetValue(node.Row)), parent)
                If parent Is Nothing OrElse parent Is node Then
                    tree.Nodes.Add(node.TreeNode)
                Else
                    parent.TreeNode.Nodes.Add(node.TreeNode)
                End If
            Next
            tree.EndUpdate()
        End Sub

        Public Sub BeginUnboundLoad()
            tree.BeginUpdate()
        End Sub

        Public Sub EndUnboundLoad()
            tree.EndUpdate()
        End Sub

        ' nodeData holds one value per column, in column order.
        Public Function AppendNode(nodeData As Object, parentNode As TreeListNode) As TreeListNode
            Dim node As New TreeListNode(Me, lastNodeId, Nothing, TryCast(nodeData, Object()))
            lastNodeId += 1
            If parentNode Is Nothing Then
                tree.Nodes.Add(node.TreeNode)
            Else
                parentNode.TreeNode.Nodes.Add(node.TreeNode)
            End If
            Return node
        End Function

        ' parentNodeId is the Id of a node appended before; -1 appends a root node.
        Public Function AppendNode(nodeData As Object, parentNodeId As Integer) As TreeListNode
            Return AppendNode(nodeData, If(parentNodeId < 0, Nothing, FindNodeByID(parentNodeId, tree.Nodes)))
        End Function

        Private Function FindNodeByID(id As Integer, treeNodes As TreeNodeCollection) As TreeListNode
            For Each tn As TreeNode In treeNodes
                Dim node = DirectCast(tn.Tag, TreeListNode)
                If node.Id = id Then Return node
                Dim found = FindNodeByID(id, tn.Nodes)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ' The text a node shows: its value in the first visible column.
        Friend Function DisplayColumnIndex() As Integer
            Dim best As Integer = -1
            For i = 0 To _columns.Count - 1
                If _columns(i).Visible AndAlso (best < 0 OrElse OrderOf(_columns(i)) < OrderOf(_columns(best))) Then best = i
            Next
            Return If(best < 0, 0, best)
        End Function

        Private Shared Function OrderOf(c As TreeListColumn) As Integer
            Return If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)
        End Function

        Private Sub Tree_MouseDown(sender As Object, e As MouseEventArgs)
            Dim tn = tree.GetNodeAt(e.Location)
            If tn IsNot Nothing Then tree.SelectedNode = tn
            OnMouseDown(e)
        End Sub

        Private Sub Tree_AfterSelect(sender As Object, e As TreeViewEventArgs)
            Dim node = FocusedNode
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(lastFocused, node))
            lastFocused = node
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    ''' <summary>
    ''' A plain class with no link to the tree, so changing Visible, VisibleIndex or FieldName later
    ''' leaves the nodes already shown as they are, unlike DevExpress, where the tree redraws when a
    ''' column changes.
    ''' </summary>
    Public Class TreeListColumn
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer = -1
    End Class

    Public Class TreeListColumnCollection
        Inherits Collection(Of TreeListColumn)

        Public Sub AddRange(columns As TreeListColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    Public Class TreeListNode
        Private ReadOnly owner As TreeList
        Private ReadOnly values As Object()
        Friend ReadOnly Row As Object
        Friend ReadOnly TreeNode As TreeNode

        Friend Sub New(owner As TreeList, id As Integer, row As Object, values As Object())
            Me.owner = owner
            Me.Id = id
            Me.Row = row
            Me.values = values
            ' The shown text is taken once, when the node is made, from the column
            ' DisplayColumnIndex picks at that moment, and a later change to the row or the
            ' columns does not update it, whereas DevExpress draws the current cell values.
            TreeNode = New TreeNode(Convert.ToString(Item(owner.DisplayColumnIndex())))
            TreeNode.Tag = Me
        End Sub

        Public ReadOnly Property Id As Integer

        ' The value in the column at that index.
        Default Public ReadOnly Property Item(columnIndex As Integer) As Object
            Get
                If Row IsNot Nothing Then
                    If columnIndex < owner.Columns.Count Then Return Item(owner.Columns(columnIndex).FieldName)
                    Return Nothing
                End If
                If values Is Nothing OrElse columnIndex >= values.Length Then Return Nothing
                Return values(columnIndex)
            End Get
        End Property

        ' The value of a field of the bound row (any of its columns), or of the column of that field name.
        Default Public ReadOnly Property Item(fieldName As String) As Object
            Get
                If Row IsNot Nothing Then
                    Dim prop = owner.BoundProperties.Find(fieldName, True)
                    If prop Is Nothing Then Throw New ArgumentException("No field " & fieldName)
                    Return prop.GetValue(Row)
                End If
                For i = 0 To owner.Columns.Count - 1
                    If String.Equals(owner.Columns(i).FieldName, fieldName, StringComparison.OrdinalIgnoreCase) OrElse
                       String.Equals(owner.Columns(i).Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return Item(i)
                Next
                Throw New ArgumentException("No column " & fieldName)
            End Get
        End Property

        Public ReadOnly Property Level As Integer
            Get
                Return TreeNode.Level
            End Get
        End Property

        Public ReadOnly Property Selected As Boolean
            Get
                Return TreeNode.TreeView IsNot Nothing AndAlso TreeNode.TreeView.SelectedNode Is TreeNode
            End Get
        End Property

        Public ReadOnly Property ParentNode As TreeListNode
            Get
                Return If(TreeNode.Parent Is Nothing, Nothing, DirectCast(TreeNode.Parent.Tag, TreeListNode))
            End Get
        End Property

        Public ReadOnly Property RootNode As TreeListNode
            Get
                Dim node = Me
                While node.ParentNode IsNot Nothing
                    node = node.ParentNode
                End While
                Return node
            End Get
        End Property

        Public ReadOnly Property Nodes As TreeListNodes
            Get
                Return New TreeListNodes(TreeNode.Nodes)
            End Get
        End Property
    End Class

    Public Class TreeListNodes
        Implements IEnumerable

        Private ReadOnly treeNodes As TreeNodeCollection

        Friend Sub New(treeNodes As TreeNodeCollection)
            Me.treeNodes = treeNodes
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return treeNodes.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As TreeListNode
            Get
                Return DirectCast(treeNodes(index).Tag, TreeListNode)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return treeNodes.Cast(Of TreeNode)().Select(Function(tn) tn.Tag).GetEnumerator()
        End Function
    End Class

End Namespace

' The program imports this namespace but uses no type of it; it holds one type so that the namespace exists.
Namespace DevExpress.XtraTreeList.DataHelpers
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace
