Imports DevExpress.XtraReports.UI.XtraReport
Imports DevExpress.XtraPrinting

Imports DevExpress.XtraBars

Namespace Singletons
Partial Public NotInheritable Class CompanyListForm

    ''' <summary>
    ''' Designer controls are created by InitializeComponent; touch them only afterwards.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


End Class
End Namespace
