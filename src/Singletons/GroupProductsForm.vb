' Lists product groups from the FARM_Grupos_Productos table in a grid and lets the user add
' assignments or delete a group. Every reload goes through ActualizarGrid, which runs at start-up
' and after each successful add or delete. Deleting reads the IDGrupo and ClaveGrupo properties,
' which must be set first: IDGrupo picks the row, while ClaveGrupo only appears in messages.
' Escape closes the form from anywhere.
Imports DevExpress.XtraEditors.Repository
Imports MB_ENGINEER.Clases
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.VisualBasic.FileIO
Namespace Singletons
'FARMGruposProductos
Public NotInheritable Class GroupProductsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Public Property IDGrupo As Integer
    Public Property ClaveGrupo As String
    Public Property NombreGrupo As String

    ''' <summary>
    ''' The load routine is called here directly and again by the Load event, so the grid is filled
    ''' and its details collapsed twice before the form is shown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Call Theme_MonteberRojo(Me)
        Call GroupProductsForm_Load()
    End Sub


    ''' <summary>
    ''' Escape closes the form, but the key still goes on to the base handling. Other keys pass
    ''' through unchanged.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                Me.Close()
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub GroupProductsForm_Load() Handles Me.Load

        ActualizarGrid()
        ' Clicking the button in code runs its handler, which collapses every expanded detail row
        ' after the reload.
        BarButtonItem1.PerformClick()

    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        GridView1.CollapseAllDetails()
    End Sub

    Private Sub GroupProductsForm_ButtonPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemLookUpEdit1.ButtonPressed
        ' Only the lookup button captioned exactly "Nueva asignacion" opens the dialog. Other
        ' buttons on the editor do nothing here.
        If e.Button.Caption = "Nueva asignacion" Then
            Dim II As New agrgproA

            ' ShowDialog blocks until the popup closes. The grid is reloaded only when the popup
            ' returns OK, and the dialog is disposed either way.
            II.ShowDialog()

            ' après fermeture du popup
            If II.DialogResult = Windows.Forms.DialogResult.OK Then
                ActualizarGrid()
            End If
            II.Dispose()

        End If

    End Sub

    Private Sub RibbonForm1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonControl.GotFocus
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        Dim Mensaje As String

        ' Only the user named ADMIN may delete. Anyone else jumps to Cancelar and sees the refusal
        ' message.
        If Usuario <> "ADMIN" Then
            GoTo Cancelar
        End If
        ' ClaveGrupo must be set before this runs, or ToString throws. Both No and Cancel leave
        ' without deleting.
        If MessageBox.Show("Esta a punto de borrar el Grupo # " + ClaveGrupo.ToString + " de los productos, Desea continuar?",
                       "Borrar Grupo " + ClaveGrupo.ToString + " de productos", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question,
                       MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then

            ' IDGrupo, not ClaveGrupo, chooses the row to delete. A count of 0 means no row
            ' matched, so the grid is left as it is. Database errors are not caught here.
            If borrarGrupo(IDGrupo.ToString()) > 0 Then

                Call ActualizarGrid()
                Mensaje = "Grupo Borrado con exito"

            Else
                Mensaje = "Grupo no pudo ser Borrada"

            End If

        Else
            Exit Sub
        End If

        ' Reached only after a Yes answer, for success and failure alike.
        MessageBox.Show(Mensaje, "Grupo Borrado", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Exit Sub

Cancelar:

        MessageBox.Show("No tiene permisos para borrar" + ClaveGrupo.ToString, "Borrado Cancelado", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub ActualizarGrid()
        ' Reloads the DSFarm group table through CargarTablas, passing this form along.
        CargarTablas(Me, DSFarm.FARM_Grupos_Productos)
    End Sub

    ''' <summary>
    ''' Deletes the group and returns the number of rows deleted.
    ''' </summary>
    Private Function borrarGrupo(ByVal IDGrupo As String) As Integer
        ' Using closes the connection even if Open or ExecuteNonQuery throws. The exception itself
        ' still reaches the caller.
        Using Conexion As New SqlConnection(My.Settings.ValleNexConnectionString)
            Using Comando As New SqlCommand("DELETE FROM FARM_Grupos_Productos WHERE Id_grupo_mp = @IDGrupo", Conexion)
                ' AddWithValue types the parameter as text because IDGrupo arrives as a String.
                ' The value is never joined into the SQL text.
                Comando.Parameters.AddWithValue("@IDGrupo", IDGrupo)
                Conexion.Open()
                Return Comando.ExecuteNonQuery()
            End Using
        End Using
    End Function

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

    End Sub
End Class
End Namespace
