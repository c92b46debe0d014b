Namespace Singletons
Public NotInheritable Class SystemMenuForm
    ''' <summary>
    ''' The tile grid and its binding source exist only after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
