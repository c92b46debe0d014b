' One-line helpers that the TableAdapters call for their adapter, commands, connection and
' transaction. Each forwards one plain SqlClient operation; GetAdapter reads the adapter that the
' TableAdapter holds in its own private WithEvents field _adapter.
Imports System.Data.SqlClient
Imports System.Reflection

Namespace Singletons
    Friend NotInheritable Class Singleton1212
        Friend Shared Function GetInsertCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.InsertCommand
        End Function

        Friend Shared Function GetCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.InsertCommand
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder0774
        Friend Shared Function GetDeleteCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.DeleteCommand
        End Function

        Friend Shared Function GetCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.DeleteCommand
        End Function
    End Class

    Friend NotInheritable Class Sentinel07111
        Friend Shared Function GetUpdateCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.UpdateCommand
        End Function

        Friend Shared Function GetCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.UpdateCommand
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder07322
        Friend Shared Sub SetConnection(ByVal command As SqlCommand, ByVal connection As SqlConnection)
            command.Connection = connection
        End Sub
    End Class

    Friend NotInheritable Class CommandTransactionSetter
        Friend Shared Sub SetTransaction(ByVal command As SqlCommand, ByVal transaction As SqlTransaction)
            command.Transaction = transaction
        End Sub
    End Class

    Friend NotInheritable Class ArrayLengthHelper
        Friend Shared Function GetLength(ByVal items As Array) As Integer
            Return items.Length
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder09010
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder32722
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder32922
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder33522
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder33822
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder39011
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class JadeRelay2
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class Holder3535
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class OrdersAdapterFactory
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder0426
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class SuppliersAdapterFactory
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class Holder4048
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class Sentinel0382
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class SentinelTwoHundredTwentyEight
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder11616
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class Holder3233
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder31216
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder16616
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder11117
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class
End Namespace
