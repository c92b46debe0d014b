' Plain stand-in for DevExpress.XtraLayout.TabbedControlGroup: a plain layout group.
Namespace DevExpress.XtraLayout
    Public Class TabbedControlGroup
        Inherits LayoutGroup
    End Class
End Namespace
