' Bundles a table name with display and value column names, defaulting the two column names to
' values read from Publico when constructed.
Namespace Singletons
Public NotInheritable Class ComboSource
    Public Sub New()
        ' Starts as an empty string, never Nothing, until a caller assigns a table.
        MyClass.TableName = ""
        MyClass.DisplayMember = Publico.NombreColumna
        MyClass.ValueMember = Publico.IDColumna
    End Sub

    Public Property TableName As String
    Public Property DisplayMember As String
    Public Property ValueMember As String
End Class
End Namespace
