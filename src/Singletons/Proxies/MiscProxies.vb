' One-line helpers whose callers leave the operation open, and the ones that forward to the
' framework outside the screens. Where the first commit does not show the operation, or where it is
' a base-class call that no other class can make, the member does nothing and says so.
Namespace Singletons
    Friend NotInheritable Class InstanceHolder15525
        Friend Shared Function GetInstance() As Microsoft.Win32.RegistryKey
            Return Microsoft.Win32.Registry.CurrentUser
        End Function
    End Class

    Friend NotInheritable Class Job_Helper
        Friend Shared Function getDataSet(ByVal result As Object) As DataSet
            Return TryCast(result, DataSet)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder15337
        ''' <summary>
        ''' The callers hand on the key as their base class's ProcessDialogKey would; that protected
        ''' base call cannot be made from another class, so the key is reported as not handled.
        ''' </summary>
        Friend Shared Function RouteKey(ByVal form As Form, ByVal keyData As Keys) As Boolean
            Return False
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder39332
        ''' <summary>
        ''' The caller's base Dispose(disposing) is protected and cannot be called from another
        ''' class; nothing is done here.
        ''' </summary>
        Friend Shared Sub ReleaseReport(ByVal report As Object, ByVal disposing As Boolean)
        End Sub
    End Class

    Friend NotInheritable Class SingletonHolder0087
        ''' <summary>
        ''' The first commit does not show what opening help does; nothing is done here.
        ''' </summary>
        Friend Shared Sub OpenHelp(ByVal form As Form)
        End Sub
    End Class

    Friend NotInheritable Class SingletonHolder31533
        ''' <summary>
        ''' The first commit does not show what this does with the text; nothing is done here.
        ''' </summary>
        Friend Shared Sub Apply(ByVal value As String)
        End Sub
    End Class

    Friend NotInheritable Class SingletonHolder13417
        ''' <summary>
        ''' The first commit does not show what this does with the text; nothing is done here.
        ''' </summary>
        Friend Shared Sub Apply(ByVal value As String)
        End Sub
    End Class

    Friend NotInheritable Class SingletonHolder18122
        ''' <summary>
        ''' The first commit does not show which value fills this place of the address; it is
        ''' empty.
        ''' </summary>
        Friend Shared Function lgjv() As String
            Return String.Empty
        End Function
    End Class
End Namespace
