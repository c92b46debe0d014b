' Exposes the IActivar service operations to the program through a WCF ClientBase proxy. A
' constructor chooses how the endpoint is found: named configuration, an address override, or an
' explicit binding. Each method then passes its arguments unchanged to MyBase.Channel and returns
' what the service replies, and each comes in a synchronous and a Task-returning form. One
' instance holds one channel, so it should be closed or aborted when done and replaced once it has
' faulted.
Imports System.ServiceModel


Namespace Singletons
''' <summary>
''' NotInheritable means the proxy cannot be extended. Behaviour is adjusted through the
''' constructors or through the ClientBase members, such as Endpoint and ClientCredentials, before
''' the first call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public NotInheritable Class ActivarClient
    Inherits System.ServiceModel.ClientBase(Of ElraDor.IxvibexActivar.IActivar)
    Implements ElraDor.IxvibexActivar.IActivar

    ''' <summary>
    ''' This takes the single endpoint configured for the IActivar contract in the application's
    ''' configuration, and fails if there is none or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' The address given here replaces the one in the named endpoint, while the binding still comes
    ''' from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' This reads no configuration at all: the binding and address must fully describe the
    ''' endpoint.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    Public Function Activar(ByVal RFC As String, ByVal ID As String, ByVal PassCode As String, ByVal Nombre As String, ByVal arg As String()) As String Implements ElraDor.IxvibexActivar.IActivar.Activar
        ' The first use of Channel opens the client. Faults and communication errors surface here
        ' as exceptions; after one that faults the channel, later calls on this instance also
        ' fail.
        Return MyBase.Channel.Activar(RFC, ID, PassCode, Nombre, arg)
    End Function

    Public Function ActivarAsync(ByVal RFC As String, ByVal ID As String, ByVal PassCode As String, ByVal Nombre As String, ByVal arg As String()) As System.Threading.Tasks.Task(Of String) Implements ElraDor.IxvibexActivar.IActivar.ActivarAsync
        ' The Task is returned without being awaited, so exceptions appear when the caller awaits
        ' it, not at this call.
        Return MyBase.Channel.ActivarAsync(RFC, ID, PassCode, Nombre, arg)
    End Function

    Public Function Check(ByVal ID As String, ByVal arg As String()) As String Implements ElraDor.IxvibexActivar.IActivar.Check
        Return MyBase.Channel.Check(ID, arg)
    End Function

    Public Function CheckAsync(ByVal ID As String, ByVal arg As String()) As System.Threading.Tasks.Task(Of String) Implements ElraDor.IxvibexActivar.IActivar.CheckAsync
        Return MyBase.Channel.CheckAsync(ID, arg)
    End Function

    Public Function CheckRFC(ByVal RFC As String) As ElraDor.IxvibexActivar.Activar2013CheckRFCResult Implements ElraDor.IxvibexActivar.IActivar.CheckRFC
        Return MyBase.Channel.CheckRFC(RFC)
    End Function

    Public Function CheckRFCAsync(ByVal RFC As String) As System.Threading.Tasks.Task(Of ElraDor.IxvibexActivar.Activar2013CheckRFCResult) Implements ElraDor.IxvibexActivar.IActivar.CheckRFCAsync
        Return MyBase.Channel.CheckRFCAsync(RFC)
    End Function

    Public Function CFDIFolios(ByVal RFC As String, ByVal Accion As Integer, ByVal arg As String()) As ElraDor.IxvibexActivar.Activar2013CFDIFoliosResult Implements ElraDor.IxvibexActivar.IActivar.CFDIFolios
        Return MyBase.Channel.CFDIFolios(RFC, Accion, arg)
    End Function

    Public Function CFDIFoliosAsync(ByVal RFC As String, ByVal Accion As Integer, ByVal arg As String()) As System.Threading.Tasks.Task(Of ElraDor.IxvibexActivar.Activar2013CFDIFoliosResult) Implements ElraDor.IxvibexActivar.IActivar.CFDIFoliosAsync
        Return MyBase.Channel.CFDIFoliosAsync(RFC, Accion, arg)
    End Function

    Public Function CFDIFoliosInfo(ByVal Tipo As Integer, ByVal RFC As String, ByVal arg As String()) As System.Data.DataSet Implements ElraDor.IxvibexActivar.IActivar.CFDIFoliosInfo
        Return MyBase.Channel.CFDIFoliosInfo(Tipo, RFC, arg)
    End Function

    Public Function CFDIFoliosInfoAsync(ByVal Tipo As Integer, ByVal RFC As String, ByVal arg As String()) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements ElraDor.IxvibexActivar.IActivar.CFDIFoliosInfoAsync
        Return MyBase.Channel.CFDIFoliosInfoAsync(Tipo, RFC, arg)
    End Function

    Public Function SMSSend(ByVal Req As ElraDor.IxvibexActivar.Activar2013SMSRequestCls) As ElraDor.IxvibexActivar.Activar2013SMSResponseCls Implements ElraDor.IxvibexActivar.IActivar.SMSSend
        Return MyBase.Channel.SMSSend(Req)
    End Function

    Public Function SMSSendAsync(ByVal Req As ElraDor.IxvibexActivar.Activar2013SMSRequestCls) As System.Threading.Tasks.Task(Of ElraDor.IxvibexActivar.Activar2013SMSResponseCls) Implements ElraDor.IxvibexActivar.IActivar.SMSSendAsync
        Return MyBase.Channel.SMSSendAsync(Req)
    End Function

    Public Function SMSGetStatus(ByVal IDSMSReq As Integer, ByVal RFC As String) As ElraDor.IxvibexActivar.Activar2013SMSResponseCls Implements ElraDor.IxvibexActivar.IActivar.SMSGetStatus
        Return MyBase.Channel.SMSGetStatus(IDSMSReq, RFC)
    End Function

    Public Function SMSGetStatusAsync(ByVal IDSMSReq As Integer, ByVal RFC As String) As System.Threading.Tasks.Task(Of ElraDor.IxvibexActivar.Activar2013SMSResponseCls) Implements ElraDor.IxvibexActivar.IActivar.SMSGetStatusAsync
        Return MyBase.Channel.SMSGetStatusAsync(IDSMSReq, RFC)
    End Function
End Class
End Namespace
