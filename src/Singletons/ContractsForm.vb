Namespace Singletons
Partial Public Class ContractsForm

    ''' <summary>
    ''' The constructor builds the designer controls, then wires the form's Load event and four bar
    ''' button clicks to this class's handlers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers attach after InitializeComponent, which creates these buttons; before it they
        ' are Nothing.
        AddHandler Me.Load, AddressOf ContractsForm_Load
        ' Each AddHandler runs once per form instance; adding the same handler again would make
        ' one click call it twice.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
    End Sub

    ''' <summary>
    ''' The body is empty, so showing the form runs only the designer setup.
    ''' </summary>
    Private Sub ContractsForm_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The ItemClick handlers have empty bodies, so clicking these buttons changes no state.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
