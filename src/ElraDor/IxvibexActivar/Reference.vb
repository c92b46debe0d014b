' Defines the message classes exchanged with the IActivar service: the results of CheckRFC and
' CFDIFolios, and the request and response used by SMSSend and SMSGetStatus. Each class is matched
' to a contract name in the Ixvibex_Ticket data contract namespace, and DataContractSerializer
' reads and writes it through its DataMember properties rather than through the fields. Every
' DataMember setter stores a value only when it differs from the current one, then raises
' PropertyChanged so that bound views follow caller changes. ExtensionData keeps XML members these
' classes do not declare, so they survive when the same object is read and sent back.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace ElraDor.IxvibexActivar
    
    ''' <summary>
    ''' The Name given to DataContractAttribute, not the class name, is what the serializer matches
    ''' against the service's XML. Renaming the class is harmless, but changing Name or Namespace
    ''' stops incoming data from filling this object. SerializableAttribute and the OptionalField
    ''' marks on the fields apply only to formatter-based serialization, which works on the fields.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Activar2013.CheckRFCResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Ixvibex_Ticket")>  _
    Public Class Activar2013CheckRFCResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field holds unknown members captured during deserialization. NonSerialized keeps it
        ''' out of formatter-based serialization, so that data is lost on that path and survives
        ''' only through DataContractSerializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field. If an element is missing from a service reply, the field keeps its default:
        ''' Nothing for strings, Date.MinValue for dates and 0 for integers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmpresaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMsgField As String
        
        ''' <summary>
        ''' No constructor runs before the serializer fills the object, so a reply without this
        ''' element leaves Date.MinValue. Callers cannot tell that apart from a real value without
        ''' checking for it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaAltaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VencimientoLicenciaField As Date
        
        ''' <summary>
        ''' The serializer sets this before or while it fills the DataMember properties, and writes
        ''' it back out when the object is serialized again. The setter neither compares values nor
        ''' raises PropertyChanged. BrowsableAttribute(false) hides the property from property
        ''' grids.
        ''' </summary>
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
        Public Property Empresa() As String
            Get
                Return Me.EmpresaField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a different
                ' instance with the same text, such as a freshly built "ABC" over an existing
                ' "ABC", stores it and still raises PropertyChanged. Assigning the same instance,
                ' or Nothing when the field is already Nothing, does neither.
                If (Object.ReferenceEquals(Me.EmpresaField, value) <> true) Then
                    Me.EmpresaField = value
                    Me.OnPropertyChanged("Empresa")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorMsg() As String
            Get
                Return Me.ErrorMsgField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorMsgField, value) <> true) Then
                    Me.ErrorMsgField = value
                    Me.OnPropertyChanged("ErrorMsg")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FechaAlta() As Date
            Get
                Return Me.FechaAltaField
            End Get
            Set
                ' Date.Equals compares only the tick count. A value with the same ticks but a
                ' different Kind counts as equal, so it is not stored and no event is raised; the
                ' field keeps its old Kind.
                If (Me.FechaAltaField.Equals(value) <> true) Then
                    Me.FechaAltaField = value
                    Me.OnPropertyChanged("FechaAlta")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VencimientoLicencia() As Date
            Get
                Return Me.VencimientoLicenciaField
            End Get
            Set
                If (Me.VencimientoLicenciaField.Equals(value) <> true) Then
                    Me.VencimientoLicenciaField = value
                    Me.OnPropertyChanged("VencimientoLicencia")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The event is raised synchronously on the thread of the setter that changed the value.
        ''' When no handler is attached, VB's RaiseEvent does nothing. During deserialization the
        ''' object is new and has no subscribers yet, so the serializer's setter calls notify no
        ''' one.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the result type of CFDIFolios, and it is also the only class here with a DataSet
    ''' member. Its integer members arrive as 0 whenever the reply omits them, so 0 cannot be told
    ''' apart from an absent value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Activar2013.CFDIFoliosResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Ixvibex_Ticket")>  _
    Public Class Activar2013CFDIFoliosResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMsgField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaContratoField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaVencimientoField As Date
        
        ''' <summary>
        ''' This is an Integer, so an omitted element and an explicit 0 both produce 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FoliosDisponiblesField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDFacturaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDFolioField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDFolioUsoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDPagoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MensajeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RFCField As String
        
        ''' <summary>
        ''' The setter compares this value with Equals, so the change check depends on how
        ''' Activar2013TiposResultados defines equality.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoResultadoField As Activar2013TiposResultados
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private argField As String
        
        ''' <summary>
        ''' The DataSet travels inside the contract as serialized XML, and the whole set is replaced
        ''' on deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dsField As System.Data.DataSet
        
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
        Public Property ErrorMsg() As String
            Get
                Return Me.ErrorMsgField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorMsgField, value) <> true) Then
                    Me.ErrorMsgField = value
                    Me.OnPropertyChanged("ErrorMsg")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FechaContrato() As Date
            Get
                Return Me.FechaContratoField
            End Get
            Set
                If (Me.FechaContratoField.Equals(value) <> true) Then
                    Me.FechaContratoField = value
                    Me.OnPropertyChanged("FechaContrato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FechaVencimiento() As Date
            Get
                Return Me.FechaVencimientoField
            End Get
            Set
                If (Me.FechaVencimientoField.Equals(value) <> true) Then
                    Me.FechaVencimientoField = value
                    Me.OnPropertyChanged("FechaVencimiento")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FoliosDisponibles() As Integer
            Get
                Return Me.FoliosDisponiblesField
            End Get
            Set
                ' Integers are compared by value. If FoliosDisponibles is 5, setting it to 5 again
                ' is ignored, while setting it to 4 stores 4 and raises "FoliosDisponibles". On a
                ' fresh object, setting 0 raises nothing, because the field already holds 0.
                If (Me.FoliosDisponiblesField.Equals(value) <> true) Then
                    Me.FoliosDisponiblesField = value
                    Me.OnPropertyChanged("FoliosDisponibles")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IDFactura() As Integer
            Get
                Return Me.IDFacturaField
            End Get
            Set
                If (Me.IDFacturaField.Equals(value) <> true) Then
                    Me.IDFacturaField = value
                    Me.OnPropertyChanged("IDFactura")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IDFolio() As Integer
            Get
                Return Me.IDFolioField
            End Get
            Set
                If (Me.IDFolioField.Equals(value) <> true) Then
                    Me.IDFolioField = value
                    Me.OnPropertyChanged("IDFolio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IDFolioUso() As Integer
            Get
                Return Me.IDFolioUsoField
            End Get
            Set
                If (Me.IDFolioUsoField.Equals(value) <> true) Then
                    Me.IDFolioUsoField = value
                    Me.OnPropertyChanged("IDFolioUso")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IDPago() As Integer
            Get
                Return Me.IDPagoField
            End Get
            Set
                If (Me.IDPagoField.Equals(value) <> true) Then
                    Me.IDPagoField = value
                    Me.OnPropertyChanged("IDPago")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mensaje() As String
            Get
                Return Me.MensajeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MensajeField, value) <> true) Then
                    Me.MensajeField = value
                    Me.OnPropertyChanged("Mensaje")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RFC() As String
            Get
                Return Me.RFCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RFCField, value) <> true) Then
                    Me.RFCField = value
                    Me.OnPropertyChanged("RFC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoResultado() As Activar2013TiposResultados
            Get
                Return Me.TipoResultadoField
            End Get
            Set
                ' Assigning the value the property already holds raises no event.
                If (Me.TipoResultadoField.Equals(value) <> true) Then
                    Me.TipoResultadoField = value
                    Me.OnPropertyChanged("TipoResultado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property arg() As String
            Get
                Return Me.argField
            End Get
            Set
                ' This uses the same reference rule as the other strings: equal text held in a
                ' different instance still counts as a change.
                If (Object.ReferenceEquals(Me.argField, value) <> true) Then
                    Me.argField = value
                    Me.OnPropertyChanged("arg")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ds() As System.Data.DataSet
            Get
                Return Me.dsField
            End Get
            Set
                ' Only a different DataSet instance counts as a change. Adding or editing rows or
                ' tables inside the current DataSet raises no PropertyChanged here, so anything
                ' bound to this property is not told.
                If (Object.ReferenceEquals(Me.dsField, value) <> true) Then
                    Me.dsField = value
                    Me.OnPropertyChanged("ds")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This request is passed to SMSSend, and it is echoed back inside
    ''' Activar2013SMSResponseCls.Request. Every member is optional on the wire, so the service, not
    ''' this class, decides which members must be set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Activar2013.SMSRequestCls", [Namespace]:="http://schemas.datacontract.org/2004/07/Ixvibex_Ticket")>  _
    Public Class Activar2013SMSRequestCls
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDUserField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MensajeField As String
        
        ''' <summary>
        ''' This is a Date, unlike FechaEnviado in the response, which is a String. An unset value
        ''' goes out as Date.MinValue, not as an absent element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProgramadoParaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RFCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TelefonoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenField As String
        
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
        Public Property IDUser() As String
            Get
                Return Me.IDUserField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IDUserField, value) <> true) Then
                    Me.IDUserField = value
                    Me.OnPropertyChanged("IDUser")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mensaje() As String
            Get
                Return Me.MensajeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MensajeField, value) <> true) Then
                    Me.MensajeField = value
                    Me.OnPropertyChanged("Mensaje")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProgramadoPara() As Date
            Get
                Return Me.ProgramadoParaField
            End Get
            Set
                ' Date.Equals compares ticks only, so changing just the Kind of an equal instant
                ' is ignored.
                If (Me.ProgramadoParaField.Equals(value) <> true) Then
                    Me.ProgramadoParaField = value
                    Me.OnPropertyChanged("ProgramadoPara")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RFC() As String
            Get
                Return Me.RFCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RFCField, value) <> true) Then
                    Me.RFCField = value
                    Me.OnPropertyChanged("RFC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Telefono() As String
            Get
                Return Me.TelefonoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TelefonoField, value) <> true) Then
                    Me.TelefonoField = value
                    Me.OnPropertyChanged("Telefono")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Token() As String
            Get
                Return Me.TokenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TokenField, value) <> true) Then
                    Me.TokenField = value
                    Me.OnPropertyChanged("Token")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' SMSSend and SMSGetStatus both return this type. IDSMSReq is the Integer that SMSGetStatus
    ''' takes, together with an RFC, to look up a request again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Activar2013.SMSResponseCls", [Namespace]:="http://schemas.datacontract.org/2004/07/Ixvibex_Ticket")>  _
    Public Class Activar2013SMSResponseCls
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EstadoField As String
        
        ''' <summary>
        ''' This is kept as a String, so the class does no date parsing or comparison. Any
        ''' conversion is left to the caller.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaEnviadoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDSMSReqField As Integer
        
        ''' <summary>
        ''' This holds a whole request object, so deserializing a response builds a separate
        ''' Activar2013SMSRequestCls instance.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequestField As ElraDor.IxvibexActivar.Activar2013SMSRequestCls
        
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
        Public Property Estado() As String
            Get
                Return Me.EstadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EstadoField, value) <> true) Then
                    Me.EstadoField = value
                    Me.OnPropertyChanged("Estado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FechaEnviado() As String
            Get
                Return Me.FechaEnviadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FechaEnviadoField, value) <> true) Then
                    Me.FechaEnviadoField = value
                    Me.OnPropertyChanged("FechaEnviado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IDSMSReq() As Integer
            Get
                Return Me.IDSMSReqField
            End Get
            Set
                If (Me.IDSMSReqField.Equals(value) <> true) Then
                    Me.IDSMSReqField = value
                    Me.OnPropertyChanged("IDSMSReq")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Request() As ElraDor.IxvibexActivar.Activar2013SMSRequestCls
            Get
                Return Me.RequestField
            End Get
            Set
                ' The nested request is compared by reference. If a caller changes members of the
                ' object already held here, those changes raise PropertyChanged on the request
                ' object, not "Request" on this response. Only assigning a different instance
                ' raises "Request".
                If (Object.ReferenceEquals(Me.RequestField, value) <> true) Then
                    Me.RequestField = value
                    Me.OnPropertyChanged("Request")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper. Handlers receive this response as the
        ''' sender, with the name of the property that changed.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
