' Plain stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem: a BarSubItem with no command of its own.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
