' Plain stand-in for DevExpress.XtraLayout.EmptySpaceItem: .
Namespace DevExpress.XtraLayout
    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class
End Namespace
