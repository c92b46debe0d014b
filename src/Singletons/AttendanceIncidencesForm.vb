Namespace Singletons
Partial Public Class AttendanceIncidencesForm

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent, because the bar items and grid exist
    ''' only once it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Button 1 re-runs the load handler, so it repeats everything done when the form opens.
        AddHandler BarButtonItem1.ItemClick, AddressOf AttendanceIncidencesForm_Load
        ' Each of these bar items is bound to the handler that carries its own number. The order
        ' of binding has no effect, because each item raises its own ItemClick event.
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        ' Double-clicking GridControl2 runs button 2's handler, so changing that handler changes
        ' both actions.
        AddHandler GridControl2.DoubleClick, AddressOf BarButtonItem2_ItemClick
        ' From button 8 onward the same one-to-one binding holds. Item 13 is bound before item 12,
        ' which changes nothing at run time, since the two are separate events.
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
    End Sub

    ''' <summary>
    ''' Neither sender nor e is read, so the method acts the same whichever caller runs it. Its
    ''' ItemClickEventArgs parameter is what lets it be attached to a bar item's ItemClick event.
    ''' </summary>
    Private Sub AttendanceIncidencesForm_Load(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The form instance is passed together with two tables from RH_DS and one from
        ' SYSAVIA_RRHH. Each run therefore hands CargarTablas this same form and the same three
        ' sources.
        CargarTablas(Me, RH_DS.RRHH_Empleados_Incidencias, RH_DS.RRHH_Incidencias, SYSAVIA_RRHH.RRHHEmpleados)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
