' Holds the DataSet given to the constructor in a settable property.
Namespace Singletons
Public NotInheritable Class DataSetWrapper

    Public Sub New(ByRef oDs As System.Data.DataSet)
        DataSet = oDs
    End Sub

    Public Property DataSet As System.Data.DataSet

End Class
End Namespace
