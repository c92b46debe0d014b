' A form that, when it loads, passes itself, the vacancies table and the positions source to
' CargarTablas.
Namespace Singletons
Public NotInheritable Class VacanciesForm
    Public Sub New()
        MyBase.New()
        'Llamada necesaria para el diseñador.
        Me.InitializeComponent()
        AddHandler Me.Load, AddressOf VacanciesForm_Load
        ' Both handlers are attached after InitializeComponent, because BarButtonItem1 must
        ' already exist here.
        AddHandler Me.BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub

    Private Sub VacanciesForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargarTablas(Me, RH_DS.RRHH_Vacantes, SYSAVIA_RRHH.Puestos)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
