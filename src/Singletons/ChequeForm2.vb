Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Repository
Imports System.Management

Namespace Singletons
''' <summary>
''' Windows form for cheques whose data arrives on a background worker when it loads and is merged
''' into the TELLAZA dataset. Callers adjust the company name in the title, the processing mode that
''' locks or unlocks the editors, and the exchange-rate caption through Get/Set pairs.
''' </summary>
Public NotInheritable Class ChequeForm2

    ''' <summary>
    ''' Written only by SetCaption and returned as is by GetCaption. Unlike the window title, it
    ''' never carries the prefix.
    ''' </summary>
    Private _NombreComercialEmpresa As String = ""

    Public Property ToSetIDEmpleado As Integer = 0 'Determinar mi creador
    Public Property ToSetBeneficiario As String = ""

    Public Property ToSetIDChequeConcentradora As Integer = 0

    Public Property _IDDocumento As Integer = 0
    Public Property _Comprobantes As String = ""

    ''' <summary>
    ''' Starts as Initial, but only the field is set, so the clearing and locking in SetFormMode do
    ''' not happen until that method is called.
    ''' </summary>
    Private _TipoProcesamiento As StandardModuleTwo.ModeFlagsThree = StandardModuleTwo.ModeFlagsThree.Initial

    Public Property _LoadCamposPersonalizados As Integer = 0

    ''' <summary>
    ''' Stays 0 until SetExchangeRate is called, and only that method updates the caption.
    ''' </summary>
    Private _TipoCambio As Double = 0

    Private _Cache As New Hashtable
    Private _Contador As Integer = 0

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent has created the controls they hook
    ''' into.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Handlers are attached here rather than with Handles clauses, so each instance wires
        ' every event exactly once. Running these lines a second time on the same form would make
        ' each handler fire twice per event.
        AddHandler Me.FormClosing, AddressOf frm_FormClosing
        ' Load is the only trigger shown for the first data fetch, so the grids stay empty until
        ' CargaAsync finishes.
        AddHandler Me.Load, AddressOf frm_Load
        AddHandler BeneficiarioButtonEdit.ButtonClick, AddressOf BeneficiarioButtonEdit_ButtonClick
        AddHandler DIARIOBindingSource.CurrentChanged, AddressOf DIARIOBindingSource_CurrentChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler TipoMovimientoLookUpEdit.EditValueChanged, AddressOf TipoMovimientoLookUpEdit_EditValueChanged
        ' DoWork runs on a thread-pool thread. When the form was created on the UI thread,
        ' ProgressChanged and RunWorkerCompleted are raised back on that thread, which is why only
        ' the completed handler touches TELLAZA.
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.ProgressChanged, AddressOf CargaAsync_ProgressChanged
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler RepositoryItemLookUpEdit1.ButtonClick, AddressOf RepositoryItemLookUpEdit1_ButtonClick
        ' RepositoryItemLookUpEdit1 and RepositoryItemLookUpEdit2 share one KeyDown handler, so a
        ' key change there affects both editors.
        AddHandler RepositoryItemLookUpEdit1.KeyDown, AddressOf RepositoryItemLookUpEdit_KeyDown
        AddHandler RepositoryItemLookUpEdit2.KeyDown, AddressOf RepositoryItemLookUpEdit_KeyDown
        AddHandler RibbonControl1.SelectedPageChanged, AddressOf RibbonControl1_SelectedPageChanged
        AddHandler RepositoryItemCalcEdit1.ButtonClick, AddressOf RepositoryItemCalcEdit1_ButtonClick
        ' The MRU in-cell editor's KeyDown goes to the same method as GridView1.KeyDown, so keys
        ' typed in the editor and in the grid itself are handled alike.
        AddHandler RepositoryItemMRUEdit1.KeyDown, AddressOf GridView1_KeyDown
        AddHandler GridView2.CustomColumnDisplayText, AddressOf GridView2_CustomColumnDisplayText
        AddHandler GridView2.CustomRowCellEdit, AddressOf GridView2_CustomRowCellEdit
        AddHandler GridView2.RowCellStyle, AddressOf GridView2_RowCellStyle
        AddHandler GridView2.ShowingEditor, AddressOf GridView2_ShowingEditor
        AddHandler GridView1.FocusedColumnChanged, AddressOf GridView1_FocusedColumnChanged
        AddHandler GridView1.KeyDown, AddressOf GridView1_KeyDown
        AddHandler GridView1.RowUpdated, AddressOf GridView1_RowUpdated
        AddHandler RepositoryItemLookUpEdit4.ButtonClick, AddressOf RepositoryItemLookUpEdit4_ButtonClick
        AddHandler RepositoryItemLookUpEdit5.ButtonClick, AddressOf RepositoryItemLookUpEdit5_ButtonClick
        AddHandler CargaAsync2.DoWork, AddressOf CargaAsync2_DoWork
        ' Both background workers share one progress handler, so progress from either one arrives
        ' in the same method.
        AddHandler CargaAsync2.ProgressChanged, AddressOf CargaAsync_ProgressChanged
        AddHandler CargaAsync2.RunWorkerCompleted, AddressOf CargaAsync2_RunWorkerCompleted
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler RepositoryItemGridLookUpEdit1.ButtonClick, AddressOf RepositoryItemGridLookUpEdit1_ButtonClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
    End Sub

    Public Function GetCaption() As String
        ' Returns the stored name, not the window title, which carries a fixed prefix.
        Return _NombreComercialEmpresa
    End Function

    ''' <summary>
    ''' The title is built by plain concatenation. For example, "Norte" gives "Administrador de
    ''' Cheques - Norte", and "" gives "Administrador de Cheques - " with a trailing space.
    ''' </summary>
    Public Sub SetCaption(ByVal value As String)
        _NombreComercialEmpresa = value
        Me.Text = String.Concat("Administrador de Cheques - ", _NombreComercialEmpresa)
        ' The title is always rewritten, even for an empty name; the filtering bar item is added
        ' only when a name is given.
        If value <> "" Then
            ' This runs on every call with a non-empty value, not only the first, so repeated
            ' calls reach AddBarFirstRight repeatedly.
            CtrlGrid.FuncionesGridView.AddBarFirstRight(Me, "Checkbox filtering", "¿Filtrar los documentos que no puede acceder?")
        End If
    End Sub

    Public Function GetFormMode() As StandardModuleTwo.ModeFlagsThree
        Return _TipoProcesamiento
    End Function

    ''' <summary>
    ''' The field is stored before the Select, so GetFormMode reports the new mode even when the
    ''' Initial branch returns early.
    ''' </summary>
    Public Sub SetFormMode(ByVal value As StandardModuleTwo.ModeFlagsThree)
        _TipoProcesamiento = value
        Select Case value
            ' Initial is the only case with its own branch; every other value falls past End
            ' Select to the unlock lines.
            Case StandardModuleTwo.ModeFlagsThree.Initial
                ' Clearing removes the rows of TELLAZA's CHEQUES and DIARIO tables, so controls
                ' bound to them show nothing until new data is merged in.
                TELLAZA.CHEQUES.Clear()
                TELLAZA.DIARIO.Clear()
                ItemForIDCheque.Enabled = False
                ItemForIDDocumento.Enabled = False
                BeneficiarioButtonEdit.Properties.ReadOnly = True
                ' Ninguno empties the cheque and journal tables, disables the ID items and makes
                ' the payee editor read-only. This Return keeps the unlock lines below from
                ' running; without it the form would stay editable with no data loaded.
                Return
        End Select
        ' Every mode other than Ninguno reaches here and re-enables what Ninguno locked, so
        ' leaving Ninguno restores editing.
        ItemForIDCheque.Enabled = True
        ItemForIDDocumento.Enabled = True
        BeneficiarioButtonEdit.Properties.ReadOnly = False
    End Sub

    Public Function GetExchangeRate() As Double
        Return _TipoCambio
    End Function

    ''' <summary>
    ''' No range check is made: 0 and negative rates are stored and shown as given, e.g. 0 gives
    ''' "Tipo de Cambio: 0".
    ''' </summary>
    Public Sub SetExchangeRate(ByVal value As Double)
        _TipoCambio = value
        ' The rate is appended in the current culture's default Double format, e.g. 17.25 shows as
        ' "Tipo de Cambio: 17.25", or "17,25" under a comma-decimal culture.
        ItemForTipoCambio.Text = String.Concat("Tipo de Cambio: ", _TipoCambio)
    End Sub

#Region "Botones de accion teclado ATAJOS DE TECLADO / PARA TECLAS ESPECIFICAS DE ESPECIALES"

    ''' <summary>
    ''' keyData carries modifier flags, so only a bare Escape matches the case below. Shift+Escape
    ''' equals Keys.Escape Or Keys.Shift and does not close the form.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean

        Select Case keyData
            ' Escape closes the form, but the key is still passed to the base handler and its
            ' result is returned unchanged.
            Case Keys.Escape
                Me.Close()
        End Select

        ' Passing every key to the base keeps normal dialog handling such as Tab navigation. For
        ' Escape, that handling runs after Close has been requested.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

    Private Sub frm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws InvalidOperationException if CargaAsync is still busy. Load is raised
    ''' once per form instance, so this call runs once.
    ''' </summary>
    Private Sub frm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargaAsync.RunWorkerAsync()
    End Sub

    Private Sub BeneficiarioButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub DIARIOBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TipoMovimientoLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CargaAsync_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and TELLAZA takes them in RunWorkerCompleted.
        Dim Datos As New DataSet()
        ' The connection is never opened here. Each Fill opens it when closed and closes it again,
        ' so the loop below makes seven open/close cycles inside one Using.
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            ' The seven table names are fixed literals, and each becomes both the source table in
            ' the query and the name of the DataTable filled in Datos.
            For Each Tabla In {"CHEQUES", "DIARIO", "TiposMovimiento", "Sucursales", "Bancos", "CUENTAS2", "Catalogos1"}
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM " & Tabla, Conexion)
                    ' Fill creates a DataTable named after Tabla on its first use and adds the
                    ' result rows to it. A failing query throws out of DoWork and ends up in
                    ' e.Error.
                    Adaptador.Fill(Datos, Tabla)
                End Using
            Next
        End Using
        ' The filled DataSet is handed to RunWorkerCompleted through e.Result. It is never touched
        ' on this thread after that.
        e.Result = Datos
    End Sub

    Private Sub CargaAsync_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub CargaAsync_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Reading e.Result when DoWork threw would rethrow the exception, so the error is checked
        ' first. Its message replaces the window title, and nothing is merged.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' Because preserveChanges is False, incoming rows overwrite TELLAZA rows with the same
        ' primary key; tables without a key get the rows appended. MissingSchemaAction.Ignore
        ' drops any loaded table or column that TELLAZA's schema lacks.
        TELLAZA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Receives KeyDown from two lookup editors; the sender argument tells which one raised it.
    ''' </summary>
    Private Sub RepositoryItemLookUpEdit_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub RibbonControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RepositoryItemCalcEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Receives keys both from GridView1 and from RepositoryItemMRUEdit1 while it is editing a
    ''' cell, so sender may be either the grid view or the editor.
    ''' </summary>
    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub GridView2_CustomColumnDisplayText(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView2_CustomRowCellEdit(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView2_RowCellStyle(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView2_ShowingEditor(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit4_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit5_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CargaAsync2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub CargaAsync2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemGridLookUpEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
