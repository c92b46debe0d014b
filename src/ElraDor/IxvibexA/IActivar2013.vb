' Declares the client-side WCF service contract for the 2013 activation service, with five
' request-reply operations. A proxy built on this interface sends each call as a SOAP message
' whose Action header is the tempuri.org URI in its attribute, and it matches the reply by the
' ReplyAction. Three operations return strings or a DataSet, and the other two return result
' classes from the imported ElraDor.IxvibexActivar namespace. The contract itself requires no
' order of calls.
Imports ElraDor.IxvibexActivar
Namespace ElraDor.IxvibexA
''' <summary>
''' ConfigurationName is the name that an endpoint's contract setting in the application
''' configuration must use to pick up this interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IxvibexA.IActivar2013")>
Public Interface IActivar2013
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar2013/Activar", ReplyAction:="http://tempuri.org/IActivar2013/ActivarResponse")>
    Function Activar(ByVal RFC As String, ByVal ID As String, ByVal PassCode As String, ByVal Nombre As String, ByVal arg() As String) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar2013/Check", ReplyAction:="http://tempuri.org/IActivar2013/CheckResponse")>
    Function Check(ByVal ID As String, ByVal arg() As String) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar2013/CheckRFC", ReplyAction:="http://tempuri.org/IActivar2013/CheckRFCResponse")>
    Function CheckRFC(ByVal RFC As String) As <System.ServiceModel.MessageParameterAttribute(Name:="CheckRFCResult")> Activar2013CheckRFCResult
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar2013/CFDIFolios", ReplyAction:="http://tempuri.org/IActivar2013/CFDIFoliosResponse")>
    Function CFDIFolios(ByVal RFC As String, ByVal Accion As Integer, ByVal arg() As String) As <System.ServiceModel.MessageParameterAttribute(Name:="CFDIFoliosResult")> Activar2013CFDIFoliosResult
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActivar2013/CFDIFoliosInfo", ReplyAction:="http://tempuri.org/IActivar2013/CFDIFoliosInfoResponse")>
    Function CFDIFoliosInfo(ByVal Tipo As Integer, ByVal RFC As String, ByVal arg() As String) As System.Data.DataSet
    
End Interface
End Namespace
