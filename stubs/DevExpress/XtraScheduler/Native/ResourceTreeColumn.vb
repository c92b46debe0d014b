' Plain stand-in for DevExpress.XtraScheduler.Native.ResourceTreeColumn: a TreeList column.
Namespace DevExpress.XtraScheduler.Native
    Public Class ResourceTreeColumn
        Inherits DevExpress.XtraTreeList.Columns.TreeListColumn
    End Class
End Namespace
