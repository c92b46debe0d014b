' Declares a sealed, memberless class; nothing in it holds or writes data.
Namespace Singletons
Public NotInheritable Class AuditLog
End Class
End Namespace
