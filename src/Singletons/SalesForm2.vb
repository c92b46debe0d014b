' Holds the sales form's state: document ids, branch numbers, defaults for payment, printing and
' movement types, and helper objects, all seeded during field initialization from PrimaryResource
' and SecondaryResource lookups. Branch selection goes through SetCurrentNumSuc. It compares the
' new number with the default branch and, when they differ, writes the chosen branch to the
' settings store, plus the previous branch when that passes a threshold. It also posts a message
' to the history tracker. SetLastId keeps the last document id and mirrors it in a status-bar
' caption, and the constructor builds the controls before starting the scheduled and offline
' synchronization objects.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Drawing.Imaging
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports System.Management
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports Microsoft.AspNet.SignalR.Client
Imports DevExpress.XtraLayout
Imports System.ComponentModel.Design
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.ViewInfo

Namespace Singletons
Partial Public NotInheritable Class SalesForm2
#Region "Propiedades"
Private _LastIDDocumento As Integer = PrimaryResource.GetConstant(1129684)
Private _LastSavedIDDocumento As Integer = PrimaryResource.GetConstant(1129688)
Public Property LastSavedIDDocumento() As Integer
    Get
        Return _LastSavedIDDocumento
    End Get
    Set(ByVal value As Integer)
        _LastSavedIDDocumento = value
    End Set
End Property

''' <summary>
''' Stores the id, then rebuilds LastIDLbl's caption from a translated template, placing the value
''' in an argument array whose size and slot both come from PrimaryResource constants. Because it
''' sets the label's Caption, calling it before InitializeComponent would throw a
''' NullReferenceException.
''' </summary>
Public Sub SetLastId(ByVal value As Integer)
    _LastIDDocumento = value
    Dim label As DevExpress.XtraBars.BarStaticItem = Me.LastIDLbl
    Dim text As String = Localizer.Translate(SecondaryResource.GetString2(248910), SecondaryResource.GetString2(2436255))
    Dim args As Object() = ArrayFactory.Create(PrimaryResource.GetConstant(1120356))
    args(PrimaryResource.GetConstant(1120360)) = value
    label.Caption = AppSettings.FormatText(text, args)
End Sub

''' <summary>
''' Reads the field only and never touches the label; LastSavedIDDocumento is a separate value that
''' SetLastId does not change.
''' </summary>
Public Function GetLastId() As Integer
    Return _LastIDDocumento
End Function

''' <summary>
''' Boolean members here are seeded by testing a PrimaryResource constant against zero, so any
''' nonzero constant gives True.
''' </summary>
Public Property ShouldRestart As Boolean = (PrimaryResource.GetConstant(1129692) <> 0)
Public Property _LastIDDocumentoDR As DataRow
Public Property _LastRFC As String = ""
Public Property _LastNumSuc As Integer = PrimaryResource.GetConstant(1129696)
Public Property TotalVenta As Double = PrimaryResource.GetDouble(1129700)
Public Property _CambioDinero As Double = PrimaryResource.GetDouble(1129708)
Public Property _CambioDineroEntregado As Double = PrimaryResource.GetDouble(1129716)
Private _CurrentNumSuc As Integer = PrimaryResource.GetConstant(1129724)
''' <summary>
''' Joins a resource string with the startup folder path once, when the form is constructed.
''' </summary>
Private _EstacionTrabajo As String = TextJoin.Concat(SecondaryResource.GetString2(2879339), StartupFolder.GetPath())
Private _Bandera1 As Boolean = (PrimaryResource.GetConstant(1129728) <> 0)
Public Property AllowDocking As Boolean = (PrimaryResource.GetConstant(1129732) <> 0)
Public Property _SetClienteHuella As Integer = PrimaryResource.GetConstant(1129736)
Private _NumSucPredeterminada As Integer = PrimaryResource.GetConstant(1129740)

Public Function GetCurrentNumSuc() As Integer
    Return _CurrentNumSuc
End Function

''' <summary>
''' The field is updated before the comparison, so it holds the new value either way. If it differs
''' from GetDefaultNumSuc, the previous branch from ScreenMembers is saved only when above a
''' constant threshold, the current branch is saved under its own key, RefreshSucursal runs, and the
''' history shows a message with the number. The Return then skips the default-branch message. When
''' the value equals the default, no settings are written.
''' </summary>
Public Sub SetCurrentNumSuc(ByVal value As Integer)
    _CurrentNumSuc = value
    If _CurrentNumSuc <> GetDefaultNumSuc() Then
        If ScreenMembers.GetLastNumSuc(Me) > PrimaryResource.GetConstant(1120364) Then
            ScreenSettings.SetEntry(GetSettingsStore(), SecondaryResource.GetString2(70811), ScreenMembers.GetLastNumSuc(Me))
        End If
        ScreenSettings.SetEntry(GetSettingsStore(), SecondaryResource.GetString2(70543), _CurrentNumSuc)
        RefreshSucursal()
        Dim historial As HistoryTracker = _Historial
        Dim text As String = Localizer.Translate(SecondaryResource.GetString2(2852600), SecondaryResource.GetString2(2852621))
        Dim args As Object() = ArrayFactory.Create(PrimaryResource.GetConstant(1120368))
        args(PrimaryResource.GetConstant(1120372)) = _CurrentNumSuc
        historial.SetText(AppSettings.FormatText(text, args))
        Return
    End If
    _Historial.SetText(Localizer.Translate(SecondaryResource.GetString2(2852662), SecondaryResource.GetString2(2852697)))
