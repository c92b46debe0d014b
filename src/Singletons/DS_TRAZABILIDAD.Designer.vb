Namespace Singletons
<System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
Partial Public NotInheritable Class CustomersTableAdapter2
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(668028) <> 0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter()
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.Adapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(667384)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                If (Not (Me.CommandCollection(i) Is Nothing)) Then
                    AdapterCommands.SetConnection(Me.CommandCollection(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(667388))
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(667392)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                CommandTransactionSetter.SetTransaction(Me.CommandCollection(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(667396))
            Loop
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.Adapter), Me._transaction)
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property
End Class

<System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DataObject(True)> _
Partial Public NotInheritable Class OrdersTableAdapter2
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(668548) <> 0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (OrdersAdapterFactory.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter()
            End If
            Return OrdersAdapterFactory.GetAdapter(Me)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.Adapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(668032)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                If (Not (Me.CommandCollection(i) Is Nothing)) Then
                    AdapterCommands.SetConnection(Me.CommandCollection(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(668036))
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(668040)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                CommandTransactionSetter.SetTransaction(Me.CommandCollection(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(668044))
            Loop
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.Adapter), Me._transaction)
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property
End Class

<System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.ToolboxItem(True)> _
Partial Public NotInheritable Class ProductsTableAdapter2
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(669196) <> 0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter()
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.Adapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(668552)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                If (Not (Me.CommandCollection(i) Is Nothing)) Then
                    AdapterCommands.SetConnection(Me.CommandCollection(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(668556))
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(668560)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                CommandTransactionSetter.SetTransaction(Me.CommandCollection(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(668564))
            Loop
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.Adapter), Me._transaction)
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property
End Class

<System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Partial Public NotInheritable Class SuppliersTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(677280) <> 0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (SuppliersAdapterFactory.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter()
            End If
            Return SuppliersAdapterFactory.GetAdapter(Me)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.Adapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(669200)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                If (Not (Me.CommandCollection(i) Is Nothing)) Then
                    AdapterCommands.SetConnection(Me.CommandCollection(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(669204))
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(669208)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                CommandTransactionSetter.SetTransaction(Me.CommandCollection(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(669212))
            Loop
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.Adapter), Me._transaction)
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property
End Class

<System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code")> _
Partial Public NotInheritable Class CategoriesTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(677936) <> 0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter()
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.Adapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(677284)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                If (Not (Me.CommandCollection(i) Is Nothing)) Then
                    AdapterCommands.SetConnection(Me.CommandCollection(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(677288))
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(677292)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                CommandTransactionSetter.SetTransaction(Me.CommandCollection(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(677296))
            Loop
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.Adapter), Me._transaction)
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property
End Class

<System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Partial Public NotInheritable Class ShippersTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(705208) <> 0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter()
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.Adapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.Adapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(677940)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                If (Not (Me.CommandCollection(i) Is Nothing)) Then
                    AdapterCommands.SetConnection(Me.CommandCollection(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(677944))
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(677948)
            Do While (i < CInt(ArrayLengthHelper.GetLength(Me.CommandCollection)))
                CommandTransactionSetter.SetTransaction(Me.CommandCollection(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(677952))
            Loop
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetDeleteCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetInsertCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.Adapter), Me._transaction)
            End If
            If (Not (Me.Adapter Is Nothing)) _
            AndAlso (Not (AdapterCommands.GetUpdateCommand(Me.Adapter) Is Nothing)) Then
                CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.Adapter), Me._transaction)
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property
End Class
End Namespace
