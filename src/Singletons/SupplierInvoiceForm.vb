' Holds the state of a supplier invoice ribbon form: supplier name and tax ID, third-party type,
' document date, read-only flag, folder path, XML base path, a status message and a document mode.
' Two nested option classes bundle per-call settings for an XML import and for a save, each with
' its own data row, folder and supplier tax ID. The status message goes through SetStatusMessage
' so that the stored text and the Status caption stay in step.
Namespace Singletons
Public NotInheritable Class SupplierInvoiceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend NotInheritable Class ImportOptions
        Public Property Row As DataRow
        Public Property XMLFile As String = ""
        Public Property ShowMsgsOK As Boolean = True
        Public Property _RFCProveedor As String = ""
        ''' <summary>
        ''' The default folder comes from the same resource lookup used by SaveOptions and by the
        ''' form, and each new instance reads it when it is created.
        ''' </summary>
        Public Property CarpetaDataware As String = SecondaryResource.GetString2(360662)
    End Class
    Public NotInheritable Class SaveOptions
        Public Property Row As DataRow
        Public Property PDFName As String
        Public Property FechaXML As Date
        Public Property ShowMsgGuardado As Boolean = True
        Public Property CarpetaDataware As String = SecondaryResource.GetString2(360662)
        Public Property _RFCProveedor As String = ""
    End Class


    Private StatusMessageValue As String = ""
    Public StatusCode As Integer = PrimaryResource.GetConstant(1467788)
    Public Property _NombreProveedor As String = ""
    Public Property _RFCProveedor As String = ""
    Public Property _TipoTercero As Integer = PrimaryResource.GetConstant(1467792)
    Public Property CarpetaDataware As String = SecondaryResource.GetString2(360662)
    Public Property _FechaDocumento As Date
    Public Property EntregadoPor As Object = DBNull.Value
    Public Property _SoloLectura As Boolean
    Public Property XMLFileBase As String = ""

    Private DocumentMode As StandardModuleTwo.ModeFlagsThree = CType(PrimaryResource.GetConstant(1467796), StandardModuleTwo.ModeFlagsThree)

    Public Property ExtrernalWorker As System.ComponentModel.BackgroundWorker

    Private ItemMasterData As Hashtable = New Hashtable

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Function GetStatusMessage() As String
        Return StatusMessageValue
    End Function

    ''' <summary>
    ''' The stored value has no prefix, so GetStatusMessage returns the bare text while the caption
    ''' shows the resource prefix followed by it.
    ''' </summary>
    Public Sub SetStatusMessage(ByVal value As String)
        StatusMessageValue = value
        Status.Caption = SecondaryResource.GetString2(3639902) & value
    End Sub

    Public Function GetDocument() As StandardModuleTwo.ModeFlagsThree
        Return DocumentMode
    End Function

    ''' <summary>
    ''' This only stores the mode and does not refresh any controls.
    ''' </summary>
    Public Sub SetDocument(ByVal value As StandardModuleTwo.ModeFlagsThree)
        DocumentMode = value
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F1
                ScreenHelp.OpenHelp(Me)
        End Select
        ' F1 opens help, and the key still reaches the base handler.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
End Namespace
