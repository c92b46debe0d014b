' Declares a single request-reply operation that sends one String and returns an Acuse; the caller
' waits for the reply, and the ConfigurationName links the contract to its endpoint entry.
Namespace ElraDor.SATValida
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SATValida.IConsultaCFDIService")>  _
    Public Interface IConsultaCFDIService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IConsultaCFDIService/Consulta", ReplyAction:="http://tempuri.org/IConsultaCFDIService/ConsultaResponse")>  _
        Function Consulta(ByVal expresionImpresa As String) As ElraDor.SATValida.Acuse
        
    End Interface
    
End Namespace
