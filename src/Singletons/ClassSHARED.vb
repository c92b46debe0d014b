' Two non-inheritable classes each expose one process-wide Shared field: a DataSet and a database
' connection.
Namespace Singletons
	Friend NotInheritable Class CacheHandle
		Friend Shared SharedDataSet As DataSet
	End Class

	Friend NotInheritable Class FilterCursor
		Friend Shared ActiveConnection As IDbConnection
	End Class
End Namespace
