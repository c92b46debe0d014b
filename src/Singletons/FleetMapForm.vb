Imports DevExpress.XtraMap
Imports DevExpress.XtraBars.Docking
Imports System.Windows.Forms

Namespace Singletons
Partial Public Class FleetMapForm
 Inherits DevExpress.XtraBars.Ribbon.RibbonForm
 ''' <summary>
 ''' Created with the form, so each FleetMapForm instance holds its own provider.
 ''' </summary>
 Dim routeProvider As New BingRouteDataProvider()

''' <summary>
''' AddHandler attaches once per call, so running this wiring a second time on the same instance
''' would attach every handler twice.
''' </summary>
Public Sub New()
    InitializeComponent()
    ' Handlers must follow InitializeComponent, since the controls are Nothing until it runs.
    AddHandler Load, AddressOf GPS_TRACKER_Load
    AddHandler MapControl1.Click, AddressOf MapControl1_Click
    ' VB relaxed delegate conversion lets these handlers take plain EventArgs, so any
    ' event-specific data is reachable only by casting e.
    AddHandler MapControl1.MouseMove, AddressOf MapControl1_MouseMove
    AddHandler MapControl1.MapItemClick, AddressOf MapControl1_MapItemClick
    AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    ' The ribbon button shares the map's Click handler, so changing that handler affects both.
    AddHandler BarButtonItem2.ItemClick, AddressOf MapControl1_Click
    AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
    AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
    AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
    AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
    AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
End Sub

''' <summary>
''' Auto-implemented, so it stays 0 until a caller assigns it.
''' </summary>
Public Property IDGuia As Integer
''' <summary>
''' Auto-implemented, so it stays False until a caller assigns it.
''' </summary>
Public Property ActualizarKMGuia As Boolean

''' <summary>
''' Re-reads VectorLayer1.Data on every access, so it always reflects the layer's current data; if
''' Data is Nothing, CType returns Nothing rather than throwing.
''' </summary>
Private ReadOnly Property Storage As MapItemStorage
    Get
        ' CType throws InvalidCastException if the layer's Data is not a MapItemStorage.
        Return CType(VectorLayer1.Data, MapItemStorage)
    End Get
End Property

    ''' <summary>
    ''' Runs when Load fires, which happens once, before the form is first shown.
    ''' </summary>
    Private Sub GPS_TRACKER_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' When raised by BarButtonItem2, e is an ItemClickEventArgs, so code here must not assume
    ''' map-specific event data.
    ''' </summary>
    Private Sub MapControl1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub MapControl1_MouseMove(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub MapControl1_MapItemClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
