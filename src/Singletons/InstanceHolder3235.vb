Namespace Singletons
    Friend NotInheritable Class InstanceHolder3235
        ''' <summary>
        ''' One reference shared app-wide; it is Nothing until something assigns it.
        ''' </summary>
        Friend Shared Instance323 As WaitDialog
    End Class
End Namespace
