' Plain stand-in for DevExpress.XtraEditors.XtraScrollableControl: a WinForms Panel that scrolls its contents.
Namespace DevExpress.XtraEditors
    Public Class XtraScrollableControl
        Inherits Panel

        Public Sub New()
            AutoScroll = True
        End Sub
    End Class
End Namespace
