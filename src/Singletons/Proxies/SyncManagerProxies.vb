' One-line helpers that the SyncManager class (Contabilidad.vb) calls from its shared constructor,
' each setting one of its shared properties.
Namespace Singletons
    Friend NotInheritable Class SyncManagerSetup
        Friend Shared Sub SetStorePath(ByVal value As Object)
            SyncManager.StorePath = value
        End Sub

        Friend Shared Sub SetStorePathSincronizado(ByVal value As Object)
            SyncManager.StorePathSincronizado = value
        End Sub
    End Class

    Friend NotInheritable Class SetupHelper
        Friend Shared Sub Apply(ByVal value As String)
            SyncManager.TableName = value
        End Sub
    End Class
End Namespace
