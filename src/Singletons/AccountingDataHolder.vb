' Keeps one shared TELLAZA instance reachable assembly-wide through a Friend field.
Imports ElraDor


Namespace Singletons
NotInheritable Class AccountingDataHolder
    Friend Shared AccountingData As TELLAZA

End Class
End Namespace
