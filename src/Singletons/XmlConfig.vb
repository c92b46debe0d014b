' Keeps certificate folder paths under the application directory and an XmlDocument, calling
' LoadDocument from the constructor so loading happens whenever an instance is created.
Namespace Singletons
Partial Public Class XmlConfig
    Friend _basePath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "certificados\FIEL")
    Friend _backupPath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "certificados\FIEL")
    Private _Sample As Xml.XmlDocument

    Sub New()
        LoadDocument()
    End Sub

    Private Sub LoadDocument()
    End Sub
End Class
End Namespace
