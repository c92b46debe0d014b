' Declares a sealed class with no members, so it cannot be inherited.
Namespace Singletons
Public NotInheritable Class MainRibbonForm2
End Class
End Namespace
