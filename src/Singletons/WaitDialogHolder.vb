' Keeps one WaitDialog reference shared by all code in the assembly.
Namespace Singletons
    Friend NotInheritable Class WaitDialogHolder
        ''' <summary>
        ''' Stays Nothing until some code assigns a dialog.
        ''' </summary>
        Friend Shared Instance As WaitDialog
    End Class
End Namespace
