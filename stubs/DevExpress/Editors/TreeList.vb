' Stand-in for DevExpress (data-bound tree list), written from the HR callers: a TreeView filled from DataSource rows.

Namespace DevExpress.XtraTreeList

    Public Enum FilterMode
        [Default]
        Smart
        Extended
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class TreeListOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class TreeListOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property FilterMode As FilterMode
    End Class

    Public Class TreeListOptionsFind
        Public Property AllowIncrementalSearch As Boolean
        Public Property AlwaysVisible As Boolean
    End Class

    Public Class TreeListOptionsMenu
        Public Property ShowExpandCollapseItems As Boolean = True
    End Class

    Public Class TreeListOptionsSelection
        Public Property InvertSelection As Boolean
        ''' <summary>True: a right click focuses the node under the mouse (before the context menu opens).</summary>
        Public Property SelectNodesOnRightClick As Boolean
        Public Property UseIndicatorForSelection As Boolean
    End Class

    Public Class TreeListOptionsView
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowPreview As Boolean
        Public Property ShowRowFooterSummary As Boolean
        Public Property ShowSummaryFooter As Boolean
        Public Property ShowVertLines As Boolean = True
    End Class

    Public Class TreeListAppearanceCollection
        Public ReadOnly Property FocusedRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property SelectedRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property TreeLine As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldNode As Global.DevExpress.XtraTreeList.Nodes.TreeListNode
        Public ReadOnly Property Node As Global.DevExpress.XtraTreeList.Nodes.TreeListNode

        Public Sub New(oldNode As Global.DevExpress.XtraTreeList.Nodes.TreeListNode, node As Global.DevExpress.XtraTreeList.Nodes.TreeListNode)
            Me.OldNode = oldNode
            Me.Node = node
        End Sub
    End Class

    Public Delegate Sub FocusedNodeChangedEventHandler(sender As Object, e As FocusedNodeChangedEventArgs)

    ''' <summary>Runs an operation on every node, parents before children.</summary>
    Public Class TreeListNodesIterator
        Private ReadOnly _tree As TreeList

        Friend Sub New(tree As TreeList)
            _tree = tree
        End Sub

        Public Sub DoOperation(operation As Global.DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation)
            Visit(_tree.Nodes, operation)
        End Sub

        Private Sub Visit(nodes As TreeNodeCollection, operation As Global.DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation)
            For Each n As Global.DevExpress.XtraTreeList.Nodes.TreeListNode In nodes
                operation.Execute(n)
                Visit(n.Nodes, operation)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' TreeView over DataSource (DataTable, DataView or list): one node per row, nested by ParentFieldName = KeyFieldName
    ''' (a row whose parent is not found is a root), text from the first visible column's FieldName. After a load the
    ''' first node is focused. FocusedNode(fieldName) reads a field of the focused row.
    ''' </summary>
    Public Class TreeList
        Inherits TreeView
        Implements System.ComponentModel.ISupportInitialize
        Private _dataSource As Object
        Private _loading As Boolean
        Private _focused As Global.DevExpress.XtraTreeList.Nodes.TreeListNode

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler
        ''' <summary>
        ''' Only adding, removing or replacing a column reloads the nodes here. Changing Visible,
        ''' VisibleIndex or FieldName on a column already in the list does not reload them, while
        ''' DevExpress updates the tree on such changes.
        ''' </summary>
        Public ReadOnly Property Columns As New DevExpress.Utils.OwnedCollection(Of Global.DevExpress.XtraTreeList.Columns.TreeListColumn)(AddressOf Reload)
        Public ReadOnly Property Appearance As New TreeListAppearanceCollection
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property OptionsFilter As New TreeListOptionsFilter
        Public ReadOnly Property OptionsFind As New TreeListOptionsFind
        Public ReadOnly Property OptionsMenu As New TreeListOptionsMenu
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection
        ''' <summary>
        ''' The option objects and Appearance are only kept; nothing here reads them. Editing,
        ''' filtering, the find panel, grid lines and row colours therefore stay as TreeView draws
        ''' them, whereas DevExpress applies each of these settings.
        ''' </summary>
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        Public ReadOnly Property NodesIterator As TreeListNodesIterator
        Public Property KeyFieldName As String = ""
        Public Property ParentFieldName As String = ""
        ''' <summary>
        ''' ImageIndexFieldName is kept but never read, so nodes get no images from it. DevExpress
        ''' takes node image indexes from that field.
        ''' </summary>
        Public Property ImageIndexFieldName As String = ""

        Public Sub New()
            NodesIterator = New TreeListNodesIterator(Me)
            HideSelection = False
            FullRowSelect = True
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Reload()
            End Set
        End Property

        Public Property RowHeight As Integer
            Get
                Return ItemHeight
            End Get
            Set(value As Integer)
                ItemHeight = value
            End Set
        End Property

        Public Property FocusedNode As Global.DevExpress.XtraTreeList.Nodes.TreeListNode
            Get
                Return TryCast(SelectedNode, Global.DevExpress.XtraTreeList.Nodes.TreeListNode)
            End Get
            Set(value As Global.DevExpress.XtraTreeList.Nodes.TreeListNode)
                SelectedNode = value
            End Set
        End Property

        Public Function GetDataRecordByNode(node As Global.DevExpress.XtraTreeList.Nodes.TreeListNode) As Object
            Return node?.Row
        End Function

        Friend Shared Function Field(row As Object, name As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(name) Then Return Nothing
            Dim p = System.ComponentModel.TypeDescriptor.GetProperties(row).Find(name, True)
            Return p?.GetValue(row)
        End Function

        Private Sub Reload()
            _loading = True
            BeginUpdate()
            Nodes.Clear()
            If _dataSource IsNot Nothing Then
                ' Only the first visible column's value becomes the node's text. DevExpress shows
                ' every visible column as a cell of the row.
                Dim textField = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).Select(Function(c) c.FieldName).FirstOrDefault()
                Dim byKey As New Dictionary(Of String, Global.DevExpress.XtraTreeList.Nodes.TreeListNode)
                Dim all As New List(Of Global.DevExpress.XtraTreeList.Nodes.TreeListNode)
                For Each row In CType(ListBindingHelper.GetList(_dataSource), IEnumerable)
                    Dim key = Field(row, KeyFieldName)
                    Dim n As New Global.DevExpress.XtraTreeList.Nodes.TreeListNode(row) With {.Text = Convert.ToString(If(textField Is Nothing, key, Field(row, textField)))}
                    all.Add(n)
                    Dim k = Convert.ToString(key)
                    If Not byKey.ContainsKey(k) Then byKey(k) = n
                Next
                For Each n In all
                    Dim parentKey = Convert.ToString(Field(n.Row, ParentFieldName))
                    Dim parent As Global.DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
                    If byKey.TryGetValue(parentKey, parent) AndAlso parent IsNot n Then parent.Nodes.Add(n) Else Nodes.Add(n)
                Next
            End If
            EndUpdate()
            _loading = False
            SelectedNode = If(Nodes.Count > 0, Nodes(0), Nothing)
            If SelectedNode Is Nothing Then RaiseFocus()
        End Sub

        Private Sub RaiseFocus()
            Dim old = _focused
            _focused = FocusedNode
            If old IsNot _focused Then RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(old, _focused))
        End Sub

        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            If Not _loading Then RaiseFocus()
        End Sub

        Protected Overrides Sub OnNodeMouseClick(e As TreeNodeMouseClickEventArgs)
            If e.Button = MouseButtons.Right AndAlso OptionsSelection.SelectNodesOnRightClick Then SelectedNode = e.Node
            MyBase.OnNodeMouseClick(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    ''' <summary>A tree node standing for one data row; node(fieldName) reads that field of the row.</summary>
    Public Class TreeListNode
        Inherits TreeNode
        Public ReadOnly Property Row As Object

        Public Sub New(row As Object)
            Me.Row = row
        End Sub

        Public ReadOnly Property TreeList As Global.DevExpress.XtraTreeList.TreeList
            Get
                Return TryCast(TreeView, Global.DevExpress.XtraTreeList.TreeList)
            End Get
        End Property

        Default Public ReadOnly Property Item(column As Object) As Object
            Get
                Dim name = If(TypeOf column Is Global.DevExpress.XtraTreeList.Columns.TreeListColumn, CType(column, Global.DevExpress.XtraTreeList.Columns.TreeListColumn).FieldName, Convert.ToString(column))
                Return Global.DevExpress.XtraTreeList.TreeList.Field(Row, name)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes.Operations

    ''' <summary>An action run on each node by TreeList.NodesIterator.DoOperation.</summary>
    Public MustInherit Class TreeListOperation
        Public MustOverride Sub Execute(node As TreeListNode)
    End Class

End Namespace
