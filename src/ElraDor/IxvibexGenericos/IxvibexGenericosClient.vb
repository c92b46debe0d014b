' Supplies a WCF client for the IIxvibexGenericos contract, derived from ClientBase. Each method
' passes its arguments to MyBase.Channel and returns the reply with no local processing. Besides
' the Tipo-and-array queries and the DataSet-in, DataSet-out calls shared with the other clients,
' it moves raw bytes both ways: GetFile returns a Byte array, while SubirArchivo and SubirKey send
' one. CambiarPass and SendEmail exchange plain strings. All calls on one instance share a single
' channel, and once a call fails with a communication error, that instance must be aborted and
' replaced.
Option Strict On
Option Explicit On


Namespace ElraDor.IxvibexGenericos
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IxvibexGenericosClient
        Inherits System.ServiceModel.ClientBase(Of ElraDor.IxvibexGenericos.IIxvibexGenericos)
        Implements ElraDor.IxvibexGenericos.IIxvibexGenericos
        
        ''' <summary>
        ''' With no arguments, the endpoint must be the only one configured for this contract. The
        ''' other overloads pick a named endpoint, replace its address, or skip configuration
        ''' entirely.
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
        
        Public Function Entrar() As System.Data.DataSet Implements IIxvibexGenericos.Entrar
            Return MyBase.Channel.Entrar
        End Function
        
        Public Function L_Catalogo(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexGenericos.L_Catalogo
            Return MyBase.Channel.L_Catalogo(Tipo, arg)
        End Function
        
        Public Function G_CamposPersonalizados(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_CamposPersonalizados
            Return MyBase.Channel.G_CamposPersonalizados(ds)
        End Function
        
        Public Function L_CamposPersonalizados(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexGenericos.L_CamposPersonalizados
            Return MyBase.Channel.L_CamposPersonalizados(Tipo, arg)
        End Function
        
        Public Function L_Manager(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexGenericos.L_Manager
            Return MyBase.Channel.L_Manager(Tipo, arg)
        End Function
        
        Public Function G_Usuarios(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_Usuarios
            Return MyBase.Channel.G_Usuarios(ds)
        End Function
        
        Public Function G_UsuariosPermisos(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_UsuariosPermisos
            Return MyBase.Channel.G_UsuariosPermisos(ds)
        End Function
        
        Public Function G_UsuariosConfig(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_UsuariosConfig
            Return MyBase.Channel.G_UsuariosConfig(ds)
        End Function
        
        Public Function G_UsuariosFiltros(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_UsuariosFiltros
            Return MyBase.Channel.G_UsuariosFiltros(ds)
        End Function
        
        Public Function G_Permisos(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_Permisos
            Return MyBase.Channel.G_Permisos(ds)
        End Function
        
        Public Function G_TiposMovimiento(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_TiposMovimiento
            Return MyBase.Channel.G_TiposMovimiento(ds)
        End Function
        
        ''' <summary>
        ''' Here Tipo is a String, not the Integer used by the Tipo-taking methods on the other
        ''' clients. Under Option Strict On, passing a number therefore needs an explicit conversion
        ''' such as CStr(3). G_Genericos2 and G_Catalogos1 take a String in the same way.
        ''' </summary>
        Public Function G_Genericos(ByVal Tipo As String, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_Genericos
            Return MyBase.Channel.G_Genericos(Tipo, ds)
        End Function
        
        Public Function G_Genericos2(ByVal Tipo As String, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_Genericos2
            Return MyBase.Channel.G_Genericos2(Tipo, ds)
        End Function
        
        Public Function G_Catalogos1(ByVal TipoCat As String, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexGenericos.G_Catalogos1
            Return MyBase.Channel.G_Catalogos1(TipoCat, ds)
        End Function
        
        ''' <summary>
        ''' The only argument is a string array, sent element by element in the order given. The
        ''' reply is a single String, not a DataSet.
        ''' </summary>
        Public Function CambiarPass(ByVal arg() As String) As String Implements IIxvibexGenericos.CambiarPass
            Return MyBase.Channel.CambiarPass(arg)
        End Function
        
        ''' <summary>
        ''' The file content comes back as one Byte array in a single reply message. A reply larger
        ''' than the binding's maximum received message size fails the call on this side; it does
        ''' not return partial data.
        ''' </summary>
        Public Function GetFile(ByVal Tipo As Integer, ByVal arg() As String) As Byte() Implements IIxvibexGenericos.GetFile
            Return MyBase.Channel.GetFile(Tipo, arg)
        End Function
        
        ''' <summary>
        ''' The whole byte array travels inside one request message, so the binding's message size
        ''' quotas bound the upload size. Carpeta and NombreArchivo are sent exactly as given, and
        ''' the outcome is returned as a String.
        ''' </summary>
        Public Function SubirArchivo(ByVal f() As Byte, ByVal Carpeta As String, ByVal NombreArchivo As String) As String Implements IIxvibexGenericos.SubirArchivo
            Return MyBase.Channel.SubirArchivo(f, Carpeta, NombreArchivo)
        End Function
        
        ''' <summary>
        ''' This has the same shape and size limits as SubirArchivo: the bytes, folder and file name
        ''' go in one request, and a String comes back.
        ''' </summary>
        Public Function SubirKey(ByVal f() As Byte, ByVal Carpeta As String, ByVal NombreArchivo As String) As String Implements IIxvibexGenericos.SubirKey
            Return MyBase.Channel.SubirKey(f, Carpeta, NombreArchivo)
        End Function
        
        ''' <summary>
        ''' Attachments travel as the strings in AtachmentFileStr, not as file bytes. De, Para,
        ''' Asunto and Mensaje are sent unchanged, and the result is returned as a String.
        ''' </summary>
        Public Function SendEmail(ByVal De As String, ByVal Para As String, ByVal Asunto As String, ByVal Mensaje As String, ByVal AtachmentFileStr() As String) As String Implements IIxvibexGenericos.SendEmail
            Return MyBase.Channel.SendEmail(De, Para, Asunto, Mensaje, AtachmentFileStr)
        End Function
        
        ''' <summary>
        ''' This shares its name and signature with L_ComodoStr on the Contabilidad and
        ''' ComprasQueries clients. Which service answers depends only on this client's endpoint.
        ''' </summary>
        Public Function L_ComodoStr(ByVal Tipo As Integer, ByVal arg() As String) As String Implements IIxvibexGenericos.L_ComodoStr
            Return MyBase.Channel.L_ComodoStr(Tipo, arg)
        End Function
    End Class
End Namespace
