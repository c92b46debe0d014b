' Exposes one global Boolean switch that starts off and any code may set.
Namespace Singletons
Module FeatureFlags
    Public IsFeatureEnabled As Boolean = False
End Module
End Namespace
