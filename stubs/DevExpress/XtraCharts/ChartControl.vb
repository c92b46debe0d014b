' Plain stand-in for DevExpress.XtraCharts.ChartControl: an empty Panel, the charting engine is not rebuilt.
Namespace DevExpress.XtraCharts
    Public Class ChartControl
        Inherits Panel
    End Class
End Namespace
