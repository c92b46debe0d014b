' Defines the two data contracts exchanged with a file transfer service and the client that sends
' them. RemoteFileInfo carries a file stream, its Length, naming fields and account fields, while
' DownloadRequest carries a folder, a file name and an Accion code. In both classes each setter
' stores a value and raises PropertyChanged only when the new value differs: by Equals for
' numbers, by reference for strings and streams. The event's property name is read from
' Singletons.SecondaryResource. FileTransferServiceClient sends a RemoteFileInfo to UploadFile, or
' sends a DownloadRequest and returns the RemoteFileInfo the service answers with.
Option Explicit On
Option Strict On
Option Infer Off

Imports System.ServiceModel
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace ElraDor.IxvibexFileTransferService

    ''' <summary>
    ''' Contract name and namespace must match the service's data contract exactly, or
    ''' DataContractSerializer will not bind incoming members to these properties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RemoteFileInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/LORVAREL_SERVER"),  _
     System.SerializableAttribute()>  _
    Public Class RemoteFileInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds members that were received but are not declared here, so they can be sent back
        ''' unchanged. NonSerialized keeps this field out of binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization succeed when this field is absent from the
        ''' stored data. The same holds for each field below that carries it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccionField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CarpetaField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ContraseñaField As String

        ''' <summary>
        ''' Only a reference is held. Nothing in this class reads, rewinds or disposes the stream,
        ''' so whoever sets it or receives it owns its lifetime.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileByteStreamField As System.IO.Stream

        ''' <summary>
        ''' Stored apart from the stream and never checked against it here. A caller can set a
        ''' Length that does not match the stream's real size.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LengthField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NombreArchivoField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsuarioField As String

        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Accion() As Integer
            Get
                Return Me.AccionField
            End Get
            Set
                ' Integers are compared by value. Setting 5 over 5 stores nothing and raises
                ' nothing. Setting 5 over 3 stores 5 and raises PropertyChanged once.
                If (Me.AccionField.Equals(value) <> true) Then
                    Me.AccionField = value
                    ' The name listeners receive comes from a resource lookup by numeric key, not
                    ' from a literal. DownloadRequest.Accion uses the same key.
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(2904175))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Carpeta() As String
            Get
                Return Me.CarpetaField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning an equal but
                ' separate string instance still stores it and raises PropertyChanged. Assigning
                ' Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.CarpetaField, value) <> true) Then
                    Me.CarpetaField = value
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(3257837))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Contraseña() As String
            Get
                Return Me.ContraseñaField
            End Get
            Set
                ' Same reference check as Carpeta. The value is held as a plain string field and
                ' serialized like the other members.
                If (Object.ReferenceEquals(Me.ContraseñaField, value) <> true) Then
                    Me.ContraseñaField = value
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(2799077))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileByteStream() As System.IO.Stream
            Get
                Return Me.FileByteStreamField
            End Get
            Set
                ' Compared by reference, so reassigning the same stream object raises nothing. A
                ' different stream over the same data still raises the event.
                If (Object.ReferenceEquals(Me.FileByteStreamField, value) <> true) Then
                    Me.FileByteStreamField = value
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(3257852))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Length() As Long
            Get
                Return Me.LengthField
            End Get
            Set
                ' Long compared by value through Equals, the same way as Accion.
                If (Me.LengthField.Equals(value) <> true) Then
                    Me.LengthField = value
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(3257881))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NombreArchivo() As String
            Get
                Return Me.NombreArchivoField
            End Get
            Set
                ' Reference comparison as in Carpeta. Its resource key differs from the one
                ' DownloadRequest.FileName uses.
                If (Object.ReferenceEquals(Me.NombreArchivoField, value) <> true) Then
                    Me.NombreArchivoField = value
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(3257894))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Usuario() As String
            Get
                Return Me.UsuarioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsuarioField, value) <> true) Then
                    Me.UsuarioField = value
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(78413))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised synchronously on the thread that runs the setter. It is raised only after the
        ''' field has been updated, so handlers already read the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub OnPropertyChanged(propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' listeners.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request contract passed to DownloadFile. It uses the same namespace as RemoteFileInfo and
    ''' the same change checks in its setters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DownloadRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/LORVAREL_SERVER"),  _
     System.SerializableAttribute()>  _
    Public Class DownloadRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccionField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CarpetaField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String

        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Accion() As Integer
            Get
                Return Me.AccionField
            End Get
            Set
                If (Me.AccionField.Equals(value) <> true) Then
                    Me.AccionField = value
                    ' Uses the same key as RemoteFileInfo.Accion, so both classes report the same
                    ' property name.
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(2904175))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Carpeta() As String
            Get
                Return Me.CarpetaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CarpetaField, value) <> true) Then
                    Me.CarpetaField = value
                    ' Uses the same key as RemoteFileInfo.Carpeta.
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(3257837))
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    ' Reference comparison, so only a different string instance or a change to or
                    ' from Nothing raises the event.
                    Me.OnPropertyChanged(Singletons.SecondaryResource.GetString2(606764))
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub OnPropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace

Namespace Singletons

    ''' <summary>
    ''' Typed WCF client. ClientBase builds a channel for IFileTransferService from whichever
    ''' constructor is used, and each operation forwards to MyBase.Channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public NotInheritable Class FileTransferServiceClient
        Inherits System.ServiceModel.ClientBase(Of ElraDor.IxvibexFileTransferService.IFileTransferService)
        Implements ElraDor.IxvibexFileTransferService.IFileTransferService

        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the configuration endpoint element by its name.
        ''' </summary>
        Public Sub New(endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding from the named endpoint but replaces its address with remoteAddress.
        ''' </summary>
        Public Sub New(endpointConfigurationName As String, remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(endpointConfigurationName As String, remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration entry, because the binding and address come entirely from the
        ''' caller.
        ''' </summary>
        Public Sub New(binding As System.ServiceModel.Channels.Binding, remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        Public Sub UploadFile(request As ElraDor.IxvibexFileTransferService.RemoteFileInfo) Implements ElraDor.IxvibexFileTransferService.IFileTransferService.UploadFile
            ' Returns nothing. A fault or communication failure on the channel reaches the caller
            ' as an exception.
            MyBase.Channel.UploadFile(request)
        End Sub

        Public Function DownloadFile(request As ElraDor.IxvibexFileTransferService.DownloadRequest) As ElraDor.IxvibexFileTransferService.RemoteFileInfo Implements ElraDor.IxvibexFileTransferService.IFileTransferService.DownloadFile
            ' Returns the deserialized RemoteFileInfo directly. Its FileByteStream is not read or
            ' closed here, so the caller must consume and dispose it.
            Return MyBase.Channel.DownloadFile(request)
        End Function
    End Class

End Namespace
