' Designer half of a ribbon form: the constructor builds its controls, and Dispose frees the
' component container before the base form cleans up.
Namespace Singletons
Partial Public NotInheritable Class ApplicantForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private _isLoading As Boolean = PrimaryResource.GetConstant(1697560) <> 0
    Private SQLQuery As String = ""

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Skipped when no components were created.
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' Runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents SYSAVIA_RRHH As ElraDor.EmployeesDataSet

End Class
End Namespace
