Namespace Singletons
Public Module StandardModuleOne

    Public Enum ModeFlagsOne
        ''' <summary>
        ''' Zero default: an unassigned value reads as Disabled.
        ''' </summary>
        Disabled = 0
        Enabled = 1
    End Enum

    Public Enum ModeFlagsTwo
        ''' <summary>
        ''' Zero default: an unassigned value reads as Unset.
        ''' </summary>
        Unset = 0
        Pending = 1
        Active = 2
        Closed = 3
    End Enum

    ''' <summary>
    ''' Whether the checked texts are applied; nothing in the program turns them off.
    ''' </summary>
    Public Function IsActive() As Boolean
        Return True
    End Function

End Module
End Namespace
