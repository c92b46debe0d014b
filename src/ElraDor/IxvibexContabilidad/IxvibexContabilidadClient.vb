' Wraps the IIxvibexContabilidad contract in a WCF ClientBase client. Each method hands its
' arguments straight to MyBase.Channel in a blocking call and returns the service's reply. The
' operations come in three shapes: Tipo with a string array returning a DataSet or, for
' L_ComodoStr, a String; a DataSet in and a DataSet out; and G_GENERICO, which sends a Tipo
' together with the DataSet. The channel opens on the first call and is shared by all calls on the
' same instance.
Option Strict On
Option Explicit On


Namespace ElraDor.IxvibexContabilidad
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IxvibexContabilidadClient
        Inherits System.ServiceModel.ClientBase(Of ElraDor.IxvibexContabilidad.IIxvibexContabilidad)
        Implements ElraDor.IxvibexContabilidad.IIxvibexContabilidad
        
        ''' <summary>
        ''' With no arguments, the endpoint must be the only one configured for this contract.
        ''' Choosing a named endpoint, or passing an explicit Binding and EndpointAddress, removes
        ''' that requirement.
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
        
        Public Function L_Contabilidad(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexContabilidad.L_Contabilidad
            Return MyBase.Channel.L_Contabilidad(Tipo, arg)
        End Function
        
        ''' <summary>
        ''' ds is serialized into the request, so the service's changes come back only in the
        ''' returned DataSet, never in the object passed in.
        ''' </summary>
        Public Function G_Cheques(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexContabilidad.G_Cheques
            Return MyBase.Channel.G_Cheques(ds)
        End Function
        
        Public Function G_PolizaReferencias(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexContabilidad.G_PolizaReferencias
            Return MyBase.Channel.G_PolizaReferencias(ds)
        End Function
        
        Public Function G_Bancos(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexContabilidad.G_Bancos
            Return MyBase.Channel.G_Bancos(ds)
        End Function
        
        ''' <summary>
        ''' This has the same name and signature as L_ComodoStr on the other clients, but the call
        ''' goes only to the endpoint this instance was built for.
        ''' </summary>
        Public Function L_ComodoStr(ByVal Tipo As Integer, ByVal arg() As String) As String Implements IIxvibexContabilidad.L_ComodoStr
            Return MyBase.Channel.L_ComodoStr(Tipo, arg)
        End Function
        
        Public Function L_Reportes(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexContabilidad.L_Reportes
            Return MyBase.Channel.L_Reportes(Tipo, arg)
        End Function
        
        Public Function G_Diario(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexContabilidad.G_Diario
            Return MyBase.Channel.G_Diario(ds)
        End Function
        
        Public Function G_CUENTAS2(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexContabilidad.G_CUENTAS2
            Return MyBase.Channel.G_CUENTAS2(ds)
        End Function
        
        ''' <summary>
        ''' Tipo is sent unchanged next to ds and is not checked here. A failure on the service side
        ''' arrives as a FaultException.
        ''' </summary>
        Public Function G_GENERICO(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexContabilidad.G_GENERICO
            Return MyBase.Channel.G_GENERICO(Tipo, ds)
        End Function
    End Class
End Namespace
