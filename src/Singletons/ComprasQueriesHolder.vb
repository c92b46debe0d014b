' Keeps one shared queries client, Nothing until assigned, reachable across the assembly.
Namespace Singletons
    Friend NotInheritable Class ComprasQueriesHolder
        Friend Shared ComprasQueriesClient As ElraDor.IxvibexComprasQueries.IxvibexComprasQueriesClient
    End Class
End Namespace
