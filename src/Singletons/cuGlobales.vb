' Shared fields hold a byte array and a fingerprint reader, visible across the assembly.
Imports DPUruNet
Imports System.Data.SqlClient
Namespace Singletons
Friend NotInheritable Class BinaryPayloadHolder

    Friend Shared Payload As Byte()

End Class

Friend NotInheritable Class FingerprintReaderHolder

    ''' <summary>
    ''' Nothing until some caller assigns a reader.
    ''' </summary>
    Friend Shared FingerprintReader As Reader

End Class
End Namespace
