Imports DevExpress.XtraBars
Imports DevExpress.Utils

Namespace Singletons
''' <summary>
''' Form exposing caller-set properties; its constructor wires four control events, and moving focus
''' in GridView1 copies the focused row into MedicoSelected. The nested DoctorEntry groups a doctor
''' ID, name, flag and DataRow.
''' </summary>
Public NotInheritable Class PrescriptionForm

    Public Property TipoCatalogo As Integer
    Public Property IDCampo As String
    Public Property IsNuevo As Boolean
    ''' <summary>
    ''' Overwritten by GridView1_FocusedRowChanged whenever grid focus moves, so it holds the latest
    ''' focused row.
    ''' </summary>
    Public Property MedicoSelected As System.Data.DataRow
    Public Property PuntoVenta As SalesForm2
    Public Property RequeridoShow As Boolean

    Public Sub New()
        InitializeComponent()
        ' This must come after InitializeComponent, which creates these controls; before that the
        ' fields are Nothing and AddHandler throws.
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
    End Sub

    Public NotInheritable Class DoctorEntry
        Public Sub New()
            CampoAgregado = False
        End Sub
        ''' <summary>
        ''' Starts False from the constructor.
        ''' </summary>
        Public Property CampoAgregado As Boolean
        ''' <summary>
        ''' The empty-string defaults keep the ID and name non-Nothing until they are assigned.
        ''' </summary>
        Public Property IDMedico As String = ""
        Public Property NombreMedico As String = ""

        Public Property drCatalogo1 As DataRow

    End Class

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        ' GetFocusedDataRow returns Nothing for a group row or an empty grid, so MedicoSelected
        ' can be Nothing.
        MedicoSelected = GridView1.GetFocusedDataRow()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
