Imports DevExpress.XtraEditors

Namespace Singletons
''' <summary>
''' Form holding a client's details and a date range that the caller fills in after construction;
''' the constructor wires the bar-button and grid events.
''' </summary>
Public Class EstadoCuentaTerceros
#Region "Declarations"
    ''' <summary>
    ''' No initializer, so this stays 0 until a caller assigns it.
    ''' </summary>
    Public Property _TipoTercero As Integer
    Public Property IDCliente As Integer
    ''' <summary>
    ''' NombreTercero, RFC and Domicilio start as empty strings, so reading them before assignment
    ''' never yields Nothing.
    ''' </summary>
    Public Property NombreTercero As String = ""
    Public Property RFC As String = ""
    Public Property Domicilio As String = ""
    ''' <summary>
    ''' Desde and Hasta stay at Date.MinValue until a caller sets them.
    ''' </summary>
    Public Property Desde As Date = Date.MinValue
    Public Property Hasta As Date = Date.MinValue
    ''' <summary>
    ''' Unlike the string properties, this has no default and is Nothing until a caller sets it.
    ''' </summary>
    Public Property drCliente As DataRow
#End Region

    Public Sub New()
        InitializeComponent()
        ' Attach handlers only after InitializeComponent; the bar items and grid view are created
        ' there and are Nothing before it.
        AddHandler Load, AddressOf EstadoCuentaTerceros_Load
        ' Each AddHandler runs once per instance; attaching the same handler again elsewhere would
        ' make it fire twice per event.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler GridView1.RowUpdated, AddressOf GridView1_RowUpdated
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    End Sub

    ''' <summary>
    ''' Load fires after New, when the form is first shown, so properties set between construction
    ''' and showing are already in place here.
    ''' </summary>
    Private Sub EstadoCuentaTerceros_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
