' Plain stand-in for DevExpress.XtraNavBar.NavBarControl: a WinForms Panel.
Namespace DevExpress.XtraNavBar
    Public Class NavBarControl
        Inherits Panel
    End Class
End Namespace
