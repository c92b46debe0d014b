' Plain stand-in for DevExpress.XtraBars.BarToggleSwitchItem: a BarCheckItem.
Namespace DevExpress.XtraBars
    Public Class BarToggleSwitchItem
        Inherits BarCheckItem
    End Class
End Namespace
