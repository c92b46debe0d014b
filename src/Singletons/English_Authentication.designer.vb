Imports System.Net
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace Singletons
Partial Public NotInheritable Class HeaderInjector
    Implements IClientMessageInspector

    Private Shared custom_HTTP_Header As String
    Private Shared custom_HTTP_device_Header As String
    Private Shared custom_HTTP_User_Header As String
    Private Shared custom_HTTP_NoCompany_User_Header As String
    Private Shared custom_HTTP_NoCompany_User_Password As String
    Private Shared custom_HTTP_NoCompany_User_credentials As String
    Private dsv_ As String
    Private device As String
    Private User_ As String
    Private NoCompanyUser As String
    Private NoCompanyPassword As String
    Private NoCompanyCredentials As String
    Public Sub New(ByVal dsv As String, ByVal _device As String, ByVal _User As String, ByVal _NoCompanyUser As String, ByVal _NoCompanyPassword As String)
        dsv_ = dsv
        device = _device
        User_ = _User
        NoCompanyUser = _NoCompanyUser
        NoCompanyPassword = _NoCompanyPassword
        NoCompanyCredentials = GetCredentials()
    End Sub

    ''' <summary>
    ''' The user and password of the request as basic credentials (base64 of "user:password").
    ''' </summary>
    Private Function GetCredentials() As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(NoCompanyUser & ":" & NoCompanyPassword))
    End Function

    Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply

    End Sub

    Public Function BeforeSendRequest(ByRef request As Message, channel As System.ServiceModel.IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
        Dim requestMessage As HttpRequestMessageProperty
        Dim requestObject As Object = Nothing
        If request.Properties.TryGetValue(HttpRequestMessageProperty.Name, requestObject) Then
            requestMessage = DirectCast(requestObject, HttpRequestMessageProperty)
            If String.IsNullOrEmpty(requestMessage.Headers(SecondaryResource.GetString2(2933341))) Then
                requestMessage.Headers(SecondaryResource.GetString2(2933341)) = dsv_
                requestMessage.Headers(SecondaryResource.GetString2(2933389)) = device
                requestMessage.Headers(SecondaryResource.GetString2(50194)) = User_
                requestMessage.Headers(SecondaryResource.GetString2(2946852)) = NoCompanyUser
                requestMessage.Headers(SecondaryResource.GetString2(2946873)) = NoCompanyPassword
                requestMessage.Headers(SecondaryResource.GetString2(2946890)) = NoCompanyCredentials
            End If
        Else
            requestMessage = New HttpRequestMessageProperty()
            requestMessage.Headers.Add(SecondaryResource.GetString2(2933341), dsv_)
            requestMessage.Headers.Add(SecondaryResource.GetString2(2933389), device)
            requestMessage.Headers.Add(SecondaryResource.GetString2(50194), User_)
            requestMessage.Headers.Add(SecondaryResource.GetString2(2946852), NoCompanyUser)
            requestMessage.Headers.Add(SecondaryResource.GetString2(2946873), NoCompanyPassword)
            requestMessage.Headers.Add(SecondaryResource.GetString2(2946890), NoCompanyCredentials)
            request.Properties.Add(HttpRequestMessageProperty.Name, requestMessage)
        End If
        Return Nothing
    End Function
End Class
Public NotInheritable Class InspectorBehavior
    Implements IEndpointBehavior

    Private dsv_ As String
    Private device As String
    Private User As String
    Private NoCompanyUser As String
    Private NoCompanyPassword As String
    Public Sub New(ByVal dsv As String, ByVal _device As String, ByVal _User As String, ByVal _NoCompanyUser As String, ByVal _NoCompanyPassword As String)
        dsv_ = dsv
        device = _device
        User = _User
        NoCompanyUser = _NoCompanyUser
        NoCompanyPassword = _NoCompanyPassword

    End Sub
    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters

    End Sub

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        Dim helper As HeaderInjector = New HeaderInjector(dsv_, device, User, NoCompanyUser, NoCompanyPassword)
        clientRuntime.MessageInspectors.Add(helper)
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior

    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate

    End Sub
End Class
End Namespace
