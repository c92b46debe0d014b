Namespace Singletons
''' <summary>
''' The RibbonForm base and the grid fields are declared in the designer part.
''' </summary>
Public NotInheritable Class HotelRoomsForm

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.


    End Sub

End Class
End Namespace
