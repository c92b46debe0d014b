' Plain stand-in for DevExpress.XtraGrid.Views.Layout.LayoutView: .
Namespace DevExpress.XtraGrid.Views.Layout
    Public Class LayoutView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
    End Class
End Namespace
