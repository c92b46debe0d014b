' Plain stand-in for DPUruNet.Reader, the fingerprint reader of the device maker's SDK: no reader
' can be had here, and the program only holds a reference to one (FingerprintReaderHolder).
Namespace DPUruNet
    Public Class Reader
    End Class
End Namespace
