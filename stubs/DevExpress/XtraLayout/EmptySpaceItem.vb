' Plain stand-in for DevExpress.XtraLayout.EmptySpaceItem: a plain layout item.
Namespace DevExpress.XtraLayout
    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class
End Namespace
