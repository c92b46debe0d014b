' Provides a DevExpress splash screen form that hands every command unchanged to the base class.
Option Strict On

Namespace Singletons
Partial Public NotInheritable Class ProgressSplashScreen
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    Public Sub New()
        InitializeComponent()
    End Sub

    #Region "Overrides"
    Public Enum SplashCommand As Integer
        [Default] = 0
    End Enum

    ''' <summary>
    ''' Adds no handling of its own beyond the base behaviour.
    ''' </summary>
    Public Overrides Sub ProcessCommand(cmd As System.Enum, arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub
#End Region

End Class
End Namespace
