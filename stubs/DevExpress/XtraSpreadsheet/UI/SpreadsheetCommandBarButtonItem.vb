' Plain stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
