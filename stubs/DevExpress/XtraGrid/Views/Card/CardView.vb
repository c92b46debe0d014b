' Plain stand-in for DevExpress.XtraGrid.Views.Card.CardView: a column view over the GridControl's DataGridView.
Namespace DevExpress.XtraGrid.Views.Card
    Public Class CardView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
    End Class
End Namespace
