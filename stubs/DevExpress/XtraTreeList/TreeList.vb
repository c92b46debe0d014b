' Plain stand-in for DevExpress.XtraTreeList.TreeList: a WinForms TreeView that shows the rows of its DataSource as nodes under their parent key.
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList
    Public Class TreeList
        Inherits TreeView
        Implements ISupportInitialize

        Private _dataSource As Object
        Private _dataMember As String = String.Empty
        Private _list As IBindingList
        Private _focusedNode As TreeListNode

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler

        Public Sub New()
            HideSelection = False
        End Sub

        Public ReadOnly Property Columns As New List(Of TreeListColumn)
        Public Property KeyFieldName As String = "ID"
        Public Property ParentFieldName As String = "ParentID"

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = value
                Bind()
            End Set
        End Property

        ''' <summary>
        ''' Read-only here, unlike the library's TreeList, where FocusedNode can also be set to move
        ''' the focus; here it is just the TreeView's SelectedNode.
        ''' </summary>
        Public ReadOnly Property FocusedNode As TreeListNode
            Get
                Return TryCast(SelectedNode, TreeListNode)
            End Get
        End Property

        Public Function GetDataRecordByNode(node As TreeListNode) As Object
            Return If(node Is Nothing, Nothing, node.DataRecord)
        End Function

        ' Every node, parents before their children.
        Public Function GetNodeList() As List(Of TreeListNode)
            Dim found As New List(Of TreeListNode)
            Dim pending As New Stack(Of TreeNode)(Nodes.Cast(Of TreeNode)().Reverse())
            While pending.Count > 0
                Dim node = pending.Pop()
                If TypeOf node Is TreeListNode Then found.Add(DirectCast(node, TreeListNode))
                For Each child In node.Nodes.Cast(Of TreeNode)().Reverse()
                    pending.Push(child)
                Next
            End While
            Return found
        End Function

        Private Sub Bind()
            If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf List_ListChanged
            _list = Nothing
            If _dataSource IsNot Nothing Then _list = TryCast(ListBindingHelper.GetList(_dataSource, _dataMember), IBindingList)
            If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf List_ListChanged
            FillNodes()
        End Sub

        Private Sub List_ListChanged(sender As Object, e As ListChangedEventArgs)
            FillNodes()
        End Sub

        ' The text of a record: the visible columns' values, or its first field besides the keys where no column is shown.
        Private Function TextOf(record As Object, fields As PropertyDescriptorCollection) As String
            ' All shown columns merge into one node caption joined by " - ", so Name "Ann" and
            ' City "Rome" give "Ann - Rome", whereas the library draws each column as its own
            ' cell.
            Dim shown = Columns.Where(Function(c) c.Visible AndAlso fields.Find(c.FieldName, True) IsNot Nothing).OrderBy(Function(c) c.VisibleIndex).ToList()
            If shown.Count = 0 Then
                Dim first = fields.Cast(Of PropertyDescriptor)().FirstOrDefault(Function(f) Not String.Equals(f.Name, KeyFieldName, StringComparison.OrdinalIgnoreCase) AndAlso Not String.Equals(f.Name, ParentFieldName, StringComparison.OrdinalIgnoreCase))
                Return Convert.ToString(If(first Is Nothing, record, first.GetValue(record)))
            End If
            Return String.Join(" - ", shown.Select(Function(c) Convert.ToString(fields.Find(c.FieldName, True).GetValue(record))))
        End Function

        Private Sub FillNodes()
            BeginUpdate()
            Nodes.Clear()
            Dim records = TryCast(ListBindingHelper.GetList(_dataSource, _dataMember), IList)
            If records IsNot Nothing Then
                Dim fields = ListBindingHelper.GetListItemProperties(records)
                Dim keyField = fields.Find(KeyFieldName, True)
                Dim parentField = fields.Find(ParentFieldName, True)
                Dim byKey As New Dictionary(Of Object, TreeListNode)
                Dim made As New List(Of TreeListNode)
                For Each record In records
                    Dim node As New TreeListNode(TextOf(record, fields), record)
                    made.Add(node)
                    If keyField IsNot Nothing Then
                        Dim key = keyField.GetValue(record)
                        If key IsNot Nothing AndAlso Not TypeOf key Is DBNull AndAlso Not byKey.ContainsKey(key) Then byKey.Add(key, node)
                    End If
                Next
                For Each node In made
                    Dim parentKey = If(parentField Is Nothing, Nothing, parentField.GetValue(node.DataRecord))
                    Dim parent As TreeListNode = Nothing
                    If parentKey IsNot Nothing AndAlso Not TypeOf parentKey Is DBNull Then byKey.TryGetValue(parentKey, parent)
                    If parent Is Nothing OrElse parent Is node Then Nodes.Add(node) Else parent.Nodes.Add(node)
                Next
            End If
            EndUpdate()
        End Sub

        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            Dim oldNode = _focusedNode
            _focusedNode = FocusedNode
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(oldNode, _focusedNode))
        End Sub

        ' A node's caption edited in place is its new value.
        Protected Overrides Sub OnAfterLabelEdit(e As NodeLabelEditEventArgs)
            MyBase.OnAfterLabelEdit(e)
            If Not e.CancelEdit AndAlso e.Label IsNot Nothing Then RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(TryCast(e.Node, TreeListNode), Columns.FirstOrDefault(Function(c) c.Visible), e.Label))
        End Sub

        ''' <summary>
        ''' Does nothing here, while the library's BeginInit holds back refreshing until EndInit;
        ''' this stub rebuilds the nodes on every DataSource or DataMember set and again at EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            FillNodes()
        End Sub
    End Class
End Namespace
