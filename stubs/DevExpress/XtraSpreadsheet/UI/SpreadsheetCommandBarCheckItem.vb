' Plain stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarCheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
