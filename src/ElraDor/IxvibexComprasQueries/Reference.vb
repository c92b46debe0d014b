' Defines the two data contracts used by the object-style operations, plus a WCF client for the
' IIxvibexComprasQueries contract. IxvibexQueryInfo carries a request: two dates, an integer Tipo,
' three strings, a string array and a DataSet. ResultadoInfo carries a reply: status, messages,
' user, date and a DataSet. Both raise PropertyChanged when a property gets a new value, and both
' keep unrecognised incoming members in ExtensionData. The client derives from ClientBase and
' forwards every operation to MyBase.Channel, taking either Tipo with a string array, a DataSet
' (sometimes with a Tipo), or an IxvibexQueryInfo.
Option Strict On
Option Explicit On


Namespace ElraDor.IxvibexComprasQueries
    
    ''' <summary>
    ''' The DataContractSerializer writes and expects the Name and Namespace given in this
    ''' attribute, so both must stay equal to the service's contract. If either is renamed, the
    ''' class still compiles but the service no longer recognises the type. SerializableAttribute
    ''' additionally allows field-based binary serialization, which ignores the DataMember
    ''' properties.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="IxvibexQueryInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/MB_ENGINEER_SERVER"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class IxvibexQueryInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds any elements in a received message that match no DataMember here, so an object
        ''' read from the service and sent back keeps them. NonSerialized leaves this holder out of
        ''' field-based binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField affects only field-based binary deserialization: a stream that lacks the
        ''' field leaves it at its default (Date.MinValue, 0 or Nothing) instead of throwing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Fecha1Field As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Fecha2Field As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Valor1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Valor2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Valor3Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private argField() As String
        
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
        
        ''' <summary>
        ''' Each member is written under its property name. With no Order set, the serializer emits
        ''' members in ordinal name order, so Fecha1, Fecha2, Tipo and Valor1 to Valor3 come before
        ''' arg and ds, because lowercase sorts after uppercase. Renaming a property renames its
        ''' element, and the other side then reads that member as missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fecha1() As Date
            Get
                Return Me.Fecha1Field
            End Get
            Set
                ' Date.Equals compares ticks only. Assigning the same instant raises nothing, and
                ' so does assigning the same ticks with a different DateTimeKind, in which case
                ' the new Kind is not stored.
                If (Me.Fecha1Field.Equals(value) <> true) Then
                    Me.Fecha1Field = value
                    Me.RaisePropertyChanged("Fecha1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fecha2() As Date
            Get
                Return Me.Fecha2Field
            End Get
            Set
                If (Me.Fecha2Field.Equals(value) <> true) Then
                    Me.Fecha2Field = value
                    Me.RaisePropertyChanged("Fecha2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tipo() As Integer
            Get
                Return Me.TipoField
            End Get
            Set
                ' Integer equality means that setting Tipo to 0 on a fresh object raises nothing,
                ' because 0 is already the field's default.
                If (Me.TipoField.Equals(value) <> true) Then
                    Me.TipoField = value
                    Me.RaisePropertyChanged("Tipo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Valor1() As String
            Get
                Return Me.Valor1Field
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a different String
                ' instance with the same text still stores it and raises PropertyChanged.
                ' Assigning the very same instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.Valor1Field, value) <> true) Then
                    Me.Valor1Field = value
                    Me.RaisePropertyChanged("Valor1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Valor2() As String
            Get
                Return Me.Valor2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Valor2Field, value) <> true) Then
                    Me.Valor2Field = value
                    Me.RaisePropertyChanged("Valor2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Valor3() As String
            Get
                Return Me.Valor3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Valor3Field, value) <> true) Then
                    Me.Valor3Field = value
                    Me.RaisePropertyChanged("Valor3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property arg() As String()
            Get
                Return Me.argField
            End Get
            Set
                ' The reference test means that changing an element in place, such as arg(0) = "x"
                ' on the array already stored, raises no PropertyChanged. Only assigning a
                ' different array, or Nothing, does.
                If (Object.ReferenceEquals(Me.argField, value) <> true) Then
                    Me.argField = value
                    Me.RaisePropertyChanged("arg")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ds() As System.Data.DataSet
            Get
                Return Me.dsField
            End Get
            Set
                ' The same reference rule applies here: adding or editing rows in the stored
                ' DataSet raises nothing from this class.
                If (Object.ReferenceEquals(Me.dsField, value) <> true) Then
                    Me.dsField = value
                    Me.RaisePropertyChanged("ds")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event synchronously on the calling thread, and RaiseEvent does nothing when
        ''' there are no subscribers. The string passed must match a property name exactly, or bound
        ''' listeners will not pick up the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for the operations that take a IxvibexQueryInfo. The same Name and Namespace
    ''' rule applies as for that class.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ResultadoInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/MB_ENGINEER_SERVER"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ResultadoInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMsgField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorRawField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MensajeAdvertenciaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultadoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusResultadoField As ResultadoInfo.TiposResultado
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsuarioField As String
        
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
        
        ''' <summary>
        ''' ErrorMsg, ErrorRaw and MensajeAdvertencia only carry what the service wrote. This class
        ''' does not relate them to StatusResultado, so the caller decides which ones to read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorMsg() As String
            Get
                Return Me.ErrorMsgField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorMsgField, value) <> true) Then
                    Me.ErrorMsgField = value
                    Me.RaisePropertyChanged("ErrorMsg")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorRaw() As String
            Get
                Return Me.ErrorRawField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorRawField, value) <> true) Then
                    Me.ErrorRawField = value
                    Me.RaisePropertyChanged("ErrorRaw")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return Me.FechaField
            End Get
            Set
                If (Me.FechaField.Equals(value) <> true) Then
                    Me.FechaField = value
                    Me.RaisePropertyChanged("Fecha")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MensajeAdvertencia() As String
            Get
                Return Me.MensajeAdvertenciaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MensajeAdvertenciaField, value) <> true) Then
                    Me.MensajeAdvertenciaField = value
                    Me.RaisePropertyChanged("MensajeAdvertencia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Resultado() As String
            Get
                Return Me.ResultadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResultadoField, value) <> true) Then
                    Me.ResultadoField = value
                    Me.RaisePropertyChanged("Resultado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatusResultado() As ResultadoInfo.TiposResultado
            Get
                Return Me.StatusResultadoField
            End Get
            Set
                ' The enum is compared by value, so setting IsERROR on a new object raises
                ' nothing, because 0 is already the field's value.
                If (Me.StatusResultadoField.Equals(value) <> true) Then
                    Me.StatusResultadoField = value
                    Me.RaisePropertyChanged("StatusResultado")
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
                    Me.RaisePropertyChanged("Usuario")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' If the reply has no ds element, this stays Nothing, so test for Nothing before reading
        ''' its tables.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ds() As System.Data.DataSet
            Get
                Return Me.dsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.dsField, value) <> true) Then
                    Me.dsField = value
                    Me.RaisePropertyChanged("ds")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
        ''' <summary>
        ''' The contract name carries the outer class, ResultadoInfo.TiposResultado, and the
        ''' service's contract must match it. Because every member has EnumMember, values travel as
        ''' their names rather than their numbers. A reply holding a name other than these four
        ''' cannot be deserialized, and the call fails.
        ''' </summary>
        <System.Runtime.Serialization.DataContractAttribute(Name:="ResultadoInfo.TiposResultado", [Namespace]:="http://schemas.datacontract.org/2004/07/MB_ENGINEER_SERVER"),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Enum TiposResultado As Integer
            
            ''' <summary>
            ''' The values are not contiguous: ErrorPermiso = 2000 and IsOKParcial = 1000 are both
            ''' numerically above IsOK = 1. A test such as StatusResultado &gt;= IsOK would
            ''' therefore accept ErrorPermiso, so compare members by equality.
            ''' </summary>
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            IsOK = 1
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            IsERROR = 0
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            IsOKParcial = 1000
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            ErrorPermiso = 2000
        End Enum
    End Class
    
    ''' <summary>
    ''' Each operation is a one-line pass-through to MyBase.Channel, which ClientBase opens on first
    ''' use. An instance keeps one channel for its whole life. After a communication failure that
    ''' channel is faulted, so the instance must be aborted and replaced, not reused. Close or
    ''' Dispose the client when done so the connection is released.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IxvibexComprasQueriesClient
        Inherits System.ServiceModel.ClientBase(Of ElraDor.IxvibexComprasQueries.IIxvibexComprasQueries)
        Implements ElraDor.IxvibexComprasQueries.IIxvibexComprasQueries
        
        ''' <summary>
        ''' With no arguments, the endpoint must be the only one configured for this contract;
        ''' otherwise ClientBase throws InvalidOperationException. The named overloads select a
        ''' configured endpoint by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The String address is turned into an EndpointAddress during construction, so a malformed
        ''' URI fails here rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Tipo and arg are serialized into the request as an integer and a string array, and
        ''' neither is checked or changed here. The call blocks until the reply arrives or the
        ''' binding's send timeout expires, which raises a TimeoutException. A service fault
        ''' surfaces as a FaultException and a transport error as a CommunicationException. The
        ''' other Tipo-and-array methods below behave the same way.
        ''' </summary>
        Public Function L_ValPersona(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_ValPersona
            Return MyBase.Channel.L_ValPersona(Tipo, arg)
        End Function
        
        Public Function L_Compras(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_Compras
            Return MyBase.Channel.L_Compras(Tipo, arg)
        End Function
        
        Public Function L_Reportes1(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_Reportes1
            Return MyBase.Channel.L_Reportes1(Tipo, arg)
        End Function
        
        ''' <summary>
        ''' The whole DataSet is serialized into the request, and the returned DataSet is read from
        ''' the reply. Anything the service changes shows up only in the result, never in the ds
        ''' passed in, so read the returned object.
        ''' </summary>
        Public Function G_Documentos(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Documentos
            Return MyBase.Channel.G_Documentos(ds)
        End Function
        
        Public Function G_InfoAdic(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_InfoAdic
            Return MyBase.Channel.G_InfoAdic(ds)
        End Function
        
        Public Function G_DetalleCompras(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_DetalleCompras
            Return MyBase.Channel.G_DetalleCompras(ds)
        End Function
        
        Public Function G_Proveedores(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Proveedores
            Return MyBase.Channel.G_Proveedores(ds)
        End Function
        
        Public Function G_Productos(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Productos
            Return MyBase.Channel.G_Productos(ds)
        End Function
        
        Public Function G_DocumentosDetalle(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_DocumentosDetalle
            Return MyBase.Channel.G_DocumentosDetalle(ds)
        End Function
        
        Public Function G_Clientes(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Clientes
            Return MyBase.Channel.G_Clientes(ds)
        End Function
        
        Public Function G_DocumentosRelacionados(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_DocumentosRelacionados
            Return MyBase.Channel.G_DocumentosRelacionados(ds)
        End Function
        
        ''' <summary>
        ''' Unlike its neighbours, this returns a String rather than a DataSet. The Contabilidad and
        ''' Genericos clients have a method with the same name and signature; which server answers
        ''' depends on the endpoint this client was built for.
        ''' </summary>
        Public Function L_ComodoStr(ByVal Tipo As Integer, ByVal arg() As String) As String Implements IIxvibexComprasQueries.L_ComodoStr
            Return MyBase.Channel.L_ComodoStr(Tipo, arg)
        End Function
        
        Public Function L_Ventas(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_Ventas
            Return MyBase.Channel.L_Ventas(Tipo, arg)
        End Function
        
        Public Function L_PV(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_PV
            Return MyBase.Channel.L_PV(Tipo, arg)
        End Function
        
        Public Function L_Almacen(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_Almacen
            Return MyBase.Channel.L_Almacen(Tipo, arg)
        End Function
        
        ''' <summary>
        ''' Tipo travels in the same request as the DataSet, in that parameter order. G_RRHH, G_CRM
        ''' and G_AUDITORIA use this same two-argument shape.
        ''' </summary>
        Public Function G_Almacen(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Almacen
            Return MyBase.Channel.G_Almacen(Tipo, ds)
        End Function
        
        Public Function L_Ejecutivo(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_Ejecutivo
            Return MyBase.Channel.L_Ejecutivo(Tipo, arg)
        End Function
        
        Public Function L_ComodoDS(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_ComodoDS
            Return MyBase.Channel.L_ComodoDS(Tipo, arg)
        End Function
        
        Public Function L_Ventas_Reportes1(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_Ventas_Reportes1
            Return MyBase.Channel.L_Ventas_Reportes1(Tipo, arg)
        End Function
        
        Public Function G_Empleados(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Empleados
            Return MyBase.Channel.G_Empleados(ds)
        End Function
        
        Public Function L_RRHH(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_RRHH
            Return MyBase.Channel.L_RRHH(Tipo, arg)
        End Function
        
        Public Function G_RRHH(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_RRHH
            Return MyBase.Channel.G_RRHH(Tipo, ds)
        End Function
        
        ''' <summary>
        ''' These three operations also exist on IxvibexActivosFijosClient. Which server handles them
        ''' depends on the endpoint this client was built for.
        ''' </summary>
        Public Function L_ActivosF(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_ActivosF
            Return MyBase.Channel.L_ActivosF(Tipo, arg)
        End Function
        
        Public Function G_Resguardos_Control(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Resguardos_Control
            Return MyBase.Channel.G_Resguardos_Control(ds)
        End Function
        
        Public Function G_Resguardos(ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_Resguardos
            Return MyBase.Channel.G_Resguardos(ds)
        End Function
        
        Public Function L_CRM(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_CRM
            Return MyBase.Channel.L_CRM(Tipo, arg)
        End Function
        
        Public Function G_CRM(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_CRM
            Return MyBase.Channel.G_CRM(Tipo, ds)
        End Function
        
        Public Function L_AUDITORIA(ByVal Tipo As Integer, ByVal arg() As String) As System.Data.DataSet Implements IIxvibexComprasQueries.L_AUDITORIA
            Return MyBase.Channel.L_AUDITORIA(Tipo, arg)
        End Function
        
        Public Function G_AUDITORIA(ByVal Tipo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataSet Implements IIxvibexComprasQueries.G_AUDITORIA
            Return MyBase.Channel.G_AUDITORIA(Tipo, ds)
        End Function
        
        ''' <summary>
        ''' Takes a IxvibexQueryInfo and returns a ResultadoInfo. Check StatusResultado on the
        ''' result, because a reply without a status reads as IsERROR.
        ''' </summary>
        Public Function L_Hotel(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo Implements IIxvibexComprasQueries.L_Hotel
            Return MyBase.Channel.L_Hotel(QInfo)
        End Function
        
        ''' <summary>
        ''' QInfo is serialized at the moment of the call. Changes made to it after the call, and
        ''' any PropertyChanged handlers attached to it, have no effect on what the service
        ''' receives.
        ''' </summary>
        Public Function G_Hotel(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo Implements IIxvibexComprasQueries.G_Hotel
            Return MyBase.Channel.G_Hotel(QInfo)
        End Function
        
        ''' <summary>
        ''' If the service adds members to its ResultadoInfo beyond those declared here, they land
        ''' in the reply's ExtensionData instead of being dropped.
        ''' </summary>
        Public Function L_Comodo2(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo Implements IIxvibexComprasQueries.L_Comodo2
            Return MyBase.Channel.L_Comodo2(QInfo)
        End Function
        
        Public Function G_Comodo2(ByVal QInfo As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo) As ElraDor.IxvibexComprasQueries.ResultadoInfo Implements IIxvibexComprasQueries.G_Comodo2
            Return MyBase.Channel.G_Comodo2(QInfo)
        End Function
    End Class
End Namespace
