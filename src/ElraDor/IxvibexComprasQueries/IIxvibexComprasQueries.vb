' Declares the client side of a WCF request-reply service contract. Each method is one SOAP
' operation whose Action and ReplyAction name this contract and the operation, and the service
' matches each incoming call on that Action. No logic runs here: a proxy built on the interface
' serializes the arguments, blocks until the reply arrives and returns what it deserializes. Most
' operations take one of two shapes: an Integer Tipo with a String array, returning a DataSet, or
' a DataSet alone, returning a DataSet. Four others add a Tipo to the DataSet call, and the last
' four exchange IxvibexQueryInfo and ResultadoInfo.
Namespace ElraDor.IxvibexComprasQueries
    
    ''' <summary>
    ''' A client endpoint in the system.serviceModel configuration must name this ConfigurationName
    ''' as its contract. Renaming the interface leaves that string unchanged, but editing the string
    ''' without also editing the config stops a proxy built from configuration from finding its
    ''' endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IxvibexComprasQueries.IIxvibexComprasQueries")>  _
    Public Interface IIxvibexComprasQueries
        
        ''' <summary>
        ''' Each Action string must match the one the service exposes exactly, or the call fails
        ''' with an action-not-supported fault. Nothing in this contract limits Tipo or the length
        ''' of arg, so which query a Tipo picks and how arg is read are set by the service alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_ValPersona", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_ValPersonaResponse")>  _
        Function L_ValPersona(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Parameter names such as Tipo and arg become element names in the request message, so
        ''' renaming them here breaks the match with the service even though Visual Basic callers
        ''' would still compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Compras", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_ComprasResponse")>  _
        Function L_Compras(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is a separate operation from L_Ventas_Reportes1 further down; each has its own
        ''' Action, so the service can answer them with different data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Reportes1", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_Reportes1Response")>  _
        Function L_Reportes1(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The DataSet is sent as XML with its schema, so the table and column names in ds must be
        ''' the ones the service reads. The returned DataSet is a new object built from the reply,
        ''' not ds changed in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Documentos", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_DocumentosResponse")>  _
        Function G_Documentos(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_InfoAdic", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_InfoAdicResponse")>  _
        Function G_InfoAdic(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_DetalleCompras", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_DetalleComprasResponse")>  _
        Function G_DetalleCompras(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Proveedores", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_ProveedoresResponse")>  _
        Function G_Proveedores(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Productos", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_ProductosResponse")>  _
        Function G_Productos(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_DocumentosDetalle", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_DocumentosDetalleResponse")>  _
        Function G_DocumentosDetalle(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Clientes", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_ClientesResponse")>  _
        Function G_Clientes(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        ''' <summary>
        ''' Like the other DataSet-only operations, the only input is ds itself, so anything the
        ''' service needs to tell one kind of request from another has to be carried inside the
        ''' DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_DocumentosRelacionados", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_DocumentosRelacionadosResponse")>  _
        Function G_DocumentosRelacionados(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the same Tipo and String array as the DataSet queries, but the reply is a single
        ''' String. Operations with this name also exist on other contracts, and the
        ''' IIxvibexComprasQueries part of the Action is what sends the call here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_ComodoStr", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_ComodoStrResponse")>  _
        Function L_ComodoStr(ByVal Tipo As Integer, ByVal arg() As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Ventas", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_VentasResponse")>  _
        Function L_Ventas(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_PV", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_PVResponse")>  _
        Function L_PV(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Almacen", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_AlmacenResponse")>  _
        Function L_Almacen(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Tipo goes in the same request message as ds and comes first in the message body; the
        ''' meaning of each value is set by the service. G_RRHH, G_CRM and G_AUDITORIA share this
        ''' shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Almacen", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_AlmacenResponse")>  _
        Function G_Almacen(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Ejecutivo", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_EjecutivoResponse")>  _
        Function L_Ejecutivo(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Shares its input shape with L_ComodoStr on this contract but returns a DataSet; the two
        ''' have distinct Actions and are separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_ComodoDS", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_ComodoDSResponse")>  _
        Function L_ComodoDS(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' For arg, Nothing and an empty array are sent differently on the wire (a nil element
        ''' versus an element with no items), so the service can tell them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Ventas_Reportes1", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_Ventas_Reportes1Response")>  _
        Function L_Ventas_Reportes1(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only a DataSet, while G_RRHH below also takes a Tipo; they are distinct operations
        ''' with different request messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Empleados", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_EmpleadosResponse")>  _
        Function G_Empleados(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_RRHH", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_RRHHResponse")>  _
        Function L_RRHH(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_RRHH", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_RRHHResponse")>  _
        Function G_RRHH(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_ActivosF", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_ActivosFResponse")>  _
        Function L_ActivosF(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' G_Resguardos_Control and G_Resguardos below are separate operations that both take only
        ''' a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Resguardos_Control", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_Resguardos_ControlResponse")>  _
        Function G_Resguardos_Control(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Resguardos", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_ResguardosResponse")>  _
        Function G_Resguardos(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_CRM", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_CRMResponse")>  _
        Function L_CRM(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_CRM", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_CRMResponse")>  _
        Function G_CRM(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_AUDITORIA", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_AUDITORIAResponse")>  _
        Function L_AUDITORIA(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Like G_Almacen, this pairs an Integer Tipo with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_AUDITORIA", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_AUDITORIAResponse")>  _
        Function G_AUDITORIA(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        ''' <summary>
        ''' L_Hotel and the three operations after it exchange IxvibexQueryInfo and ResultadoInfo
        ''' instead of Tipo, arg and a DataSet. The member names of those types make up the wire
        ''' shape, so they must stay in step with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Hotel", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_HotelResponse")>  _
        Function L_Hotel(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo
        
        ''' <summary>
        ''' Uses the same request and reply types as L_Hotel, so only the Action header tells the
        ''' service which of the two is being called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Hotel", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_HotelResponse")>  _
        Function G_Hotel(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo
        
        ''' <summary>
        ''' Shares IxvibexQueryInfo and ResultadoInfo with the hotel pair, so a change to either
        ''' type alters the messages of all four operations at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/L_Comodo2", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/L_Comodo2Response")>  _
        Function L_Comodo2(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo
        
        ''' <summary>
        ''' The reply is a ResultadoInfo rather than a DataSet, so callers read results through that
        ''' type's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexComprasQueries/G_Comodo2", ReplyAction:="http://tempuri.org/IIxvibexComprasQueries/G_Comodo2Response")>  _
        Function G_Comodo2(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo
        
    End Interface
    
End Namespace
