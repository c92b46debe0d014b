' Stores one shared EngineCallback in a Friend field for assembly-wide access.
Namespace Singletons
NotInheritable Class EpHolder
    Friend Shared Callback As EngineCallback
End Class
End Namespace
