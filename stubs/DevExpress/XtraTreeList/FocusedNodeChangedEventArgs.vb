' Plain stand-in for DevExpress.XtraTreeList.FocusedNodeChangedEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraTreeList
    Public Delegate Sub FocusedNodeChangedEventHandler(sender As Object, e As FocusedNodeChangedEventArgs)

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs

        Public Sub New(oldNode As DevExpress.XtraTreeList.Nodes.TreeListNode, node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            Me.OldNode = oldNode
            Me.Node = node
        End Sub

        Public ReadOnly Property OldNode As DevExpress.XtraTreeList.Nodes.TreeListNode
        Public ReadOnly Property Node As DevExpress.XtraTreeList.Nodes.TreeListNode
    End Class
End Namespace
