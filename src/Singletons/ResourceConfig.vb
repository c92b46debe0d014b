' Holds a file name, an assemblies Hashtable, and a DefaultValue that is True when its constant is
' nonzero.
Namespace Singletons
Public Class ResourceConfig
    Dim FilesParsed As New ArrayList()

    Property DefaultValue As Object = PrimaryResource.GetConstant(1334164) <> 0
    Property Assemblies As Hashtable = New Hashtable
    Property FileName As String = ""
End Class

End Namespace
