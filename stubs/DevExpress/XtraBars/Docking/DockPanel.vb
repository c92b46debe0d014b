' Plain stand-in for DevExpress.XtraBars.Docking.DockPanel: a plain WinForms Panel.
Namespace DevExpress.XtraBars.Docking
    Public Class DockPanel
        Inherits Panel

        ' Raised each time the panel becomes visible.
        Public Event Shown As EventHandler

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then RaiseEvent Shown(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
