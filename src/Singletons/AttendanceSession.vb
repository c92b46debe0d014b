Namespace Singletons
''' <summary>
''' Session with the fingerprint reader that AttendanceMainForm and FingerprintEnrollForm hold
''' (FuncionesBio). No reader can be had here (see stubs/DPUruNet), so it only carries the
''' reader's event data type that their callbacks take.
''' </summary>
Public NotInheritable Class AttendanceSession

    Public NotInheritable Class ReaderEventArgs
        Inherits EventArgs
    End Class

End Class
End Namespace
