' Declares user32 calls to show or hide a window by handle and to test whether a handle is a
' window or is minimized.
Imports System.Runtime.InteropServices

Namespace Singletons
Public NotInheritable Class WindowNative


    ''' <summary>
    ''' The values match the Win32 ShowWindow commands SW_HIDE, SW_SHOW, SW_MINIMIZE and SW_RESTORE,
    ''' and the enum marshals as the integer that nCmdShow expects.
    ''' </summary>
    Private Enum WindowCommand
        Hide = 0
        Show = 5
        Minimize = 6
        Restore = 9
    End Enum

    ''' <summary>
    ''' DllImport supplies the function body, and SetLastError lets Marshal.GetLastWin32Error report
    ''' why a call failed.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ShowWindow", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function ShowWindow(ByVal windowHandle As IntPtr, ByVal nCmdShow As WindowCommand) As Boolean

    End Function

    <DllImport("user32.dll", EntryPoint:="IsWindow", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function IsWindow(ByVal hWnd As IntPtr) As Boolean

    End Function

    <DllImport("user32.dll", EntryPoint:="IsIconic", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function IsIconic(ByVal hWnd As IntPtr) As Boolean

    End Function


End Class
End Namespace
