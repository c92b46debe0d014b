' Plain stand-in for DevExpress.XtraScheduler.UI.ResourcesTree: a TreeList.
Namespace DevExpress.XtraScheduler.UI
    Public Class ResourcesTree
        Inherits DevExpress.XtraTreeList.TreeList
    End Class
End Namespace
