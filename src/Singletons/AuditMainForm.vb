' Hosts an audit form that, once shown, fills its DataSet Auditoria_DS from a background load. The
' constructor builds the designer controls, sets Aplicacion.Name, creates an AuditSampleForm
' helper, passes itself to CalendarioForm and attaches its event handlers with AddHandler. Load
' starts the CargaDS BackgroundWorker. Its DoWork handler reads the tables off the UI thread.
' RunWorkerCompleted then runs on the UI thread and either merges the tables into Auditoria_DS or
' shows the error in the title bar. Callers can set and read a separate year value, Ejercicio,
' through SetRecordId and GetRecordId.
Namespace Singletons
Public NotInheritable Class AuditMainForm

    Public Property IDAuditoriaProyecto As Integer

    ''' <summary>
    ''' Starts as the year of the local clock at the moment the form is constructed, and changes
    ''' only through SetRecordId. It is not recalculated if the form stays open into a new year.
    ''' </summary>
    Dim Ejercicio As Integer = Year(Now)

    ''' <summary>
    ''' Variable indicadora de la Subcuenta Mayor actual
    ''' </summary>
    Public Property SubcuentaMayor As String

    'Objetos Auxiliares
    Private bdPregunta As New AuditoriaForm
    ''' <summary>
    ''' Left as Nothing until the constructor assigns it. By contrast, bdPregunta above is created
    ''' by its field initializer, which runs before the constructor body and therefore before
    ''' Aplicacion.Name is set.
    ''' </summary>
    Private BF_Aux As AuditSampleForm

    ''' <summary>
    ''' Constructor de la forma
    ''' </summary>
    Public Sub New()

        'Esta llamada es exigida por el diseñador.
        InitializeComponent()

        'Necesario para poder seleccionar el par Trail/Name de la Bitácora
        Aplicacion.Name = "BF"
        ' Created after Aplicacion.Name is assigned, so anything this helper reads from Aplicacion
        ' while being built already sees "BF". Moving it above that line changes what it sees.
        BF_Aux = New AuditSampleForm
        'Agrega cualquier inicialización después de la llamada a InitializeComponent().
        Call CalendarioForm(Me)

        ' Handlers are attached here rather than with Handles clauses, so each is connected once
        ' per form instance. Adding another AddHandler for the same event would make that handler
        ' run twice.
        AddHandler Me.FormClosing, AddressOf AuditMainForm_FormClosing
        AddHandler Me.Load, AddressOf AuditMainForm_Load
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf XtraTabControl1_SelectedPageChanged
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler GridView4.DoubleClick, AddressOf GridView4_DoubleClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler XtraTabControl2.SelectedPageChanged, AddressOf XtraTabControl2_SelectedPageChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler CargaDS.DoWork, AddressOf CargaDS_DoWork
        AddHandler CargaDS.ProgressChanged, AddressOf CargaDS_ProgressChanged
        AddHandler CargaDS.RunWorkerCompleted, AddressOf CargaDS_RunWorkerCompleted
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
    End Sub

    ''' <summary>
    ''' Despite its name, this writes the year field Ejercicio and replaces the default taken from
    ''' the clock; IDAuditoriaProyecto is left untouched.
    ''' </summary>
    Public Sub SetRecordId(ByVal value As Integer)
        Ejercicio = value
    End Sub

    ''' <summary>
    ''' Returns Ejercicio, which is the construction-time year unless SetRecordId has been called
    ''' since.
    ''' </summary>
    Public Function GetRecordId() As Integer
        Return Ejercicio
    End Function

    Private Sub AuditMainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Starts the load once per form. RunWorkerAsync throws InvalidOperationException while CargaDS
    ''' is still busy, so starting it from anywhere else needs an IsBusy check first.
    ''' </summary>
    Private Sub AuditMainForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargaDS.RunWorkerAsync()
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView4_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub XtraTabControl2_SelectedPageChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    ''' <summary>
    ''' Any exception thrown by LeerTablas is caught by the BackgroundWorker and arrives as e.Error
    ''' in CargaDS_RunWorkerCompleted, instead of ending the worker thread.
    ''' </summary>
    Private Sub CargaDS_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and Auditoria_DS takes them in RunWorkerCompleted.
        e.Result = LeerTablas("Universo", "AUDITORIA_Proyectos", "ResumenProyecto", "DetalleCuenta", "DetalleComprobantes")
    End Sub

    Private Sub CargaDS_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub CargaDS_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Reading e.Result after the worker failed would rethrow, so the error is checked first.
        ' The message replaces the form caption and Auditoria_DS keeps whatever it held before.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' This runs on the UI thread because the worker was started from Load. With
        ' preserveChanges set to False, incoming rows overwrite rows in Auditoria_DS that share a
        ' primary key, including pending edits. MissingSchemaAction.Ignore drops any table or
        ' column that Auditoria_DS does not already define, instead of adding it.
        Auditoria_DS.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
