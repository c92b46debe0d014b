' Seals BaseForm against inheritance; this declaration adds no members.
Namespace Singletons
Public NotInheritable Class BaseForm

End Class
End Namespace
