' Plain stand-in for DevExpress.XtraLayout.TabbedControlGroup: .
Namespace DevExpress.XtraLayout
    Public Class TabbedControlGroup
        Inherits LayoutGroup
    End Class
End Namespace
