' Declares a third request-reply contract that mixes DataSet calls like those on the other
' contracts with string, file and mail calls. Entrar takes no arguments. L_Catalogo,
' L_CamposPersonalizados and L_Manager send a Tipo and a String array and get a DataSet back. Most
' G_ operations send a DataSet alone, while G_Genericos, G_Genericos2 and G_Catalogos1 also send a
' String selector. GetFile returns a Byte array, SubirArchivo and SubirKey send one, and
' CambiarPass, SendEmail and L_ComodoStr each reply with a String.
Namespace ElraDor.IxvibexGenericos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IxvibexGenericos.IIxvibexGenericos")>  _
    Public Interface IIxvibexGenericos
        
        ''' <summary>
        ''' The request body carries no parameters, so the returned DataSet cannot depend on any
        ''' argument from this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/Entrar", ReplyAction:="http://tempuri.org/IIxvibexGenericos/EntrarResponse")>  _
        Function Entrar() As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/L_Catalogo", ReplyAction:="http://tempuri.org/IIxvibexGenericos/L_CatalogoResponse")>  _
        Function L_Catalogo(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_CamposPersonalizados", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_CamposPersonalizadosResponse")>  _
        Function G_CamposPersonalizados(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/L_CamposPersonalizados", ReplyAction:="http://tempuri.org/IIxvibexGenericos/L_CamposPersonalizadosResponse")>  _
        Function L_CamposPersonalizados(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/L_Manager", ReplyAction:="http://tempuri.org/IIxvibexGenericos/L_ManagerResponse")>  _
        Function L_Manager(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_Usuarios", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_UsuariosResponse")>  _
        Function G_Usuarios(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_UsuariosPermisos", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_UsuariosPermisosResponse")>  _
        Function G_UsuariosPermisos(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_UsuariosConfig", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_UsuariosConfigResponse")>  _
        Function G_UsuariosConfig(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_UsuariosFiltros", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_UsuariosFiltrosResponse")>  _
        Function G_UsuariosFiltros(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_Permisos", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_PermisosResponse")>  _
        Function G_Permisos(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_TiposMovimiento", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_TiposMovimientoResponse")>  _
        Function G_TiposMovimiento(ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        ''' <summary>
        ''' Here the selector is a String, not the Integer Tipo used elsewhere, so a number must be
        ''' passed as its text form; G_Genericos2 and G_Catalogos1 also take a String selector, and
        ''' the service interprets its value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_Genericos", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_GenericosResponse")>  _
        Function G_Genericos(ByVal Tipo As String, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_Genericos2", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_Genericos2Response")>  _
        Function G_Genericos2(ByVal Tipo As String, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/G_Catalogos1", ReplyAction:="http://tempuri.org/IIxvibexGenericos/G_Catalogos1Response")>  _
        Function G_Catalogos1(ByVal TipoCat As String, ByVal ds As System.Data.DataSet) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only a String array with no Tipo. The position of each value in arg is fixed by
        ''' the service, and the result is a String rather than a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/CambiarPass", ReplyAction:="http://tempuri.org/IIxvibexGenericos/CambiarPassResponse")>  _
        Function CambiarPass(ByVal arg() As String) As String
        
        ''' <summary>
        ''' The whole file comes back as one Byte array in a single reply, so its size is limited by
        ''' the binding's maximum message size and array-length quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/GetFile", ReplyAction:="http://tempuri.org/IIxvibexGenericos/GetFileResponse")>  _
        Function GetFile(ByVal Tipo As Integer, ByVal arg() As String) As Byte()
        
        ''' <summary>
        ''' The bytes, folder and file name all go in one request, so a large file must also fit
        ''' within the binding's message quotas; the String reply is the only result the caller
        ''' gets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/SubirArchivo", ReplyAction:="http://tempuri.org/IIxvibexGenericos/SubirArchivoResponse")>  _
        Function SubirArchivo(ByVal f() As Byte, ByVal Carpeta As String, ByVal NombreArchivo As String) As String
        
        ''' <summary>
        ''' Has the same parameters as SubirArchivo; only the Action header tells the two apart on
        ''' the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/SubirKey", ReplyAction:="http://tempuri.org/IIxvibexGenericos/SubirKeyResponse")>  _
        Function SubirKey(ByVal f() As Byte, ByVal Carpeta As String, ByVal NombreArchivo As String) As String
        
        ''' <summary>
        ''' Attachments are passed as Strings, not as file bytes. The parameter names, including the
        ''' spelling AtachmentFileStr, become element names in the message and must match the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/SendEmail", ReplyAction:="http://tempuri.org/IIxvibexGenericos/SendEmailResponse")>  _
        Function SendEmail(ByVal De As String, ByVal Para As String, ByVal Asunto As String, ByVal Mensaje As String, ByVal AtachmentFileStr() As String) As String
        
        ''' <summary>
        ''' Three contracts have an operation with this name; the IIxvibexGenericos part of the
        ''' Action routes this call separately from the other two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIxvibexGenericos/L_ComodoStr", ReplyAction:="http://tempuri.org/IIxvibexGenericos/L_ComodoStrResponse")>  _
        Function L_ComodoStr(ByVal Tipo As Integer, ByVal arg() As String) As String
        
    End Interface
    
End Namespace
