' One-line helpers whose callers leave the operation open, and the ones that forward to the
' framework outside the screens. Where the operation is not known, the member does nothing and
' says so.
Imports System.Reflection
Imports System.Reflection.Emit

Namespace Singletons
    Friend NotInheritable Class UserRegistry
        Friend Shared Function GetCurrentUser() As Microsoft.Win32.RegistryKey
            Return Microsoft.Win32.Registry.CurrentUser
        End Function
    End Class

    Friend NotInheritable Class Job_Helper
        Friend Shared Function getDataSet(ByVal result As Object) As DataSet
            Return TryCast(result, DataSet)
        End Function
    End Class

    Friend NotInheritable Class BaseMethodCaller
        Friend Shared Function RouteKey(ByVal form As Form, ByVal keyData As Keys) As Boolean
            Return CBool(BaseMethodCaller.Invoke(form, "ProcessDialogKey", GetType(Keys), keyData))
        End Function

        Friend Shared Sub ReleaseReport(ByVal report As Object, ByVal disposing As Boolean)
            BaseMethodCaller.Invoke(report, "Dispose", GetType(Boolean), disposing)
        End Sub

        ''' <summary>
        ''' RouteKey and ReleaseReport stand for the caller's MyBase call, which is protected: the
        ''' base class's method is called here without virtual dispatch, so the caller's own
        ''' override is not entered again.
        ''' </summary>
        Friend Shared Function Invoke(ByVal target As Object, ByVal name As String, ByVal argumentType As Type, ByVal argument As Object) As Object
            Dim method As MethodInfo = target.GetType().BaseType.GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, {argumentType}, Nothing)
            Dim caller As New DynamicMethod(name, method.ReturnType, {GetType(Object), argumentType}, GetType(BaseMethodCaller).Module, True)
            Dim il As ILGenerator = caller.GetILGenerator()
            il.Emit(OpCodes.Ldarg_0)
            il.Emit(OpCodes.Castclass, method.DeclaringType)
            il.Emit(OpCodes.Ldarg_1)
            il.Emit(OpCodes.Call, method)
            il.Emit(OpCodes.Ret)
            Return caller.Invoke(Nothing, {target, argument})
        End Function
    End Class

    Friend NotInheritable Class ScreenHelp
        ''' <summary>
        ''' What opening help does is not known; nothing is done here.
        ''' </summary>
        Friend Shared Sub OpenHelp(ByVal form As Form)
        End Sub
    End Class

    Friend NotInheritable Class SingletonHolder31533
        ''' <summary>
        ''' What this does with the text is not known; nothing is done here.
        ''' </summary>
        Friend Shared Sub Apply(ByVal value As String)
        End Sub
    End Class

    Friend NotInheritable Class SingletonHolder13417
        ''' <summary>
        ''' What this does with the text is not known; nothing is done here.
        ''' </summary>
        Friend Shared Sub Apply(ByVal value As String)
        End Sub
    End Class

    Friend NotInheritable Class SingletonHolder18122
        ''' <summary>
        ''' Which value fills this place of the address is not known; it is empty.
        ''' </summary>
        Friend Shared Function lgjv() As String
            Return String.Empty
        End Function
    End Class
End Namespace
