' Plain stand-in for DevExpress.XtraEditors.SplitterControl: a WinForms Splitter.
Namespace DevExpress.XtraEditors
    Public Class SplitterControl
        Inherits Splitter
    End Class
End Namespace
