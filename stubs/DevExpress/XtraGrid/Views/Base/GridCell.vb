' Plain stand-in for DevExpress.XtraGrid.Views.Base.GridCell: a row handle and a column.
Namespace DevExpress.XtraGrid.Views.Base
    Public Class GridCell
    End Class
End Namespace
