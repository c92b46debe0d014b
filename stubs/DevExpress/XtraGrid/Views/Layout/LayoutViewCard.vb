' Plain stand-in for DevExpress.XtraGrid.Views.Layout.LayoutViewCard: a plain component.
Namespace DevExpress.XtraGrid.Views.Layout
    Public Class LayoutViewCard
        Inherits Component
    End Class
End Namespace
