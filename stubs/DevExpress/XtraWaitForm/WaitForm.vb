' Plain stand-in for DevExpress.XtraWaitForm.WaitForm: a WinForms Form whose caption and description can be set.
Namespace DevExpress.XtraWaitForm
    Public Class WaitForm
        Inherits Form

        Public Overridable Sub SetCaption(caption As String)
            Text = caption
        End Sub

        Public Overridable Sub SetDescription(description As String)
        End Sub

        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class
End Namespace
