Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace Singletons
    Public NotInheritable Class WindowFlasher

        Public Enum FlashFlags As UInteger

            'Stop flashing. The system restores the window to its original state   
            FlashwStop = 0

            'Flash the window caption   
            FlashwCaption = 1

            'Flash the taskbar button.   
            FlashwTray = 2

            'Flash both the window caption and taskbar button.   
            ' This is equivalent to setting the FLASHW_CAPTION | FLASHW_TRAY flags.
            FlashwAll = 3


            'Flash continuously, until the FLASHW_STOP flag is set.   
            FlashwTimer = 4

            'Flash continuously until the window comes to the foreground.   
            FlashwTimerNoForeground = 12
        End Enum

        ''' <summary>
        ''' Fields are laid out in declaration order to match the native structure, so keep this
        ''' order. cbSize is 20 bytes in a 32-bit process and 32 in a 64-bit one.
        ''' </summary>
        Public Structure FlashInfo

            'The size of the structure in bytes. 
            Public cbSize As UInteger


            Public hwnd As IntPtr

            Public dwFlags As FlashFlags


            ''' <summary>
            ''' uCount is how many times to flash. dwTimeout is the flash rate in milliseconds, and
            ''' 0 uses the cursor blink rate.
            ''' </summary>
            Public uCount As UInteger
            Public dwTimeout As UInteger
        End Structure

        ''' <summary>
        ''' ByRef passes a pointer to the structure, as the native call expects.
        ''' </summary>
        <DllImport("User32", EntryPoint:="FlashWindowEx", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
        Private Shared Function FlashWindowEx(ByRef info As FlashInfo) As Boolean
        End Function

    End Class
End Namespace
