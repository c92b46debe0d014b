' Plain stand-in for DevExpress.XtraBars.BarListItem: a BarItem.
Namespace DevExpress.XtraBars
    Public Class BarListItem
        Inherits BarItem
    End Class
End Namespace
