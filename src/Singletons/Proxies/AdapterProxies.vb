' One-line helpers that the TableAdapters call for their adapter, commands, connection and
' transaction. Each forwards one plain SqlClient operation; GetAdapter reads the adapter that the
' TableAdapter holds in its own private WithEvents field _adapter.
Imports System.Data.SqlClient
Imports System.Reflection

Namespace Singletons
    ''' <summary>
    ''' Each getter returns the command the adapter runs for one kind of row change, or Nothing when
    ''' the adapter has none set for it.
    ''' </summary>
    Friend NotInheritable Class AdapterCommands
        Friend Shared Function GetInsertCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.InsertCommand
        End Function

        Friend Shared Function GetDeleteCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.DeleteCommand
        End Function

        Friend Shared Function GetUpdateCommand(ByVal adapter As SqlDataAdapter) As SqlCommand
            Return adapter.UpdateCommand
        End Function

        Friend Shared Sub SetConnection(ByVal command As SqlCommand, ByVal connection As SqlConnection)
            command.Connection = connection
        End Sub
    End Class

    ''' <summary>
    ''' A command that runs on a connection with an open SqlTransaction must also be given that
    ''' transaction here, or SqlClient refuses to execute it.
    ''' </summary>
    Friend NotInheritable Class CommandTransactionSetter
        Friend Shared Sub SetTransaction(ByVal command As SqlCommand, ByVal transaction As SqlTransaction)
            command.Transaction = transaction
        End Sub
    End Class

    Friend NotInheritable Class ArrayLengthHelper
        ''' <summary>
        ''' Length counts the elements of every dimension, so a 2-by-3 array gives 6.
        ''' </summary>
        Friend Shared Function GetLength(ByVal items As Array) As Integer
            Return items.Length
        End Function
    End Class

    Friend NotInheritable Class TableAdapterField
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            ' The adapter is read as a nonpublic instance property by reflection. If the
            ' TableAdapter's type has no such property, GetProperty returns Nothing and this line
            ' throws a NullReferenceException. A value that is not a SqlDataAdapter throws an
            ' InvalidCastException.
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    ''' <summary>
    ''' Performs the same reflection read as TableAdapterField.GetAdapter, with the same failures.
    ''' </summary>
    Friend NotInheritable Class OrdersAdapterFactory
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class

    ''' <summary>
    ''' Performs the same reflection read as TableAdapterField.GetAdapter, with the same failures.
    ''' </summary>
    Friend NotInheritable Class SuppliersAdapterFactory
        Friend Shared Function GetAdapter(ByVal tableAdapter As Object) As SqlDataAdapter
            Return CType(tableAdapter.GetType().GetProperty("_adapter", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tableAdapter, Nothing), SqlDataAdapter)
        End Function
    End Class
End Namespace
