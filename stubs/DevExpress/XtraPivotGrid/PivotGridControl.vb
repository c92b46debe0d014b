' Plain stand-in for DevExpress.XtraPivotGrid.PivotGridControl: a plain WinForms UserControl.
Namespace DevExpress.XtraPivotGrid
    Public Class PivotGridControl
        Inherits UserControl
    End Class
End Namespace
