' Declares a sealed class whose public properties carry requisition and document identifiers,
' movement types and behaviour flags, each starting at zero, empty or false; its constructor calls
' only InitializeComponent.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views
Namespace Singletons
Public NotInheritable Class WarehouseRequisitionForm
    ''' <summary>
    ''' Zero stays in place until a caller assigns an identifier, as with the other integer
    ''' properties.
    ''' </summary>
    Public Property IDDocumentoRequisicion As Integer = 0
    Public Property TipoMovimientoRequisicion As Integer = 0
    Public Property IDDocumento As Integer = 0
    Public Property TipoMovimiento As Integer = 0
    Public Property IsConfirmandoUbicacion As Boolean = False
    Private Property LastScanned As String = ""
    Private Property LeyendoScanner As Boolean = False
    Public Property TipoAlmacenamientoDestino As String = ""
    Public Property AutoGuardado As Boolean = False
    Public Property AutoReeubicarAlTerminar As Boolean = False

#Region "Constructor"
    ''' <summary>
    ''' InitializeComponent runs before anything else in construction.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub
#End Region

End Class
End Namespace
