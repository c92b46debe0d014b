Namespace Singletons
<System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
Partial Friend NotInheritable Class SettingsTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(506156) <> 0)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(499208)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                If (Not (Me.Commands(i)) Is Nothing) Then
                    AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(499212))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(499216)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(499220))
            Loop
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' The connection is the program's database; the tables and commands this adapter was
    ' generated for are unknown, so its adapter and command list start empty.
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
    End Sub

    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub

    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand() {}
    End Sub

End Class
End Namespace
Namespace Singletons
<System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Partial Friend NotInheritable Class ProfileTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(515180) <> 0)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(506160)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                If (Not (Me.Commands(i)) Is Nothing) Then
                    AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(506164))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(506168)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(506172))
            Loop
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' The connection is the program's database; the tables and commands this adapter was
    ' generated for are unknown, so its adapter and command list start empty.
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
    End Sub

    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub

    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand() {}
    End Sub

End Class
End Namespace
Namespace Singletons
<System.ComponentModel.DataObject(True), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
Partial Friend NotInheritable Class ItemTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(517532) <> 0)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(515184)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                If (Not (Me.Commands(i)) Is Nothing) Then
                    AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(515188))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(515192)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(515196))
            Loop
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' The connection is the program's database; the tables and commands this adapter was
    ' generated for are unknown, so its adapter and command list start empty.
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
    End Sub

    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub

    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand() {}
    End Sub

End Class
End Namespace
Namespace Singletons
<System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
Partial Friend NotInheritable Class OrderTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(522900) <> 0)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(517536)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                If (Not (Me.Commands(i)) Is Nothing) Then
                    AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(517540))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(517544)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(517548))
            Loop
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' The connection is the program's database; the tables and commands this adapter was
    ' generated for are unknown, so its adapter and command list start empty.
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
    End Sub

    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub

    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand() {}
    End Sub

End Class
End Namespace
Namespace Singletons
<System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
Partial Friend NotInheritable Class InvoiceTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(522952) <> 0)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(522904)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                If (Not (Me.Commands(i)) Is Nothing) Then
                    AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(522908))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(522912)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(522916))
            Loop
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' The connection is the program's database; the tables and commands this adapter was
    ' generated for are unknown, so its adapter and command list start empty.
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
    End Sub

    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub

    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand() {}
    End Sub

End Class
End Namespace
Namespace Singletons
<System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True)> _
Partial Friend NotInheritable Class CustomerTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = (PrimaryResource.GetConstant(526856) <> 0)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                AdapterCommands.SetConnection(AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            Dim i As Integer = PrimaryResource.GetConstant(522956)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                If (Not (Me.Commands(i)) Is Nothing) Then
                    AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + PrimaryResource.GetConstant(522960))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(522964)
            Do While (i < ArrayLengthHelper.GetLength(Me.Commands))
                CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + PrimaryResource.GetConstant(522968))
            Loop
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetDeleteCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetInsertCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter) Is Nothing) Then
                If (Not (AdapterCommands.GetUpdateCommand(Me.DataAdapter)) Is Nothing) Then
                    CommandTransactionSetter.SetTransaction(AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' The connection is the program's database; the tables and commands this adapter was
    ' generated for are unknown, so its adapter and command list start empty.
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
    End Sub

    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub

    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand() {}
    End Sub

End Class
End Namespace
