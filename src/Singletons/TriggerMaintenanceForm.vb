Namespace Singletons
Partial Public NotInheritable Class TriggerMaintenanceForm

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf TriggerMaintenanceForm_Load
        ' Must follow InitializeComponent, because BarButtonItem1 is Nothing until then.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub

    ''' <summary>
    ''' Reads the bound table from the server; a failure (no server here) is shown and the grid
    ''' stays empty.
    ''' </summary>
    Private Sub TriggerMaintenanceForm_Load(sender As Object, e As EventArgs)
        Try
            Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM SystemTriggers", Conexion)
                    Adaptador.Fill(Me.SYSAVIA_Administracion._SystemTriggers)
                End Using
            End Using
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
