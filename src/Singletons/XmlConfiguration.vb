Imports System.Xml
Namespace Singletons
Partial Public NotInheritable Class XmlConfiguration
    Public Property XMLFile As String
    Public Property Document As XmlDocument = New XmlDocument
    Public Property NSM As XmlNamespaceManager
    Public Property VersionStr As String = SecondaryResource.GetString2(386216)
    Public Sub New(filePath As String)
        ' A missing file is rejected before Document.Load runs, and the exception message ends
        ' with the path that was checked.
        If IO.File.Exists(filePath) = False Then
            Throw New Exception(SecondaryResource.GetString2(386840) & filePath)
        End If
        XMLFile = filePath
        Document.Load(filePath)
        InitializeNamespaceManager()
        ReadVersion()
    End Sub

    ''' <summary>
    ''' NSM knows the prefixes that the document's root declares.
    ''' </summary>
    Private Sub InitializeNamespaceManager()
        NSM = New XmlNamespaceManager(Document.NameTable)
        For Each Atributo As XmlAttribute In Document.DocumentElement.Attributes
            If Atributo.Prefix = "xmlns" Then NSM.AddNamespace(Atributo.LocalName, Atributo.Value)
        Next
    End Sub

    ''' <summary>
    ''' The root's Version attribute, where it has one, replaces the default version.
    ''' </summary>
    Private Sub ReadVersion()
        Dim Version As String = Document.DocumentElement.GetAttribute("Version")
        If Version <> "" Then VersionStr = Version
    End Sub
End Class
End Namespace
