' A Windows Forms payroll screen that loads its lookup and payroll tables in the background and
' exposes the employee, payroll, note and state values to the code that opens it. The constructor
' wires every event by hand. Load starts the CargaAsync worker, which reads the tables into a
' separate DataSet. On completion, that DataSet is merged into the SYSAVIA_RRHH DataSet the form
' is bound to. SetEstadoNomina keeps the stored state and the layout's enabled state in step, and
' clears the payroll tables when the state goes back to Initial.
Imports DevExpress.XtraSplashScreen
Imports MB_Engineer_ClassLibrary
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports ElraDor
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Office.Crypto
Imports DevExpress.XtraEditors.Controls
Namespace Singletons
Public Class PayrollForm

    ''' <summary>
    ''' Backing field for GetIdEmpleadoRequerido and SetIdEmpleadoRequerido. It is separate from the
    ''' public _IDEmpleado property, so assigning one does not change the other; mIDNomina and
    ''' _IDNomina are separate in the same way.
    ''' </summary>
    Private mIDEmpleado As Integer = PrimaryResource.GetConstant(1286240)
    Private mIDNomina As Integer = PrimaryResource.GetConstant(1286244)

    Public Property _IDEmpleado As Integer = PrimaryResource.GetConstant(1286248)
    Public Property _IDNomina As Integer = PrimaryResource.GetConstant(1286252)
    Public Property _IDNominaInfo As Integer = PrimaryResource.GetConstant(1286256)

    Private _Nota As String = ""

    ''' <summary>
    ''' A nonzero constant means True and zero means False.
    ''' </summary>
    Dim UseExternalCatalogs As Boolean = PrimaryResource.GetConstant(1286260) <> 0

    Dim dtEmpleados As New DataTable("Empleados")
    Dim bsEmpleados As New BindingSource

    Public Property DigitosRedondeoDias As Integer = PrimaryResource.GetConstant(1286264)

    Private historial As HistoryTracker

    ''' <summary>
    ''' Assigned directly, so the table clearing and enabling in SetEstadoNomina do not run for this
    ''' starting value; they run only on a later call to that setter.
    ''' </summary>
    Private estadoNomina As StandardModuleTwo.ModeFlagsThree = CType(PrimaryResource.GetConstant(1286268), StandardModuleTwo.ModeFlagsThree)

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Several controls share one handler: SalarioDiario and SalarioHora share one,
        ' DiasJornada, Faltas and Incapcidades share one, and BarButtonItem2, 3, 4 and 5 share
        ' one. A change to a shared handler affects every control listed for it.
        AddHandler Me.FormClosing, AddressOf RRHH_IncapacidadesNew_FormClosing
        AddHandler Me.Load, AddressOf PayrollForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler RepositoryItemLookUpEdit1.ButtonPressed, AddressOf RepositoryItemLookUpEdit1_ButtonPressed
        AddHandler SalarioDiarioSpinEdit.ButtonPressed, AddressOf SalarioDiarioSpinEdit_ButtonPressed
        AddHandler DiasJornadaSpinEdit.EditValueChanged, AddressOf DiasJornadaSpinEdit_EditValueChanged
        AddHandler FaltasSpinEdit.EditValueChanged, AddressOf DiasJornadaSpinEdit_EditValueChanged
        AddHandler IncapcidadesSpinEdit.EditValueChanged, AddressOf DiasJornadaSpinEdit_EditValueChanged
        AddHandler SalarioHoraSpinEdit.ButtonPressed, AddressOf SalarioDiarioSpinEdit_ButtonPressed
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler AreaLookUpEdit.ButtonPressed, AddressOf AreaLookUpEdit_ButtonPressed
        AddHandler ZonaLookUpEdit.ButtonPressed, AddressOf ZonaLookUpEdit_ButtonPressed
        AddHandler NumSucLookUpEdit.ButtonPressed, AddressOf NumSucLookUpEdit_ButtonPressed
        AddHandler RegistroPatronalLookUpEdit.ButtonPressed, AddressOf RegistroPatronalLookUpEdit_ButtonPressed
        AddHandler IDPuestoLookUpEdit.ButtonPressed, AddressOf IDPuestoLookUpEdit_ButtonPressed
        ' DoWork runs on a thread-pool thread, so it must not touch controls. RunWorkerCompleted
        ' is raised back on the UI thread because the worker is started from the Load event.
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.ProgressChanged, AddressOf FormCargaDatos_ProgressChanged
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf FormCargaDatos_RunWorkerCompleted
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BancoPagoLookUpEdit.ButtonPressed, AddressOf BancoPagoLookUpEdit_ButtonPressed
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler TipoIncapacidadLookUpEdit.ButtonPressed, AddressOf TipoIncapacidadLookUpEdit_ButtonPressed
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler TipoJornadaLookUpEdit.ButtonPressed, AddressOf TipoJornadaLookUpEdit_ButtonPressed
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler DomingosTextEdit.EditValueChanged, AddressOf DomingosTextEdit_EditValueChanged

    End Sub

    ''' <summary>
    ''' On zero it shows the warning and still returns 0, so the caller must test for 0 before using
    ''' the value.
    ''' </summary>
    Public Function GetIdEmpleadoRequerido() As Integer
        If mIDEmpleado = 0 Then
            AppSettings.ShowMessage(SecondaryResource.GetString2(3247488), CType(PrimaryResource.GetConstant(1284440), MessageBoxButtons), CType(PrimaryResource.GetConstant(1284444), MessageBoxIcon))
        End If
        Return mIDEmpleado
    End Function

    ''' <summary>
    ''' Takes any value without checking it; storing 0 makes the next GetIdEmpleadoRequerido call
    ''' show the warning.
    ''' </summary>
    Public Sub SetIdEmpleadoRequerido(ByVal value As Integer)
        mIDEmpleado = value
    End Sub

    ''' <summary>
    ''' Same pattern as the employee getter: it warns on 0 but still returns 0.
    ''' </summary>
    Public Function GetIdNominaRequerida() As Integer
        If mIDNomina = 0 Then
            AppSettings.ShowMessage(SecondaryResource.GetString2(3247571), CType(PrimaryResource.GetConstant(1284448), MessageBoxButtons), CType(PrimaryResource.GetConstant(1284452), MessageBoxIcon))
        End If
        Return mIDNomina
    End Function

    Public Sub SetIdNominaRequerida(ByVal value As Integer)
        mIDNomina = value
    End Sub

    ''' <summary>
    ''' Returns the last value passed to SetTextoNota, not the text currently shown in the editor.
    ''' </summary>
    Public Function GetTextoNota() As String
        Return _Nota
    End Function

    ''' <summary>
    ''' The field is stored first and then pushed into the editor that ScreenMembers returns, so the
    ''' getter and the editor match right after this call.
    ''' </summary>
    Public Sub SetTextoNota(ByVal value As String)
        _Nota = value
        EditValues.SetEditValue(ScreenMembers.GetCategoria1TextEdit(Me), _Nota)
    End Sub

    Public Function GetEstadoNomina() As StandardModuleTwo.ModeFlagsThree
        Return estadoNomina
    End Function

    ''' <summary>
    ''' The new state is stored before the Select runs. For example, Initial clears NominaInfo and
    ''' NominaPrestaciones in SYSAVIA_RRHH and sets the layout's enabled state from one constant.
    ''' Any other state leaves both tables intact and takes its enabled state from a second
    ''' constant.
    ''' </summary>
    Public Sub SetEstadoNomina(ByVal value As StandardModuleTwo.ModeFlagsThree)
        estadoNomina = value
        ' Only Initial (none) clears the two lists; every other state takes the same Else branch.
        Select Case value
            Case StandardModuleTwo.ModeFlagsThree.Initial
                TableSetup.Clear(TableAccessor.GetNominaInfoTable(ScreenMembers.GetSYSAVIA_RRHH(Me)))
                TableSetup.Clear(TableAccessor.GetNominaPrestacionesTable(ScreenMembers.GetSYSAVIA_RRHH(Me)))
                EnabledStateSetter.SetEnabled(ScreenMembers.GetDataLayoutControl1(Me), PrimaryResource.GetConstant(1284456) <> 0)
            Case Else
                EnabledStateSetter.SetEnabled(ScreenMembers.GetDataLayoutControl1(Me), PrimaryResource.GetConstant(1284460) <> 0)
        End Select
    End Sub

    ''' <summary>
    ''' The whole keyData, modifiers included, is compared as an integer, so a key held with Shift
    ''' or Ctrl matches only if the constant includes those bits. The key is always passed on to the
    ''' base class, so its normal handling still happens after the help opens.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If CInt(keyData) = PrimaryResource.GetConstant(1284492) Then
            ScreenHelp.OpenHelp(Me)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub RRHH_IncapacidadesNew_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub PayrollForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' RunWorkerAsync throws if the worker is already running; the IsBusy check turns a
        ' repeated Load into a no-op.
        If Not CargaAsync.IsBusy Then CargaAsync.RunWorkerAsync()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit1_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    ''' <summary>
    ''' Also receives SalarioHoraSpinEdit's button presses.
    ''' </summary>
    Private Sub SalarioDiarioSpinEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    ''' <summary>
    ''' Raised by the DiasJornada, Faltas and Incapcidades editors alike, so the sender tells which
    ''' one changed.
    ''' </summary>
    Private Sub DiasJornadaSpinEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Handles BarButtonItem2, 3, 4 and 5.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub AreaLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub ZonaLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub NumSucLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub RegistroPatronalLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub IDPuestoLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    ''' <summary>
    ''' The table names are passed to LeerTablas, and its result becomes e.Result for the completion
    ''' handler to cast to a DataSet.
    ''' </summary>
    Private Sub CargaAsync_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Off the UI thread: the tables the binding sources show, into a DataSet of their own.
        e.Result = LeerTablas("RRHH_NominaInfo", "RRHH_NominaPrestaciones", "RRHH_RegistrosPatronales", "Sucursales", "Areas", "RRHH_SalariosMinimos", "RRHH_Puestos", "RRHH_Prestaciones", "Bancos")
    End Sub

    Private Sub FormCargaDatos_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub FormCargaDatos_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' On failure the error text replaces the window title and nothing is merged, so
        ' SYSAVIA_RRHH keeps whatever it already held.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite the current values of rows with the
        ' same key. MissingSchemaAction.Ignore drops any table or column that SYSAVIA_RRHH does
        ' not already define instead of adding it.
        SYSAVIA_RRHH.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BancoPagoLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TipoIncapacidadLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub TipoJornadaLookUpEdit_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub DomingosTextEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
