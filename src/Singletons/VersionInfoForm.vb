' Declares a version form set up by InitializeComponent and a form wrapper that keeps no state.
Imports ElraDor
Namespace Singletons
NotInheritable Class FormWrapper

    Public Sub New(desde As Form)
    End Sub

End Class

Partial Public NotInheritable Class VersionInfoForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
