' Holds the application's shared form references, services and settings in one module so that any
' code can reach them without passing them around. A shared constructor fills a handful of these
' values the first time the module is touched: working folder, error alerter, currency info,
' version, downloader, server time, worker pool, language string and localizer. It does this
' partly through the setters of AppGlobalsSetup. Every other field or property stays Nothing, or
' Date's default for a Date, until other code assigns it. No getter creates or checks its value.
Option Explicit On
Imports DPUruNet
Imports RawInput_dll
Imports FastColoredTextBoxNS
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Namespace Singletons
''' <summary>
''' Members of a VB Module are shared, so every caller sees the same single copy of each field, and
''' any first access to a member runs Sub New beforehand.
''' </summary>
Public Module AppGlobals
    Public Catalog As MainMenuForm
    ''' <summary>
    ''' The underlying values are explicit and spaced 1000 apart, so converting Level3000 to Integer
    ''' gives 3000 rather than the default index 2.
    ''' </summary>
    Public Enum PriorityLevel
        Level1000 = 1000
        Level2000 = 2000
        Level3000 = 3000
        Level4000 = 4000
        Level5000 = 5000
    End Enum
    Private m_ComprasFrm As DocumentsForm2
    ''' <summary>
    ''' Like every property in this module, this is a plain pass-through to its backing field, with
    ''' no validation, so assigning Nothing simply clears the stored form.
    ''' </summary>
    Public Property ComprasFrm() As DocumentsForm2
        Get
            Return m_ComprasFrm
        End Get
        Set(value As DocumentsForm2)
            m_ComprasFrm = value
        End Set
    End Property
    Private m_ComprasMainFrmV2 As MainForm
    Public Property ComprasMainFrmV2() As MainForm
        Get
            Return m_ComprasMainFrmV2
        End Get
        Set(value As MainForm)
            m_ComprasMainFrmV2 = value
        End Set
    End Property
    Private m_LastComprasFrm As ApprovalRibbonForm
    Public Property LastComprasFrm() As ApprovalRibbonForm
        Get
            Return m_LastComprasFrm
        End Get
        Set(value As ApprovalRibbonForm)
            m_LastComprasFrm = value
        End Set
    End Property
    ''' <summary>
    ''' Public fields such as this one are never set by Sub New and stay Nothing until outside code
    ''' assigns them, so callers must check before use.
    ''' </summary>
    Public InventoryForm As ChequeMovementsForm
    Public PriceList As DocumentsForm3
    Private m_VentasMainFrmV2 As MainRibbonForm4
    Public Property VentasMainFrmV2() As MainRibbonForm4
        Get
            Return m_VentasMainFrmV2
        End Get
        Set(value As MainRibbonForm4)
            m_VentasMainFrmV2 = value
        End Set
    End Property
    Public CustomerForm As PayrollForm2
    Public ProductForm As MainRibbonForm5
    Public ClientForm As PlanningRibbonForm
    Public Billing As AuditMainForm
    Public Accounts As ProductionOrdersForm
    Public TaxSettings As NotificationsForm
    Public PrinterService As PrinterServiceType
    Private m_DirectorioTrabajo As String
    ''' <summary>
    ''' Filled once at start-up from StartupFolder.GetPath() by the first step of Sub New, before
    ''' any other value is created.
    ''' </summary>
    Public Property _DirectorioTrabajo() As String
        Get
            Return m_DirectorioTrabajo
        End Get
        Set(value As String)
            m_DirectorioTrabajo = value
        End Set
    End Property
    ''' <summary>
    ''' Sub New builds this alerter directly, without an AppGlobalsSetup setter, and right after the
    ''' working folder is stored.
    ''' </summary>
    Public ErrorLogger As FormAlerter
    Public SupplierForm As ChatForm
    Public BarcodeReader As CreditsForm
    Public ScannerService As DocumentApprovalForm2
    Public StockForm As AccountingRibbonForm2
    Public CashRegister As PosMainForm
    Public UserSession As SalesForm2
    Private m_MultiMonedaInfo As CurrencyInfo
    Public Property MultiMonedaInfo() As CurrencyInfo
        Get
            Return m_MultiMonedaInfo
        End Get
        Set(value As CurrencyInfo)
            m_MultiMonedaInfo = value
        End Set
    End Property
    Private m_VisorReportes As PrintPreviewForm
    Public Property VisorReportes() As PrintPreviewForm
        Get
            Return m_VisorReportes
        End Get
        Set(value As PrintPreviewForm)
            m_VisorReportes = value
        End Set
    End Property
    Private m_ReporteadorForm As RibbonMainForm2
    Public Property ReporteadorForm() As RibbonMainForm2
        Get
            Return m_ReporteadorForm
        End Get
        Set(value As RibbonMainForm2)
            m_ReporteadorForm = value
        End Set
    End Property
    Private m_LogisticaMainFrm As GuideListForm
    Public Property LogisticaMainFrm() As GuideListForm
        Get
            Return m_LogisticaMainFrm
        End Get
        Set(value As GuideListForm)
            m_LogisticaMainFrm = value
        End Set
    End Property
    Private m_FarmaMainFrm As RibbonMainForm
    Public Property FarmaMainFrm() As RibbonMainForm
        Get
            Return m_FarmaMainFrm
        End Get
        Set(value As RibbonMainForm)
            m_FarmaMainFrm = value
        End Set
    End Property
    Private m_WaitForm As WaitDialog
    Public Property WaitForm() As WaitDialog
        Get
            Return m_WaitForm
        End Get
        Set(value As WaitDialog)
            m_WaitForm = value
        End Set
    End Property
    ''DOWNLOADERSSS===================================================
    Public AppVersion As String
    Private m_DownloaderManager As FileDownloader
    ''' <summary>
    ''' Sub New creates one FileDownloader, and the module keeps that instance until something
    ''' replaces it through this setter.
    ''' </summary>
    Public Property DownloaderManager() As FileDownloader
        Get
            Return m_DownloaderManager
        End Get
        Set(value As FileDownloader)
            m_DownloaderManager = value
        End Set
    End Property
    Private m_HoraServidor As Date
    ''' <summary>
    ''' Sub New captures Clock.GetNow() once; nothing shown here refreshes it, so it keeps that
    ''' start-up instant unless assigned again.
    ''' </summary>
    Public Property HoraServidor() As Date
        Get
            Return m_HoraServidor
        End Get
        Set(value As Date)
            m_HoraServidor = value
        End Set
    End Property
    Private m_OffLineDS As WorkerPool
    ''' <summary>
    ''' Sub New stores a newly created WorkerPool here; the pool is shared by all callers of the
    ''' module.
    ''' </summary>
    Public Property OffLineDS() As WorkerPool
        Get
            Return m_OffLineDS
        End Get
        Set(value As WorkerPool)
            m_OffLineDS = value
        End Set
    End Property
    Private m_IdiomaGeneral As String
    ''' <summary>
    ''' Sub New fills this from SecondaryResource.GetString2(1811) before it creates
    ''' LocalizerGlobal.
    ''' </summary>
    Public Property IdiomaGeneral() As String
        Get
            Return m_IdiomaGeneral
        End Get
        Set(value As String)
            m_IdiomaGeneral = value
        End Set
    End Property
    Private m_LocalizerGlobal As Localizer
    Public Property LocalizerGlobal() As Localizer
        Get
            Return m_LocalizerGlobal
        End Get
        Set(value As Localizer)
            m_LocalizerGlobal = value
        End Set
    End Property
    Private m_ReconocimientoPlacas As PlateRecognizer
    ''' <summary>
    ''' Sub New never assigns this, so it is Nothing until outside code sets it.
    ''' </summary>
    Public Property ReconocimientoPlacas() As PlateRecognizer
        Get
            Return m_ReconocimientoPlacas
        End Get
        Set(value As PlateRecognizer)
            m_ReconocimientoPlacas = value
        End Set
    End Property
    ''' <summary>
    ''' Runs once per application domain, on the first access to any member of the module. The steps
    ''' run in the order written, so a later step can rely on the values set before it; an exception
    ''' here would surface when the module is first touched.
    ''' </summary>
    Sub New()
        AppGlobalsSetup.SetDirectorioTrabajo(StartupFolder.GetPath())
        ErrorLogger = New FormAlerter()
        AppGlobalsSetup.SetMultiMonedaInfo(New CurrencyInfo())
        AppVersion = AppSettings.GetVersion()
        AppGlobalsSetup.SetDownloaderManager(New FileDownloader())
        AppGlobalsSetup.SetHoraServidor(Clock.GetNow())
        AppGlobalsSetup.SetOffLineDS(New WorkerPool())
        AppGlobalsSetup.SetIdiomaGeneral(SecondaryResource.GetString2(1811))
        AppGlobalsSetup.SetLocalizerGlobal(New Localizer())
    End Sub
