' Plain stand-in for DevExpress.XtraSpreadsheet.UI.ChangeSheetTabColorItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class ChangeSheetTabColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
