' Plain stand-in for DevExpress.XtraLayout.OptionsFocus: a LayoutControl's focus settings.
Namespace DevExpress.XtraLayout
    Public Class OptionsFocus
        Public Property EnableAutoTabOrder As Boolean = True
    End Class
End Namespace
