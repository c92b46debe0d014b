' Plain stand-in for DevExpress.XtraLayout.SimpleLabelItem: .
Namespace DevExpress.XtraLayout
    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class
End Namespace
