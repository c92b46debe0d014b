' Plain stand-in for DevExpress.XtraSplashScreen.SplashScreen: a borderless WinForms Form.
Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreen
        Inherits Form

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
        End Sub

        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class
End Namespace
