Imports System.Data.SqlClient
Imports System.Net.NetworkInformation
Namespace Singletons
''' <summary>
''' Main menu window. Its controls are declared in the designer part, but events are wired in the
''' constructor with AddHandler rather than Handles clauses, so a new control's event needs a line
''' here too.
''' </summary>
Public NotInheritable Class MainMenuForm

    Private Ping As New Net.NetworkInformation.Ping()
    ''' <summary>
    ''' MantenerAbierto starts as False, and nothing in this class reads or sets it.
    ''' </summary>
    Public Property MantenerAbierto As Boolean = False


    Public Property Localizer As Localizer

    ''' <summary>
    ''' InitializeComponent must run first: it creates the controls, and AddHandler on a control
    ''' field that is still Nothing throws.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Load runs before the first display, Shown runs once after it, and Activated runs every
        ' time the window regains focus.
        AddHandler Me.Load, AddressOf MainMenuForm_Load
        AddHandler Me.Shown, AddressOf MainMenuForm_Shown
        AddHandler Me.Activated, AddressOf MainMenuForm_Activated
        ' FormClosing is raised before FormClosed, and only FormClosing can stop the close by
        ' setting e.Cancel; by the time FormClosed runs, the window is already gone.
        AddHandler Me.FormClosed, AddressOf MainMenuForm_FormClosed
        AddHandler Me.FormClosing, AddressOf MainMenuForm_FormClosing
        AddHandler Me.Deactivate, AddressOf MainMenuForm_Deactivate
        AddHandler CheckEdit1.CheckedChanged, AddressOf CheckEdit1_CheckedChanged
        AddHandler UsuarioLbl.Click, AddressOf UsuarioLbl_Click
        AddHandler SimpleButton11.Click, AddressOf SimpleButton11_Click
        ' DoWork runs off the UI thread and must not touch controls. ProgressChanged and
        ' RunWorkerCompleted are raised back on the thread that started the worker.
        AddHandler CargaDS.DoWork, AddressOf CargaDS_DoWork
        AddHandler CargaDS.ProgressChanged, AddressOf CargaDS_ProgressChanged
        AddHandler CargaDS.RunWorkerCompleted, AddressOf CargaDS_RunWorkerCompleted
        AddHandler PanelControl1.Paint, AddressOf PanelControl1_Paint
        AddHandler TileControl1.Click, AddressOf TileControl1_Click
        ' Module tiles route through AbrirModulo with a fixed area string, so the text passed
        ' there is the only thing that tells the opened window which menu to show.
        AddHandler ContabilidadBtn.ItemClick, AddressOf ContabilidadBtn_ItemClick
        AddHandler ComprasBtn.ItemClick, AddressOf ComprasBtn_ItemClick
        AddHandler VentasBtn.ItemClick, AddressOf VentasBtn_ItemClick
        AddHandler TileItem9.ItemClick, AddressOf TileItem9_ItemClick
        AddHandler TileItem8.ItemClick, AddressOf TileItem8_ItemClick
        AddHandler TileItem10.ItemClick, AddressOf TileItem10_ItemClick
        AddHandler TileItem11.ItemClick, AddressOf TileItem11_ItemClick
        AddHandler TileItem12.ItemClick, AddressOf TileItem12_ItemClick
        AddHandler TileItem13.ItemClick, AddressOf TileItem13_ItemClick
        AddHandler TileItem14.ItemClick, AddressOf TileItem14_ItemClick
        AddHandler TileItem15.ItemClick, AddressOf TileItem15_ItemClick
        ' Tick is raised on the UI thread, so a slow handler freezes the window.
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler TileItem16.ItemClick, AddressOf TileItem16_ItemClick
        AddHandler RoomSoftItem.ItemClick, AddressOf RoomSoftItem_ItemClick
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler VersionLbl.Click, AddressOf VersionLbl_Click
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler TileItem1.ItemClick, AddressOf TileItem1_ItemClick
        AddHandler GasItem.ItemClick, AddressOf GasItem_ItemClick
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
        AddHandler TileItem2.ItemClick, AddressOf TileItem2_ItemClick
        AddHandler TileItem3.ItemClick, AddressOf TileItem3_ItemClick
        AddHandler TileItem17.ItemClick, AddressOf TileItem17_ItemClick
        AddHandler AdminTurnos.ItemClick, AddressOf AdminTurnos_ItemClick
        AddHandler TileItem18.ItemClick, AddressOf TileItem18_ItemClick
        AddHandler TileItem19.ItemClick, AddressOf TileItem19_ItemClick
        AddHandler TileItem20.ItemClick, AddressOf TileItem20_ItemClick
        AddHandler SimpleButton4.Click, AddressOf SimpleButton4_Click
        ' Bar items raise ItemClick with DevExpress.XtraBars.ItemClickEventArgs, not the
        ' TileItemEventArgs that tiles use, so a handler cannot be moved between a bar item and a
        ' tile without changing its signature.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler TileItem21.ItemClick, AddressOf TileItem21_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler SimpleButton5.Click, AddressOf SimpleButton5_Click
        AddHandler TileItem4.ItemClick, AddressOf TileItem4_ItemClick
        AddHandler TileItem5.ItemClick, AddressOf TileItem5_ItemClick
        AddHandler TileItem6.ItemClick, AddressOf TileItem6_ItemClick
        AddHandler ActivosFijosBtn.ItemClick, AddressOf ActivosFijosBtn_ItemClick
        ' TileItem7 shares the fixed-assets handler, so changing that handler changes both tiles.
        AddHandler TileItem7.ItemClick, AddressOf ActivosFijosBtn_ItemClick
        AddHandler TileItem22.ItemClick, AddressOf TileItem22_ItemClick
    End Sub

    ''' <summary>
    ''' The company list loads in the background so the menu can appear without waiting on the
    ''' database; until RunWorkerCompleted runs, DataSet1.Empresas holds none of those rows.
    ''' RunWorkerAsync throws if the worker is already busy, and Load is raised once per window, so
    ''' this single start is the only one.
    ''' </summary>
    Private Sub MainMenuForm_Load(sender As Object, e As EventArgs)
        CargaDS.RunWorkerAsync()
    End Sub

    Private Sub MainMenuForm_Shown(sender As Object, e As EventArgs)
    End Sub

    Private Sub MainMenuForm_Activated(sender As Object, e As EventArgs)
    End Sub

    Private Sub MainMenuForm_FormClosed(sender As Object, e As FormClosedEventArgs)
    End Sub

    ''' <summary>
    ''' Cancelling here by setting e.Cancel keeps the window open and stops FormClosed from being
    ''' raised.
    ''' </summary>
    Private Sub MainMenuForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub MainMenuForm_Deactivate(sender As Object, e As EventArgs)
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub UsuarioLbl_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Nothing here touches DataSet1 or any control, which keeps all UI work on the UI thread in
    ''' RunWorkerCompleted.
    ''' </summary>
    Private Sub CargaDS_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the companies are read into a table of their own, and the bound
        ' DataSet1 takes them in RunWorkerCompleted.
        Dim Empresas As New DataTable("Empresas")
        ' The Using blocks dispose the adapter and connection even when Fill throws; the exception
        ' is then caught by the worker and reaches RunWorkerCompleted as e.Error instead of
        ' crashing the app.
        Using Conexion As New SqlConnection(My.Settings.ValleNexConnectionString)
            Using Adaptador As New SqlDataAdapter("SELECT * FROM Empresas", Conexion)
                ' Fill opens the closed connection itself and closes it again afterwards. Because
                ' the query is SELECT *, the table's columns are whatever the Empresas table has
                ' at that moment, which may differ from DataSet1's typed schema.
                Adaptador.Fill(Empresas)
            End Using
        End Using
        ' Whatever is put in e.Result becomes e.Result in RunWorkerCompleted; the filled table
        ' leaves this thread only through this line.
        e.Result = Empresas
    End Sub

    Private Sub CargaDS_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Raised on the UI thread once DoWork has finished, whether it returned normally or threw.
    ''' </summary>
    Private Sub CargaDS_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' The error has to be checked first, because reading e.Result when DoWork threw raises an
        ' exception instead of returning a value.
        If e.Error IsNot Nothing Then
            ' On failure, the database error message is shown in the server label and
            ' DataSet1.Empresas is left exactly as it was.
            ServerLbl.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming values replace the current values of rows matched
        ' by primary key. For example, a loaded row with key 1 and name "B" overwrites an existing
        ' row 1 named "A". MissingSchemaAction.Ignore drops any column the typed table lacks, so
        ' extra columns from SELECT * do not alter its schema. If the typed table has no primary
        ' key, rows are not matched and every merge appends them.
        DataSet1.Empresas.Merge(CType(e.Result, DataTable), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub PanelControl1_Paint(sender As Object, e As PaintEventArgs)
    End Sub

    Private Sub TileControl1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Passing "Contabilidad" opens a module window with Area set to that value.
    ''' </summary>
    Private Sub ContabilidadBtn_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        AbrirModulo("Contabilidad")
    End Sub

    Private Sub ComprasBtn_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        AbrirModulo("Compras")
    End Sub

    Private Sub VentasBtn_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        AbrirModulo("Ventas")
    End Sub

    Private Sub TileItem9_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem8_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem10_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem11_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem12_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem13_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem14_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem15_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    ''' <summary>
    ''' Tick only arrives while Timer1 is enabled, and since it runs on the UI thread, any work
    ''' added here blocks every other event until it returns.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
    End Sub

    Private Sub TileItem16_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub RoomSoftItem_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        ' RoomSoft uses the same AbrirModulo path as the other module tiles; only the area string
        ' differs.
        AbrirModulo("RoomSoft")
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub VersionLbl_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TileItem1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub GasItem_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        AbrirModulo("Gas")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TileItem2_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem3_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem17_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub AdminTurnos_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        ' The administration tile opens its module under the area name "Turnos", not the tile's
        ' own name, so any menu lookup keyed on Area must use that string.
        AbrirModulo("Turnos")
    End Sub

    Private Sub TileItem18_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem19_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem20_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TileItem21_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TileItem4_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem5_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    Private Sub TileItem6_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub

    ''' <summary>
    ''' Reached from both ActivosFijosBtn and TileItem7, and both open the same "ActivosFijos" area.
    ''' </summary>
    Private Sub ActivosFijosBtn_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        AbrirModulo("ActivosFijos")
    End Sub

    ''' <summary>
    ''' A module tile opens the module's window, which shows the menu of that Area.
    ''' </summary>
    Private Sub AbrirModulo(Area As String)
        ' Every click builds a new RibbonMainForm2, so clicking the same tile twice opens two
        ' separate windows. Area is assigned by the object initializer after the constructor has
        ' run, so RibbonMainForm2's constructor cannot yet see the area value.
        Dim Modulo As New RibbonMainForm2 With {.Area = Area}
        ' Show is modeless and returns at once, so the main menu stays usable while the module is
        ' open. No reference to the module window is kept here, and no owner is set, so this form
        ' cannot reach or close the modules it opened.
        Modulo.Show()
    End Sub

    Private Sub TileItem22_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
    End Sub
End Class
End Namespace
