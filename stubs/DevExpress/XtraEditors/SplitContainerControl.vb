' Plain stand-in for DevExpress.XtraEditors.SplitContainerControl: a WinForms SplitContainer.
Namespace DevExpress.XtraEditors
    Public Class SplitContainerControl
        Inherits SplitContainer
    End Class
End Namespace
