' Hosts a notifications window inside the main MDI form. The constructor applies saved skin and
' window settings, reads the check interval and loads data. ShowNewNotifications receives a count
' from its caller and compares it with LastCount to decide whether to alert, play a sound and
' refresh the card view. GetLastCount exposes that stored count. Ribbon buttons open a document
' search, reload data or open a search window, and the form_clog handlers log when the form opens
' and closes.
Imports DevExpress.XtraGrid.Views.Base
Namespace Singletons
Public NotInheritable Class NotificationsForm

    Public Property MantenerAbierto As Boolean = False
    Public Property IDNotificacionSelected As Integer
    Public Property SegundosChequeo As Integer

    ''' <summary>
    ''' Holds the count from the previous ShowNewNotifications call; it starts at zero, so the first
    ''' positive count raises an alert.
    ''' </summary>
    Private LastCount As Integer
    Private FilaNotificacion As DataRow

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        MdiParent = Principal
        ' Skin use and window state both come from settings, with the stored value converted to
        ' Boolean and Integer respectively.
        dev_Style.LookAndFeel.UseDefaultLookAndFeel = CBool(My.Settings.Item(vSkin))
        WindowState = CInt(My.Settings.Item(vSkinMaximize))
        SegundosChequeo = My.Settings.Item(vSegundosChequeoPermisos)
        ' The same settings interval is handed to DescargaNotificaciones before the first load.
        DescargaNotificaciones = SegundosChequeo
        CargaDatos()

    End Sub
    Private Sub CargaDatos()
    End Sub
    ''' <summary>
    ''' The three form_clog handlers share a name and are told apart by their event argument types.
    ''' Load logs OPEN and FormClosed logs CLOSE together with dev_Text.
    ''' </summary>
    Private Sub form_clog(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        LogForm("CLOSE: " & Me.Name & " - " & dev_Text)
    End Sub
    Private Sub form_clog(sender As Object, e As EventArgs) Handles Me.Load
        dev_Name = Me.Name
        LogForm("OPEN:  " & Me.Name)
    End Sub

    Private Sub form_clog(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        dev_Name = Me.Name
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Me.Shown


    End Sub


    Private Sub CargaDS_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CargaDS.RunWorkerCompleted


    End Sub

    Private Sub CargaDS_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles CargaDS.ProgressChanged


    End Sub

    Private Sub CargaDS_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles CargaDS.DoWork


    End Sub

    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub RibbonControl_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl.SelectedPageChanged

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        If BuscaDoc.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The chosen row's columns are passed out of order: columns 3 and 1 are converted to
            ' Integer, while columns 0 and 2 pass through as objects.
            Notificar(CInt(BuscaDoc.DataRow.Item(3)), BuscaDoc.DataRow.Item(0), CInt(BuscaDoc.DataRow.Item(1)), BuscaDoc.DataRow.Item(2))

        End If

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        Dim NewID As Integer = 0

        If NewID = 0 Then Exit Sub

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonPressed

    End Sub

    Private Sub CardView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles CardView1.FocusedRowChanged

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ActualizarDatos()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        Dim Buscar As New Buscador("Notificaciones", 8) With {.MdiParent = Principal}
        Buscar.Show()
    End Sub

    Public Sub ShowNewNotifications(Cantidad As Integer)
        ' Only a rise triggers the alert. With LastCount 3, a count of 5 alerts, a repeated 5
        ' stays silent, and a drop to 2 stays silent but lowers the baseline.
        If Cantidad > LastCount Then
            AppGlobals.ErrorLogger.ShowAlert(String.Format("", Cantidad), "", False, Nothing, Me)
            My.Computer.Audio.Play(My.Resources.Notificacion, AudioPlayMode.Background)
            CardView1.RefreshData()
            CardView1.MoveFirst()
        End If
        ' The count is stored on every call, whether it rose or not, so the next comparison uses
        ' the latest value.
        LastCount = Cantidad
    End Sub

    ''' <summary>
    ''' Reloads the notifications.
    ''' </summary>
    Private Sub ActualizarDatos()
        CargaDatos()
    End Sub

    Private Sub Notificar(Valor1 As Integer, Valor2 As Object, Valor3 As Integer, Valor4 As Object)
    End Sub

    Public Function GetLastCount() As Integer
        Return LastCount
    End Function
End Class
End Namespace
