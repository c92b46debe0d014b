' Plain stand-in for DevExpress.XtraLayout.SimpleSeparator: .
Namespace DevExpress.XtraLayout
    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class
End Namespace
