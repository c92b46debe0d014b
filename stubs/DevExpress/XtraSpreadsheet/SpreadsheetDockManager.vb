' Plain stand-in for DevExpress.XtraSpreadsheet.SpreadsheetDockManager: a DockManager.
Namespace DevExpress.XtraSpreadsheet
    Public Class SpreadsheetDockManager
        Inherits DevExpress.XtraBars.Docking.DockManager
    End Class
End Namespace
