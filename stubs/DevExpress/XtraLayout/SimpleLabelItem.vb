' Plain stand-in for DevExpress.XtraLayout.SimpleLabelItem: a plain layout item.
Namespace DevExpress.XtraLayout
    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class
End Namespace
