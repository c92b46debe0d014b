' Declares only a three-valued enum; Primary is its zero default.
Namespace Singletons
Public NotInheritable Class ModeSelector
    Public Enum SelectorMode
        Primary
        Secondary
        Tertiary
    End Enum
End Class
End Namespace
