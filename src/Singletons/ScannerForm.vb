' Holds the state behind a barcode-scanning screen: a RawInput instance, Hashtables for readers
' and their names, DataSets and a DataTable for loaded data, a counter, and file paths built from
' the application folder and AppConfig.GetDatabaseName(). The constructor builds the designer
' controls and then subscribes handlers to the form's Load and FormClosing events, toolbar items,
' a button, the CodigoText editor, Timer1 and the GuardarBW background worker. The nested classes
' carry data: one scan reading with its source row, one product record, and import progress with
' an error table.
Imports RawInput_dll
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress

Namespace Singletons
Public NotInheritable Class ScannerForm
    Private ri As RawInput
    Public Property CaptureOnlyInForeground As Boolean = False '--Este solo es valido cuando NO Se usa RawInputTarget

    ''' <summary>
    ''' Hashtable keys and values are typed as Object, so callers must cast what they read back.
    ''' Both tables start empty rather than Nothing, so lookups work before anything replaces them.
    ''' </summary>
    Public Property Lectores As Hashtable = New Hashtable
    Public Property LectoresNombre As Hashtable = New Hashtable
    Public Property ZonaEscaneo As String = ""
    Public Property LeyendoLectores As Boolean = False

    Public Property IDDocumentoConteo As Integer = 0

    '---Variable Para almacenar los Datos
    Dim dsExcel As System.Data.DataSet = New System.Data.DataSet
    Dim DtExcel As DataTable
    Dim dsCatalogo As System.Data.DataSet = New System.Data.DataSet
    Dim CargaBW As System.ComponentModel.BackgroundWorker = New System.ComponentModel.BackgroundWorker

    Dim zzz As Integer = 0 'Contador de Eventos

    ''' <summary>
    ''' The path is built once, when the instance is constructed. For example, an application folder
    ''' of C:\App and a database name of X give C:\App\Recursos\InventarioCacheLocalX. Changing the
    ''' database name afterwards does not update this value.
    ''' </summary>
    Public Property FileNameLocal As String = String.Format("{0}\Recursos\InventarioCacheLocal{1}", My.Application.Info.DirectoryPath, AppConfig.GetDatabaseName())
    Public Property FileNameLocalAutoSave As String = String.Format("{0}\Recursos\InventarioCacheLocal_Autosave{1}", My.Application.Info.DirectoryPath, AppConfig.GetDatabaseName())
    ''' <summary>
    ''' Unlike the two paths above, this one is not prefixed with the application folder. Any file
    ''' call that uses it resolves it against the process's current directory.
    ''' </summary>
    Public Property FileNameCatalogoProductos As String = String.Format("Recursos\CatalogoDeTorrarenLocal{0}", AppConfig.GetDatabaseName())

    Dim htLecturas As Hashtable = New Hashtable

    Public Property Sincronizando As Boolean = False

    ''' <summary>
    ''' InitializeComponent has to run first because it creates the controls. Before that,
    ''' BarButtonItem1, GuardarBW and the others are still Nothing, and AddHandler on them would
    ''' throw a NullReferenceException.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        AddHandler Me.FormClosing, AddressOf LimpiarEn_FormClosing
        AddHandler Me.Load, AddressOf ScannerForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        ' DoWork runs on a thread-pool thread, so it must not touch controls directly.
        ' RunWorkerCompleted is raised on the synchronization context of the thread that called
        ' RunWorkerAsync, which is the place to return results to the UI.
        AddHandler GuardarBW.DoWork, AddressOf GuardarBW_DoWork
        AddHandler GuardarBW.RunWorkerCompleted, AddressOf GuardarBW_RunWorkerCompleted
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        ' CodigoText gets two handlers: KeyDown fires on every key press, and EditValueChanged
        ' fires whenever the editor's value changes.
        AddHandler CodigoText.KeyDown, AddressOf CodigoText_KeyDown
        AddHandler CodigoText.EditValueChanged, AddressOf CodigoText_EditValueChanged
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick

    End Sub

    ''' <summary>
    ''' Pairs one scanned value with the DataSet and DataRow it relates to. It also records which
    ''' reader produced it, in which zone, when, and the quantity as a Double.
    ''' </summary>
    Public NotInheritable Class ScanReading
        Public Property SourceSet As System.Data.DataSet
        Public Property SourceRow As System.Data.DataRow
        Public Property IDLector As String
        Public Property NombreEscaneador As String
        Public Property ZonaEscaneo As String
        Public Property Lectura As String
        Public Property Fecha As DateTime
        Public Property Cantidad As Double
    End Class

    ''' <summary>
    ''' The string members that start as "" can be concatenated or compared without a Nothing check.
    ''' IDLector, Lectura, NombreEscaneador and ZonaEscaneo have no initializer and start as
    ''' Nothing. Cantidad defaults to 1, so a record built without a quantity counts as one unit.
    ''' </summary>
    Public NotInheritable Class ProductRecord
        Public Property ID As Integer
        Public Property IDProducto As String = ""
        Public Property NumeroSerie As String = ""
        Public Property Resultado As String = ""
        Public Property IDLector As String
        Public Property Lectura As String
        Public Property Fecha As DateTime
        Public Property Cantidad As Double = 1
        Public Property NombreEscaneador As String
        Public Property ZonaEscaneo As String
        Public Property Precio As Double
        Public Property NombreProducto As String = ""
        Public Property TipoProducto As String = ""
        Public Property Categoria As String = ""
    End Class

    Public NotInheritable Class ImportProgress
        Public Property PorcentajeAvance As Integer
        Public Property RegistrosProcesados As Integer
        Public Property TotalRegistros As Integer
        Public Property UltimoMensaje As String
        Public Property dtErrores As DataTable = New DataTable("Errores")

        ''' <summary>
        ''' The dtErrores initializer runs before this body, so the table already exists when the
        ''' columns are added. Each instance gets its own table with two String columns, Producto
        ''' then Error, and rows added by position must follow that order.
        ''' </summary>
        Sub New()
            Dim colProducto As DataColumn = Me.dtErrores.Columns.Add("Producto", GetType(String))
            Dim colError As DataColumn = Me.dtErrores.Columns.Add("Error", GetType(String))
        End Sub
    End Class

    Private Sub LimpiarEn_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub ScannerForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GuardarBW_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub GuardarBW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CodigoText_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub CodigoText_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
