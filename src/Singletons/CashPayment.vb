' Pairs a three-valued result code with two Double amounts, all defaulted from PrimaryResource
' lookups when an instance is created.
Namespace Singletons
Friend NotInheritable Class CashPayment
    Public Property Resultado As CashResult = CType(PrimaryResource.GetConstant(157344), CashResult)
    Public Property CambioEfectivo As Double = PrimaryResource.GetDouble(157348)
    Public Property EfectivoEntregado As Double = PrimaryResource.GetDouble(157356)
    Public Property ds As ElraDor.MbDataSet
    Public Enum CashResult
        NO_OK
        OK
        No_Billetes_MontoCero
    End Enum
End Class
End Namespace
