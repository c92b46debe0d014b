' Plain stand-in for DevExpress.XtraPivotGrid.PivotGridField: .
Namespace DevExpress.XtraPivotGrid
    Public Class PivotGridField
        Inherits Component
    End Class
End Namespace
