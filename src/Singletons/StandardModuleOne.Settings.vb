Namespace Singletons
Partial Module StandardModuleOne

    ''' <summary>
    ''' Reads a stored report setting. The names its callers pass and the store they point at are
    ''' hidden, so nothing stored is found here and the caller's default comes back.
    ''' </summary>
    Public Function ReadSetting(ByVal name As String, ByVal section As String, ByVal key As String, ByVal defaultValue As Object, ByVal flag As Boolean) As Object
        Return defaultValue
    End Function

    ''' <summary>
    ''' Reads the value column of a stored setting. Which store it is read from is hidden, so the
    ''' setting is missing here (Nothing), which the callers turn into an empty string.
    ''' </summary>
    Public Function ReadSetting(ByVal id As Integer, ByVal key As String, ByVal column As String, ByVal flag As Boolean) As Object
        Return Nothing
    End Function

End Module
End Namespace
