' Plain stand-in for DevExpress.XtraLayout.SimpleSeparator: a plain layout item.
Namespace DevExpress.XtraLayout
    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class
End Namespace
