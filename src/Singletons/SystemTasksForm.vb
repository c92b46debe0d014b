' Fills the form's bound SystemTasks table from the database when the form loads, and shows any
' error in a message box. The constructor wires the load handler and both toolbar click handlers
' after InitializeComponent, which must run first so the controls exist.
Namespace Singletons
Partial Public NotInheritable Class SystemTasksForm

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf SystemTasksForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
    End Sub

    ''' <summary>
    ''' Reads the bound table from the server; a failure (no server here) is shown and the grid
    ''' stays empty.
    ''' </summary>
    Private Sub SystemTasksForm_Load(sender As Object, e As EventArgs)
        Try
            ' The Using blocks dispose the adapter and connection even when Fill throws.
            Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM SystemTasks", Conexion)
                    ' Fill opens the closed connection itself and closes it again afterwards.
                    Adaptador.Fill(Me.SYSAVIA_Administracion._SystemTasks)
                End Using
            End Using
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
