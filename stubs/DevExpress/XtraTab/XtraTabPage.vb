' Plain stand-in for DevExpress.XtraTab.XtraTabPage: a WinForms TabPage.
Namespace DevExpress.XtraTab
    Public Class XtraTabPage
        Inherits TabPage
    End Class
End Namespace
