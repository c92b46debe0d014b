' Plain stand-in for DevExpress.XtraTreeList.CellValueChangedEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraTreeList
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(node As DevExpress.XtraTreeList.Nodes.TreeListNode, column As DevExpress.XtraTreeList.Columns.TreeListColumn, value As Object)
            Me.Node = node
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property Node As DevExpress.XtraTreeList.Nodes.TreeListNode
        Public ReadOnly Property Column As DevExpress.XtraTreeList.Columns.TreeListColumn
        Public ReadOnly Property Value As Object
    End Class
End Namespace
