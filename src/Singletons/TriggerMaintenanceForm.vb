Namespace Singletons
Partial Public NotInheritable Class TriggerMaintenanceForm

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf TriggerMaintenanceForm_Load
        ' Must follow InitializeComponent, because BarButtonItem1 is Nothing until then.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub

End Class
End Namespace
