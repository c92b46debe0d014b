Namespace Singletons
Partial Public NotInheritable Class SystemTasksForm

    Public Sub New()
        InitializeComponent()
        ' Handlers attach after InitializeComponent, which creates the bar items; before it they
        ' are Nothing.
        AddHandler Me.Load, AddressOf SystemTasksForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
    End Sub

End Class
End Namespace
