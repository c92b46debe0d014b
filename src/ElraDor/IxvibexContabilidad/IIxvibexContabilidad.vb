' Declares a second request-reply service contract, separate from the purchasing one; a proxy
' built on it sends each call and waits for the reply. Inputs are an Integer Tipo with a String
' array, a DataSet alone, or, for G_GENERICO only, a Tipo together with a DataSet. Every reply is
' a DataSet except L_ComodoStr, which returns a String.
Namespace ElraDor.IxvibexContabilidad
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IxvibexContabilidad.IIxvibexContabilidad")>  _
    Public Interface IIxvibexContabilidad
        
        ''' <summary>
        ''' The Action is tied to IIxvibexContabilidad, and the endpoint found through the
        ''' ConfigurationName above decides which address receives it; the Tipo values accepted here
        ''' are defined by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/L_Contabilidad", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/L_ContabilidadResponse")>  _
        Function L_Contabilidad(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/G_Cheques", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/G_ChequesResponse")>  _
        Function G_Cheques(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/G_PolizaReferencias", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/G_PolizaReferenciasResponse")>  _
        Function G_PolizaReferencias(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/G_Bancos", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/G_BancosResponse")>  _
        Function G_Bancos(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        ''' <summary>
        ''' This has the same operation name as on the purchasing contract, but the Action carries
        ''' IIxvibexContabilidad, so the call reaches this contract's operation and not the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/L_ComodoStr", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/L_ComodoStrResponse")>  _
        Function L_ComodoStr(ByVal Tipo As Integer, ByVal arg() As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/L_Reportes", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/L_ReportesResponse")>  _
        Function L_Reportes(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' As with the other DataSet-only calls, the reply is a new DataSet built from the response
        ''' message, so a caller who wants what the service returned must use that result, not the
        ''' ds it sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/G_Diario", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/G_DiarioResponse")>  _
        Function G_Diario(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/G_CUENTAS2", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/G_CUENTAS2Response")>  _
        Function G_CUENTAS2(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        ''' <summary>
        ''' The only operation on this contract that sends a Tipo together with a DataSet; Tipo
        ''' comes first in the request message and its meaning is set by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexContabilidad/G_GENERICO", ReplyAction:="http://tempuri.org/IIxvibexContabilidad/G_GENERICOResponse")>  _
        Function G_GENERICO(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
    End Interface
    
End Namespace
