' Plain stand-in for DevExpress.XtraSpreadsheet.SpreadsheetNameBoxControl: a ComboBox.
Namespace DevExpress.XtraSpreadsheet
    Public Class SpreadsheetNameBoxControl
        Inherits ComboBox
    End Class
End Namespace
