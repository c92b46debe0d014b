' Keeps one shared, assembly-wide reference to a DevExpress tree list node.
Namespace Singletons
Friend NotInheritable Class SelectedNodeHolder
    ''' <summary>
    ''' Starts as Nothing until assigned; all callers share this single value.
    ''' </summary>
    Friend Shared SelectedNode As DevExpress.XtraTreeList.Nodes.TreeListNode
End Class
End Namespace
