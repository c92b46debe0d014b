' Plain stand-in for DevExpress.XtraPivotGrid.PivotGridField: a plain component.
Namespace DevExpress.XtraPivotGrid
    Public Class PivotGridField
        Inherits Component
    End Class
End Namespace
