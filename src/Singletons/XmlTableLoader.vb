' Loads XML into a caller-supplied DataTable when constructed, reading from a path built from the
' startup folder and two resource strings.
Namespace Singletons
Public NotInheritable Class XmlTableLoader
    Dim dataTable As Data.DataTable

    Public Sub New(ByRef table As Data.DataTable)
        dataTable = table

        Dim filePath As String = TextFormat.Format(SecondaryResource.GetString2(1603489), StartupFolder.GetPath(), SecondaryResource.GetString2(1603522))
        ' A missing file leaves the table as passed in.
        If PathChecks.FileExists(filePath) Then
            Dim readMode As System.Data.XmlReadMode = TableSetup.ReadXml(table, filePath)

        End If
    End Sub


    Dim firstList As New ArrayList
    Dim secondList As New ArrayList
    Dim thirdList As New ArrayList

End Class
End Namespace
