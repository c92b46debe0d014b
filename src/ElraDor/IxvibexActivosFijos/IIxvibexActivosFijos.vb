' Declares the WCF service contract for the fixed-assets service, with three DataSet-based
' operations. L_ActivosF selects its query with an integer Tipo plus string arguments. The two
' G_Resguardos operations each send a whole DataSet in the request and receive one in the reply.
Namespace ElraDor.IxvibexActivosFijos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IxvibexActivosFijos.IIxvibexActivosFijos")>  _
    Public Interface IIxvibexActivosFijos
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexActivosFijos/L_ActivosF", ReplyAction:="http://tempuri.org/IIxvibexActivosFijos/L_ActivosFResponse")>  _
        Function L_ActivosF(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexActivosFijos/G_Resguardos_Control", ReplyAction:="http://tempuri.org/IIxvibexActivosFijos/G_Resguardos_ControlResponse")>  _
        Function G_Resguardos_Control(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexActivosFijos/G_Resguardos", ReplyAction:="http://tempuri.org/IIxvibexActivosFijos/G_ResguardosResponse")>  _
        Function G_Resguardos(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
    End Interface

End Namespace
