' Provides a WCF client for the IIxvibexActivosFijos service contract. The class derives from
' ClientBase, and each of its three operations passes its arguments unchanged to MyBase.Channel
' and returns the service's reply. L_ActivosF sends an integer Tipo with a string array and gets a
' DataSet back. The two G_ operations send a DataSet and get a DataSet back. Nothing is cached,
' converted or checked on this side.
Option Strict On
Option Explicit On


Namespace ElraDor.IxvibexActivosFijos
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IxvibexActivosFijosClient
        Inherits System.ServiceModel.ClientBase(Of ElraDor.IxvibexActivosFijos.IIxvibexActivosFijos)
        Implements ElraDor.IxvibexActivosFijos.IIxvibexActivosFijos
        
        ''' <summary>
        ''' With no arguments, the endpoint comes from the application configuration, and it must be
        ''' the only endpoint configured for this contract. The other overloads choose a named
        ''' endpoint, override its address, or skip configuration by taking an explicit Binding.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function L_ActivosF(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexActivosFijos.L_ActivosF
            ' The call blocks until the reply arrives or the binding's timeout expires. Service
            ' faults and transport errors come back as exceptions, not as an empty DataSet.
            Return MyBase.Channel.L_ActivosF(Tipo, arg)
        End Function
        
        Public Function G_Resguardos_Control(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexActivosFijos.G_Resguardos_Control
            Return MyBase.Channel.G_Resguardos_Control(ds)
        End Function
        
        Public Function G_Resguardos(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexActivosFijos.G_Resguardos
            Return MyBase.Channel.G_Resguardos(ds)
        End Function
    End Class
End Namespace
