' Holds a contract's integer identifier and a HistoryTracker status as mutable properties, with no
' validation.
Namespace Singletons
Public NotInheritable Class ContractForm

#Region "CAMPOS"
    Private IDAuto As Integer
#End Region
#Region "PROPIEDADES"
    ''' <summary>
    ''' Reads and writes the IDAuto field directly, so no value is rejected.
    ''' </summary>
    Public Property IDContrato As Integer
        Get
            Return IDAuto
        End Get
        Set(value As Integer)
            IDAuto = value
        End Set
    End Property
    Public Property Status As HistoryTracker
#End Region
End Class
End Namespace
