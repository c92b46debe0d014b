' Nests a payment document record and an Integer-backed status enum inside a sealed holder class.
Namespace Singletons
Public NotInheritable Class PaymentRecords

    Public NotInheritable Class PaymentDocument

        Public Sub New()
            ' Both IDs start at Publico.Nulo, and the four text fields start empty rather than
            ' Nothing.
            MyClass.IDDocumento = Publico.Nulo
            MyClass.IDCliente = Publico.Nulo

            MyClass.Concepto = ""
            MyClass.FormaPago = ""
            MyClass.MetodoPago = ""
            MyClass.Resultado = ""
        End Sub

        Public Property IDDocumento As Integer
        Public Property IDCliente As Integer
        Public Property Concepto As String
        Public Property FormaPago As String
        Public Property MetodoPago As String
        Public Property Resultado As String
    End Class

    ''' <summary>
    ''' The explicit values mean a cast to Integer yields 0, 1000, 2000 or 9000, and an unset status
    ''' field defaults to Pending.
    ''' </summary>
    Public Enum PaymentStatus As Integer
        Pending = 0
        Completed = 1000
        Cancelled = 2000
        Failed = 9000
    End Enum
End Class
End Namespace
