' Holds a directory and an XML file name, both empty until assigned.
Namespace Singletons
Public NotInheritable Class StorageSettings
    Public NotInheritable Class PathSettings
        Public Property Directorio As String = ""
        Public Property XMLFile As String = ""
    End Class
End Class
End Namespace
