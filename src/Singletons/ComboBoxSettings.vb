' Holds the table and column names a combo box binds to, plus LimitSizeKey, which defaults to 30.
Namespace Singletons
Public NotInheritable Class ComboBoxSettings

#Region "DataMember"
    Public Property TableName As String = ""
    Public Property DisplayMember As String = ""
    Public Property ValueMember As String = ""
    Public Property LimitSizeKey As Integer = 30
#End Region

End Class
End Namespace
