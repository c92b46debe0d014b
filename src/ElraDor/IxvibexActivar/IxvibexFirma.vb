' Holds the wire types for the activation service: a data-contract enum and a service contract.
' Each operation in IActivar is declared twice, once synchronous and once returning a Task. The
' two forms share the same Action and ReplyAction, so WCF treats them as one operation on the wire
' and the caller decides whether to block or await. Results arrive as strings, DataSets or the
' Activar2013 result and SMS classes. The contract enforces no call order; the SMS pair is linked
' only by the integer request id and the RFC that SMSGetStatus takes.
Namespace ElraDor.IxvibexActivar
    
    ''' <summary>
    ''' The DataContract Name and Namespace set the schema identity that the service expects.
    ''' Changing either stops values from round-tripping, even if the VB enum name stays the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Activar2013.TiposResultados", [Namespace]:="http://schemas.datacontract.org/2004/07/Ixvibex_Ticket")>  _
    Public Enum Activar2013TiposResultados
        
        ''' <summary>
        ''' EnumMemberAttribute without a Value serializes the member by its name, not its number.
        ''' Renaming a member therefore changes what goes over the wire, while declaration order
        ''' does not matter.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ResultOne = 1
        
        ''' <summary>
        ''' The number 1000 is out of sequence with 1 and 2, but it is not what gets sent. The
        ''' serializer writes "ResultLarge", and the number matters only after a cast to Integer in
        ''' code.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ResultLarge = 1000
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ResultTwo = 2
    End Enum

    ''' <summary>
    ''' The endpoint configuration uses this ConfigurationName, which differs from the IxvibexA
    ''' contract's name. That lets both interfaces be configured side by side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IxvibexActivar.IActivar")>  _
    Public Interface IActivar
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/Activar", ReplyAction:="http://tempuri.org/IActivar/ActivarResponse")>  _
        Function Activar(ByVal RFC As String, ByVal ID As String, ByVal PassCode As String, ByVal Nombre As String, ByVal arg() As String) As String
        
        ''' <summary>
        ''' WCF pairs this Task-returning method with Activar because the name is Activar plus
        ''' "Async" and the Action is the same. Without that pairing, two operations with one Action
        ''' would be rejected when the contract loads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/Activar", ReplyAction:="http://tempuri.org/IActivar/ActivarResponse")>  _
        Function ActivarAsync(ByVal RFC As String, ByVal ID As String, ByVal PassCode As String, ByVal Nombre As String, ByVal arg() As String) As System.Threading.Tasks.Task(Of String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/Check", ReplyAction:="http://tempuri.org/IActivar/CheckResponse")>  _
        Function Check(ByVal ID As String, ByVal arg() As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/Check", ReplyAction:="http://tempuri.org/IActivar/CheckResponse")>  _
        Function CheckAsync(ByVal ID As String, ByVal arg() As String) As System.Threading.Tasks.Task(Of String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/CheckRFC", ReplyAction:="http://tempuri.org/IActivar/CheckRFCResponse")>  _
        Function CheckRFC(ByVal RFC As String) As <System.ServiceModel.MessageParameterAttribute(Name:="CheckRFCResult")> Activar2013CheckRFCResult
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/CheckRFC", ReplyAction:="http://tempuri.org/IActivar/CheckRFCResponse")>  _
        Function CheckRFCAsync(ByVal RFC As String) As System.Threading.Tasks.Task(Of Activar2013CheckRFCResult)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/CFDIFolios", ReplyAction:="http://tempuri.org/IActivar/CFDIFoliosResponse")>  _
        Function CFDIFolios(ByVal RFC As String, ByVal Accion As Integer, ByVal arg() As String) As <System.ServiceModel.MessageParameterAttribute(Name:="CFDIFoliosResult")> Activar2013CFDIFoliosResult
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/CFDIFolios", ReplyAction:="http://tempuri.org/IActivar/CFDIFoliosResponse")>  _
        Function CFDIFoliosAsync(ByVal RFC As String, ByVal Accion As Integer, ByVal arg() As String) As System.Threading.Tasks.Task(Of Activar2013CFDIFoliosResult)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/CFDIFoliosInfo", ReplyAction:="http://tempuri.org/IActivar/CFDIFoliosInfoResponse")>  _
        Function CFDIFoliosInfo(ByVal Tipo As Integer, ByVal RFC As String, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/CFDIFoliosInfo", ReplyAction:="http://tempuri.org/IActivar/CFDIFoliosInfoResponse")>  _
        Function CFDIFoliosInfoAsync(ByVal Tipo As Integer, ByVal RFC As String, ByVal arg() As String) As System.Threading.Tasks.Task(Of System.Data.DataSet)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/SMSSend", ReplyAction:="http://tempuri.org/IActivar/SMSSendResponse")>  _
        Function SMSSend(ByVal Req As Activar2013SMSRequestCls) As Activar2013SMSResponseCls
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/SMSSend", ReplyAction:="http://tempuri.org/IActivar/SMSSendResponse")>  _
        Function SMSSendAsync(ByVal Req As Activar2013SMSRequestCls) As System.Threading.Tasks.Task(Of Activar2013SMSResponseCls)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/SMSGetStatus", ReplyAction:="http://tempuri.org/IActivar/SMSGetStatusResponse")>  _
        Function SMSGetStatus(ByVal IDSMSReq As Integer, ByVal RFC As String) As Activar2013SMSResponseCls
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar/SMSGetStatus", ReplyAction:="http://tempuri.org/IActivar/SMSGetStatusResponse")>  _
        Function SMSGetStatusAsync(ByVal IDSMSReq As Integer, ByVal RFC As String) As System.Threading.Tasks.Task(Of Activar2013SMSResponseCls)
        
    End Interface

End Namespace
