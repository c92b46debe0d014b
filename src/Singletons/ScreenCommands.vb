Namespace Singletons
''' <summary>
''' The key and window commands that the hotel, audit and farm screens call by their bare names.
''' </summary>
Module ScreenCommands
    Public Const vbKeyEscape As Keys = Keys.Escape

    ''' <summary>
    ''' Escape closes the dialog the screen shows.
    ''' </summary>
    Public Sub CerrarDialogoModal(ByVal Forma As Form)
        Forma.Close()
    End Sub

    ''' <summary>
    ''' What F4 does on a check-in is not known.
    ''' </summary>
    Public Sub TodoF4(ByVal Forma As Form)
    End Sub

    ''' <summary>
    ''' What the calendar set-up of a screen does is not known.
    ''' </summary>
    Public Sub CalendarioForm(ByVal Forma As Form)
    End Sub
End Module

''' <summary>
''' The name of the running application part, by which the log picks its Trail/Name pair.
''' </summary>
Module Aplicacion
    Public Property Name As String = ""
End Module

''' <summary>
''' The help key of a screen: it opens the screen's help.
''' </summary>
Friend NotInheritable Class HotKeysEngine
    Friend Shared Sub Help(ByVal Forma As Form)
        ScreenHelp.OpenHelp(Forma)
    End Sub
End Class

''' <summary>
''' Branches a request covers; TODAS is every branch.
''' </summary>
Public Enum enumSucursalesMatriz
    TODAS
End Enum
End Namespace

Namespace ElraDor
''' <summary>
''' Form commands of the ElraDor screens.
''' </summary>
Friend NotInheritable Class Tools
    ''' <summary>
    ''' Escape closes the screen.
    ''' </summary>
    Friend Shared Sub CerrarFormulario(ByVal Forma As Form)
        Forma.Close()
    End Sub
End Class
End Namespace