End Module
End Namespace

' One-line setters of AppGlobals' start: each sets the AppGlobals member of its value's type.
Namespace Singletons
    ''' <summary>
    ''' Friend keeps these setters inside this assembly; each writes through the public property, so
    ''' a getter returns the value stored here until it is reassigned.
    ''' </summary>
    Friend NotInheritable Class AppGlobalsSetup
        Friend Shared Sub SetDirectorioTrabajo(ByVal value As String)
            AppGlobals._DirectorioTrabajo = value
        End Sub

        Friend Shared Sub SetMultiMonedaInfo(ByVal value As CurrencyInfo)
            AppGlobals.MultiMonedaInfo = value
        End Sub

        Friend Shared Sub SetDownloaderManager(ByVal value As FileDownloader)
            AppGlobals.DownloaderManager = value
        End Sub

        Friend Shared Sub SetHoraServidor(ByVal value As Date)
            ' Date is a structure, so the property stores its own copy of the passed value.
            AppGlobals.HoraServidor = value
        End Sub

        Friend Shared Sub SetOffLineDS(ByVal value As WorkerPool)
            AppGlobals.OffLineDS = value
        End Sub

        Friend Shared Sub SetIdiomaGeneral(ByVal value As String)
            AppGlobals.IdiomaGeneral = value
        End Sub

        Friend Shared Sub SetLocalizerGlobal(ByVal value As Localizer)
            AppGlobals.LocalizerGlobal = value
        End Sub
    End Class

End Namespace
