' Plain stand-in for DevExpress.XtraReports.UI.WinControlContainer: a report element holding a WinForms control.
Namespace DevExpress.XtraReports.UI
    Public Class WinControlContainer
        Inherits XRControl

        Public Property WinControl As Control
    End Class
End Namespace
