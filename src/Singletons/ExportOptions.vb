' Declares a sealed class with no members, so it carries no options.
Namespace Singletons
Public NotInheritable Class ExportOptions
End Class
End Namespace
