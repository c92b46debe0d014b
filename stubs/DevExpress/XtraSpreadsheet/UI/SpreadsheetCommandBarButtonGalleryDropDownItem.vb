' Plain stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarButtonGalleryDropDownItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
