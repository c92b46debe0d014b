' Plain stand-in for DevExpress.XtraEditors.LabelControl: a WinForms Label that sizes itself to its text.
Namespace DevExpress.XtraEditors
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub
    End Class
End Namespace
