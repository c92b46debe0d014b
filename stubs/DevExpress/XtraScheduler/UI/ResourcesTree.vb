' Plain stand-in for DevExpress.XtraScheduler.UI.ResourcesTree: a TreeList of the scheduler's resources.
Namespace DevExpress.XtraScheduler.UI
    Public Class ResourcesTree
        Inherits DevExpress.XtraTreeList.TreeList

        Public Event CustomDrawNodeCell As EventHandler
    End Class
End Namespace
