' Builds the form's components when constructed, then subscribes an empty handler to the form's
' Load event.
Namespace Singletons
Public NotInheritable Class MainAdminForm
    Public Property AdminForm As AdministrationForm
    Public Property LastIndexCode As Integer
    Dim Bye As Boolean

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf MainAdminForm_Load
    End Sub
    Private Sub MainAdminForm_Load(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
