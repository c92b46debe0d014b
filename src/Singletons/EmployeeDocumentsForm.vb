' Lets the user work with the documents of one employee through a DevExpress grid and toolbar
' buttons. The caller fills in IDEmpleado and NombreEmpleado. Two buttons pass these, the table
' "DocumentosEmpleado", its key column "IDEmpleado", its path column "RutaFile" and the shared
' FechaUltimaEntrada to the document helpers.
Imports TELDAFEN.Controles
Imports TELDAFEN.Documentos
Imports TELDAFEN.Win32.SearchFindInitial
Namespace Singletons
Public Class EmployeeDocumentsForm
    ''' <summary>
    ''' Both IDEmpleado and NombreEmpleado start out as 0 and "", so the caller must set them before
    ''' either button is clicked.
    ''' </summary>
    Property IDEmpleado As Integer = 0
    Property NombreEmpleado As String = ""
    ''' <summary>
    ''' Shared, so every instance of the form passes this same value.
    ''' </summary>
    Private Shared FechaUltimaEntrada As String

    Private Sub FRM_Emp_StatusActualizado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Skips the clear when the grid is already empty, and otherwise deletes every row so the
        ' grid starts empty when ViewDocumento runs.
        If GridView1.RowCount <> 0 Then
            GridView1.SelectAll()
            GridView1.DeleteSelectedRows()
        End If
        ViewDocumento(DataBaseName, NombreEmpleado, IDEmpleado, "DocumentosEmpleado", "IDEmpleado", "RutaFile", FechaUltimaEntrada)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

    End Sub

    Private Sub GridView1_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView1.ValidateRow

    End Sub

    Private Sub GridView1_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView1.InitNewRow

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Takes the same arguments as ViewDocumento but leaves the grid's rows as they are.
        VerDocumentoR(DataBaseName, NombreEmpleado, IDEmpleado, "DocumentosEmpleado", "IDEmpleado", "RutaFile", FechaUltimaEntrada)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

    End Sub
End Class
End Namespace
