' Plain stand-in for DevExpress.XtraSpreadsheet.SpreadsheetFormulaBarControl: a TextBox.
Namespace DevExpress.XtraSpreadsheet
    Public Class SpreadsheetFormulaBarControl
        Inherits TextBox
    End Class
End Namespace
