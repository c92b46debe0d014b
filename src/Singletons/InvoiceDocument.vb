' Holds an invoice's parts and works out the path of its XML file. Field initializers build a
' default path, the constructor can replace it with a given file, and setting FileName rebuilds it
' under a folder below the application startup path.
Option Compare Text
Imports System.IO
Imports System.Xml

Namespace Singletons
    Partial Public NotInheritable Class InvoiceDocument
        Inherits ReportXmlInfo

        Private xmlDirectory As String = "", rootName As String = SecondaryResource.GetString2(386197), sendToPac As Boolean = PrimaryResource.GetConstant(156868) <> 0
        ''' <summary>
        ''' Initializers run in declaration order, so this sees xmlDirectory still empty and the
        ''' initial rootName through FileName.
        ''' </summary>
        Friend FilePath As String = String.Format(SecondaryResource.GetString2(385355), xmlDirectory, FileName)
        Friend Header As InvoiceHeader
        Friend Parties As InvoiceParties
        Friend Recipient As InvoiceRecipient
        Friend Concepts As ConceptList
        Friend Taxes As InvoiceTaxes
        Friend Complement As InvoiceComplement
        Friend CreatedAt As DateTime = DateTime.Now
        Friend OutputFolder As String = ""

        Sub New(Optional SoloLectura As Boolean = False, Optional ArchivoXml As String = "")
            If SoloLectura = True Then
                InitializeReadOnly()
            End If

            Me.Document = New XmlDocument
            If ArchivoXml <> "" Then
                Me.FilePath = ArchivoXml
                ' A supplied file replaces the default path, and the send flag is read again from
                ' a different constant.
                Me.sendToPac = PrimaryResource.GetConstant(156876) <> 0
            End If
        End Sub

        Public Property FileName As String
            Get
                Return rootName
            End Get
            Set(value As String)
                rootName = value
                ' With OutputFolder empty, only the name changes and FilePath keeps its earlier
                ' value.
                If OutputFolder <> "" Then
                    xmlDirectory = String.Format(SecondaryResource.GetString2(385799), Application.StartupPath)
                    If Not Directory.Exists(xmlDirectory) Then
                        Directory.CreateDirectory(xmlDirectory)
                    End If
                    FilePath = String.Format(SecondaryResource.GetString2(385355), xmlDirectory, FileName)
                End If
            End Set
        End Property

    End Class
End Namespace