End Sub

''' <summary>
''' Returns _NumSucPredeterminada, not the _DefaultNumSuc property; SetDefaultNumSuc only changes
''' what later SetCurrentNumSuc calls compare against and persists nothing.
''' </summary>
Public Function GetDefaultNumSuc() As Integer
    Return _NumSucPredeterminada
End Function

Public Sub SetDefaultNumSuc(ByVal value As Integer)
    _NumSucPredeterminada = value
End Sub

Public Property _DefaultNumSuc As Integer = PrimaryResource.GetConstant(1129744)
Public Property _DefaultCondiciones As String = SecondaryResource.GetString2(2852754)
Public Property _DefaultMetodoPago As String = SecondaryResource.GetString2(234904)
Public Property _DefaultTipoMovimiento As Integer = PrimaryResource.GetConstant(1129748)
Public Property _DefaultTipoMovimientoFactura As Integer = PrimaryResource.GetConstant(1129752)
Public Property _DefaultPrintAction As Integer = PrimaryResource.GetConstant(1129756)
Public Property _DefaultPrintType As Integer = PrimaryResource.GetConstant(1129760)
Public Property _DefaultCobroAction As Integer = PrimaryResource.GetConstant(1129764)
Public Property _ListadoMetodosPago As String = ""
Public Property _AvisoCorte As Double = PrimaryResource.GetDouble(1129768)
Public Property _EscaneoAgrupado As Boolean = (PrimaryResource.GetConstant(1129776) <> 0)
Public Property _ShowEstadisticas As Integer = PrimaryResource.GetConstant(1129780)
Public Property _VersionCobroPOS As Integer = PrimaryResource.GetConstant(1129784)
''' <summary>
''' CType casts the integer constant to the enum without checking that it is a defined member.
''' </summary>
Public Property ModoVenta As WorkerPool.PollInterval = CType(PrimaryResource.GetConstant(1129788), WorkerPool.PollInterval)
Public Property Bascula As ScaleReader = New ScaleReader
Private _SincronizacionProgramada As ScheduledSyncSettings = New ScheduledSyncSettings
Private _SincronizacionOffline As OfflineSyncSettings = New OfflineSyncSettings
Friend Property LookupsDinamicosDetalleCompras As GridBindingHolder
Public Property IsEditableDoc As Boolean = (PrimaryResource.GetConstant(1129792) <> 0)
Public Property CuentaBancaria As String = SecondaryResource.GetString2(412952)
Private _Historial As HistoryTracker
Friend Property POS_Complementos As DataSetHolder

Public Property Localizer As Localizer = New Localizer(Me)
Public Property CurrentGrupo() As String = ""
Public Property CurrentCategoria() As String = ""
Private _Bandera2 As Boolean = (PrimaryResource.GetConstant(1129796) <> 0)
Private _Tabla As Hashtable = New Hashtable
Private _Bandera3 As Boolean = (PrimaryResource.GetConstant(1129800) <> 0)
Public Property SnoozeVentaSuspendida As Integer = PrimaryResource.GetConstant(1129804)

''' <summary>
''' New Date throws ArgumentOutOfRangeException if the three constants do not form a valid year,
''' month and day, which would fail construction of the form.
''' </summary>
Public Property SnoozeVentaSuspendidaDate As Date = New Date(PrimaryResource.GetConstant(1129808), PrimaryResource.GetConstant(1129812), PrimaryResource.GetConstant(1129816))

Public Enum StartMode As Integer
    First = 0
    Second = 1
    Third = 2
End Enum

#End Region

''' <summary>
''' Field initializers run before InitializeComponent, so controls such as LastIDLbl are still
''' Nothing while they run. Localizer receives the form before its controls exist.
''' </summary>
Public Sub New()
    InitializeComponent()
    ' Both sync objects already exist from their field initializers; they are started here,
    ' scheduled before offline, only once the controls are built.
    _SincronizacionProgramada.Iniciar()
    _SincronizacionOffline.Iniciar()
End Sub

''' <summary>
''' The store the branch settings are written to: the program's settings.
''' </summary>
Private Function GetSettingsStore() As Object
    Return My.Settings
End Function

Private Sub RefreshSucursal()
End Sub

End Class
End Namespace
