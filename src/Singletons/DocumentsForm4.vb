' Sealed form that stores layout names, defaulting to "Facturas"; its constructor builds the
' components, then subscribes its Load handler.
Namespace Singletons
Public NotInheritable Class DocumentsForm4

    Public Property LayoutName As String = "Facturas"
    Public Property LayoutNameAplicado As String = ""

    Private tracker As HistoryTracker

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf DocumentsForm4_Load
    End Sub

    Private Sub DocumentsForm4_Load(sender As Object, e As EventArgs)
    End Sub
End Class
End Namespace
