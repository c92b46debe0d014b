' Report class whose constructor does nothing but call InitializeComponent.
Imports DevExpress.XtraReports.UI

Namespace Singletons
Public NotInheritable Class ListingReport
    Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
