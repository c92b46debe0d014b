Namespace Singletons
Public NotInheritable Class VacanciesForm
    Public Sub New()
        MyBase.New()
        'Llamada necesaria para el diseñador.
        Me.InitializeComponent()
        AddHandler Me.Load, AddressOf VacanciesForm_Load
        ' Handlers are wired after InitializeComponent, which is what creates BarButtonItem1.
        AddHandler Me.BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub
End Class
End Namespace
