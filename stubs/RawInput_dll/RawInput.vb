' Plain stand-in for RawInput_dll.RawInput, the raw keyboard input of several barcode scanners: a
' device, not to be had here. ScannerForm only holds a reference to one.
Namespace RawInput_dll
    Public Class RawInput
    End Class
End Namespace
