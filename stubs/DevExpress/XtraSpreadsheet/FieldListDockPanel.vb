' Plain stand-in for DevExpress.XtraSpreadsheet.FieldListDockPanel: a DockPanel.
Namespace DevExpress.XtraSpreadsheet
    Public Class FieldListDockPanel
        Inherits DevExpress.XtraBars.Docking.DockPanel
    End Class
End Namespace
