' One-line helpers that the SyncManager class (Contabilidad.vb) calls from its shared constructor,
' each setting one of its shared properties.
Namespace Singletons
    Friend NotInheritable Class Holder1298
        Friend Shared Sub Apply(ByVal value As Object)
            SyncManager.StorePath = value
        End Sub
    End Class

    Friend NotInheritable Class Singleton2203
        Friend Shared Sub Apply(ByVal value As Object)
            SyncManager.StorePathSincronizado = value
        End Sub
    End Class

    Friend NotInheritable Class SetupHelper
        Friend Shared Sub Apply(ByVal value As String)
            SyncManager.TableName = value
        End Sub
    End Class
End Namespace
