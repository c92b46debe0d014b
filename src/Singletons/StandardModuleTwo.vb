' Holds one enumeration of seven states numbered 0 to 6; Initial, at zero, is the default value.
Namespace Singletons
Public Module StandardModuleTwo
    Public Enum ModeFlagsThree
        Initial = 0
        Loading = 1
        Ready = 2
        Running = 3
        Paused = 4
        Failed = 5
        Finished = 6
    End Enum


End Module
End Namespace
