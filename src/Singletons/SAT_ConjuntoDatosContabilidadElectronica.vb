' Holds data for other code: three table holders keep a DataTable given to their constructors, one
' holder exposes a bare field, and DataSetLoader wraps a DataSet with a background worker and
' shared table and key names.
Namespace Singletons
Friend Class DetailsTableHolder

    Friend MSTCblClient As DataTable

End Class

Friend Class SummaryTableHolder
    Friend DtCuentas As DataTable
    Public Sub New(Optional dtAdd As DataTable = Nothing)
        If dtAdd IsNot Nothing Then DtCuentas = dtAdd
    End Sub
End Class
Friend Class LookupTableHolder
    Friend _table As DataTable
    Public Sub New(Optional dtAdd As DataTable = Nothing)
        If dtAdd IsNot Nothing Then _table = dtAdd
    End Sub
End Class
Friend Class AuditTableHolder
    Friend DtDetallePolizas As DataTable
    Public Sub New(Optional dtAdd As DataTable = Nothing)
        If dtAdd IsNot Nothing Then DtDetallePolizas = dtAdd
    End Sub
End Class

Public Class DataSetLoader
    Public _data As DataSet
    Private WithEvents Async1 As New System.ComponentModel.BackgroundWorker

    Public Shared C_Tabla As String = "datos_bc"
    Public Shared _secondKey As String = "tipo"

    Sub New(ByRef DS As DataSet)
        ' _data refers to the caller's DataSet object, so changes made through it reach the
        ' caller.
        _data = DS
    End Sub

End Class
End Namespace
