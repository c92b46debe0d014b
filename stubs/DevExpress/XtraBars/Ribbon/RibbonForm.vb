' Plain stand-in for DevExpress.XtraBars.Ribbon.RibbonForm: a WinForms Form that knows its ribbon and status bar.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits Form

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormSkin As Boolean
    End Class
End Namespace
