' Plain stand-in for DevExpress.XtraBars.BarButtonItem: a BarItem shown as a tool strip button.
Namespace DevExpress.XtraBars
    Public Class BarButtonItem
        Inherits BarItem
    End Class
End Namespace
