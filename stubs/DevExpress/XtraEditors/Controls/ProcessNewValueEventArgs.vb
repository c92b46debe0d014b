' Plain stand-in for DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs: EventArgs carrying a value typed into a lookup that its list lacks.
Namespace DevExpress.XtraEditors.Controls
    Public Class ProcessNewValueEventArgs
        Inherits EventArgs

        Public Sub New(displayValue As Object)
            Me.DisplayValue = displayValue
        End Sub

        Public Property DisplayValue As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ProcessNewValueEventHandler(sender As Object, e As ProcessNewValueEventArgs)
End Namespace
