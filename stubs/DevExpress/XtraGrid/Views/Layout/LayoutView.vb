' Plain stand-in for DevExpress.XtraGrid.Views.Layout.LayoutView: a column view over the GridControl's DataGridView.
Namespace DevExpress.XtraGrid.Views.Layout
    Public Class LayoutView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
    End Class
End Namespace
