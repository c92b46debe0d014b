' Presents a ribbon form for hotel tariffs. The constructor wires the load, closing and five
' ribbon-button handlers. Loading passes the form and the DS_HOTEL tariff and room-type tables to
' CargarTablas, and Escape hands the form to ElraDor.Tools.CerrarFormulario.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.Data
Namespace Singletons
Public NotInheritable Class TariffForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Property IDTarifaSelected As Integer
    Public Property drTarifaSelected As DataRow
    ''' <summary>
    ''' Handlers are attached with AddHandler instead of Handles clauses, so they must follow
    ''' InitializeComponent, which creates the BarButtonItem controls they reference.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        AddHandler Me.FormClosing, AddressOf TariffForm_FormClosing
        AddHandler Me.Load, AddressOf TariffForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Only Escape is intercepted; every other key goes straight to the base class.
        Select Case keyData

            Case Keys.Escape

                ElraDor.Tools.CerrarFormulario(Me)
        End Select
        ' The base call still runs after Escape, so its result decides whether the key counts as
        ' handled.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub TariffForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub TariffForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Fills the tables before the form is first shown.
        CargarTablas(Me, DS_HOTEL.HOT_Tarifas, DS_HOTEL.HOT_Rooms_Tipos)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
