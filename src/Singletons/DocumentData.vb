' Groups an integer ID with its DataSet, a nested TableMapping that holds a table's ID field
' names, server call numbers and parent link, and a QueryResult that pairs a DataSet with a
' Failure/OK code.
Namespace Singletons
Public NotInheritable Class DocumentData
    Public Property IDDocumento As Integer = PrimaryResource.GetConstant(157056)
    Public Property ds As DataSet = New DataSet
    Public NotInheritable Class TableMapping
        Public Property ds As DataSet = New DataSet
        Public Property IDSATComplemento As Integer = PrimaryResource.GetConstant(1865992)
        Public Property IDFieldName As String = ""
        Public Property ParentIDFielName As String = ""
        Public Property ServerCallLoad As Integer = PrimaryResource.GetConstant(1865996)
        Public Property ServerCallSave As Integer = PrimaryResource.GetConstant(1866000)
        Public Property TableNameX As String = ""
        Public Property ParentID As Integer = PrimaryResource.GetConstant(1866004)
    End Class
    Public NotInheritable Class QueryResult
        Public Property ds As DataSet
        Public Property Resultado As ResultCode
        ''' <summary>
        ''' Failure is the first member and so the zero value, which means a QueryResult whose
        ''' Resultado is never set reports Failure.
        ''' </summary>
        Public Enum ResultCode
            Failure
            OK
        End Enum
    End Class
End Class
End Namespace
