' Constructing the form does nothing more than run InitializeComponent.
Namespace Singletons
Partial Public NotInheritable Class CouponManagerForm
#Region " Inicialización "

    Public Sub New()

        InitializeComponent()

    End Sub

#End Region
End Class
End Namespace
