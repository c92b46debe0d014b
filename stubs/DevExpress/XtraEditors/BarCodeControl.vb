' Plain stand-in for DevExpress.XtraEditors.BarCodeControl: a WinForms Label showing the code's text.
Namespace DevExpress.XtraEditors
    Public Class BarCodeControl
        Inherits Label
    End Class
End Namespace
