' Plain stand-in for DevExpress.XtraPivotGrid.PivotGridControl: .
Namespace DevExpress.XtraPivotGrid
    Public Class PivotGridControl
        Inherits UserControl
    End Class
End Namespace
