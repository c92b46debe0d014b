Imports System.Xml

Namespace Singletons
Friend NotInheritable Class CfdiValidator

    Private mErrores As String = ""
    Private mXMLValido As Boolean = PrimaryResource.GetConstant(1173664) <> 0
    Private mXMLFile As String = ""
    Private mcadenaOrigen As String = SecondaryResource.GetString2(461297)
    Private mPrintTo As String = SecondaryResource.GetString2(461352)
    Friend _labelThree As String = SecondaryResource.GetString2(385949)
    Private XLSFile As String = ""
    Private mResultados As String = ""
    Private xmlDoc As XmlDocument = New XmlDocument()
    Private sbResultados As System.Text.StringBuilder = New System.Text.StringBuilder()


    Public NotInheritable Class CfdiHolder
        Private FOLIO_SEQUENCE As DownloadForm = New DownloadForm()
    End Class
    Public Enum CfdiVersion
        OK = 1
        Zero = 0
        NoAplica = -1
    End Enum


    Public Property Errores() As String
        Get
            Return mErrores
        End Get
        Set(ByVal value As String)
            mErrores = value
        End Set
    End Property

    Public Property XMLValido() As Boolean
        Get
            Return mXMLValido
        End Get
        Set(ByVal value As Boolean)
            mXMLValido = value
        End Set
    End Property

    Public Property XMLFile() As String
        Get
            Return mXMLFile
        End Get
        Set(ByVal value As String)
            mXMLFile = value
        End Set
    End Property
    Public Property Resultados() As String
        Get
            Return mResultados
        End Get
        Set(ByVal value As String)
            mResultados = value
        End Set
    End Property


    Public Property CFDI32() As InvoiceDocument2
    Public Property CFDI33() As Invoice
    Public Property CFDI40() As InvoiceDocument
    Public Property Version() As ModeSelector.SelectorMode

End Class
End Namespace
