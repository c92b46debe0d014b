Namespace ElraDor.SATValida
    ''' <summary>
    ''' The answer of the CFDI query service (IConsultaCFDIService.Consulta). The program reads none of
    ''' its members, so it has none.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Acuse")>
    Public Class Acuse
    End Class
End Namespace
